Partial Public Class Form5
    Inherits System.Windows.Forms.Form

    '【説明】 アプリケーションの開発者は、フォーム コントロールのオーバーライドで
    '　　Dispose を追加し、コンポーネントの一覧をクリーンアップします。
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    '【説明】 Windows フォーム デザイナで必要です。
    '    次のプロシージャは Windows フォーム デザイナで必要です。
    '    Windows フォーム デザイナを使用して変更できます。    
    '    コード エディタを使って変更しないでください。

    Friend WithEvents switch As System.Windows.Forms.Button
    Friend WithEvents Label11a As System.Windows.Forms.Label
    Friend WithEvents Label63a As System.Windows.Forms.Label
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
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label192 As System.Windows.Forms.Label
    Friend WithEvents Label162 As System.Windows.Forms.Label
    Friend WithEvents kansokuheikinBar2 As System.Windows.Forms.TrackBar
    Friend WithEvents maeHeikinBar2 As System.Windows.Forms.TrackBar
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown22 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents HScrollBar1 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Labelleft As System.Windows.Forms.Label
    Friend WithEvents Labelmid As System.Windows.Forms.Label
    Friend WithEvents Labelright As System.Windows.Forms.Label
    Friend WithEvents HScrollBar2 As System.Windows.Forms.HScrollBar
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents ButtonVer As System.Windows.Forms.Button
    Friend WithEvents ButtonPO As System.Windows.Forms.Button
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Panelmid As System.Windows.Forms.Panel
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.Button1 = New System.Windows.Forms.Button
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.PanelKagen = New System.Windows.Forms.Panel
        Me.ButtonVer = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.NumericUpDown2 = New System.Windows.Forms.NumericUpDown
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.maeHeikinBar = New System.Windows.Forms.TrackBar
        Me.maebunsanBar = New System.Windows.Forms.TrackBar
        Me.kichibunsanBar = New System.Windows.Forms.TrackBar
        Me.kansokuheikinBar = New System.Windows.Forms.TrackBar
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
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
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.LabelJigoheikin = New System.Windows.Forms.Label
        Me.LabelJigobunsan = New System.Windows.Forms.Label
        Me.LabelPrebunsan = New System.Windows.Forms.Label
        Me.LabelPreheikin = New System.Windows.Forms.Label
        Me.Labelleft = New System.Windows.Forms.Label
        Me.Labelmid = New System.Windows.Forms.Label
        Me.Labelright = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.TrackBarJogen = New System.Windows.Forms.TrackBar
        Me.TrackBarKagen = New System.Windows.Forms.TrackBar
        Me.PanelJogen = New System.Windows.Forms.Panel
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.LabelJogen = New System.Windows.Forms.Label
        Me.LabelKagen = New System.Windows.Forms.Label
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
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label192 = New System.Windows.Forms.Label
        Me.Label162 = New System.Windows.Forms.Label
        Me.kansokuheikinBar2 = New System.Windows.Forms.TrackBar
        Me.maeHeikinBar2 = New System.Windows.Forms.TrackBar
        Me.Label61 = New System.Windows.Forms.Label
        Me.Label63 = New System.Windows.Forms.Label
        Me.Label64 = New System.Windows.Forms.Label
        Me.NumericUpDown22 = New System.Windows.Forms.NumericUpDown
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.Label59 = New System.Windows.Forms.Label
        Me.Label60 = New System.Windows.Forms.Label
        Me.Label62 = New System.Windows.Forms.Label
        Me.Button5 = New System.Windows.Forms.Button
        Me.HScrollBar1 = New System.Windows.Forms.HScrollBar
        Me.Label66 = New System.Windows.Forms.Label
        Me.HScrollBar2 = New System.Windows.Forms.HScrollBar
        Me.Label34 = New System.Windows.Forms.Label
        Me.ButtonPO = New System.Windows.Forms.Button
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Panelmid = New System.Windows.Forms.Panel
        Me.switch = New System.Windows.Forms.Button
        Me.Label11a = New System.Windows.Forms.Label
        Me.Label63a = New System.Windows.Forms.Label
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.maeHeikinBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.maebunsanBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.kichibunsanBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.kansokuheikinBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBarJogen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBarKagen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.kansokuheikinBar2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.maeHeikinBar2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown22, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Location = New System.Drawing.Point(0, 66)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(104, 22)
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
        Me.ButtonVer.Location = New System.Drawing.Point(0, 44)
        Me.ButtonVer.Name = "ButtonVer"
        Me.ButtonVer.Size = New System.Drawing.Size(104, 22)
        Me.ButtonVer.TabIndex = 25
        Me.ButtonVer.Text = "バージョン情報"
        '
        'Button3
        '
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button3.Location = New System.Drawing.Point(0, 22)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(104, 22)
        Me.Button3.TabIndex = 26
        Me.Button3.Text = "Menuにもどる"
        '
        'Button4
        '
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Location = New System.Drawing.Point(0, 0)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(104, 22)
        Me.Button4.TabIndex = 27
        Me.Button4.Text = "説明書を見る"
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.Location = New System.Drawing.Point(144, 32)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(296, 32)
        Me.Label8.TabIndex = 28
        Me.Label8.Text = "2つの正規母集団①②についての事前情報が得られていない場合"
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.Location = New System.Drawing.Point(144, 72)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(296, 64)
        Me.Label9.TabIndex = 29
        Me.Label9.Text = "2つの正規母集団についての事前情報が自然共役事前分布(平均μ  ,分散σ 、平均μ  ,分散σ　 ）の２つの正規分布①´②´の差)として得られてい" & _
            "る場合"
        '
        'RadioButton1
        '
        Me.RadioButton1.Checked = True
        Me.RadioButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton1.Location = New System.Drawing.Point(120, 40)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(16, 24)
        Me.RadioButton1.TabIndex = 30
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "RadioButton1"
        '
        'RadioButton2
        '
        Me.RadioButton2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton2.Location = New System.Drawing.Point(120, 88)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(16, 24)
        Me.RadioButton2.TabIndex = 31
        Me.RadioButton2.Text = "RadioButton2"
        '
        'NumericUpDown2
        '
        Me.NumericUpDown2.BackColor = System.Drawing.Color.White
        Me.NumericUpDown2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NumericUpDown2.Location = New System.Drawing.Point(192, 376)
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
        Me.Label10.Location = New System.Drawing.Point(8, 376)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(178, 16)
        Me.Label10.TabIndex = 34
        Me.Label10.Text = "①の観測値標本数　ｎ"
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11.Location = New System.Drawing.Point(8, 464)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(160, 40)
        Me.Label11.TabIndex = 35
        Me.Label11.Text = "①の観測値の平均ｘ"
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label12.Location = New System.Drawing.Point(8, 312)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(160, 16)
        Me.Label12.TabIndex = 37
        Me.Label12.Text = "①②既知の分散σ"
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label13.Location = New System.Drawing.Point(8, 272)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(160, 16)
        Me.Label13.TabIndex = 41
        Me.Label13.Text = "事前①´②´の分散σ"
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label14.Location = New System.Drawing.Point(8, 160)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(136, 16)
        Me.Label14.TabIndex = 39
        Me.Label14.Text = "事前正規分布　μ"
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
        Me.maeHeikinBar.TickFrequency = 100
        Me.maeHeikinBar.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'maebunsanBar
        '
        Me.maebunsanBar.AutoSize = False
        Me.maebunsanBar.LargeChange = 1
        Me.maebunsanBar.Location = New System.Drawing.Point(208, 272)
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
        Me.kichibunsanBar.Location = New System.Drawing.Point(208, 320)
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
        Me.kansokuheikinBar.Location = New System.Drawing.Point(208, 464)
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
        Me.Label16.Location = New System.Drawing.Point(144, 160)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(64, 24)
        Me.Label16.TabIndex = 50
        Me.Label16.Text = "0"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label17.Location = New System.Drawing.Point(160, 272)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(48, 24)
        Me.Label17.TabIndex = 51
        Me.Label17.Text = "10"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label19.Location = New System.Drawing.Point(152, 464)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(56, 24)
        Me.Label19.TabIndex = 52
        Me.Label19.Text = "0"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label18.Location = New System.Drawing.Point(160, 312)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(48, 24)
        Me.Label18.TabIndex = 53
        Me.Label18.Text = "100"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(544, 576)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(447, 16)
        Me.Label26.TabIndex = 104
        Me.Label26.Text = "（ N(μ，σ　  ) は正規分布 ）"
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(908, 520)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(16, 16)
        Me.Label25.TabIndex = 103
        Me.Label25.Text = "）"
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(908, 488)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(16, 16)
        Me.Label24.TabIndex = 102
        Me.Label24.Text = "）"
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(834, 520)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(16, 16)
        Me.Label23.TabIndex = 101
        Me.Label23.Text = "，"
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(834, 488)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(16, 16)
        Me.Label22.TabIndex = 100
        Me.Label22.Text = "，"
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(753, 520)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(16, 16)
        Me.Label21.TabIndex = 99
        Me.Label21.Text = "（"
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(753, 488)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(16, 16)
        Me.Label20.TabIndex = 98
        Me.Label20.Text = "（"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(737, 520)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(16, 16)
        Me.Label5.TabIndex = 97
        Me.Label5.Text = "N"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(737, 488)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(16, 16)
        Me.Label7.TabIndex = 96
        Me.Label7.Text = "N"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label6.Location = New System.Drawing.Point(721, 520)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(8, 16)
        Me.Label6.TabIndex = 95
        Me.Label6.Text = "："
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label27.Location = New System.Drawing.Point(721, 488)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(8, 16)
        Me.Label27.TabIndex = 94
        Me.Label27.Text = "："
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label3.ForeColor = System.Drawing.Color.Blue
        Me.Label3.Location = New System.Drawing.Point(680, 488)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(48, 16)
        Me.Label3.TabIndex = 56
        Me.Label3.Text = "（青線）"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label2.Location = New System.Drawing.Point(464, 520)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(216, 16)
        Me.Label2.TabIndex = 55
        Me.Label2.Text = "2つの正規母集団の平均の差の事後分布"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label1.Location = New System.Drawing.Point(464, 488)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(216, 16)
        Me.Label1.TabIndex = 54
        Me.Label1.Text = "2つの正規母集団の平均の差の事前分布"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label4.ForeColor = System.Drawing.Color.Red
        Me.Label4.Location = New System.Drawing.Point(680, 520)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(48, 16)
        Me.Label4.TabIndex = 57
        Me.Label4.Text = "（赤線）"
        '
        'Label35
        '
        Me.Label35.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label35.Location = New System.Drawing.Point(288, 96)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(16, 8)
        Me.Label35.TabIndex = 131
        Me.Label35.Text = "01"
        '
        'Label28
        '
        Me.Label28.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label28.Location = New System.Drawing.Point(344, 88)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(16, 8)
        Me.Label28.TabIndex = 132
        Me.Label28.Text = "2"
        '
        'Label29
        '
        Me.Label29.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label29.Location = New System.Drawing.Point(344, 96)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(16, 8)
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
        Me.Label30.Text = "01"
        '
        'Label31
        '
        Me.Label31.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label31.Location = New System.Drawing.Point(128, 312)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(16, 8)
        Me.Label31.TabIndex = 135
        Me.Label31.Text = "2"
        '
        'Label32
        '
        Me.Label32.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label32.Location = New System.Drawing.Point(144, 272)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(16, 8)
        Me.Label32.TabIndex = 136
        Me.Label32.Text = "2"
        '
        'Label33
        '
        Me.Label33.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label33.Location = New System.Drawing.Point(144, 280)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(16, 8)
        Me.Label33.TabIndex = 137
        Me.Label33.Text = "0"
        '
        'LabelJigoheikin
        '
        Me.LabelJigoheikin.Location = New System.Drawing.Point(776, 520)
        Me.LabelJigoheikin.Name = "LabelJigoheikin"
        Me.LabelJigoheikin.Size = New System.Drawing.Size(58, 15)
        Me.LabelJigoheikin.TabIndex = 138
        Me.LabelJigoheikin.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelJigobunsan
        '
        Me.LabelJigobunsan.Location = New System.Drawing.Point(850, 520)
        Me.LabelJigobunsan.Name = "LabelJigobunsan"
        Me.LabelJigobunsan.Size = New System.Drawing.Size(58, 15)
        Me.LabelJigobunsan.TabIndex = 139
        Me.LabelJigobunsan.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelPrebunsan
        '
        Me.LabelPrebunsan.Location = New System.Drawing.Point(850, 488)
        Me.LabelPrebunsan.Name = "LabelPrebunsan"
        Me.LabelPrebunsan.Size = New System.Drawing.Size(58, 16)
        Me.LabelPrebunsan.TabIndex = 140
        Me.LabelPrebunsan.Text = "20"
        Me.LabelPrebunsan.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelPreheikin
        '
        Me.LabelPreheikin.Location = New System.Drawing.Point(776, 488)
        Me.LabelPreheikin.Name = "LabelPreheikin"
        Me.LabelPreheikin.Size = New System.Drawing.Size(58, 16)
        Me.LabelPreheikin.TabIndex = 141
        Me.LabelPreheikin.Text = "0"
        Me.LabelPreheikin.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Labelleft
        '
        Me.Labelleft.Location = New System.Drawing.Point(440, 304)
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
        Me.Label38.Location = New System.Drawing.Point(600, 576)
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
        Me.Label39.Location = New System.Drawing.Point(452, 360)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(76, 16)
        Me.Label39.TabIndex = 166
        Me.Label39.Text = "範囲下限"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label40
        '
        Me.Label40.Location = New System.Drawing.Point(450, 328)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(78, 16)
        Me.Label40.TabIndex = 167
        Me.Label40.Text = "範囲上限"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.TopRight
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
        Me.Label43.Location = New System.Drawing.Point(462, 552)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(222, 15)
        Me.Label43.TabIndex = 170
        Me.Label43.Text = "事後分布の95％確信区間"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label44
        '
        Me.Label44.Location = New System.Drawing.Point(683, 552)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(16, 18)
        Me.Label44.TabIndex = 171
        Me.Label44.Text = "("
        '
        'LabelKakushin
        '
        Me.LabelKakushin.Location = New System.Drawing.Point(694, 552)
        Me.LabelKakushin.Name = "LabelKakushin"
        Me.LabelKakushin.Size = New System.Drawing.Size(68, 15)
        Me.LabelKakushin.TabIndex = 172
        Me.LabelKakushin.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelKakushin2
        '
        Me.LabelKakushin2.Location = New System.Drawing.Point(778, 552)
        Me.LabelKakushin2.Name = "LabelKakushin2"
        Me.LabelKakushin2.Size = New System.Drawing.Size(58, 15)
        Me.LabelKakushin2.TabIndex = 173
        Me.LabelKakushin2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label47
        '
        Me.Label47.Location = New System.Drawing.Point(762, 552)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(16, 15)
        Me.Label47.TabIndex = 174
        Me.Label47.Text = "±"
        '
        'Label49
        '
        Me.Label49.Location = New System.Drawing.Point(836, 552)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(8, 16)
        Me.Label49.TabIndex = 176
        Me.Label49.Text = ")"
        '
        'Label48
        '
        Me.Label48.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label48.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label48.Location = New System.Drawing.Point(433, 404)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(167, 32)
        Me.Label48.TabIndex = 175
        Me.Label48.Text = "事前分布において2つの正規母集団の平均の差が"
        '
        'Label41
        '
        Me.Label41.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label41.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label41.Location = New System.Drawing.Point(430, 440)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(170, 32)
        Me.Label41.TabIndex = 177
        Me.Label41.Text = "事後分布において2つの正規母集団の平均の差が"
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
        Me.Label201.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label201.Location = New System.Drawing.Point(594, 408)
        Me.Label201.Name = "Label201"
        Me.Label201.Size = New System.Drawing.Size(52, 18)
        Me.Label201.TabIndex = 181
        Me.Label201.Text = "1"
        Me.Label201.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label50
        '
        Me.Label50.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label50.Location = New System.Drawing.Point(646, 408)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(20, 18)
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
        Me.Label203.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label203.Location = New System.Drawing.Point(594, 440)
        Me.Label203.Name = "Label203"
        Me.Label203.Size = New System.Drawing.Size(52, 18)
        Me.Label203.TabIndex = 187
        Me.Label203.Text = "1"
        Me.Label203.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label55
        '
        Me.Label55.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label55.Location = New System.Drawing.Point(646, 440)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(20, 18)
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
        'Label54
        '
        Me.Label54.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label54.Location = New System.Drawing.Point(128, 216)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(16, 8)
        Me.Label54.TabIndex = 204
        Me.Label54.Text = "02"
        '
        'Label192
        '
        Me.Label192.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label192.Location = New System.Drawing.Point(152, 528)
        Me.Label192.Name = "Label192"
        Me.Label192.Size = New System.Drawing.Size(56, 24)
        Me.Label192.TabIndex = 202
        Me.Label192.Text = "0"
        Me.Label192.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label162
        '
        Me.Label162.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label162.Location = New System.Drawing.Point(144, 208)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(64, 24)
        Me.Label162.TabIndex = 200
        Me.Label162.Text = "0"
        Me.Label162.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'kansokuheikinBar2
        '
        Me.kansokuheikinBar2.AutoSize = False
        Me.kansokuheikinBar2.LargeChange = 1
        Me.kansokuheikinBar2.Location = New System.Drawing.Point(208, 528)
        Me.kansokuheikinBar2.Maximum = 1000
        Me.kansokuheikinBar2.Minimum = -1000
        Me.kansokuheikinBar2.Name = "kansokuheikinBar2"
        Me.kansokuheikinBar2.Size = New System.Drawing.Size(230, 45)
        Me.kansokuheikinBar2.TabIndex = 199
        Me.kansokuheikinBar2.TickFrequency = 100
        Me.kansokuheikinBar2.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'maeHeikinBar2
        '
        Me.maeHeikinBar2.AutoSize = False
        Me.maeHeikinBar2.LargeChange = 1
        Me.maeHeikinBar2.Location = New System.Drawing.Point(208, 208)
        Me.maeHeikinBar2.Maximum = 1000
        Me.maeHeikinBar2.Minimum = -1000
        Me.maeHeikinBar2.Name = "maeHeikinBar2"
        Me.maeHeikinBar2.Size = New System.Drawing.Size(230, 45)
        Me.maeHeikinBar2.TabIndex = 196
        Me.maeHeikinBar2.TickFrequency = 100
        Me.maeHeikinBar2.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label61
        '
        Me.Label61.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label61.Location = New System.Drawing.Point(8, 208)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(136, 16)
        Me.Label61.TabIndex = 194
        Me.Label61.Text = "事前正規分布　μ"
        '
        'Label63
        '
        Me.Label63.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label63.Location = New System.Drawing.Point(8, 528)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(160, 39)
        Me.Label63.TabIndex = 192
        Me.Label63.Text = "②の観測値の平均x"
        '
        'Label64
        '
        Me.Label64.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label64.Location = New System.Drawing.Point(8, 408)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(178, 16)
        Me.Label64.TabIndex = 191
        Me.Label64.Text = "②の観測値標本数　ｎ"
        '
        'NumericUpDown22
        '
        Me.NumericUpDown22.BackColor = System.Drawing.Color.White
        Me.NumericUpDown22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NumericUpDown22.Location = New System.Drawing.Point(192, 408)
        Me.NumericUpDown22.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.NumericUpDown22.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumericUpDown22.Name = "NumericUpDown22"
        Me.NumericUpDown22.ReadOnly = True
        Me.NumericUpDown22.Size = New System.Drawing.Size(48, 19)
        Me.NumericUpDown22.TabIndex = 190
        Me.NumericUpDown22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown22.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label46
        '
        Me.Label46.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label46.Location = New System.Drawing.Point(152, 384)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(16, 8)
        Me.Label46.TabIndex = 205
        Me.Label46.Text = "1"
        '
        'Label51
        '
        Me.Label51.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label51.Location = New System.Drawing.Point(152, 416)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(16, 8)
        Me.Label51.TabIndex = 206
        Me.Label51.Text = "2"
        '
        'Label52
        '
        Me.Label52.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label52.Location = New System.Drawing.Point(136, 536)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(16, 8)
        Me.Label52.TabIndex = 207
        Me.Label52.Text = "2"
        '
        'Label56
        '
        Me.Label56.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label56.Location = New System.Drawing.Point(136, 472)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(16, 8)
        Me.Label56.TabIndex = 208
        Me.Label56.Text = "1"
        '
        'Label57
        '
        Me.Label57.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label57.Location = New System.Drawing.Point(190, 102)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(8, 8)
        Me.Label57.TabIndex = 209
        Me.Label57.Text = "2"
        '
        'Label58
        '
        Me.Label58.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label58.Location = New System.Drawing.Point(408, 96)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(16, 8)
        Me.Label58.TabIndex = 210
        Me.Label58.Text = "02"
        '
        'Label59
        '
        Me.Label59.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label59.Location = New System.Drawing.Point(186, 112)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(16, 8)
        Me.Label59.TabIndex = 211
        Me.Label59.Text = "0"
        '
        'Label60
        '
        Me.Label60.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label60.Location = New System.Drawing.Point(8, 176)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(136, 16)
        Me.Label60.TabIndex = 212
        Me.Label60.Text = "①´の平均"
        '
        'Label62
        '
        Me.Label62.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label62.Location = New System.Drawing.Point(8, 224)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(136, 16)
        Me.Label62.TabIndex = 213
        Me.Label62.Text = "②´の平均"
        '
        'Button5
        '
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Location = New System.Drawing.Point(0, 110)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(104, 22)
        Me.Button5.TabIndex = 261
        Me.Button5.Text = "初期表示"
        '
        'HScrollBar1
        '
        Me.HScrollBar1.Location = New System.Drawing.Point(808, 16)
        Me.HScrollBar1.Maximum = 309
        Me.HScrollBar1.Minimum = -300
        Me.HScrollBar1.Name = "HScrollBar1"
        Me.HScrollBar1.Size = New System.Drawing.Size(112, 16)
        Me.HScrollBar1.TabIndex = 266
        '
        'Label66
        '
        Me.Label66.Location = New System.Drawing.Point(712, 16)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(96, 16)
        Me.Label66.TabIndex = 265
        Me.Label66.Text = "グラフ横軸をずらす"
        '
        'HScrollBar2
        '
        Me.HScrollBar2.Location = New System.Drawing.Point(576, 16)
        Me.HScrollBar2.Maximum = 909
        Me.HScrollBar2.Minimum = -900
        Me.HScrollBar2.Name = "HScrollBar2"
        Me.HScrollBar2.Size = New System.Drawing.Size(112, 16)
        Me.HScrollBar2.TabIndex = 268
        '
        'Label34
        '
        Me.Label34.Location = New System.Drawing.Point(410, 16)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(166, 16)
        Me.Label34.TabIndex = 267
        Me.Label34.Text = "平均の選択範囲をずらす"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ButtonPO
        '
        Me.ButtonPO.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonPO.Location = New System.Drawing.Point(0, 88)
        Me.ButtonPO.Name = "ButtonPO"
        Me.ButtonPO.Size = New System.Drawing.Size(104, 22)
        Me.ButtonPO.TabIndex = 269
        Me.ButtonPO.Text = "画面を印刷する"
        '
        'Label36
        '
        Me.Label36.Location = New System.Drawing.Point(125, 457)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(16, 6)
        Me.Label36.TabIndex = 270
        Me.Label36.Text = "―"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label37
        '
        Me.Label37.Location = New System.Drawing.Point(125, 520)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(16, 6)
        Me.Label37.TabIndex = 271
        Me.Label37.Text = "―"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Panelmid
        '
        Me.Panelmid.BackColor = System.Drawing.SystemColors.ControlText
        Me.Panelmid.Location = New System.Drawing.Point(700, 300)
        Me.Panelmid.Name = "Panelmid"
        Me.Panelmid.Size = New System.Drawing.Size(1, 4)
        Me.Panelmid.TabIndex = 272
        '
        'switch
        '
        Me.switch.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.switch.Location = New System.Drawing.Point(0, 132)
        Me.switch.Name = "switch"
        Me.switch.Size = New System.Drawing.Size(104, 22)
        Me.switch.TabIndex = 328
        Me.switch.Text = "日/英"
        Me.switch.UseVisualStyleBackColor = True
        '
        'Label11a
        '
        Me.Label11a.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11a.Location = New System.Drawing.Point(120, 485)
        Me.Label11a.Name = "Label11a"
        Me.Label11a.Size = New System.Drawing.Size(40, 16)
        Me.Label11a.TabIndex = 329
        '
        'Label63a
        '
        Me.Label63a.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label63a.Location = New System.Drawing.Point(120, 552)
        Me.Label63a.Name = "Label63a"
        Me.Label63a.Size = New System.Drawing.Size(40, 16)
        Me.Label63a.TabIndex = 330
        '
        'Form5
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.ClientSize = New System.Drawing.Size(994, 606)
        Me.Controls.Add(Me.Label63a)
        Me.Controls.Add(Me.Label11a)
        Me.Controls.Add(Me.switch)
        Me.Controls.Add(Me.Panelmid)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.ButtonPO)
        Me.Controls.Add(Me.HScrollBar2)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.HScrollBar1)
        Me.Controls.Add(Me.Label66)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Label62)
        Me.Controls.Add(Me.Label60)
        Me.Controls.Add(Me.Label59)
        Me.Controls.Add(Me.Label58)
        Me.Controls.Add(Me.Label57)
        Me.Controls.Add(Me.Label56)
        Me.Controls.Add(Me.Label52)
        Me.Controls.Add(Me.Label51)
        Me.Controls.Add(Me.Label46)
        Me.Controls.Add(Me.Label54)
        Me.Controls.Add(Me.Label192)
        Me.Controls.Add(Me.Label162)
        Me.Controls.Add(Me.kansokuheikinBar2)
        Me.Controls.Add(Me.maeHeikinBar2)
        Me.Controls.Add(Me.Label61)
        Me.Controls.Add(Me.Label63)
        Me.Controls.Add(Me.Label64)
        Me.Controls.Add(Me.NumericUpDown22)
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
        Me.MaximumSize = New System.Drawing.Size(1010, 645)
        Me.Name = "Form5"
        Me.ShowInTaskbar = False
        Me.Text = "2つの正規母集団の分散が既知で等しい時、平均の差を推測"
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.maeHeikinBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.maebunsanBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.kichibunsanBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.kansokuheikinBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBarJogen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBarKagen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.kansokuheikinBar2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.maeHeikinBar2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown22, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
