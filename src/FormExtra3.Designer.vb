Partial Class FormExtra3
#Region "Windows フォーム デザイナで生成されたコード "

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.Button1 = New System.Windows.Forms.Button
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.PanelKagen = New System.Windows.Forms.Panel
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.LabelJigoheikin = New System.Windows.Forms.Label
        Me.LabelJigobunsan = New System.Windows.Forms.Label
        Me.LabelPrebunsan = New System.Windows.Forms.Label
        Me.LabelPreheikin = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.TrackBarJogen = New System.Windows.Forms.TrackBar
        Me.TrackBarKagen = New System.Windows.Forms.TrackBar
        Me.PanelJogen = New System.Windows.Forms.Panel
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.LabelJogen = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.LabelKakushin = New System.Windows.Forms.Label
        Me.LabelKakushin2 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.Label201 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label200 = New System.Windows.Forms.Label
        Me.probValue = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.Label203 = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.Label202 = New System.Windows.Forms.Label
        Me.Labelpost = New System.Windows.Forms.Label
        Me.NumericUpDownB1 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDownA1 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDownA2 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDownB2 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDownA02 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDownB02 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDownA01 = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDownB01 = New System.Windows.Forms.NumericUpDown
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.Panel8 = New System.Windows.Forms.Panel
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.LabelA1B1 = New System.Windows.Forms.Label
        Me.LabelA2B2 = New System.Windows.Forms.Label
        Me.LabelSUM = New System.Windows.Forms.Label
        Me.LabelB1B2 = New System.Windows.Forms.Label
        Me.LabelA1A2 = New System.Windows.Forms.Label
        Me.Panel9 = New System.Windows.Forms.Panel
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.Label59 = New System.Windows.Forms.Label
        Me.Label60 = New System.Windows.Forms.Label
        Me.Label61 = New System.Windows.Forms.Label
        Me.Panel10 = New System.Windows.Forms.Panel
        Me.Panel11 = New System.Windows.Forms.Panel
        Me.Panel12 = New System.Windows.Forms.Panel
        Me.Panel13 = New System.Windows.Forms.Panel
        Me.Panel14 = New System.Windows.Forms.Panel
        Me.Panel15 = New System.Windows.Forms.Panel
        Me.Panel16 = New System.Windows.Forms.Panel
        Me.Panel17 = New System.Windows.Forms.Panel
        Me.Panel18 = New System.Windows.Forms.Panel
        Me.Panel19 = New System.Windows.Forms.Panel
        Me.Panel20 = New System.Windows.Forms.Panel
        Me.Panel21 = New System.Windows.Forms.Panel
        Me.Panel22 = New System.Windows.Forms.Panel
        Me.Panel23 = New System.Windows.Forms.Panel
        Me.Panel24 = New System.Windows.Forms.Panel
        Me.LabelA01B01 = New System.Windows.Forms.Label
        Me.LabelA02B02 = New System.Windows.Forms.Label
        Me.Label0SUM = New System.Windows.Forms.Label
        Me.LabelB01B02 = New System.Windows.Forms.Label
        Me.LabelA01A02 = New System.Windows.Forms.Label
        Me.HScrollBar1 = New System.Windows.Forms.HScrollBar
        Me.Label12 = New System.Windows.Forms.Label
        Me.ButtonPO = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.Panelmid = New System.Windows.Forms.Panel
        Me.LabelKagen = New System.Windows.Forms.Label
        CType(Me.TrackBarJogen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBarKagen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownB1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownA1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownA2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownB2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownA02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownB02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownA01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownB01, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Location = New System.Drawing.Point(0, 72)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(104, 23)
        Me.Button1.TabIndex = 10
        Me.Button1.Text = "note"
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
        'Button2
        '
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button2.Location = New System.Drawing.Point(0, 48)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(104, 24)
        Me.Button2.TabIndex = 25
        Me.Button2.Text = "バージョン情報"
        '
        'Button3
        '
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button3.Location = New System.Drawing.Point(0, 24)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(104, 24)
        Me.Button3.TabIndex = 26
        Me.Button3.Text = "Menuにもどる"
        '
        'Button4
        '
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Location = New System.Drawing.Point(0, 0)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(104, 24)
        Me.Button4.TabIndex = 27
        Me.Button4.Text = "説明書を見る"
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.Location = New System.Drawing.Point(152, 32)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(288, 32)
        Me.Label8.TabIndex = 28
        Me.Label8.Text = "二つの事象π　πについての事前情報が全く得られていない場合"
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.Location = New System.Drawing.Point(152, 64)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(288, 32)
        Me.Label9.TabIndex = 29
        Me.Label9.Text = "二つの事象π　πについての事前情報が得られている場合"
        '
        'RadioButton1
        '
        Me.RadioButton1.Checked = True
        Me.RadioButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton1.Location = New System.Drawing.Point(136, 32)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(16, 24)
        Me.RadioButton1.TabIndex = 30
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "RadioButton1"
        '
        'RadioButton2
        '
        Me.RadioButton2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton2.Location = New System.Drawing.Point(136, 64)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(16, 24)
        Me.RadioButton2.TabIndex = 31
        Me.RadioButton2.Text = "RadioButton2"
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.Location = New System.Drawing.Point(120, 277)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(56, 16)
        Me.Label10.TabIndex = 34
        Me.Label10.Text = "事象π　"
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label15.Location = New System.Drawing.Point(144, 8)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(264, 24)
        Me.Label15.TabIndex = 42
        Me.Label15.Text = "以下の2つのうちいずれかを選択してください"
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label26.Location = New System.Drawing.Point(128, 444)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(200, 16)
        Me.Label26.TabIndex = 104
        Me.Label26.Text = "（ N(μ，σ　  ) は正規分布 ）"
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label25.Location = New System.Drawing.Point(392, 392)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(16, 16)
        Me.Label25.TabIndex = 103
        Me.Label25.Text = "）"
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label24.Location = New System.Drawing.Point(392, 372)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(16, 16)
        Me.Label24.TabIndex = 102
        Me.Label24.Text = "）"
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label23.Location = New System.Drawing.Point(328, 392)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(16, 16)
        Me.Label23.TabIndex = 101
        Me.Label23.Text = "，"
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label22.Location = New System.Drawing.Point(328, 372)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(16, 16)
        Me.Label22.TabIndex = 100
        Me.Label22.Text = "，"
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label21.Location = New System.Drawing.Point(264, 392)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(16, 16)
        Me.Label21.TabIndex = 99
        Me.Label21.Text = "（"
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label20.Location = New System.Drawing.Point(264, 372)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(16, 16)
        Me.Label20.TabIndex = 98
        Me.Label20.Text = "（"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.Location = New System.Drawing.Point(248, 392)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(16, 16)
        Me.Label5.TabIndex = 97
        Me.Label5.Text = "N"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.Location = New System.Drawing.Point(248, 372)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(16, 16)
        Me.Label7.TabIndex = 96
        Me.Label7.Text = "N"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label6.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.Location = New System.Drawing.Point(232, 392)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(8, 16)
        Me.Label6.TabIndex = 95
        Me.Label6.Text = "："
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label27.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label27.Location = New System.Drawing.Point(232, 372)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(8, 16)
        Me.Label27.TabIndex = 94
        Me.Label27.Text = "："
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Blue
        Me.Label3.Location = New System.Drawing.Point(176, 372)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(56, 16)
        Me.Label3.TabIndex = 56
        Me.Label3.Text = "（青線）"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(32, 392)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(152, 16)
        Me.Label2.TabIndex = 55
        Me.Label2.Text = "対数オッズの事後分布"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(32, 372)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(152, 16)
        Me.Label1.TabIndex = 54
        Me.Label1.Text = "対数オッズの事前分布"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label4.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Red
        Me.Label4.Location = New System.Drawing.Point(176, 392)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(56, 16)
        Me.Label4.TabIndex = 57
        Me.Label4.Text = "（赤線）"
        '
        'LabelJigoheikin
        '
        Me.LabelJigoheikin.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelJigoheikin.Location = New System.Drawing.Point(280, 392)
        Me.LabelJigoheikin.Name = "LabelJigoheikin"
        Me.LabelJigoheikin.Size = New System.Drawing.Size(48, 15)
        Me.LabelJigoheikin.TabIndex = 138
        Me.LabelJigoheikin.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelJigobunsan
        '
        Me.LabelJigobunsan.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelJigobunsan.Location = New System.Drawing.Point(344, 392)
        Me.LabelJigobunsan.Name = "LabelJigobunsan"
        Me.LabelJigobunsan.Size = New System.Drawing.Size(48, 15)
        Me.LabelJigobunsan.TabIndex = 139
        Me.LabelJigobunsan.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelPrebunsan
        '
        Me.LabelPrebunsan.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelPrebunsan.Location = New System.Drawing.Point(344, 372)
        Me.LabelPrebunsan.Name = "LabelPrebunsan"
        Me.LabelPrebunsan.Size = New System.Drawing.Size(48, 16)
        Me.LabelPrebunsan.TabIndex = 140
        Me.LabelPrebunsan.Text = "10"
        Me.LabelPrebunsan.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelPreheikin
        '
        Me.LabelPreheikin.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelPreheikin.Location = New System.Drawing.Point(280, 372)
        Me.LabelPreheikin.Name = "LabelPreheikin"
        Me.LabelPreheikin.Size = New System.Drawing.Size(48, 16)
        Me.LabelPreheikin.TabIndex = 141
        Me.LabelPreheikin.Text = "0"
        Me.LabelPreheikin.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label34
        '
        Me.Label34.Location = New System.Drawing.Point(440, 304)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(32, 16)
        Me.Label34.TabIndex = 142
        Me.Label34.Text = "-5"
        '
        'Label36
        '
        Me.Label36.Location = New System.Drawing.Point(696, 304)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(16, 16)
        Me.Label36.TabIndex = 143
        Me.Label36.Text = "0"
        '
        'Label37
        '
        Me.Label37.Location = New System.Drawing.Point(944, 304)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(16, 16)
        Me.Label37.TabIndex = 144
        Me.Label37.Text = "5"
        '
        'Label38
        '
        Me.Label38.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label38.Location = New System.Drawing.Point(192, 436)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(16, 8)
        Me.Label38.TabIndex = 145
        Me.Label38.Text = "2"
        '
        'TrackBarJogen
        '
        Me.TrackBarJogen.Location = New System.Drawing.Point(536, 320)
        Me.TrackBarJogen.Maximum = 500
        Me.TrackBarJogen.Name = "TrackBarJogen"
        Me.TrackBarJogen.Size = New System.Drawing.Size(392, 45)
        Me.TrackBarJogen.TabIndex = 164
        Me.TrackBarJogen.TickFrequency = 5
        Me.TrackBarJogen.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TrackBarJogen.Value = 500
        '
        'TrackBarKagen
        '
        Me.TrackBarKagen.LargeChange = 1
        Me.TrackBarKagen.Location = New System.Drawing.Point(536, 344)
        Me.TrackBarKagen.Maximum = 500
        Me.TrackBarKagen.Name = "TrackBarKagen"
        Me.TrackBarKagen.Size = New System.Drawing.Size(392, 45)
        Me.TrackBarKagen.TabIndex = 163
        Me.TrackBarKagen.TickFrequency = 5
        Me.TrackBarKagen.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'PanelJogen
        '
        Me.PanelJogen.BackColor = System.Drawing.Color.LimeGreen
        Me.PanelJogen.Location = New System.Drawing.Point(950, 50)
        Me.PanelJogen.Name = "PanelJogen"
        Me.PanelJogen.Size = New System.Drawing.Size(1, 250)
        Me.PanelJogen.TabIndex = 165
        '
        'Label39
        '
        Me.Label39.Location = New System.Drawing.Point(440, 360)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(56, 16)
        Me.Label39.TabIndex = 166
        Me.Label39.Text = "範囲下限"
        '
        'Label40
        '
        Me.Label40.Location = New System.Drawing.Point(440, 328)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(56, 16)
        Me.Label40.TabIndex = 167
        Me.Label40.Text = "範囲上限"
        '
        'LabelJogen
        '
        Me.LabelJogen.Location = New System.Drawing.Point(496, 328)
        Me.LabelJogen.Name = "LabelJogen"
        Me.LabelJogen.Size = New System.Drawing.Size(32, 15)
        Me.LabelJogen.TabIndex = 168
        Me.LabelJogen.Text = "100"
        Me.LabelJogen.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label43
        '
        Me.Label43.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label43.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label43.Location = New System.Drawing.Point(8, 416)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(256, 15)
        Me.Label43.TabIndex = 170
        Me.Label43.Text = "対数オッズの事後分布の95％信用区間"
        '
        'Label44
        '
        Me.Label44.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label44.Location = New System.Drawing.Point(264, 416)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(16, 23)
        Me.Label44.TabIndex = 171
        Me.Label44.Text = "("
        '
        'LabelKakushin
        '
        Me.LabelKakushin.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelKakushin.Location = New System.Drawing.Point(280, 416)
        Me.LabelKakushin.Name = "LabelKakushin"
        Me.LabelKakushin.Size = New System.Drawing.Size(48, 15)
        Me.LabelKakushin.TabIndex = 172
        Me.LabelKakushin.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelKakushin2
        '
        Me.LabelKakushin2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelKakushin2.Location = New System.Drawing.Point(344, 416)
        Me.LabelKakushin2.Name = "LabelKakushin2"
        Me.LabelKakushin2.Size = New System.Drawing.Size(48, 15)
        Me.LabelKakushin2.TabIndex = 173
        Me.LabelKakushin2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label47
        '
        Me.Label47.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label47.Location = New System.Drawing.Point(328, 416)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(16, 15)
        Me.Label47.TabIndex = 174
        Me.Label47.Text = "±"
        '
        'Label49
        '
        Me.Label49.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label49.Location = New System.Drawing.Point(392, 416)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(8, 16)
        Me.Label49.TabIndex = 176
        Me.Label49.Text = ")"
        '
        'Label48
        '
        Me.Label48.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label48.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label48.Location = New System.Drawing.Point(428, 408)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(168, 23)
        Me.Label48.TabIndex = 175
        Me.Label48.Text = "対数オッズが事前情報で"
        '
        'Label41
        '
        Me.Label41.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label41.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label41.Location = New System.Drawing.Point(428, 440)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(168, 23)
        Me.Label41.TabIndex = 177
        Me.Label41.Text = "対数オッズが事後分布で"
        '
        'Label45
        '
        Me.Label45.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label45.Location = New System.Drawing.Point(728, 408)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(182, 18)
        Me.Label45.TabIndex = 182
        Me.Label45.Text = "の範囲で存在する確率≒"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label201
        '
        Me.Label201.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label201.Location = New System.Drawing.Point(596, 408)
        Me.Label201.Name = "Label201"
        Me.Label201.Size = New System.Drawing.Size(56, 18)
        Me.Label201.TabIndex = 181
        Me.Label201.Text = "1"
        Me.Label201.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label50
        '
        Me.Label50.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label50.Location = New System.Drawing.Point(648, 408)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(22, 18)
        Me.Label50.TabIndex = 180
        Me.Label50.Text = "と"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label200
        '
        Me.Label200.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label200.Location = New System.Drawing.Point(672, 408)
        Me.Label200.Name = "Label200"
        Me.Label200.Size = New System.Drawing.Size(56, 18)
        Me.Label200.TabIndex = 179
        Me.Label200.Text = "0"
        Me.Label200.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'probValue
        '
        Me.probValue.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.probValue.Location = New System.Drawing.Point(904, 408)
        Me.probValue.Name = "probValue"
        Me.probValue.Size = New System.Drawing.Size(72, 18)
        Me.probValue.TabIndex = 178
        Me.probValue.Text = "1"
        Me.probValue.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label53
        '
        Me.Label53.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label53.Location = New System.Drawing.Point(728, 440)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(182, 18)
        Me.Label53.TabIndex = 188
        Me.Label53.Text = "の範囲で存在する確率≒"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label203
        '
        Me.Label203.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label203.Location = New System.Drawing.Point(596, 440)
        Me.Label203.Name = "Label203"
        Me.Label203.Size = New System.Drawing.Size(56, 18)
        Me.Label203.TabIndex = 187
        Me.Label203.Text = "1"
        Me.Label203.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label55
        '
        Me.Label55.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label55.Location = New System.Drawing.Point(648, 440)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(22, 18)
        Me.Label55.TabIndex = 186
        Me.Label55.Text = "と"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label202
        '
        Me.Label202.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label202.Location = New System.Drawing.Point(672, 440)
        Me.Label202.Name = "Label202"
        Me.Label202.Size = New System.Drawing.Size(56, 18)
        Me.Label202.TabIndex = 185
        Me.Label202.Text = "0"
        Me.Label202.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Labelpost
        '
        Me.Labelpost.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Labelpost.Location = New System.Drawing.Point(904, 440)
        Me.Labelpost.Name = "Labelpost"
        Me.Labelpost.Size = New System.Drawing.Size(72, 18)
        Me.Labelpost.TabIndex = 184
        Me.Labelpost.Text = "1"
        Me.Labelpost.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'NumericUpDownB1
        '
        Me.NumericUpDownB1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NumericUpDownB1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDownB1.Location = New System.Drawing.Point(280, 276)
        Me.NumericUpDownB1.Minimum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NumericUpDownB1.Name = "NumericUpDownB1"
        Me.NumericUpDownB1.Size = New System.Drawing.Size(48, 22)
        Me.NumericUpDownB1.TabIndex = 191
        Me.NumericUpDownB1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDownB1.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'NumericUpDownA1
        '
        Me.NumericUpDownA1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NumericUpDownA1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDownA1.Location = New System.Drawing.Point(200, 276)
        Me.NumericUpDownA1.Minimum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NumericUpDownA1.Name = "NumericUpDownA1"
        Me.NumericUpDownA1.Size = New System.Drawing.Size(48, 22)
        Me.NumericUpDownA1.TabIndex = 197
        Me.NumericUpDownA1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDownA1.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'NumericUpDownA2
        '
        Me.NumericUpDownA2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NumericUpDownA2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDownA2.Location = New System.Drawing.Point(200, 308)
        Me.NumericUpDownA2.Minimum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NumericUpDownA2.Name = "NumericUpDownA2"
        Me.NumericUpDownA2.Size = New System.Drawing.Size(48, 22)
        Me.NumericUpDownA2.TabIndex = 199
        Me.NumericUpDownA2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDownA2.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'NumericUpDownB2
        '
        Me.NumericUpDownB2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NumericUpDownB2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDownB2.Location = New System.Drawing.Point(280, 308)
        Me.NumericUpDownB2.Minimum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NumericUpDownB2.Name = "NumericUpDownB2"
        Me.NumericUpDownB2.Size = New System.Drawing.Size(48, 22)
        Me.NumericUpDownB2.TabIndex = 198
        Me.NumericUpDownB2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDownB2.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'NumericUpDownA02
        '
        Me.NumericUpDownA02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NumericUpDownA02.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDownA02.Location = New System.Drawing.Point(200, 172)
        Me.NumericUpDownA02.Minimum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NumericUpDownA02.Name = "NumericUpDownA02"
        Me.NumericUpDownA02.Size = New System.Drawing.Size(48, 22)
        Me.NumericUpDownA02.TabIndex = 203
        Me.NumericUpDownA02.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDownA02.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'NumericUpDownB02
        '
        Me.NumericUpDownB02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NumericUpDownB02.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDownB02.Location = New System.Drawing.Point(280, 172)
        Me.NumericUpDownB02.Minimum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NumericUpDownB02.Name = "NumericUpDownB02"
        Me.NumericUpDownB02.Size = New System.Drawing.Size(48, 22)
        Me.NumericUpDownB02.TabIndex = 202
        Me.NumericUpDownB02.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDownB02.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'NumericUpDownA01
        '
        Me.NumericUpDownA01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NumericUpDownA01.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDownA01.Location = New System.Drawing.Point(200, 140)
        Me.NumericUpDownA01.Minimum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NumericUpDownA01.Name = "NumericUpDownA01"
        Me.NumericUpDownA01.Size = New System.Drawing.Size(48, 22)
        Me.NumericUpDownA01.TabIndex = 201
        Me.NumericUpDownA01.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDownA01.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'NumericUpDownB01
        '
        Me.NumericUpDownB01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NumericUpDownB01.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDownB01.Location = New System.Drawing.Point(280, 140)
        Me.NumericUpDownB01.Minimum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NumericUpDownB01.Name = "NumericUpDownB01"
        Me.NumericUpDownB01.Size = New System.Drawing.Size(48, 22)
        Me.NumericUpDownB01.TabIndex = 200
        Me.NumericUpDownB01.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDownB01.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label16.Location = New System.Drawing.Point(120, 311)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(56, 16)
        Me.Label16.TabIndex = 209
        Me.Label16.Text = "事象π"
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label11.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11.Location = New System.Drawing.Point(168, 322)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(8, 8)
        Me.Label11.TabIndex = 212
        Me.Label11.Text = "2"
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label14.Location = New System.Drawing.Point(168, 284)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(8, 8)
        Me.Label14.TabIndex = 211
        Me.Label14.Text = "1"
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.Black
        Me.Panel5.ForeColor = System.Drawing.Color.Black
        Me.Panel5.Location = New System.Drawing.Point(112, 252)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(1, 110)
        Me.Panel5.TabIndex = 221
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.Black
        Me.Panel6.ForeColor = System.Drawing.Color.Black
        Me.Panel6.Location = New System.Drawing.Point(344, 252)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(1, 110)
        Me.Panel6.TabIndex = 222
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.Black
        Me.Panel7.ForeColor = System.Drawing.Color.Black
        Me.Panel7.Location = New System.Drawing.Point(264, 252)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(1, 110)
        Me.Panel7.TabIndex = 223
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.Black
        Me.Panel8.ForeColor = System.Drawing.Color.Black
        Me.Panel8.Location = New System.Drawing.Point(184, 252)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(1, 110)
        Me.Panel8.TabIndex = 224
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label19.Location = New System.Drawing.Point(120, 236)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(152, 16)
        Me.Label19.TabIndex = 225
        Me.Label19.Text = "事象π　π　の観測値"
        '
        'Label28
        '
        Me.Label28.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label28.Location = New System.Drawing.Point(208, 252)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(32, 16)
        Me.Label28.TabIndex = 226
        Me.Label28.Text = "あり"
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label17.Location = New System.Drawing.Point(288, 252)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(32, 16)
        Me.Label17.TabIndex = 227
        Me.Label17.Text = "なし"
        '
        'LabelA1B1
        '
        Me.LabelA1B1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelA1B1.Location = New System.Drawing.Point(352, 276)
        Me.LabelA1B1.Name = "LabelA1B1"
        Me.LabelA1B1.Size = New System.Drawing.Size(32, 16)
        Me.LabelA1B1.TabIndex = 228
        Me.LabelA1B1.Text = "あり"
        '
        'LabelA2B2
        '
        Me.LabelA2B2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelA2B2.Location = New System.Drawing.Point(352, 308)
        Me.LabelA2B2.Name = "LabelA2B2"
        Me.LabelA2B2.Size = New System.Drawing.Size(32, 16)
        Me.LabelA2B2.TabIndex = 229
        Me.LabelA2B2.Text = "あり"
        '
        'LabelSUM
        '
        Me.LabelSUM.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelSUM.Location = New System.Drawing.Point(352, 340)
        Me.LabelSUM.Name = "LabelSUM"
        Me.LabelSUM.Size = New System.Drawing.Size(32, 16)
        Me.LabelSUM.TabIndex = 230
        Me.LabelSUM.Text = "あり"
        '
        'LabelB1B2
        '
        Me.LabelB1B2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelB1B2.Location = New System.Drawing.Point(288, 340)
        Me.LabelB1B2.Name = "LabelB1B2"
        Me.LabelB1B2.Size = New System.Drawing.Size(32, 16)
        Me.LabelB1B2.TabIndex = 231
        Me.LabelB1B2.Text = "あり"
        '
        'LabelA1A2
        '
        Me.LabelA1A2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelA1A2.Location = New System.Drawing.Point(208, 340)
        Me.LabelA1A2.Name = "LabelA1A2"
        Me.LabelA1A2.Size = New System.Drawing.Size(32, 16)
        Me.LabelA1A2.TabIndex = 232
        Me.LabelA1A2.Text = "あり"
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.Black
        Me.Panel9.ForeColor = System.Drawing.Color.Black
        Me.Panel9.Location = New System.Drawing.Point(408, 252)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(1, 110)
        Me.Panel9.TabIndex = 233
        '
        'Label54
        '
        Me.Label54.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label54.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label54.Location = New System.Drawing.Point(168, 184)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(8, 8)
        Me.Label54.TabIndex = 237
        Me.Label54.Text = "2"
        '
        'Label56
        '
        Me.Label56.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label56.Location = New System.Drawing.Point(168, 153)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(8, 8)
        Me.Label56.TabIndex = 236
        Me.Label56.Text = "1"
        '
        'Label57
        '
        Me.Label57.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label57.Location = New System.Drawing.Point(120, 174)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(56, 16)
        Me.Label57.TabIndex = 235
        Me.Label57.Text = "事象π"
        '
        'Label58
        '
        Me.Label58.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label58.Location = New System.Drawing.Point(120, 143)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(56, 16)
        Me.Label58.TabIndex = 234
        Me.Label58.Text = "事象π　"
        '
        'Label59
        '
        Me.Label59.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label59.Location = New System.Drawing.Point(120, 100)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(168, 16)
        Me.Label59.TabIndex = 238
        Me.Label59.Text = "事象π　π　の事前情報"
        '
        'Label60
        '
        Me.Label60.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label60.Location = New System.Drawing.Point(208, 120)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(32, 16)
        Me.Label60.TabIndex = 239
        Me.Label60.Text = "あり"
        '
        'Label61
        '
        Me.Label61.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label61.Location = New System.Drawing.Point(288, 120)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(32, 16)
        Me.Label61.TabIndex = 240
        Me.Label61.Text = "なし"
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.Black
        Me.Panel10.ForeColor = System.Drawing.Color.Black
        Me.Panel10.Location = New System.Drawing.Point(344, 116)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(1, 110)
        Me.Panel10.TabIndex = 241
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.Color.Black
        Me.Panel11.ForeColor = System.Drawing.Color.Black
        Me.Panel11.Location = New System.Drawing.Point(408, 116)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(1, 110)
        Me.Panel11.TabIndex = 242
        '
        'Panel12
        '
        Me.Panel12.BackColor = System.Drawing.Color.Black
        Me.Panel12.ForeColor = System.Drawing.Color.Black
        Me.Panel12.Location = New System.Drawing.Point(264, 116)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(1, 110)
        Me.Panel12.TabIndex = 243
        '
        'Panel13
        '
        Me.Panel13.BackColor = System.Drawing.Color.Black
        Me.Panel13.ForeColor = System.Drawing.Color.Black
        Me.Panel13.Location = New System.Drawing.Point(184, 116)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(1, 110)
        Me.Panel13.TabIndex = 244
        '
        'Panel14
        '
        Me.Panel14.BackColor = System.Drawing.Color.Black
        Me.Panel14.ForeColor = System.Drawing.Color.Black
        Me.Panel14.Location = New System.Drawing.Point(112, 116)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(1, 110)
        Me.Panel14.TabIndex = 245
        '
        'Panel15
        '
        Me.Panel15.BackColor = System.Drawing.Color.Black
        Me.Panel15.Location = New System.Drawing.Point(112, 116)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(296, 1)
        Me.Panel15.TabIndex = 246
        '
        'Panel16
        '
        Me.Panel16.BackColor = System.Drawing.Color.Black
        Me.Panel16.Location = New System.Drawing.Point(112, 136)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(296, 1)
        Me.Panel16.TabIndex = 247
        '
        'Panel17
        '
        Me.Panel17.BackColor = System.Drawing.Color.Black
        Me.Panel17.Location = New System.Drawing.Point(112, 164)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(296, 1)
        Me.Panel17.TabIndex = 248
        '
        'Panel18
        '
        Me.Panel18.BackColor = System.Drawing.Color.Black
        Me.Panel18.Location = New System.Drawing.Point(112, 200)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(296, 1)
        Me.Panel18.TabIndex = 249
        '
        'Panel19
        '
        Me.Panel19.BackColor = System.Drawing.Color.Black
        Me.Panel19.Location = New System.Drawing.Point(112, 224)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(296, 1)
        Me.Panel19.TabIndex = 250
        '
        'Panel20
        '
        Me.Panel20.BackColor = System.Drawing.Color.Black
        Me.Panel20.Location = New System.Drawing.Point(112, 252)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(296, 1)
        Me.Panel20.TabIndex = 251
        '
        'Panel21
        '
        Me.Panel21.BackColor = System.Drawing.Color.Black
        Me.Panel21.Location = New System.Drawing.Point(112, 272)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(296, 1)
        Me.Panel21.TabIndex = 252
        '
        'Panel22
        '
        Me.Panel22.BackColor = System.Drawing.Color.Black
        Me.Panel22.Location = New System.Drawing.Point(112, 300)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(296, 1)
        Me.Panel22.TabIndex = 253
        '
        'Panel23
        '
        Me.Panel23.BackColor = System.Drawing.Color.Black
        Me.Panel23.Location = New System.Drawing.Point(112, 336)
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Size = New System.Drawing.Size(296, 1)
        Me.Panel23.TabIndex = 254
        '
        'Panel24
        '
        Me.Panel24.BackColor = System.Drawing.Color.Black
        Me.Panel24.Location = New System.Drawing.Point(112, 360)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New System.Drawing.Size(296, 1)
        Me.Panel24.TabIndex = 255
        '
        'LabelA01B01
        '
        Me.LabelA01B01.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelA01B01.Location = New System.Drawing.Point(352, 140)
        Me.LabelA01B01.Name = "LabelA01B01"
        Me.LabelA01B01.Size = New System.Drawing.Size(32, 16)
        Me.LabelA01B01.TabIndex = 256
        Me.LabelA01B01.Text = "あり"
        '
        'LabelA02B02
        '
        Me.LabelA02B02.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelA02B02.Location = New System.Drawing.Point(352, 172)
        Me.LabelA02B02.Name = "LabelA02B02"
        Me.LabelA02B02.Size = New System.Drawing.Size(32, 16)
        Me.LabelA02B02.TabIndex = 257
        Me.LabelA02B02.Text = "あり"
        '
        'Label0SUM
        '
        Me.Label0SUM.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label0SUM.Location = New System.Drawing.Point(352, 204)
        Me.Label0SUM.Name = "Label0SUM"
        Me.Label0SUM.Size = New System.Drawing.Size(32, 16)
        Me.Label0SUM.TabIndex = 258
        Me.Label0SUM.Text = "あり"
        '
        'LabelB01B02
        '
        Me.LabelB01B02.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelB01B02.Location = New System.Drawing.Point(288, 204)
        Me.LabelB01B02.Name = "LabelB01B02"
        Me.LabelB01B02.Size = New System.Drawing.Size(32, 16)
        Me.LabelB01B02.TabIndex = 259
        Me.LabelB01B02.Text = "あり"
        '
        'LabelA01A02
        '
        Me.LabelA01A02.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelA01A02.Location = New System.Drawing.Point(208, 204)
        Me.LabelA01A02.Name = "LabelA01A02"
        Me.LabelA01A02.Size = New System.Drawing.Size(32, 16)
        Me.LabelA01A02.TabIndex = 260
        Me.LabelA01A02.Text = "あり"
        '
        'HScrollBar1
        '
        Me.HScrollBar1.Location = New System.Drawing.Point(664, 16)
        Me.HScrollBar1.Name = "HScrollBar1"
        Me.HScrollBar1.Size = New System.Drawing.Size(80, 17)
        Me.HScrollBar1.TabIndex = 261
        Me.HScrollBar1.Visible = False
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label12.Location = New System.Drawing.Point(544, 16)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(120, 20)
        Me.Label12.TabIndex = 262
        Me.Label12.Text = "グラフ横軸をずらす"
        Me.Label12.Visible = False
        '
        'ButtonPO
        '
        Me.ButtonPO.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonPO.Location = New System.Drawing.Point(0, 95)
        Me.ButtonPO.Name = "ButtonPO"
        Me.ButtonPO.Size = New System.Drawing.Size(104, 23)
        Me.ButtonPO.TabIndex = 335
        Me.ButtonPO.Text = "画面を印刷する"
        '
        'Button5
        '
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Location = New System.Drawing.Point(0, 118)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(104, 23)
        Me.Button5.TabIndex = 334
        Me.Button5.Text = "初期表示"
        '
        'Panelmid
        '
        Me.Panelmid.BackColor = System.Drawing.SystemColors.ControlText
        Me.Panelmid.Location = New System.Drawing.Point(700, 300)
        Me.Panelmid.Name = "Panelmid"
        Me.Panelmid.Size = New System.Drawing.Size(1, 4)
        Me.Panelmid.TabIndex = 336
        '
        'LabelKagen
        '
        Me.LabelKagen.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.LabelKagen.Location = New System.Drawing.Point(496, 360)
        Me.LabelKagen.Name = "LabelKagen"
        Me.LabelKagen.Size = New System.Drawing.Size(32, 15)
        Me.LabelKagen.TabIndex = 169
        Me.LabelKagen.Text = "-100"
        Me.LabelKagen.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'FormExtra3
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.ClientSize = New System.Drawing.Size(994, 476)
        Me.Controls.Add(Me.Panelmid)
        Me.Controls.Add(Me.ButtonPO)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.HScrollBar1)
        Me.Controls.Add(Me.LabelA01A02)
        Me.Controls.Add(Me.LabelB01B02)
        Me.Controls.Add(Me.Label0SUM)
        Me.Controls.Add(Me.LabelA02B02)
        Me.Controls.Add(Me.LabelA01B01)
        Me.Controls.Add(Me.Panel24)
        Me.Controls.Add(Me.Panel23)
        Me.Controls.Add(Me.Panel22)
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
        Me.Controls.Add(Me.Panel10)
        Me.Controls.Add(Me.Label61)
        Me.Controls.Add(Me.Label60)
        Me.Controls.Add(Me.Label59)
        Me.Controls.Add(Me.Label54)
        Me.Controls.Add(Me.Label56)
        Me.Controls.Add(Me.Label57)
        Me.Controls.Add(Me.Label58)
        Me.Controls.Add(Me.Panel9)
        Me.Controls.Add(Me.LabelA1A2)
        Me.Controls.Add(Me.LabelB1B2)
        Me.Controls.Add(Me.LabelSUM)
        Me.Controls.Add(Me.LabelA2B2)
        Me.Controls.Add(Me.LabelA1B1)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Panel8)
        Me.Controls.Add(Me.Panel7)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.NumericUpDownA02)
        Me.Controls.Add(Me.NumericUpDownB02)
        Me.Controls.Add(Me.NumericUpDownA01)
        Me.Controls.Add(Me.NumericUpDownB01)
        Me.Controls.Add(Me.NumericUpDownA2)
        Me.Controls.Add(Me.NumericUpDownB2)
        Me.Controls.Add(Me.NumericUpDownA1)
        Me.Controls.Add(Me.NumericUpDownB1)
        Me.Controls.Add(Me.Label53)
        Me.Controls.Add(Me.Label203)
        Me.Controls.Add(Me.Label55)
        Me.Controls.Add(Me.Label202)
        Me.Controls.Add(Me.Labelpost)
        Me.Controls.Add(Me.Label45)
        Me.Controls.Add(Me.Label201)
        Me.Controls.Add(Me.Label50)
        Me.Controls.Add(Me.Label200)
        Me.Controls.Add(Me.probValue)
        Me.Controls.Add(Me.Label41)
        Me.Controls.Add(Me.Label49)
        Me.Controls.Add(Me.Label48)
        Me.Controls.Add(Me.Label47)
        Me.Controls.Add(Me.LabelKakushin2)
        Me.Controls.Add(Me.LabelKakushin)
        Me.Controls.Add(Me.Label44)
        Me.Controls.Add(Me.Label43)
        Me.Controls.Add(Me.LabelKagen)
        Me.Controls.Add(Me.LabelJogen)
        Me.Controls.Add(Me.Label40)
        Me.Controls.Add(Me.Label39)
        Me.Controls.Add(Me.TrackBarKagen)
        Me.Controls.Add(Me.PanelJogen)
        Me.Controls.Add(Me.TrackBarJogen)
        Me.Controls.Add(Me.Label38)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.LabelPreheikin)
        Me.Controls.Add(Me.LabelPrebunsan)
        Me.Controls.Add(Me.LabelJigobunsan)
        Me.Controls.Add(Me.LabelJigoheikin)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.RadioButton2)
        Me.Controls.Add(Me.RadioButton1)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.PanelKagen)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(1010, 515)
        Me.Name = "FormExtra3"
        Me.ShowInTaskbar = False
        Me.Text = "(その他)二つの割合の事後分布を対数オッズ比の形で推測する。"
        CType(Me.TrackBarJogen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBarKagen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownB1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownA1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownA2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownB2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownA02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownB02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownA01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownB01, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。 
    'コード エディタを使って変更しないでください。
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents LabelJigoheikin As System.Windows.Forms.Label
    Friend WithEvents LabelJigobunsan As System.Windows.Forms.Label
    Friend WithEvents LabelPrebunsan As System.Windows.Forms.Label
    Friend WithEvents LabelPreheikin As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents PanelKagen As System.Windows.Forms.Panel
    Friend WithEvents PanelJogen As System.Windows.Forms.Panel
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents LabelKakushin As System.Windows.Forms.Label
    Friend WithEvents LabelKakushin2 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents LabelJogen As System.Windows.Forms.Label
    Friend WithEvents TrackBarJogen As System.Windows.Forms.TrackBar
    Friend WithEvents TrackBarKagen As System.Windows.Forms.TrackBar
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents probValue As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label201 As System.Windows.Forms.Label
    Friend WithEvents Label200 As System.Windows.Forms.Label
    Friend WithEvents Label203 As System.Windows.Forms.Label
    Friend WithEvents Label202 As System.Windows.Forms.Label
    Friend WithEvents Labelpost As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownB1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownA1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownA2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownB2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownA02 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownB02 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownA01 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownB01 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents Panel13 As System.Windows.Forms.Panel
    Friend WithEvents Panel14 As System.Windows.Forms.Panel
    Friend WithEvents Panel15 As System.Windows.Forms.Panel
    Friend WithEvents Panel16 As System.Windows.Forms.Panel
    Friend WithEvents Panel17 As System.Windows.Forms.Panel
    Friend WithEvents Panel18 As System.Windows.Forms.Panel
    Friend WithEvents Panel19 As System.Windows.Forms.Panel
    Friend WithEvents Panel20 As System.Windows.Forms.Panel
    Friend WithEvents Panel21 As System.Windows.Forms.Panel
    Friend WithEvents Panel22 As System.Windows.Forms.Panel
    Friend WithEvents Panel23 As System.Windows.Forms.Panel
    Friend WithEvents Panel24 As System.Windows.Forms.Panel
    Friend WithEvents LabelA1B1 As System.Windows.Forms.Label
    Friend WithEvents LabelA2B2 As System.Windows.Forms.Label
    Friend WithEvents LabelSUM As System.Windows.Forms.Label
    Friend WithEvents LabelB1B2 As System.Windows.Forms.Label
    Friend WithEvents LabelA1A2 As System.Windows.Forms.Label
    Friend WithEvents LabelA01B01 As System.Windows.Forms.Label
    Friend WithEvents LabelA02B02 As System.Windows.Forms.Label
    Friend WithEvents Label0SUM As System.Windows.Forms.Label
    Friend WithEvents LabelB01B02 As System.Windows.Forms.Label
    Friend WithEvents LabelA01A02 As System.Windows.Forms.Label
    Friend WithEvents HScrollBar1 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents ButtonPO As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Panelmid As System.Windows.Forms.Panel
    Friend WithEvents LabelKagen As System.Windows.Forms.Label
#End Region

End Class
