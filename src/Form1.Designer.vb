Partial Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows フォーム デザイナで生成されたコード "

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    Friend WithEvents switch As System.Windows.Forms.Button
    Friend WithEvents Labelpostdist As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents NumericUpDown2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents maeHeikinBar As System.Windows.Forms.TrackBar
    Friend WithEvents maebunsanBar As System.Windows.Forms.TrackBar
    Friend WithEvents kichibunsanBar As System.Windows.Forms.TrackBar
    Friend WithEvents kansokuheikinBar As System.Windows.Forms.TrackBar
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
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
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents LabelJigoheikin As System.Windows.Forms.Label
    Friend WithEvents LabelJigobunsan As System.Windows.Forms.Label
    Friend WithEvents LabelPrebunsan As System.Windows.Forms.Label
    Friend WithEvents LabelPreheikin As System.Windows.Forms.Label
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
    Friend WithEvents LabelKagen As System.Windows.Forms.Label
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
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents HScrollBar1 As System.Windows.Forms.HScrollBar
    Friend WithEvents Labelmid As System.Windows.Forms.Label
    Friend WithEvents Labelleft As System.Windows.Forms.Label
    Friend WithEvents Labelright As System.Windows.Forms.Label
    Friend WithEvents ButtonVer As System.Windows.Forms.Button
    Friend WithEvents ButtonPO As System.Windows.Forms.Button
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Panelmid As System.Windows.Forms.Panel

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.PanelKagen = New System.Windows.Forms.Panel()
        Me.ButtonVer = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.NumericUpDown2 = New System.Windows.Forms.NumericUpDown()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.maeHeikinBar = New System.Windows.Forms.TrackBar()
        Me.maebunsanBar = New System.Windows.Forms.TrackBar()
        Me.kichibunsanBar = New System.Windows.Forms.TrackBar()
        Me.kansokuheikinBar = New System.Windows.Forms.TrackBar()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.LabelJigoheikin = New System.Windows.Forms.Label()
        Me.LabelJigobunsan = New System.Windows.Forms.Label()
        Me.LabelPrebunsan = New System.Windows.Forms.Label()
        Me.LabelPreheikin = New System.Windows.Forms.Label()
        Me.Labelleft = New System.Windows.Forms.Label()
        Me.Labelmid = New System.Windows.Forms.Label()
        Me.Labelright = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.TrackBarJogen = New System.Windows.Forms.TrackBar()
        Me.TrackBarKagen = New System.Windows.Forms.TrackBar()
        Me.PanelJogen = New System.Windows.Forms.Panel()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.LabelJogen = New System.Windows.Forms.Label()
        Me.LabelKagen = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.LabelKakushin = New System.Windows.Forms.Label()
        Me.LabelKakushin2 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label201 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label200 = New System.Windows.Forms.Label()
        Me.probValue = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label203 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label202 = New System.Windows.Forms.Label()
        Me.Labelpost = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.HScrollBar1 = New System.Windows.Forms.HScrollBar()
        Me.ButtonPO = New System.Windows.Forms.Button()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Panelmid = New System.Windows.Forms.Panel()
        Me.switch = New System.Windows.Forms.Button()
        Me.Labelpostdist = New System.Windows.Forms.Label()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.maeHeikinBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.maebunsanBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.kichibunsanBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.kansokuheikinBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBarJogen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBarKagen, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Location = New System.Drawing.Point(0, 69)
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
        'ButtonVer
        '
        Me.ButtonVer.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonVer.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonVer.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonVer.Location = New System.Drawing.Point(0, 46)
        Me.ButtonVer.Name = "ButtonVer"
        Me.ButtonVer.Size = New System.Drawing.Size(104, 24)
        Me.ButtonVer.TabIndex = 25
        Me.ButtonVer.Text = "バージョン情報"
        '
        'Button3
        '
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button3.Location = New System.Drawing.Point(0, 23)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(104, 23)
        Me.Button3.TabIndex = 26
        Me.Button3.Text = "Menuにもどる"
        '
        'Button4
        '
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Location = New System.Drawing.Point(0, 0)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(104, 23)
        Me.Button4.TabIndex = 27
        Me.Button4.Text = "説明書を見る"
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.Location = New System.Drawing.Point(168, 32)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(272, 40)
        Me.Label8.TabIndex = 28
        Me.Label8.Text = "平均についての事前情報が全く得られていない場合"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.Location = New System.Drawing.Point(168, 80)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(264, 48)
        Me.Label9.TabIndex = 29
        Me.Label9.Text = "平均についての事前情報が自然共役事前分布(平均μ  ,分散σ    の正規分布)として得られている" & _
        "場合"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'RadioButton1
        '
        Me.RadioButton1.Checked = True
        Me.RadioButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton1.Location = New System.Drawing.Point(152, 40)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(16, 24)
        Me.RadioButton1.TabIndex = 30
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "RadioButton1"
        '
        'RadioButton2
        '
        Me.RadioButton2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton2.Location = New System.Drawing.Point(152, 88)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(16, 24)
        Me.RadioButton2.TabIndex = 31
        Me.RadioButton2.Text = "RadioButton2"
        '
        'NumericUpDown2
        '
        Me.NumericUpDown2.BackColor = System.Drawing.Color.White
        Me.NumericUpDown2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NumericUpDown2.Location = New System.Drawing.Point(160, 264)
        Me.NumericUpDown2.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.NumericUpDown2.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown2.Name = "NumericUpDown2"
        Me.NumericUpDown2.ReadOnly = True
        Me.NumericUpDown2.Size = New System.Drawing.Size(48, 19)
        Me.NumericUpDown2.TabIndex = 33
        Me.NumericUpDown2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown2.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.Location = New System.Drawing.Point(8, 264)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(146, 27)
        Me.Label10.TabIndex = 34
        Me.Label10.Text = "観測値標本数　ｎ"
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11.Location = New System.Drawing.Point(8, 301)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(160, 36)
        Me.Label11.TabIndex = 35
        Me.Label11.Text = "観測値の平均　ｘ"
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label12.Location = New System.Drawing.Point(8, 232)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(146, 32)
        Me.Label12.TabIndex = 37
        Me.Label12.Text = "既知の分散σ"
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label13.Location = New System.Drawing.Point(8, 192)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(160, 16)
        Me.Label13.TabIndex = 41
        Me.Label13.Text = "事前分布の分散σ"
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label14.Location = New System.Drawing.Point(8, 162)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(136, 16)
        Me.Label14.TabIndex = 39
        Me.Label14.Text = "事前分布の平均μ"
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
        'maeHeikinBar
        '
        Me.maeHeikinBar.AutoSize = False
        Me.maeHeikinBar.LargeChange = 1
        Me.maeHeikinBar.Location = New System.Drawing.Point(208, 160)
        Me.maeHeikinBar.Maximum = 1000
        Me.maeHeikinBar.Minimum = -1000
        Me.maeHeikinBar.Name = "maeHeikinBar"
        Me.maeHeikinBar.Size = New System.Drawing.Size(230, 45)
        Me.maeHeikinBar.TabIndex = 43
        Me.maeHeikinBar.TickFrequency = 1000
        Me.maeHeikinBar.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'maebunsanBar
        '
        Me.maebunsanBar.AutoSize = False
        Me.maebunsanBar.LargeChange = 1
        Me.maebunsanBar.Location = New System.Drawing.Point(208, 192)
        Me.maebunsanBar.Maximum = 1000
        Me.maebunsanBar.Minimum = 1
        Me.maebunsanBar.Name = "maebunsanBar"
        Me.maebunsanBar.Size = New System.Drawing.Size(230, 45)
        Me.maebunsanBar.TabIndex = 47
        Me.maebunsanBar.TickFrequency = 40
        Me.maebunsanBar.TickStyle = System.Windows.Forms.TickStyle.None
        Me.maebunsanBar.Value = 10
        '
        'kichibunsanBar
        '
        Me.kichibunsanBar.AutoSize = False
        Me.kichibunsanBar.LargeChange = 1
        Me.kichibunsanBar.Location = New System.Drawing.Point(208, 232)
        Me.kichibunsanBar.Maximum = 1000
        Me.kichibunsanBar.Minimum = 1
        Me.kichibunsanBar.Name = "kichibunsanBar"
        Me.kichibunsanBar.Size = New System.Drawing.Size(230, 45)
        Me.kichibunsanBar.TabIndex = 48
        Me.kichibunsanBar.TickFrequency = 40
        Me.kichibunsanBar.TickStyle = System.Windows.Forms.TickStyle.None
        Me.kichibunsanBar.Value = 100
        '
        'kansokuheikinBar
        '
        Me.kansokuheikinBar.AutoSize = False
        Me.kansokuheikinBar.LargeChange = 1
        Me.kansokuheikinBar.Location = New System.Drawing.Point(208, 296)
        Me.kansokuheikinBar.Maximum = 1000
        Me.kansokuheikinBar.Minimum = -1000
        Me.kansokuheikinBar.Name = "kansokuheikinBar"
        Me.kansokuheikinBar.Size = New System.Drawing.Size(230, 45)
        Me.kansokuheikinBar.TabIndex = 49
        Me.kansokuheikinBar.TickFrequency = 100
        Me.kansokuheikinBar.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label16.Location = New System.Drawing.Point(152, 160)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(56, 24)
        Me.Label16.TabIndex = 50
        Me.Label16.Text = "0"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label17.Location = New System.Drawing.Point(160, 192)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(48, 24)
        Me.Label17.TabIndex = 51
        Me.Label17.Text = "10"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label19.Location = New System.Drawing.Point(147, 296)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(61, 24)
        Me.Label19.TabIndex = 52
        Me.Label19.Text = "0"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label18.Location = New System.Drawing.Point(160, 232)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(48, 24)
        Me.Label18.TabIndex = 53
        Me.Label18.Text = "100"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(16, 448)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(232, 16)
        Me.Label26.TabIndex = 104
        Me.Label26.Text = "（ N(μ，σ　  ) は正規分布 ）"
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(386, 392)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(16, 16)
        Me.Label25.TabIndex = 103
        Me.Label25.Text = "）"
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(360, 360)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(16, 16)
        Me.Label24.TabIndex = 102
        Me.Label24.Text = "）"
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(307, 392)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(10, 16)
        Me.Label23.TabIndex = 101
        Me.Label23.Text = "，"
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(296, 360)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(16, 16)
        Me.Label22.TabIndex = 100
        Me.Label22.Text = "，"
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(232, 392)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(16, 16)
        Me.Label21.TabIndex = 99
        Me.Label21.Text = "（"
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(232, 360)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(16, 16)
        Me.Label20.TabIndex = 98
        Me.Label20.Text = "（"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(216, 392)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(16, 16)
        Me.Label5.TabIndex = 97
        Me.Label5.Text = "N"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(216, 360)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(16, 16)
        Me.Label7.TabIndex = 96
        Me.Label7.Text = "N"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label6.Location = New System.Drawing.Point(200, 392)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(8, 16)
        Me.Label6.TabIndex = 95
        Me.Label6.Text = "："
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label27.Location = New System.Drawing.Point(200, 360)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(8, 16)
        Me.Label27.TabIndex = 94
        Me.Label27.Text = "："
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label3.ForeColor = System.Drawing.Color.Blue
        Me.Label3.Location = New System.Drawing.Point(152, 360)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(48, 16)
        Me.Label3.TabIndex = 56
        Me.Label3.Text = "（青線）"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label2.Location = New System.Drawing.Point(16, 392)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(136, 32)
        Me.Label2.TabIndex = 55
        Me.Label2.Text = "母集団の平均の事後分布"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label1.Location = New System.Drawing.Point(16, 360)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(136, 29)
        Me.Label1.TabIndex = 54
        Me.Label1.Text = "母集団の平均の事前分布"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label4.ForeColor = System.Drawing.Color.Red
        Me.Label4.Location = New System.Drawing.Point(152, 392)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(48, 16)
        Me.Label4.TabIndex = 57
        Me.Label4.Text = "（赤線）"
        '
        'Label35
        '
        Me.Label35.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label35.Location = New System.Drawing.Point(264, 104)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(16, 8)
        Me.Label35.TabIndex = 131
        Me.Label35.Text = "0"
        '
        'Label28
        '
        Me.Label28.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label28.Location = New System.Drawing.Point(328, 96)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(16, 8)
        Me.Label28.TabIndex = 132
        Me.Label28.Text = "2"
        '
        'Label29
        '
        Me.Label29.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label29.Location = New System.Drawing.Point(322, 104)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(14, 8)
        Me.Label29.TabIndex = 133
        Me.Label29.Text = "0"
        '
        'Label30
        '
        Me.Label30.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label30.Location = New System.Drawing.Point(128, 168)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(16, 8)
        Me.Label30.TabIndex = 134
        Me.Label30.Text = "0"
        '
        'Label31
        '
        Me.Label31.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label31.Location = New System.Drawing.Point(96, 232)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(16, 8)
        Me.Label31.TabIndex = 135
        Me.Label31.Text = "2"
        '
        'Label32
        '
        Me.Label32.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label32.Location = New System.Drawing.Point(136, 192)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(16, 8)
        Me.Label32.TabIndex = 136
        Me.Label32.Text = "2"
        '
        'Label33
        '
        Me.Label33.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label33.Location = New System.Drawing.Point(128, 200)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(16, 8)
        Me.Label33.TabIndex = 137
        Me.Label33.Text = "0"
        '
        'LabelJigoheikin
        '
        Me.LabelJigoheikin.Location = New System.Drawing.Point(240, 392)
        Me.LabelJigoheikin.Name = "LabelJigoheikin"
        Me.LabelJigoheikin.Size = New System.Drawing.Size(60, 15)
        Me.LabelJigoheikin.TabIndex = 138
        Me.LabelJigoheikin.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelJigobunsan
        '
        Me.LabelJigobunsan.Location = New System.Drawing.Point(323, 392)
        Me.LabelJigobunsan.Name = "LabelJigobunsan"
        Me.LabelJigobunsan.Size = New System.Drawing.Size(60, 15)
        Me.LabelJigobunsan.TabIndex = 139
        Me.LabelJigobunsan.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelPrebunsan
        '
        Me.LabelPrebunsan.Location = New System.Drawing.Point(312, 360)
        Me.LabelPrebunsan.Name = "LabelPrebunsan"
        Me.LabelPrebunsan.Size = New System.Drawing.Size(48, 16)
        Me.LabelPrebunsan.TabIndex = 140
        Me.LabelPrebunsan.Text = "10"
        Me.LabelPrebunsan.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelPreheikin
        '
        Me.LabelPreheikin.Location = New System.Drawing.Point(248, 360)
        Me.LabelPreheikin.Name = "LabelPreheikin"
        Me.LabelPreheikin.Size = New System.Drawing.Size(48, 16)
        Me.LabelPreheikin.TabIndex = 141
        Me.LabelPreheikin.Text = "0"
        Me.LabelPreheikin.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Labelleft
        '
        Me.Labelleft.Location = New System.Drawing.Point(438, 304)
        Me.Labelleft.Name = "Labelleft"
        Me.Labelleft.Size = New System.Drawing.Size(36, 16)
        Me.Labelleft.TabIndex = 142
        Me.Labelleft.Text = "-100"
        '
        'Labelmid
        '
        Me.Labelmid.Location = New System.Drawing.Point(683, 304)
        Me.Labelmid.Name = "Labelmid"
        Me.Labelmid.Size = New System.Drawing.Size(34, 16)
        Me.Labelmid.TabIndex = 143
        Me.Labelmid.Text = "0"
        Me.Labelmid.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Labelright
        '
        Me.Labelright.Location = New System.Drawing.Point(936, 304)
        Me.Labelright.Name = "Labelright"
        Me.Labelright.Size = New System.Drawing.Size(32, 16)
        Me.Labelright.TabIndex = 144
        Me.Labelright.Text = "100"
        '
        'Label38
        '
        Me.Label38.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label38.Location = New System.Drawing.Point(72, 448)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(16, 8)
        Me.Label38.TabIndex = 145
        Me.Label38.Text = "2"
        '
        'TrackBarJogen
        '
        Me.TrackBarJogen.LargeChange = 1
        Me.TrackBarJogen.Location = New System.Drawing.Point(568, 320)
        Me.TrackBarJogen.Maximum = 250
        Me.TrackBarJogen.Name = "TrackBarJogen"
        Me.TrackBarJogen.Size = New System.Drawing.Size(392, 45)
        Me.TrackBarJogen.TabIndex = 164
        Me.TrackBarJogen.TickFrequency = 5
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
        Me.Label39.Location = New System.Drawing.Point(442, 360)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(86, 16)
        Me.Label39.TabIndex = 166
        Me.Label39.Text = "範囲下限"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label40
        '
        Me.Label40.Location = New System.Drawing.Point(440, 328)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(88, 16)
        Me.Label40.TabIndex = 167
        Me.Label40.Text = "範囲上限"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelJogen
        '
        Me.LabelJogen.Location = New System.Drawing.Point(528, 328)
        Me.LabelJogen.Name = "LabelJogen"
        Me.LabelJogen.Size = New System.Drawing.Size(40, 15)
        Me.LabelJogen.TabIndex = 168
        Me.LabelJogen.Text = "100"
        Me.LabelJogen.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelKagen
        '
        Me.LabelKagen.Location = New System.Drawing.Point(528, 360)
        Me.LabelKagen.Name = "LabelKagen"
        Me.LabelKagen.Size = New System.Drawing.Size(40, 15)
        Me.LabelKagen.TabIndex = 169
        Me.LabelKagen.Text = "-100"
        Me.LabelKagen.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label43
        '
        Me.Label43.Location = New System.Drawing.Point(16, 424)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(144, 15)
        Me.Label43.TabIndex = 170
        Me.Label43.Text = "事後分布の95％確信区間"
        '
        'Label44
        '
        Me.Label44.Location = New System.Drawing.Point(160, 424)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(16, 23)
        Me.Label44.TabIndex = 171
        Me.Label44.Text = "("
        '
        'LabelKakushin
        '
        Me.LabelKakushin.Location = New System.Drawing.Point(176, 424)
        Me.LabelKakushin.Name = "LabelKakushin"
        Me.LabelKakushin.Size = New System.Drawing.Size(60, 15)
        Me.LabelKakushin.TabIndex = 172
        Me.LabelKakushin.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelKakushin2
        '
        Me.LabelKakushin2.Location = New System.Drawing.Point(251, 424)
        Me.LabelKakushin2.Name = "LabelKakushin2"
        Me.LabelKakushin2.Size = New System.Drawing.Size(60, 15)
        Me.LabelKakushin2.TabIndex = 173
        Me.LabelKakushin2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label47
        '
        Me.Label47.Location = New System.Drawing.Point(236, 424)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(16, 15)
        Me.Label47.TabIndex = 174
        Me.Label47.Text = "±"
        '
        'Label49
        '
        Me.Label49.Location = New System.Drawing.Point(313, 424)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(8, 16)
        Me.Label49.TabIndex = 176
        Me.Label49.Text = ")"
        '
        'Label48
        '
        Me.Label48.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label48.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label48.Location = New System.Drawing.Point(440, 392)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(160, 39)
        Me.Label48.TabIndex = 175
        Me.Label48.Text = "事前分布で平均μ　が"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label41
        '
        Me.Label41.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label41.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label41.Location = New System.Drawing.Point(440, 440)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(160, 38)
        Me.Label41.TabIndex = 177
        Me.Label41.Text = "事後分布で平均μ　が"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label45
        '
        Me.Label45.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label45.Location = New System.Drawing.Point(720, 408)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(182, 18)
        Me.Label45.TabIndex = 182
        Me.Label45.Text = "の範囲で存在する確率≒"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label201
        '
        Me.Label201.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label201.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label201.Location = New System.Drawing.Point(600, 408)
        Me.Label201.Name = "Label201"
        Me.Label201.Size = New System.Drawing.Size(52, 18)
        Me.Label201.TabIndex = 181
        Me.Label201.Text = "1"
        Me.Label201.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label50
        '
        Me.Label50.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label50.Location = New System.Drawing.Point(652, 408)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(14, 18)
        Me.Label50.TabIndex = 180
        Me.Label50.Text = "と"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label200
        '
        Me.Label200.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label200.Location = New System.Drawing.Point(668, 408)
        Me.Label200.Name = "Label200"
        Me.Label200.Size = New System.Drawing.Size(52, 18)
        Me.Label200.TabIndex = 179
        Me.Label200.Text = "0"
        Me.Label200.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'probValue
        '
        Me.probValue.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.probValue.Location = New System.Drawing.Point(896, 408)
        Me.probValue.Name = "probValue"
        Me.probValue.Size = New System.Drawing.Size(80, 18)
        Me.probValue.TabIndex = 178
        Me.probValue.Text = "1"
        Me.probValue.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label53
        '
        Me.Label53.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label53.Location = New System.Drawing.Point(720, 440)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(182, 18)
        Me.Label53.TabIndex = 188
        Me.Label53.Text = "の範囲で存在する確率≒"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label203
        '
        Me.Label203.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label203.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label203.Location = New System.Drawing.Point(600, 440)
        Me.Label203.Name = "Label203"
        Me.Label203.Size = New System.Drawing.Size(52, 18)
        Me.Label203.TabIndex = 187
        Me.Label203.Text = "1"
        Me.Label203.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label55
        '
        Me.Label55.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label55.Location = New System.Drawing.Point(652, 440)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(14, 18)
        Me.Label55.TabIndex = 186
        Me.Label55.Text = "と"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label202
        '
        Me.Label202.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label202.Location = New System.Drawing.Point(668, 440)
        Me.Label202.Name = "Label202"
        Me.Label202.Size = New System.Drawing.Size(52, 18)
        Me.Label202.TabIndex = 185
        Me.Label202.Text = "0"
        Me.Label202.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Labelpost
        '
        Me.Labelpost.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Labelpost.Location = New System.Drawing.Point(896, 440)
        Me.Labelpost.Name = "Labelpost"
        Me.Labelpost.Size = New System.Drawing.Size(80, 18)
        Me.Labelpost.TabIndex = 184
        Me.Labelpost.Text = "1"
        Me.Labelpost.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label42
        '
        Me.Label42.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label42.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label42.Location = New System.Drawing.Point(568, 416)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(16, 8)
        Me.Label42.TabIndex = 189
        Me.Label42.Text = "0"
        '
        'Button5
        '
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Location = New System.Drawing.Point(0, 115)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(104, 23)
        Me.Button5.TabIndex = 261
        Me.Button5.Text = "初期表示"
        '
        'Label46
        '
        Me.Label46.Location = New System.Drawing.Point(544, 16)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(96, 16)
        Me.Label46.TabIndex = 263
        Me.Label46.Text = "グラフ横軸をずらす"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'HScrollBar1
        '
        Me.HScrollBar1.Location = New System.Drawing.Point(648, 16)
        Me.HScrollBar1.Maximum = 909
        Me.HScrollBar1.Minimum = -900
        Me.HScrollBar1.Name = "HScrollBar1"
        Me.HScrollBar1.Size = New System.Drawing.Size(112, 16)
        Me.HScrollBar1.TabIndex = 264
        '
        'ButtonPO
        '
        Me.ButtonPO.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonPO.Location = New System.Drawing.Point(0, 92)
        Me.ButtonPO.Name = "ButtonPO"
        Me.ButtonPO.Size = New System.Drawing.Size(104, 23)
        Me.ButtonPO.TabIndex = 265
        Me.ButtonPO.Text = "画面を印刷する"
        '
        'Label34
        '
        Me.Label34.Location = New System.Drawing.Point(104, 294)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(16, 6)
        Me.Label34.TabIndex = 266
        Me.Label34.Text = "―"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panelmid
        '
        Me.Panelmid.BackColor = System.Drawing.SystemColors.ControlText
        Me.Panelmid.Location = New System.Drawing.Point(700, 300)
        Me.Panelmid.Name = "Panelmid"
        Me.Panelmid.Size = New System.Drawing.Size(1, 4)
        Me.Panelmid.TabIndex = 267
        '
        'switch
        '
        Me.switch.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.switch.Location = New System.Drawing.Point(0, 137)
        Me.switch.Name = "switch"
        Me.switch.Size = New System.Drawing.Size(104, 22)
        Me.switch.TabIndex = 268
        Me.switch.Text = "日/英"
        Me.switch.UseVisualStyleBackColor = True
        '
        'Labelpostdist
        '
        Me.Labelpostdist.AutoSize = True
        Me.Labelpostdist.Location = New System.Drawing.Point(189, 448)
        Me.Labelpostdist.Name = "Labelpostdist"
        Me.Labelpostdist.Size = New System.Drawing.Size(0, 12)
        Me.Labelpostdist.TabIndex = 269
        '
        'Form1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.ClientSize = New System.Drawing.Size(994, 476)
        Me.Controls.Add(Me.Labelpostdist)
        Me.Controls.Add(Me.switch)
        Me.Controls.Add(Me.Panelmid)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.ButtonPO)
        Me.Controls.Add(Me.HScrollBar1)
        Me.Controls.Add(Me.Label46)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Label42)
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
        Me.Controls.Add(Me.Labelright)
        Me.Controls.Add(Me.Labelmid)
        Me.Controls.Add(Me.Labelleft)
        Me.Controls.Add(Me.LabelPreheikin)
        Me.Controls.Add(Me.LabelPrebunsan)
        Me.Controls.Add(Me.LabelJigobunsan)
        Me.Controls.Add(Me.LabelJigoheikin)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.Label35)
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
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.kansokuheikinBar)
        Me.Controls.Add(Me.kichibunsanBar)
        Me.Controls.Add(Me.maebunsanBar)
        Me.Controls.Add(Me.maeHeikinBar)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label12)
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
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.PanelKagen)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(1010, 515)
        Me.Name = "Form1"
        Me.ShowInTaskbar = False
        Me.Text = "正規母集団の分散が既知で、平均を推測"
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.maeHeikinBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.maebunsanBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.kichibunsanBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.kansokuheikinBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBarJogen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBarKagen, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

#End Region

End Class
