Partial Class Form3
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then components.Dispose()
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents switch As System.Windows.Forms.Button

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents NumericUpDown1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents heihouwaBar As System.Windows.Forms.TrackBar
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Labela As System.Windows.Forms.Label
    Friend WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents Labelb As System.Windows.Forms.Label
    Friend WithEvents Labelc As System.Windows.Forms.Label
    Friend WithEvents Labeld As System.Windows.Forms.Label
    Friend WithEvents Labele As System.Windows.Forms.Label
    Friend WithEvents Labelｆ As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents maeHeikinBar As System.Windows.Forms.TrackBar
    Friend WithEvents LabelmaeHeikin As System.Windows.Forms.Label
    Friend WithEvents Labelmaebunsan As System.Windows.Forms.Label
    Friend WithEvents maeshakuBar As System.Windows.Forms.TrackBar
    Friend WithEvents kansokuheikinBar As System.Windows.Forms.TrackBar
    Friend WithEvents Labelkansokuheikin As System.Windows.Forms.Label
    Friend WithEvents Labelheihouwa As System.Windows.Forms.Label
    Friend WithEvents Label101 As System.Windows.Forms.Label
    Friend WithEvents Label102 As System.Windows.Forms.Label
    Friend WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents Label104 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents LabelKakushin2 As System.Windows.Forms.Label
    Friend WithEvents LabelKakushin As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents TrackBarJogen As System.Windows.Forms.TrackBar
    Friend WithEvents TrackBarKagen As System.Windows.Forms.TrackBar
    Friend WithEvents PanelKagen As System.Windows.Forms.Panel
    Friend WithEvents PanelJogen As System.Windows.Forms.Panel
    Friend WithEvents LabelKagen As System.Windows.Forms.Label
    Friend WithEvents LabelJogen As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents probValue As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label203 As System.Windows.Forms.Label
    Friend WithEvents Label202 As System.Windows.Forms.Label
    Friend WithEvents Label201 As System.Windows.Forms.Label
    Friend WithEvents Label200 As System.Windows.Forms.Label
    Friend WithEvents Labelpost As System.Windows.Forms.Label
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents HScrollBar1 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Labelleft As System.Windows.Forms.Label
    Friend WithEvents Labelmid As System.Windows.Forms.Label
    Friend WithEvents Labelright As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label5003 As System.Windows.Forms.Label
    Friend WithEvents Label5002 As System.Windows.Forms.Label
    Friend WithEvents Label5001 As System.Windows.Forms.Label
    Friend WithEvents Label5000 As System.Windows.Forms.Label
    Friend WithEvents Label5004 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents ButtonVer As System.Windows.Forms.Button
    Friend WithEvents ButtonPO As System.Windows.Forms.Button
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Panelmid As System.Windows.Forms.Panel
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.PanelKagen = New System.Windows.Forms.Panel()
        Me.heihouwaBar = New System.Windows.Forms.TrackBar()
        Me.maeshakuBar = New System.Windows.Forms.TrackBar()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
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
        Me.Label17 = New System.Windows.Forms.Label()
        Me.kansokuheikinBar = New System.Windows.Forms.TrackBar()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.maeHeikinBar = New System.Windows.Forms.TrackBar()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.LabelmaeHeikin = New System.Windows.Forms.Label()
        Me.Labelmaebunsan = New System.Windows.Forms.Label()
        Me.Labelkansokuheikin = New System.Windows.Forms.Label()
        Me.Labelheihouwa = New System.Windows.Forms.Label()
        Me.Labelleft = New System.Windows.Forms.Label()
        Me.Labelmid = New System.Windows.Forms.Label()
        Me.Labelright = New System.Windows.Forms.Label()
        Me.TrackBarJogen = New System.Windows.Forms.TrackBar()
        Me.TrackBarKagen = New System.Windows.Forms.TrackBar()
        Me.PanelJogen = New System.Windows.Forms.Panel()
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
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.HScrollBar1 = New System.Windows.Forms.HScrollBar()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label5003 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label5002 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label5001 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label5000 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label5004 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.ButtonPO = New System.Windows.Forms.Button()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Panelmid = New System.Windows.Forms.Panel()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.switch = New System.Windows.Forms.Button()
        CType(Me.heihouwaBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.maeshakuBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.kansokuheikinBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.maeHeikinBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBarJogen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBarKagen, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.heihouwaBar.Location = New System.Drawing.Point(208, 347)
        Me.heihouwaBar.Maximum = 1000
        Me.heihouwaBar.Minimum = 1
        Me.heihouwaBar.Name = "heihouwaBar"
        Me.heihouwaBar.Size = New System.Drawing.Size(230, 45)
        Me.heihouwaBar.TabIndex = 87
        Me.heihouwaBar.TickFrequency = 100
        Me.heihouwaBar.TickStyle = System.Windows.Forms.TickStyle.None
        Me.heihouwaBar.Value = 100
        '
        'maeshakuBar
        '
        Me.maeshakuBar.AutoSize = False
        Me.maeshakuBar.LargeChange = 1
        Me.maeshakuBar.Location = New System.Drawing.Point(208, 232)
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
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label14.Location = New System.Drawing.Point(8, 168)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(144, 32)
        Me.Label14.TabIndex = 81
        Me.Label14.Text = "事前情報の標本数ｎ"
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11.Location = New System.Drawing.Point(8, 346)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(168, 43)
        Me.Label11.TabIndex = 79
        Me.Label11.Text = "観測値の偏差平方和S"
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.Location = New System.Drawing.Point(8, 282)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(162, 16)
        Me.Label10.TabIndex = 78
        Me.Label10.Text = "観測値標本数" & Global.Microsoft.VisualBasic.ChrW(12288) & "ｎ"
        '
        'RadioButton2
        '
        Me.RadioButton2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton2.Location = New System.Drawing.Point(128, 77)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(16, 24)
        Me.RadioButton2.TabIndex = 76
        Me.RadioButton2.Text = "RadioButton2"
        '
        'RadioButton1
        '
        Me.RadioButton1.Checked = True
        Me.RadioButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton1.Location = New System.Drawing.Point(128, 36)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(16, 16)
        Me.RadioButton1.TabIndex = 75
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "RadioButton1"
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.Location = New System.Drawing.Point(144, 61)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(296, 80)
        Me.Label9.TabIndex = 74
        Me.Label9.Text = "平均μと分散σ" & Global.Microsoft.VisualBasic.ChrW(12288) & "についての事前情報が自然共役事前分布(平均μ" & Global.Microsoft.VisualBasic.ChrW(12288) & "分散σ" & Global.Microsoft.VisualBasic.ChrW(12288) & " の正規分布と、自由度ν" & Global.Microsoft.VisualBasic.ChrW(12288) & "、尺度母数λ" & Global.Microsoft.VisualBasic.ChrW(12288) & "の逆カイ二乗分布の積)として得られている場合。" & New String(Global.Microsoft.VisualBasic.ChrW(12288), 8) & "ただし、σ ×ν = s" & Global.Microsoft.VisualBasic.ChrW(12288) & "=λ" & Global.Microsoft.VisualBasic.ChrW(12288) & "," & Global.Microsoft.VisualBasic.ChrW(12288) & "ν = n - 1"
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.Location = New System.Drawing.Point(144, 36)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(288, 16)
        Me.Label8.TabIndex = 73
        Me.Label8.Text = "平均μについての事前情報が全くない場合"
        '
        'Button5
        '
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Location = New System.Drawing.Point(0, 0)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(104, 22)
        Me.Button5.TabIndex = 72
        Me.Button5.Text = "説明書を見る"
        '
        'Button6
        '
        Me.Button6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button6.Location = New System.Drawing.Point(0, 22)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(104, 22)
        Me.Button6.TabIndex = 71
        Me.Button6.Text = "Menuにもどる"
        '
        'ButtonVer
        '
        Me.ButtonVer.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonVer.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonVer.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonVer.Location = New System.Drawing.Point(0, 44)
        Me.ButtonVer.Name = "ButtonVer"
        Me.ButtonVer.Size = New System.Drawing.Size(104, 22)
        Me.ButtonVer.TabIndex = 70
        Me.ButtonVer.Text = "バージョン情報"
        '
        'Button8
        '
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button8.Location = New System.Drawing.Point(0, 66)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(104, 22)
        Me.Button8.TabIndex = 69
        Me.Button8.Text = "note"
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.BackColor = System.Drawing.Color.White
        Me.NumericUpDown1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NumericUpDown1.Location = New System.Drawing.Point(176, 282)
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {29, 0, 0, 0})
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
        Me.NumericUpDown3.Location = New System.Drawing.Point(176, 168)
        Me.NumericUpDown3.Maximum = New Decimal(New Integer() {29, 0, 0, 0})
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
        Me.Label4.Location = New System.Drawing.Point(192, 462)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(295, 16)
        Me.Label4.TabIndex = 103
        Me.Label4.Text = "(赤線は一般化ｔ分布で表示）"
        '
        'Label3
        '
        Me.Label3.ForeColor = System.Drawing.Color.Blue
        Me.Label3.Location = New System.Drawing.Point(192, 401)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(48, 16)
        Me.Label3.TabIndex = 102
        Me.Label3.Text = "（青線）"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(8, 462)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(293, 16)
        Me.Label2.TabIndex = 101
        Me.Label2.Text = "母集団の平均μの周辺事後分布："
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 401)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(273, 16)
        Me.Label1.TabIndex = 100
        Me.Label1.Text = "母集団の平均μの周辺事前分布："
        '
        'Label104
        '
        Me.Label104.Location = New System.Drawing.Point(64, 510)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(30, 15)
        Me.Label104.TabIndex = 113
        Me.Label104.Text = "****"
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(96, 510)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(144, 16)
        Me.Label16.TabIndex = 107
        Me.Label16.Text = "の標準ｔ分布に従う。"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(8, 510)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(52, 16)
        Me.Label6.TabIndex = 105
        Me.Label6.Text = "は自由度"
        '
        'Labela
        '
        Me.Labela.Location = New System.Drawing.Point(6, 486)
        Me.Labela.Name = "Labela"
        Me.Labela.Size = New System.Drawing.Size(48, 16)
        Me.Labela.TabIndex = 115
        Me.Labela.Text = "(μ－("
        '
        'Label100
        '
        Me.Label100.Location = New System.Drawing.Point(40, 486)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(52, 15)
        Me.Label100.TabIndex = 116
        Me.Label100.Text = "*****"
        Me.Label100.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Labelb
        '
        Me.Labelb.Location = New System.Drawing.Point(100, 486)
        Me.Labelb.Name = "Labelb"
        Me.Labelb.Size = New System.Drawing.Size(32, 23)
        Me.Labelb.TabIndex = 117
        Me.Labelb.Text = "))/（（"
        '
        'Label101
        '
        Me.Label101.Location = New System.Drawing.Point(136, 486)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(72, 15)
        Me.Label101.TabIndex = 118
        Me.Label101.Text = "*****"
        Me.Label101.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Labelc
        '
        Me.Labelc.Location = New System.Drawing.Point(212, 486)
        Me.Labelc.Name = "Labelc"
        Me.Labelc.Size = New System.Drawing.Size(16, 23)
        Me.Labelc.TabIndex = 119
        Me.Labelc.Text = "/"
        '
        'Label102
        '
        Me.Label102.Location = New System.Drawing.Point(227, 486)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(20, 15)
        Me.Label102.TabIndex = 120
        Me.Label102.Text = "**"
        Me.Label102.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Labeld
        '
        Me.Labeld.Location = New System.Drawing.Point(249, 486)
        Me.Labeld.Name = "Labeld"
        Me.Labeld.Size = New System.Drawing.Size(16, 23)
        Me.Labeld.TabIndex = 121
        Me.Labeld.Text = ")/"
        '
        'Labele
        '
        Me.Labele.Location = New System.Drawing.Point(290, 486)
        Me.Labele.Name = "Labele"
        Me.Labele.Size = New System.Drawing.Size(16, 23)
        Me.Labele.TabIndex = 122
        Me.Labele.Text = ")"
        '
        'Label103
        '
        Me.Label103.Location = New System.Drawing.Point(266, 486)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(20, 15)
        Me.Label103.TabIndex = 123
        Me.Label103.Text = "**"
        Me.Label103.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Labelｆ
        '
        Me.Labelｆ.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Labelｆ.Location = New System.Drawing.Point(293, 478)
        Me.Labelｆ.Name = "Labelｆ"
        Me.Labelｆ.Size = New System.Drawing.Size(32, 8)
        Me.Labelｆ.TabIndex = 124
        Me.Labelｆ.Text = "１/２"
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label17.Location = New System.Drawing.Point(8, 314)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(168, 16)
        Me.Label17.TabIndex = 125
        Me.Label17.Text = "観測値の平均" & Global.Microsoft.VisualBasic.ChrW(12288) & "x"
        '
        'kansokuheikinBar
        '
        Me.kansokuheikinBar.AutoSize = False
        Me.kansokuheikinBar.LargeChange = 1
        Me.kansokuheikinBar.Location = New System.Drawing.Point(208, 306)
        Me.kansokuheikinBar.Maximum = 1000
        Me.kansokuheikinBar.Minimum = -1000
        Me.kansokuheikinBar.Name = "kansokuheikinBar"
        Me.kansokuheikinBar.Size = New System.Drawing.Size(230, 45)
        Me.kansokuheikinBar.TabIndex = 126
        Me.kansokuheikinBar.TickFrequency = 40
        Me.kansokuheikinBar.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label33
        '
        Me.Label33.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label33.Location = New System.Drawing.Point(148, 240)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(10, 8)
        Me.Label33.TabIndex = 142
        Me.Label33.Text = "0"
        '
        'Label32
        '
        Me.Label32.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label32.Location = New System.Drawing.Point(148, 232)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(12, 8)
        Me.Label32.TabIndex = 141
        Me.Label32.Text = "2"
        '
        'Label30
        '
        Me.Label30.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label30.Location = New System.Drawing.Point(128, 208)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(16, 8)
        Me.Label30.TabIndex = 140
        Me.Label30.Text = "0"
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label21.Location = New System.Drawing.Point(8, 232)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(168, 45)
        Me.Label21.TabIndex = 139
        Me.Label21.Text = "事前情報の偏差平方和ｓ"
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label23.Location = New System.Drawing.Point(8, 200)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(136, 32)
        Me.Label23.TabIndex = 138
        Me.Label23.Text = "事前分布の平均μ"
        '
        'maeHeikinBar
        '
        Me.maeHeikinBar.AutoSize = False
        Me.maeHeikinBar.LargeChange = 1
        Me.maeHeikinBar.Location = New System.Drawing.Point(208, 192)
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
        Me.Label12.Location = New System.Drawing.Point(140, 176)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(16, 8)
        Me.Label12.TabIndex = 144
        Me.Label12.Text = "0"
        '
        'Label29
        '
        Me.Label29.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label29.Location = New System.Drawing.Point(154, 342)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(8, 8)
        Me.Label29.TabIndex = 146
        Me.Label29.Text = "2"
        '
        'Label31
        '
        Me.Label31.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label31.Location = New System.Drawing.Point(320, 97)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(16, 8)
        Me.Label31.TabIndex = 147
        Me.Label31.Text = "0"
        '
        'Label34
        '
        Me.Label34.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label34.Location = New System.Drawing.Point(288, 85)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(16, 8)
        Me.Label34.TabIndex = 148
        Me.Label34.Text = "0"
        '
        'Label35
        '
        Me.Label35.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label35.Location = New System.Drawing.Point(344, 85)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(16, 8)
        Me.Label35.TabIndex = 149
        Me.Label35.Text = "0"
        '
        'Label36
        '
        Me.Label36.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label36.Location = New System.Drawing.Point(224, 97)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(16, 8)
        Me.Label36.TabIndex = 150
        Me.Label36.Text = "0"
        '
        'Label37
        '
        Me.Label37.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label37.Location = New System.Drawing.Point(346, 77)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(8, 8)
        Me.Label37.TabIndex = 151
        Me.Label37.Text = "2"
        '
        'Label38
        '
        Me.Label38.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label38.Location = New System.Drawing.Point(245, 63)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(8, 8)
        Me.Label38.TabIndex = 152
        Me.Label38.Text = "2"
        '
        'LabelmaeHeikin
        '
        Me.LabelmaeHeikin.Location = New System.Drawing.Point(152, 200)
        Me.LabelmaeHeikin.Name = "LabelmaeHeikin"
        Me.LabelmaeHeikin.Size = New System.Drawing.Size(48, 23)
        Me.LabelmaeHeikin.TabIndex = 153
        Me.LabelmaeHeikin.Text = "0"
        Me.LabelmaeHeikin.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Labelmaebunsan
        '
        Me.Labelmaebunsan.Location = New System.Drawing.Point(168, 232)
        Me.Labelmaebunsan.Name = "Labelmaebunsan"
        Me.Labelmaebunsan.Size = New System.Drawing.Size(32, 23)
        Me.Labelmaebunsan.TabIndex = 154
        Me.Labelmaebunsan.Text = "100 "
        Me.Labelmaebunsan.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Labelkansokuheikin
        '
        Me.Labelkansokuheikin.Location = New System.Drawing.Point(144, 314)
        Me.Labelkansokuheikin.Name = "Labelkansokuheikin"
        Me.Labelkansokuheikin.Size = New System.Drawing.Size(56, 16)
        Me.Labelkansokuheikin.TabIndex = 155
        Me.Labelkansokuheikin.Text = "0"
        Me.Labelkansokuheikin.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Labelheihouwa
        '
        Me.Labelheihouwa.Location = New System.Drawing.Point(168, 346)
        Me.Labelheihouwa.Name = "Labelheihouwa"
        Me.Labelheihouwa.Size = New System.Drawing.Size(32, 16)
        Me.Labelheihouwa.TabIndex = 156
        Me.Labelheihouwa.Text = "100"
        Me.Labelheihouwa.TextAlign = System.Drawing.ContentAlignment.MiddleRight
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
        'Label49
        '
        Me.Label49.Location = New System.Drawing.Point(545, 510)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(8, 16)
        Me.Label49.TabIndex = 182
        Me.Label49.Text = ")"
        '
        'Label47
        '
        Me.Label47.Location = New System.Drawing.Point(467, 510)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(16, 15)
        Me.Label47.TabIndex = 181
        Me.Label47.Text = "±"
        '
        'LabelKakushin2
        '
        Me.LabelKakushin2.Location = New System.Drawing.Point(483, 510)
        Me.LabelKakushin2.Name = "LabelKakushin2"
        Me.LabelKakushin2.Size = New System.Drawing.Size(64, 15)
        Me.LabelKakushin2.TabIndex = 180
        Me.LabelKakushin2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelKakushin
        '
        Me.LabelKakushin.Location = New System.Drawing.Point(403, 510)
        Me.LabelKakushin.Name = "LabelKakushin"
        Me.LabelKakushin.Size = New System.Drawing.Size(64, 15)
        Me.LabelKakushin.TabIndex = 179
        Me.LabelKakushin.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label44
        '
        Me.Label44.Location = New System.Drawing.Point(387, 510)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(16, 23)
        Me.Label44.TabIndex = 178
        Me.Label44.Text = "("
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(240, 510)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(157, 15)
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
        Me.Label26.Location = New System.Drawing.Point(450, 328)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(78, 16)
        Me.Label26.TabIndex = 184
        Me.Label26.Text = "範囲上限"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(450, 360)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(78, 16)
        Me.Label27.TabIndex = 183
        Me.Label27.Text = "範囲下限"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label53
        '
        Me.Label53.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label53.Location = New System.Drawing.Point(720, 440)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(182, 18)
        Me.Label53.TabIndex = 202
        Me.Label53.Text = "の範囲で存在する確率≒"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label203
        '
        Me.Label203.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label203.Location = New System.Drawing.Point(588, 440)
        Me.Label203.Name = "Label203"
        Me.Label203.Size = New System.Drawing.Size(52, 18)
        Me.Label203.TabIndex = 201
        Me.Label203.Text = "1"
        Me.Label203.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label55
        '
        Me.Label55.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label55.Location = New System.Drawing.Point(640, 440)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(22, 18)
        Me.Label55.TabIndex = 200
        Me.Label55.Text = "と"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label202
        '
        Me.Label202.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label202.Location = New System.Drawing.Point(670, 440)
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
        Me.Label45.Location = New System.Drawing.Point(720, 408)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(182, 18)
        Me.Label45.TabIndex = 196
        Me.Label45.Text = "の範囲で存在する確率≒"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label201
        '
        Me.Label201.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label201.Location = New System.Drawing.Point(588, 408)
        Me.Label201.Name = "Label201"
        Me.Label201.Size = New System.Drawing.Size(52, 18)
        Me.Label201.TabIndex = 195
        Me.Label201.Text = "1"
        Me.Label201.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label25.Location = New System.Drawing.Point(640, 408)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(22, 18)
        Me.Label25.TabIndex = 194
        Me.Label25.Text = "と"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label200
        '
        Me.Label200.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label200.Location = New System.Drawing.Point(670, 408)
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
        'Label58
        '
        Me.Label58.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label58.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label58.Location = New System.Drawing.Point(371, 440)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(217, 23)
        Me.Label58.TabIndex = 191
        Me.Label58.Text = "事後分布で平均μが"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label59
        '
        Me.Label59.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label59.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label59.Location = New System.Drawing.Point(368, 408)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(220, 23)
        Me.Label59.TabIndex = 190
        Me.Label59.Text = "事前分布で平均μが"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Button15
        '
        Me.Button15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button15.Location = New System.Drawing.Point(0, 110)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(104, 22)
        Me.Button15.TabIndex = 261
        Me.Button15.Text = "初期表示"
        '
        'HScrollBar1
        '
        Me.HScrollBar1.Location = New System.Drawing.Point(648, 16)
        Me.HScrollBar1.Maximum = 909
        Me.HScrollBar1.Minimum = -900
        Me.HScrollBar1.Name = "HScrollBar1"
        Me.HScrollBar1.Size = New System.Drawing.Size(112, 16)
        Me.HScrollBar1.TabIndex = 266
        '
        'Label46
        '
        Me.Label46.Location = New System.Drawing.Point(544, 16)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(96, 16)
        Me.Label46.TabIndex = 265
        Me.Label46.Text = "グラフ横軸をずらす"
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label19.Location = New System.Drawing.Point(285, 409)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(32, 8)
        Me.Label19.TabIndex = 279
        Me.Label19.Text = "１/２"
        '
        'Label5003
        '
        Me.Label5003.Location = New System.Drawing.Point(261, 417)
        Me.Label5003.Name = "Label5003"
        Me.Label5003.Size = New System.Drawing.Size(20, 15)
        Me.Label5003.TabIndex = 278
        Me.Label5003.Text = "**"
        Me.Label5003.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label39
        '
        Me.Label39.Location = New System.Drawing.Point(285, 417)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(16, 23)
        Me.Label39.TabIndex = 277
        Me.Label39.Text = ")"
        '
        'Label40
        '
        Me.Label40.Location = New System.Drawing.Point(245, 417)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(16, 23)
        Me.Label40.TabIndex = 276
        Me.Label40.Text = ")/"
        '
        'Label5002
        '
        Me.Label5002.Location = New System.Drawing.Point(224, 417)
        Me.Label5002.Name = "Label5002"
        Me.Label5002.Size = New System.Drawing.Size(20, 15)
        Me.Label5002.TabIndex = 275
        Me.Label5002.Text = "**"
        Me.Label5002.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label42
        '
        Me.Label42.Location = New System.Drawing.Point(208, 417)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(16, 23)
        Me.Label42.TabIndex = 274
        Me.Label42.Text = "/"
        '
        'Label5001
        '
        Me.Label5001.Location = New System.Drawing.Point(144, 417)
        Me.Label5001.Name = "Label5001"
        Me.Label5001.Size = New System.Drawing.Size(56, 15)
        Me.Label5001.TabIndex = 273
        Me.Label5001.Text = "*****"
        Me.Label5001.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label48
        '
        Me.Label48.Location = New System.Drawing.Point(108, 417)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(32, 16)
        Me.Label48.TabIndex = 272
        Me.Label48.Text = "))/（（"
        '
        'Label5000
        '
        Me.Label5000.Location = New System.Drawing.Point(48, 417)
        Me.Label5000.Name = "Label5000"
        Me.Label5000.Size = New System.Drawing.Size(52, 15)
        Me.Label5000.TabIndex = 271
        Me.Label5000.Text = "*****"
        Me.Label5000.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label51
        '
        Me.Label51.Location = New System.Drawing.Point(8, 417)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(48, 16)
        Me.Label51.TabIndex = 270
        Me.Label51.Text = "(μ－("
        '
        'Label5004
        '
        Me.Label5004.Location = New System.Drawing.Point(72, 433)
        Me.Label5004.Name = "Label5004"
        Me.Label5004.Size = New System.Drawing.Size(32, 15)
        Me.Label5004.TabIndex = 269
        Me.Label5004.Text = "****"
        '
        'Label54
        '
        Me.Label54.Location = New System.Drawing.Point(104, 433)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(270, 16)
        Me.Label54.TabIndex = 268
        Me.Label54.Text = "の標準ｔ分布に従う。"
        '
        'Label56
        '
        Me.Label56.Location = New System.Drawing.Point(16, 433)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(56, 16)
        Me.Label56.TabIndex = 267
        Me.Label56.Text = "は自由度"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.Location = New System.Drawing.Point(202, 133)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(12, 8)
        Me.Label5.TabIndex = 280
        Me.Label5.Text = "0"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.Location = New System.Drawing.Point(238, 133)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(8, 8)
        Me.Label7.TabIndex = 281
        Me.Label7.Text = "0"
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label13.Location = New System.Drawing.Point(266, 133)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(8, 8)
        Me.Label13.TabIndex = 282
        Me.Label13.Text = "0"
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label20.Location = New System.Drawing.Point(296, 133)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(8, 8)
        Me.Label20.TabIndex = 283
        Me.Label20.Text = "0"
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label22.Location = New System.Drawing.Point(334, 133)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(8, 8)
        Me.Label22.TabIndex = 284
        Me.Label22.Text = "0"
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label24.Location = New System.Drawing.Point(366, 133)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(8, 8)
        Me.Label24.TabIndex = 285
        Me.Label24.Text = "0"
        '
        'Label28
        '
        Me.Label28.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label28.Location = New System.Drawing.Point(268, 123)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(8, 8)
        Me.Label28.TabIndex = 286
        Me.Label28.Text = "2"
        '
        'Label41
        '
        Me.Label41.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label41.Location = New System.Drawing.Point(204, 123)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(8, 8)
        Me.Label41.TabIndex = 287
        Me.Label41.Text = "2"
        '
        'ButtonPO
        '
        Me.ButtonPO.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonPO.Location = New System.Drawing.Point(0, 88)
        Me.ButtonPO.Name = "ButtonPO"
        Me.ButtonPO.Size = New System.Drawing.Size(104, 22)
        Me.ButtonPO.TabIndex = 288
        Me.ButtonPO.Text = "画面を印刷する"
        '
        'Label43
        '
        Me.Label43.Location = New System.Drawing.Point(107, 308)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(16, 6)
        Me.Label43.TabIndex = 289
        Me.Label43.Text = "―"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panelmid
        '
        Me.Panelmid.BackColor = System.Drawing.SystemColors.ControlText
        Me.Panelmid.Location = New System.Drawing.Point(700, 300)
        Me.Panelmid.Name = "Panelmid"
        Me.Panelmid.Size = New System.Drawing.Size(1, 4)
        Me.Panelmid.TabIndex = 290
        '
        'Label50
        '
        Me.Label50.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label50.Location = New System.Drawing.Point(12, 253)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(190, 11)
        Me.Label50.TabIndex = 291
        Me.Label50.Text = "＝事前情報の標本不偏分散×(ｎ" & Global.Microsoft.VisualBasic.ChrW(12288) & " －１)"
        Me.Label50.Visible = False
        '
        'Label52
        '
        Me.Label52.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label52.Location = New System.Drawing.Point(10, 368)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(166, 16)
        Me.Label52.TabIndex = 292
        Me.Label52.Text = "＝観測値の標本不偏分散×(nー1)"
        Me.Label52.Visible = False
        '
        'Label57
        '
        Me.Label57.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label57.Location = New System.Drawing.Point(166, 257)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(10, 10)
        Me.Label57.TabIndex = 293
        Me.Label57.Text = "0"
        Me.Label57.Visible = False
        '
        'switch
        '
        Me.switch.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.switch.Location = New System.Drawing.Point(0, 132)
        Me.switch.Name = "switch"
        Me.switch.Size = New System.Drawing.Size(104, 22)
        Me.switch.TabIndex = 294
        Me.switch.Text = "日/英"
        Me.switch.UseVisualStyleBackColor = True
        '
        'Form3
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.ClientSize = New System.Drawing.Size(994, 541)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label54)
        Me.Controls.Add(Me.switch)
        Me.Controls.Add(Me.Label57)
        Me.Controls.Add(Me.Label52)
        Me.Controls.Add(Me.Label50)
        Me.Controls.Add(Me.Panelmid)
        Me.Controls.Add(Me.Label43)
        Me.Controls.Add(Me.ButtonPO)
        Me.Controls.Add(Me.Label41)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label5003)
        Me.Controls.Add(Me.Label39)
        Me.Controls.Add(Me.Label40)
        Me.Controls.Add(Me.Label5002)
        Me.Controls.Add(Me.Label42)
        Me.Controls.Add(Me.Label5001)
        Me.Controls.Add(Me.Label48)
        Me.Controls.Add(Me.Label5000)
        Me.Controls.Add(Me.Label51)
        Me.Controls.Add(Me.Label5004)
        Me.Controls.Add(Me.Label56)
        Me.Controls.Add(Me.HScrollBar1)
        Me.Controls.Add(Me.Label46)
        Me.Controls.Add(Me.Button15)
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
        Me.Controls.Add(Me.Label58)
        Me.Controls.Add(Me.Label59)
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
        Me.Controls.Add(Me.Labelheihouwa)
        Me.Controls.Add(Me.Labelkansokuheikin)
        Me.Controls.Add(Me.LabelmaeHeikin)
        Me.Controls.Add(Me.Label38)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.maeHeikinBar)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.kansokuheikinBar)
        Me.Controls.Add(Me.Label17)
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
        Me.Controls.Add(Me.Label104)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.NumericUpDown3)
        Me.Controls.Add(Me.NumericUpDown1)
        Me.Controls.Add(Me.heihouwaBar)
        Me.Controls.Add(Me.maeshakuBar)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.RadioButton2)
        Me.Controls.Add(Me.RadioButton1)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.ButtonVer)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.PanelKagen)
        Me.Controls.Add(Me.Labelmaebunsan)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(1010, 580)
        Me.Name = "Form3"
        Me.ShowInTaskbar = False
        Me.Text = "正規母集団の平均と分散が未知で、平均を推測する"
        CType(Me.heihouwaBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.maeshakuBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.kansokuheikinBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.maeHeikinBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBarJogen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBarKagen, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
