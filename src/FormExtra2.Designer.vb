<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormExtra2
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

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
    Friend WithEvents Label12 As System.Windows.Forms.Label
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
    Friend WithEvents Label31 As System.Windows.Forms.Label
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
    Friend WithEvents NumericUpDownB1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownA1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownA2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownB2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownA02 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownB02 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownA01 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownB01 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents LabelP01S As System.Windows.Forms.Label
    Friend WithEvents LabelP02S As System.Windows.Forms.Label
    Friend WithEvents LabelP1S As System.Windows.Forms.Label
    Friend WithEvents LabelP2S As System.Windows.Forms.Label
    Friend WithEvents ButtonPO As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Panelmid As System.Windows.Forms.Panel

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.PanelKagen = New System.Windows.Forms.Panel()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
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
        Me.Label31 = New System.Windows.Forms.Label()
        Me.LabelJigoheikin = New System.Windows.Forms.Label()
        Me.LabelJigobunsan = New System.Windows.Forms.Label()
        Me.LabelPrebunsan = New System.Windows.Forms.Label()
        Me.LabelPreheikin = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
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
        Me.NumericUpDownB1 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownA1 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownA2 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownB2 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownA02 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownB02 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownA01 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDownB01 = New System.Windows.Forms.NumericUpDown()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.LabelP01S = New System.Windows.Forms.Label()
        Me.LabelP02S = New System.Windows.Forms.Label()
        Me.LabelP1S = New System.Windows.Forms.Label()
        Me.LabelP2S = New System.Windows.Forms.Label()
        Me.ButtonPO = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Panelmid = New System.Windows.Forms.Panel()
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
        Me.Label8.Location = New System.Drawing.Point(152, 56)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(272, 32)
        Me.Label8.TabIndex = 28
        Me.Label8.Text = "二つの割合についての事前情報が全く得られていない場合"
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.Location = New System.Drawing.Point(152, 104)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(264, 32)
        Me.Label9.TabIndex = 29
        Me.Label9.Text = "二つの割合についての事前情報が得られている場合"
        '
        'RadioButton1
        '
        Me.RadioButton1.Checked = True
        Me.RadioButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton1.Location = New System.Drawing.Point(136, 56)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(16, 24)
        Me.RadioButton1.TabIndex = 30
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "RadioButton1"
        '
        'RadioButton2
        '
        Me.RadioButton2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton2.Location = New System.Drawing.Point(136, 104)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(16, 24)
        Me.RadioButton2.TabIndex = 31
        Me.RadioButton2.Text = "RadioButton2"
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.Location = New System.Drawing.Point(64, 240)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(128, 16)
        Me.Label10.TabIndex = 34
        Me.Label10.Text = "割合P　の観測値："
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label12.Location = New System.Drawing.Point(48, 192)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(144, 16)
        Me.Label12.TabIndex = 37
        Me.Label12.Text = "割合P　の事前情報："
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label15.Location = New System.Drawing.Point(144, 24)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(264, 24)
        Me.Label15.TabIndex = 42
        Me.Label15.Text = "以下の2つのうちいずれかを選択してください"
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label26.Location = New System.Drawing.Point(120, 448)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(200, 16)
        Me.Label26.TabIndex = 104
        Me.Label26.Text = "（ N(μ，σ　  ) は正規分布 ）"
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label25.Location = New System.Drawing.Point(400, 368)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(16, 16)
        Me.Label25.TabIndex = 103
        Me.Label25.Text = "）"
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label24.Location = New System.Drawing.Point(400, 336)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(16, 16)
        Me.Label24.TabIndex = 102
        Me.Label24.Text = "）"
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label23.Location = New System.Drawing.Point(336, 368)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(16, 16)
        Me.Label23.TabIndex = 101
        Me.Label23.Text = "，"
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label22.Location = New System.Drawing.Point(336, 336)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(16, 16)
        Me.Label22.TabIndex = 100
        Me.Label22.Text = "，"
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label21.Location = New System.Drawing.Point(272, 368)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(16, 16)
        Me.Label21.TabIndex = 99
        Me.Label21.Text = "（"
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label20.Location = New System.Drawing.Point(272, 336)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(16, 16)
        Me.Label20.TabIndex = 98
        Me.Label20.Text = "（"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.Location = New System.Drawing.Point(256, 368)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(16, 16)
        Me.Label5.TabIndex = 97
        Me.Label5.Text = "N"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.Location = New System.Drawing.Point(256, 336)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(16, 16)
        Me.Label7.TabIndex = 96
        Me.Label7.Text = "N"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.Location = New System.Drawing.Point(240, 368)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(8, 16)
        Me.Label6.TabIndex = 95
        Me.Label6.Text = "："
        '
        'Label27
        '
        Me.Label27.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label27.Location = New System.Drawing.Point(240, 336)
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
        Me.Label3.Location = New System.Drawing.Point(184, 336)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(56, 16)
        Me.Label3.TabIndex = 56
        Me.Label3.Text = "（青線）"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(16, 368)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(176, 16)
        Me.Label2.TabIndex = 55
        Me.Label2.Text = "母集団の平均の事後分布"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(16, 336)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(176, 16)
        Me.Label1.TabIndex = 54
        Me.Label1.Text = "母集団の平均の事前分布"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label4.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Red
        Me.Label4.Location = New System.Drawing.Point(184, 368)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(56, 16)
        Me.Label4.TabIndex = 57
        Me.Label4.Text = "（赤線）"
        '
        'Label31
        '
        Me.Label31.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label31.Location = New System.Drawing.Point(88, 168)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(8, 8)
        Me.Label31.TabIndex = 135
        Me.Label31.Text = "1"
        '
        'LabelJigoheikin
        '
        Me.LabelJigoheikin.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelJigoheikin.Location = New System.Drawing.Point(288, 368)
        Me.LabelJigoheikin.Name = "LabelJigoheikin"
        Me.LabelJigoheikin.Size = New System.Drawing.Size(48, 15)
        Me.LabelJigoheikin.TabIndex = 138
        Me.LabelJigoheikin.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelJigobunsan
        '
        Me.LabelJigobunsan.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelJigobunsan.Location = New System.Drawing.Point(352, 368)
        Me.LabelJigobunsan.Name = "LabelJigobunsan"
        Me.LabelJigobunsan.Size = New System.Drawing.Size(48, 15)
        Me.LabelJigobunsan.TabIndex = 139
        Me.LabelJigobunsan.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelPrebunsan
        '
        Me.LabelPrebunsan.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelPrebunsan.Location = New System.Drawing.Point(352, 336)
        Me.LabelPrebunsan.Name = "LabelPrebunsan"
        Me.LabelPrebunsan.Size = New System.Drawing.Size(48, 16)
        Me.LabelPrebunsan.TabIndex = 140
        Me.LabelPrebunsan.Text = "10"
        Me.LabelPrebunsan.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelPreheikin
        '
        Me.LabelPreheikin.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelPreheikin.Location = New System.Drawing.Point(288, 336)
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
        Me.Label34.Text = "-1"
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
        Me.Label37.Text = "1"
        '
        'Label38
        '
        Me.Label38.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label38.Location = New System.Drawing.Point(184, 440)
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
        Me.LabelJogen.Size = New System.Drawing.Size(40, 15)
        Me.LabelJogen.TabIndex = 168
        Me.LabelJogen.Text = "100"
        Me.LabelJogen.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelKagen
        '
        Me.LabelKagen.Location = New System.Drawing.Point(496, 360)
        Me.LabelKagen.Name = "LabelKagen"
        Me.LabelKagen.Size = New System.Drawing.Size(40, 15)
        Me.LabelKagen.TabIndex = 169
        Me.LabelKagen.Text = "-100"
        Me.LabelKagen.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label43
        '
        Me.Label43.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label43.Location = New System.Drawing.Point(16, 416)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(184, 15)
        Me.Label43.TabIndex = 170
        Me.Label43.Text = "事後分布の95％確信区間"
        '
        'Label44
        '
        Me.Label44.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label44.Location = New System.Drawing.Point(200, 416)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(16, 23)
        Me.Label44.TabIndex = 171
        Me.Label44.Text = "("
        '
        'LabelKakushin
        '
        Me.LabelKakushin.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelKakushin.Location = New System.Drawing.Point(216, 416)
        Me.LabelKakushin.Name = "LabelKakushin"
        Me.LabelKakushin.Size = New System.Drawing.Size(48, 15)
        Me.LabelKakushin.TabIndex = 172
        '
        'LabelKakushin2
        '
        Me.LabelKakushin2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelKakushin2.Location = New System.Drawing.Point(280, 416)
        Me.LabelKakushin2.Name = "LabelKakushin2"
        Me.LabelKakushin2.Size = New System.Drawing.Size(48, 15)
        Me.LabelKakushin2.TabIndex = 173
        '
        'Label47
        '
        Me.Label47.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label47.Location = New System.Drawing.Point(264, 416)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(16, 15)
        Me.Label47.TabIndex = 174
        Me.Label47.Text = "±"
        '
        'Label49
        '
        Me.Label49.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label49.Location = New System.Drawing.Point(328, 416)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(8, 16)
        Me.Label49.TabIndex = 176
        Me.Label49.Text = ")"
        '
        'Label48
        '
        Me.Label48.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label48.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label48.Location = New System.Drawing.Point(439, 408)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(152, 23)
        Me.Label48.TabIndex = 175
        Me.Label48.Text = "P　-P　が事前情報で"
        '
        'Label41
        '
        Me.Label41.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label41.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label41.Location = New System.Drawing.Point(439, 440)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(152, 23)
        Me.Label41.TabIndex = 177
        Me.Label41.Text = "P　-P　が事後分布で"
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
        Me.Label201.Location = New System.Drawing.Point(592, 408)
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
        Me.Label200.Size = New System.Drawing.Size(48, 18)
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
        Me.Label203.Location = New System.Drawing.Point(592, 440)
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
        Me.Label202.Size = New System.Drawing.Size(48, 18)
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
        'NumericUpDownB1
        '
        Me.NumericUpDownB1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NumericUpDownB1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDownB1.Location = New System.Drawing.Point(312, 240)
        Me.NumericUpDownB1.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDownB1.Name = "NumericUpDownB1"
        Me.NumericUpDownB1.Size = New System.Drawing.Size(48, 22)
        Me.NumericUpDownB1.TabIndex = 191
        Me.NumericUpDownB1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDownB1.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'NumericUpDownA1
        '
        Me.NumericUpDownA1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NumericUpDownA1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDownA1.Location = New System.Drawing.Point(208, 240)
        Me.NumericUpDownA1.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDownA1.Name = "NumericUpDownA1"
        Me.NumericUpDownA1.Size = New System.Drawing.Size(48, 22)
        Me.NumericUpDownA1.TabIndex = 197
        Me.NumericUpDownA1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDownA1.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'NumericUpDownA2
        '
        Me.NumericUpDownA2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NumericUpDownA2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDownA2.Location = New System.Drawing.Point(208, 281)
        Me.NumericUpDownA2.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDownA2.Name = "NumericUpDownA2"
        Me.NumericUpDownA2.Size = New System.Drawing.Size(48, 22)
        Me.NumericUpDownA2.TabIndex = 199
        Me.NumericUpDownA2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDownA2.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'NumericUpDownB2
        '
        Me.NumericUpDownB2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NumericUpDownB2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDownB2.Location = New System.Drawing.Point(312, 280)
        Me.NumericUpDownB2.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDownB2.Name = "NumericUpDownB2"
        Me.NumericUpDownB2.Size = New System.Drawing.Size(48, 22)
        Me.NumericUpDownB2.TabIndex = 198
        Me.NumericUpDownB2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDownB2.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'NumericUpDownA02
        '
        Me.NumericUpDownA02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NumericUpDownA02.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDownA02.Location = New System.Drawing.Point(208, 192)
        Me.NumericUpDownA02.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDownA02.Name = "NumericUpDownA02"
        Me.NumericUpDownA02.Size = New System.Drawing.Size(48, 22)
        Me.NumericUpDownA02.TabIndex = 203
        Me.NumericUpDownA02.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDownA02.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'NumericUpDownB02
        '
        Me.NumericUpDownB02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NumericUpDownB02.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDownB02.Location = New System.Drawing.Point(312, 192)
        Me.NumericUpDownB02.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDownB02.Name = "NumericUpDownB02"
        Me.NumericUpDownB02.Size = New System.Drawing.Size(48, 22)
        Me.NumericUpDownB02.TabIndex = 202
        Me.NumericUpDownB02.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDownB02.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'NumericUpDownA01
        '
        Me.NumericUpDownA01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NumericUpDownA01.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDownA01.Location = New System.Drawing.Point(208, 160)
        Me.NumericUpDownA01.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDownA01.Name = "NumericUpDownA01"
        Me.NumericUpDownA01.Size = New System.Drawing.Size(48, 22)
        Me.NumericUpDownA01.TabIndex = 201
        Me.NumericUpDownA01.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDownA01.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'NumericUpDownB01
        '
        Me.NumericUpDownB01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NumericUpDownB01.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.NumericUpDownB01.Location = New System.Drawing.Point(312, 160)
        Me.NumericUpDownB01.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumericUpDownB01.Name = "NumericUpDownB01"
        Me.NumericUpDownB01.Size = New System.Drawing.Size(48, 22)
        Me.NumericUpDownB01.TabIndex = 200
        Me.NumericUpDownB01.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDownB01.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label32.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label32.Location = New System.Drawing.Point(88, 200)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(8, 8)
        Me.Label32.TabIndex = 136
        Me.Label32.Text = "2"
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label16.Location = New System.Drawing.Point(64, 280)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(128, 16)
        Me.Label16.TabIndex = 209
        Me.Label16.Text = "割合P　の観測値："
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label13.Location = New System.Drawing.Point(48, 160)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(144, 16)
        Me.Label13.TabIndex = 210
        Me.Label13.Text = "割合P　の事前情報："
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label11.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11.Location = New System.Drawing.Point(104, 288)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(8, 8)
        Me.Label11.TabIndex = 212
        Me.Label11.Text = "2"
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label14.Location = New System.Drawing.Point(104, 248)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(8, 8)
        Me.Label14.TabIndex = 211
        Me.Label14.Text = "1"
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label17.Location = New System.Drawing.Point(264, 160)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(48, 24)
        Me.Label17.TabIndex = 213
        Me.Label17.Text = "／("
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label18.Location = New System.Drawing.Point(264, 192)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(48, 24)
        Me.Label18.TabIndex = 214
        Me.Label18.Text = "／("
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label19.Location = New System.Drawing.Point(264, 240)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(48, 24)
        Me.Label19.TabIndex = 215
        Me.Label19.Text = "／("
        '
        'Label28
        '
        Me.Label28.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label28.Location = New System.Drawing.Point(264, 280)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(48, 32)
        Me.Label28.TabIndex = 216
        Me.Label28.Text = "／("
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label29.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label29.Location = New System.Drawing.Point(455, 416)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(8, 8)
        Me.Label29.TabIndex = 217
        Me.Label29.Text = "1"
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label30.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label30.Location = New System.Drawing.Point(455, 448)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(8, 8)
        Me.Label30.TabIndex = 218
        Me.Label30.Text = "1"
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label33.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label33.Location = New System.Drawing.Point(481, 416)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(8, 8)
        Me.Label33.TabIndex = 219
        Me.Label33.Text = "2"
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label35.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label35.Location = New System.Drawing.Point(481, 448)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(8, 8)
        Me.Label35.TabIndex = 220
        Me.Label35.Text = "2"
        '
        'Label42
        '
        Me.Label42.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label42.Location = New System.Drawing.Point(360, 160)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(16, 24)
        Me.Label42.TabIndex = 221
        Me.Label42.Text = "+"
        '
        'Label46
        '
        Me.Label46.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label46.Location = New System.Drawing.Point(360, 280)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(16, 24)
        Me.Label46.TabIndex = 222
        Me.Label46.Text = "+"
        '
        'Label51
        '
        Me.Label51.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label51.Location = New System.Drawing.Point(360, 240)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(16, 24)
        Me.Label51.TabIndex = 223
        Me.Label51.Text = "+"
        '
        'Label52
        '
        Me.Label52.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label52.Location = New System.Drawing.Point(360, 192)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(16, 24)
        Me.Label52.TabIndex = 224
        Me.Label52.Text = "+"
        '
        'Label54
        '
        Me.Label54.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label54.Location = New System.Drawing.Point(416, 160)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(16, 24)
        Me.Label54.TabIndex = 225
        Me.Label54.Text = ")"
        '
        'Label56
        '
        Me.Label56.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label56.Location = New System.Drawing.Point(416, 280)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(16, 24)
        Me.Label56.TabIndex = 226
        Me.Label56.Text = ")"
        '
        'Label57
        '
        Me.Label57.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label57.Location = New System.Drawing.Point(416, 240)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(16, 24)
        Me.Label57.TabIndex = 227
        Me.Label57.Text = ")"
        '
        'Label58
        '
        Me.Label58.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label58.Location = New System.Drawing.Point(416, 192)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(16, 24)
        Me.Label58.TabIndex = 228
        Me.Label58.Text = ")"
        '
        'LabelP01S
        '
        Me.LabelP01S.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelP01S.Location = New System.Drawing.Point(384, 161)
        Me.LabelP01S.Name = "LabelP01S"
        Me.LabelP01S.Size = New System.Drawing.Size(32, 16)
        Me.LabelP01S.TabIndex = 229
        Me.LabelP01S.Text = "10"
        Me.LabelP01S.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelP02S
        '
        Me.LabelP02S.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelP02S.Location = New System.Drawing.Point(384, 194)
        Me.LabelP02S.Name = "LabelP02S"
        Me.LabelP02S.Size = New System.Drawing.Size(32, 16)
        Me.LabelP02S.TabIndex = 230
        Me.LabelP02S.Text = "10"
        Me.LabelP02S.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelP1S
        '
        Me.LabelP1S.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelP1S.Location = New System.Drawing.Point(384, 242)
        Me.LabelP1S.Name = "LabelP1S"
        Me.LabelP1S.Size = New System.Drawing.Size(32, 16)
        Me.LabelP1S.TabIndex = 231
        Me.LabelP1S.Text = "10"
        Me.LabelP1S.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelP2S
        '
        Me.LabelP2S.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelP2S.Location = New System.Drawing.Point(384, 282)
        Me.LabelP2S.Name = "LabelP2S"
        Me.LabelP2S.Size = New System.Drawing.Size(32, 16)
        Me.LabelP2S.TabIndex = 232
        Me.LabelP2S.Text = "10"
        Me.LabelP2S.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ButtonPO
        '
        Me.ButtonPO.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonPO.Location = New System.Drawing.Point(0, 95)
        Me.ButtonPO.Name = "ButtonPO"
        Me.ButtonPO.Size = New System.Drawing.Size(104, 23)
        Me.ButtonPO.TabIndex = 333
        Me.ButtonPO.Text = "画面を印刷する"
        '
        'Button5
        '
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Location = New System.Drawing.Point(0, 118)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(104, 23)
        Me.Button5.TabIndex = 332
        Me.Button5.Text = "初期表示"
        '
        'Panelmid
        '
        Me.Panelmid.BackColor = System.Drawing.SystemColors.ControlText
        Me.Panelmid.Location = New System.Drawing.Point(700, 300)
        Me.Panelmid.Name = "Panelmid"
        Me.Panelmid.Size = New System.Drawing.Size(1, 4)
        Me.Panelmid.TabIndex = 334
        '
        'FormExtra2
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.ClientSize = New System.Drawing.Size(994, 476)
        Me.Controls.Add(Me.Panelmid)
        Me.Controls.Add(Me.ButtonPO)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.LabelP2S)
        Me.Controls.Add(Me.LabelP1S)
        Me.Controls.Add(Me.LabelP02S)
        Me.Controls.Add(Me.LabelP01S)
        Me.Controls.Add(Me.Label58)
        Me.Controls.Add(Me.Label57)
        Me.Controls.Add(Me.Label56)
        Me.Controls.Add(Me.Label54)
        Me.Controls.Add(Me.Label52)
        Me.Controls.Add(Me.Label51)
        Me.Controls.Add(Me.Label46)
        Me.Controls.Add(Me.Label42)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label17)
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
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.Label31)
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
        Me.Controls.Add(Me.Label12)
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
        Me.Controls.Add(Me.Label13)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(1010, 515)
        Me.Name = "FormExtra2"
        Me.ShowInTaskbar = False
        Me.Text = "(その他)二つの割合の事後分布を各々正規近似し、二つの割合の平均の差を推測する。"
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
End Class
