Partial Public Class FormExtra1
    Inherits System.Windows.Forms.Form

#Region " Windows フォーム デザイナで生成されたコード "

    ''' <summary>
    ''' Controls exist only after InitializeComponent below has run.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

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
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Labelleft = New System.Windows.Forms.Label()
        Me.Labelmid = New System.Windows.Forms.Label()
        Me.Labelright = New System.Windows.Forms.Label()
        Me.TrackBarJogen = New System.Windows.Forms.TrackBar()
        Me.TrackBarKagen = New System.Windows.Forms.TrackBar()
        Me.PanelJogen = New System.Windows.Forms.Panel()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.LabelJogen = New System.Windows.Forms.Label()
        Me.LabelKagen = New System.Windows.Forms.Label()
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
        Me.Button5 = New System.Windows.Forms.Button()
        Me.mmoodo = New System.Windows.Forms.Label()
        Me.bbunsan = New System.Windows.Forms.Label()
        Me.kkitaichi = New System.Windows.Forms.Label()
        Me.Panel102 = New System.Windows.Forms.Panel()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Labelb = New System.Windows.Forms.Label()
        Me.Labela = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.moodo = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.kitaichi = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.LabelBB = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.LabelAA = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.siKouLabel = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.Lbunsan = New System.Windows.Forms.Label()
        Me.maeSippaiBar = New System.Windows.Forms.TrackBar()
        Me.SeikoBar = New System.Windows.Forms.TrackBar()
        Me.SippaiBar = New System.Windows.Forms.TrackBar()
        Me.maeSeikoBar = New System.Windows.Forms.TrackBar()
        Me.maeSeikoLabel = New System.Windows.Forms.Label()
        Me.maeSippaiLabel = New System.Windows.Forms.Label()
        Me.SeikoLabel = New System.Windows.Forms.Label()
        Me.SippaiLabel = New System.Windows.Forms.Label()
        Me.postmoodo = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.ButtonPO = New System.Windows.Forms.Button()
        Me.Panelmid = New System.Windows.Forms.Panel()
        CType(Me.TrackBarJogen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBarKagen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.maeSippaiBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SeikoBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SippaiBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.maeSeikoBar, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'ButtonVer
        '
        Me.ButtonVer.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonVer.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonVer.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonVer.Location = New System.Drawing.Point(0, 48)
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
        Me.Label8.Location = New System.Drawing.Point(136, 36)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(312, 16)
        Me.Label8.TabIndex = 28
        Me.Label8.Text = "事前情報に局所一様分布(下の式)を用いる場合"
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.Location = New System.Drawing.Point(136, 88)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(312, 32)
        Me.Label9.TabIndex = 29
        Me.Label9.Text = "事前情報に自然共役事前分布(ベータ分布)を用いる場合"
        '
        'RadioButton1
        '
        Me.RadioButton1.Checked = True
        Me.RadioButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton1.Location = New System.Drawing.Point(120, 32)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(16, 24)
        Me.RadioButton1.TabIndex = 30
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "RadioButton1"
        '
        'RadioButton2
        '
        Me.RadioButton2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton2.Location = New System.Drawing.Point(120, 90)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(16, 24)
        Me.RadioButton2.TabIndex = 31
        Me.RadioButton2.Text = "RadioButton2"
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
        'Labelleft
        '
        Me.Labelleft.Location = New System.Drawing.Point(448, 304)
        Me.Labelleft.Name = "Labelleft"
        Me.Labelleft.Size = New System.Drawing.Size(16, 16)
        Me.Labelleft.TabIndex = 142
        Me.Labelleft.Text = "0"
        '
        'Labelmid
        '
        Me.Labelmid.Location = New System.Drawing.Point(683, 304)
        Me.Labelmid.Name = "Labelmid"
        Me.Labelmid.Size = New System.Drawing.Size(34, 16)
        Me.Labelmid.TabIndex = 143
        Me.Labelmid.Text = "0.5"
        Me.Labelmid.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Labelright
        '
        Me.Labelright.Location = New System.Drawing.Point(944, 304)
        Me.Labelright.Name = "Labelright"
        Me.Labelright.Size = New System.Drawing.Size(16, 16)
        Me.Labelright.TabIndex = 144
        Me.Labelright.Text = "1"
        '
        'TrackBarJogen
        '
        Me.TrackBarJogen.LargeChange = 1
        Me.TrackBarJogen.Location = New System.Drawing.Point(528, 320)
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
        Me.TrackBarKagen.Location = New System.Drawing.Point(528, 344)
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
        Me.LabelJogen.Text = "1"
        Me.LabelJogen.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelKagen
        '
        Me.LabelKagen.Location = New System.Drawing.Point(496, 360)
        Me.LabelKagen.Name = "LabelKagen"
        Me.LabelKagen.Size = New System.Drawing.Size(32, 15)
        Me.LabelKagen.TabIndex = 169
        Me.LabelKagen.Text = "0"
        Me.LabelKagen.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label48
        '
        Me.Label48.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label48.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label48.Location = New System.Drawing.Point(424, 408)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(176, 23)
        Me.Label48.TabIndex = 175
        Me.Label48.Text = "事前分布で生起確率πが"
        '
        'Label41
        '
        Me.Label41.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label41.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label41.Location = New System.Drawing.Point(424, 440)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(176, 23)
        Me.Label41.TabIndex = 177
        Me.Label41.Text = "事後分布で生起確率πが"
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
        Me.Label201.Location = New System.Drawing.Point(672, 408)
        Me.Label201.Name = "Label201"
        Me.Label201.Size = New System.Drawing.Size(48, 18)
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
        Me.Label200.Location = New System.Drawing.Point(600, 408)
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
        Me.Label203.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label203.Location = New System.Drawing.Point(672, 440)
        Me.Label203.Name = "Label203"
        Me.Label203.Size = New System.Drawing.Size(48, 18)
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
        Me.Label202.Location = New System.Drawing.Point(600, 440)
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
        'Button5
        '
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Location = New System.Drawing.Point(0, 118)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(104, 23)
        Me.Button5.TabIndex = 261
        Me.Button5.Text = "初期表示"
        '
        'mmoodo
        '
        Me.mmoodo.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.mmoodo.Location = New System.Drawing.Point(88, 461)
        Me.mmoodo.Name = "mmoodo"
        Me.mmoodo.Size = New System.Drawing.Size(120, 16)
        Me.mmoodo.TabIndex = 157
        Me.mmoodo.Text = "-"
        Me.mmoodo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'bbunsan
        '
        Me.bbunsan.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.bbunsan.Location = New System.Drawing.Point(88, 437)
        Me.bbunsan.Name = "bbunsan"
        Me.bbunsan.Size = New System.Drawing.Size(120, 16)
        Me.bbunsan.TabIndex = 156
        Me.bbunsan.Text = "0.08333333"
        Me.bbunsan.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'kkitaichi
        '
        Me.kkitaichi.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.kkitaichi.Location = New System.Drawing.Point(96, 413)
        Me.kkitaichi.Name = "kkitaichi"
        Me.kkitaichi.Size = New System.Drawing.Size(112, 16)
        Me.kkitaichi.TabIndex = 155
        Me.kkitaichi.Text = "0.5"
        Me.kkitaichi.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel102
        '
        Me.Panel102.BackColor = System.Drawing.Color.Blue
        Me.Panel102.Location = New System.Drawing.Point(14, 369)
        Me.Panel102.Name = "Panel102"
        Me.Panel102.Size = New System.Drawing.Size(8, 8)
        Me.Panel102.TabIndex = 154
        '
        'Label34
        '
        Me.Label34.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label34.Location = New System.Drawing.Point(160, 389)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(16, 32)
        Me.Label34.TabIndex = 153
        Me.Label34.Text = ")"
        '
        'Label36
        '
        Me.Label36.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label36.Location = New System.Drawing.Point(106, 389)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(8, 24)
        Me.Label36.TabIndex = 152
        Me.Label36.Text = ","
        '
        'Labelb
        '
        Me.Labelb.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Labelb.Location = New System.Drawing.Point(126, 389)
        Me.Labelb.Name = "Labelb"
        Me.Labelb.Size = New System.Drawing.Size(30, 24)
        Me.Labelb.TabIndex = 150
        Me.Labelb.Text = "1"
        '
        'Labela
        '
        Me.Labela.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Labela.Location = New System.Drawing.Point(72, 389)
        Me.Labela.Name = "Labela"
        Me.Labela.Size = New System.Drawing.Size(30, 24)
        Me.Labela.TabIndex = 149
        Me.Labela.Text = "1"
        '
        'Label37
        '
        Me.Label37.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label37.Location = New System.Drawing.Point(32, 461)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(48, 23)
        Me.Label37.TabIndex = 48
        Me.Label37.Text = "モード"
        '
        'Label46
        '
        Me.Label46.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label46.Location = New System.Drawing.Point(32, 437)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(48, 23)
        Me.Label46.TabIndex = 47
        Me.Label46.Text = "分散"
        '
        'Label51
        '
        Me.Label51.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label51.Location = New System.Drawing.Point(32, 413)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(64, 23)
        Me.Label51.TabIndex = 46
        Me.Label51.Text = "期待値"
        '
        'Label52
        '
        Me.Label52.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label52.Location = New System.Drawing.Point(32, 389)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(32, 23)
        Me.Label52.TabIndex = 45
        Me.Label52.Text = "Be("
        '
        'Label54
        '
        Me.Label54.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label54.Location = New System.Drawing.Point(21, 365)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(192, 23)
        Me.Label54.TabIndex = 44
        Me.Label54.Text = "事前の生起確率のベータ分布"
        '
        'moodo
        '
        Me.moodo.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.moodo.Location = New System.Drawing.Point(584, 336)
        Me.moodo.Name = "moodo"
        Me.moodo.Size = New System.Drawing.Size(112, 20)
        Me.moodo.TabIndex = 40
        Me.moodo.Text = "-"
        Me.moodo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.Red
        Me.Panel5.Location = New System.Drawing.Point(216, 369)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(8, 8)
        Me.Panel5.TabIndex = 270
        '
        'kitaichi
        '
        Me.kitaichi.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.kitaichi.Location = New System.Drawing.Point(288, 413)
        Me.kitaichi.Name = "kitaichi"
        Me.kitaichi.Size = New System.Drawing.Size(112, 20)
        Me.kitaichi.TabIndex = 269
        Me.kitaichi.Text = "0.5"
        Me.kitaichi.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label56
        '
        Me.Label56.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label56.Location = New System.Drawing.Point(224, 413)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(66, 20)
        Me.Label56.TabIndex = 268
        Me.Label56.Text = "期待値"
        '
        'Label57
        '
        Me.Label57.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label57.Location = New System.Drawing.Point(312, 389)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(24, 20)
        Me.Label57.TabIndex = 267
        Me.Label57.Text = "，"
        '
        'LabelBB
        '
        Me.LabelBB.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelBB.Location = New System.Drawing.Point(336, 389)
        Me.LabelBB.Name = "LabelBB"
        Me.LabelBB.Size = New System.Drawing.Size(48, 18)
        Me.LabelBB.TabIndex = 266
        Me.LabelBB.Text = "1"
        Me.LabelBB.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label59
        '
        Me.Label59.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label59.Location = New System.Drawing.Point(392, 389)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(16, 18)
        Me.Label59.TabIndex = 265
        Me.Label59.Text = ")"
        '
        'LabelAA
        '
        Me.LabelAA.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelAA.Location = New System.Drawing.Point(264, 389)
        Me.LabelAA.Name = "LabelAA"
        Me.LabelAA.Size = New System.Drawing.Size(48, 18)
        Me.LabelAA.TabIndex = 264
        Me.LabelAA.Text = "1"
        Me.LabelAA.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label61
        '
        Me.Label61.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label61.Location = New System.Drawing.Point(224, 389)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(40, 18)
        Me.Label61.TabIndex = 263
        Me.Label61.Text = "Be("
        '
        'Label62
        '
        Me.Label62.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label62.Location = New System.Drawing.Point(224, 365)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(192, 16)
        Me.Label62.TabIndex = 262
        Me.Label62.Text = "事後の生起確率のベータ分布"
        '
        'Label63
        '
        Me.Label63.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label63.Location = New System.Drawing.Point(16, 245)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(72, 16)
        Me.Label63.TabIndex = 273
        Me.Label63.Text = "観測値の"
        '
        'Label64
        '
        Me.Label64.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label64.Location = New System.Drawing.Point(224, 461)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(56, 20)
        Me.Label64.TabIndex = 272
        Me.Label64.Text = "モード"
        '
        'Label65
        '
        Me.Label65.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label65.Location = New System.Drawing.Point(224, 437)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(56, 20)
        Me.Label65.TabIndex = 271
        Me.Label65.Text = "分散"
        '
        'siKouLabel
        '
        Me.siKouLabel.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.siKouLabel.Location = New System.Drawing.Point(96, 261)
        Me.siKouLabel.Name = "siKouLabel"
        Me.siKouLabel.Size = New System.Drawing.Size(40, 16)
        Me.siKouLabel.TabIndex = 278
        Me.siKouLabel.Text = "0"
        Me.siKouLabel.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label71
        '
        Me.Label71.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label71.Location = New System.Drawing.Point(136, 261)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(24, 16)
        Me.Label71.TabIndex = 277
        Me.Label71.Text = "回"
        '
        'Label72
        '
        Me.Label72.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label72.Location = New System.Drawing.Point(16, 261)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(80, 16)
        Me.Label72.TabIndex = 276
        Me.Label72.Text = "試行回数="
        '
        'Label87
        '
        Me.Label87.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label87.Location = New System.Drawing.Point(48, 213)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(72, 16)
        Me.Label87.TabIndex = 302
        Me.Label87.Text = "失敗回数"
        '
        'Label88
        '
        Me.Label88.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label88.Location = New System.Drawing.Point(48, 173)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(72, 16)
        Me.Label88.TabIndex = 301
        Me.Label88.Text = "成功回数"
        '
        'Label89
        '
        Me.Label89.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label89.Location = New System.Drawing.Point(16, 157)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(192, 16)
        Me.Label89.TabIndex = 300
        Me.Label89.Text = "事前に得られた観測値の情報"
        '
        'Lbunsan
        '
        Me.Lbunsan.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbunsan.Location = New System.Drawing.Point(280, 437)
        Me.Lbunsan.Name = "Lbunsan"
        Me.Lbunsan.Size = New System.Drawing.Size(120, 16)
        Me.Lbunsan.TabIndex = 305
        Me.Lbunsan.Text = "0.08333333"
        Me.Lbunsan.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'maeSippaiBar
        '
        Me.maeSippaiBar.AutoSize = False
        Me.maeSippaiBar.LargeChange = 1
        Me.maeSippaiBar.Location = New System.Drawing.Point(184, 213)
        Me.maeSippaiBar.Maximum = 30
        Me.maeSippaiBar.Name = "maeSippaiBar"
        Me.maeSippaiBar.Size = New System.Drawing.Size(230, 45)
        Me.maeSippaiBar.TabIndex = 307
        Me.maeSippaiBar.TickFrequency = 100
        Me.maeSippaiBar.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'SeikoBar
        '
        Me.SeikoBar.AutoSize = False
        Me.SeikoBar.LargeChange = 1
        Me.SeikoBar.Location = New System.Drawing.Point(184, 269)
        Me.SeikoBar.Maximum = 30
        Me.SeikoBar.Name = "SeikoBar"
        Me.SeikoBar.Size = New System.Drawing.Size(230, 45)
        Me.SeikoBar.TabIndex = 308
        Me.SeikoBar.TickFrequency = 100
        Me.SeikoBar.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'SippaiBar
        '
        Me.SippaiBar.AutoSize = False
        Me.SippaiBar.LargeChange = 1
        Me.SippaiBar.Location = New System.Drawing.Point(184, 309)
        Me.SippaiBar.Maximum = 30
        Me.SippaiBar.Name = "SippaiBar"
        Me.SippaiBar.Size = New System.Drawing.Size(230, 45)
        Me.SippaiBar.TabIndex = 309
        Me.SippaiBar.TickFrequency = 100
        Me.SippaiBar.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'maeSeikoBar
        '
        Me.maeSeikoBar.AutoSize = False
        Me.maeSeikoBar.LargeChange = 1
        Me.maeSeikoBar.Location = New System.Drawing.Point(184, 173)
        Me.maeSeikoBar.Maximum = 30
        Me.maeSeikoBar.Name = "maeSeikoBar"
        Me.maeSeikoBar.Size = New System.Drawing.Size(230, 45)
        Me.maeSeikoBar.TabIndex = 310
        Me.maeSeikoBar.TickFrequency = 100
        Me.maeSeikoBar.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'maeSeikoLabel
        '
        Me.maeSeikoLabel.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.maeSeikoLabel.Location = New System.Drawing.Point(128, 173)
        Me.maeSeikoLabel.Name = "maeSeikoLabel"
        Me.maeSeikoLabel.Size = New System.Drawing.Size(48, 24)
        Me.maeSeikoLabel.TabIndex = 311
        Me.maeSeikoLabel.Text = "0"
        Me.maeSeikoLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'maeSippaiLabel
        '
        Me.maeSippaiLabel.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.maeSippaiLabel.Location = New System.Drawing.Point(128, 213)
        Me.maeSippaiLabel.Name = "maeSippaiLabel"
        Me.maeSippaiLabel.Size = New System.Drawing.Size(48, 16)
        Me.maeSippaiLabel.TabIndex = 312
        Me.maeSippaiLabel.Text = "0"
        Me.maeSippaiLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SeikoLabel
        '
        Me.SeikoLabel.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.SeikoLabel.Location = New System.Drawing.Point(128, 277)
        Me.SeikoLabel.Name = "SeikoLabel"
        Me.SeikoLabel.Size = New System.Drawing.Size(48, 16)
        Me.SeikoLabel.TabIndex = 313
        Me.SeikoLabel.Text = "0"
        Me.SeikoLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SippaiLabel
        '
        Me.SippaiLabel.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.SippaiLabel.Location = New System.Drawing.Point(128, 309)
        Me.SippaiLabel.Name = "SippaiLabel"
        Me.SippaiLabel.Size = New System.Drawing.Size(48, 24)
        Me.SippaiLabel.TabIndex = 314
        Me.SippaiLabel.Text = "0"
        Me.SippaiLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'postmoodo
        '
        Me.postmoodo.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.postmoodo.Location = New System.Drawing.Point(288, 461)
        Me.postmoodo.Name = "postmoodo"
        Me.postmoodo.Size = New System.Drawing.Size(104, 16)
        Me.postmoodo.TabIndex = 315
        Me.postmoodo.Text = "-"
        Me.postmoodo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(48, 313)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(72, 16)
        Me.Label1.TabIndex = 317
        Me.Label1.Text = "失敗回数"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(48, 277)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(72, 16)
        Me.Label2.TabIndex = 316
        Me.Label2.Text = "成功回数"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(492, 304)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(20, 16)
        Me.Label3.TabIndex = 318
        Me.Label3.Text = "0.1"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(842, 304)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(20, 16)
        Me.Label4.TabIndex = 319
        Me.Label4.Text = "0.8"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(592, 304)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(20, 16)
        Me.Label5.TabIndex = 320
        Me.Label5.Text = "0.3"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(791, 304)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(20, 16)
        Me.Label6.TabIndex = 321
        Me.Label6.Text = "0.7"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(741, 304)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(20, 16)
        Me.Label7.TabIndex = 322
        Me.Label7.Text = "0.6"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(642, 304)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(20, 16)
        Me.Label11.TabIndex = 323
        Me.Label11.Text = "0.4"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(542, 304)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(20, 16)
        Me.Label12.TabIndex = 324
        Me.Label12.Text = "0.2"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(891, 304)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(20, 16)
        Me.Label13.TabIndex = 325
        Me.Label13.Text = "0.9"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label14.Location = New System.Drawing.Point(200, 64)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(160, 16)
        Me.Label14.TabIndex = 326
        Me.Label14.Text = "P(π) ∝ π　　　(1-π)"
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label16.Location = New System.Drawing.Point(272, 56)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(40, 8)
        Me.Label16.TabIndex = 327
        Me.Label16.Text = "－1/2"
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label17.Location = New System.Drawing.Point(344, 56)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(40, 8)
        Me.Label17.TabIndex = 328
        Me.Label17.Text = "－1/2"
        '
        'Panel6
        '
        Me.Panel6.Location = New System.Drawing.Point(448, 0)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(504, 50)
        Me.Panel6.TabIndex = 330
        '
        'ButtonPO
        '
        Me.ButtonPO.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonPO.Location = New System.Drawing.Point(0, 95)
        Me.ButtonPO.Name = "ButtonPO"
        Me.ButtonPO.Size = New System.Drawing.Size(104, 23)
        Me.ButtonPO.TabIndex = 331
        Me.ButtonPO.Text = "画面を印刷する"
        '
        'Panelmid
        '
        Me.Panelmid.BackColor = System.Drawing.SystemColors.ControlText
        Me.Panelmid.Location = New System.Drawing.Point(700, 300)
        Me.Panelmid.Name = "Panelmid"
        Me.Panelmid.Size = New System.Drawing.Size(1, 4)
        Me.Panelmid.TabIndex = 332
        '
        'FormExtra1
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.ClientSize = New System.Drawing.Size(994, 491)
        Me.Controls.Add(Me.Panelmid)
        Me.Controls.Add(Me.ButtonPO)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.postmoodo)
        Me.Controls.Add(Me.SippaiLabel)
        Me.Controls.Add(Me.SeikoLabel)
        Me.Controls.Add(Me.maeSippaiLabel)
        Me.Controls.Add(Me.maeSeikoLabel)
        Me.Controls.Add(Me.maeSeikoBar)
        Me.Controls.Add(Me.SippaiBar)
        Me.Controls.Add(Me.SeikoBar)
        Me.Controls.Add(Me.maeSippaiBar)
        Me.Controls.Add(Me.Lbunsan)
        Me.Controls.Add(Me.Label87)
        Me.Controls.Add(Me.Label88)
        Me.Controls.Add(Me.Label89)
        Me.Controls.Add(Me.siKouLabel)
        Me.Controls.Add(Me.Label71)
        Me.Controls.Add(Me.Label72)
        Me.Controls.Add(Me.Label63)
        Me.Controls.Add(Me.Label64)
        Me.Controls.Add(Me.Label65)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.kitaichi)
        Me.Controls.Add(Me.Label56)
        Me.Controls.Add(Me.Label57)
        Me.Controls.Add(Me.LabelBB)
        Me.Controls.Add(Me.Label59)
        Me.Controls.Add(Me.LabelAA)
        Me.Controls.Add(Me.Label61)
        Me.Controls.Add(Me.Label62)
        Me.Controls.Add(Me.Button5)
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
        Me.Controls.Add(Me.Label48)
        Me.Controls.Add(Me.LabelKagen)
        Me.Controls.Add(Me.LabelJogen)
        Me.Controls.Add(Me.Label40)
        Me.Controls.Add(Me.Label39)
        Me.Controls.Add(Me.TrackBarKagen)
        Me.Controls.Add(Me.PanelJogen)
        Me.Controls.Add(Me.TrackBarJogen)
        Me.Controls.Add(Me.Labelright)
        Me.Controls.Add(Me.Labelmid)
        Me.Controls.Add(Me.Labelleft)
        Me.Controls.Add(Me.Label15)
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
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.PanelKagen)
        Me.Controls.Add(Me.mmoodo)
        Me.Controls.Add(Me.bbunsan)
        Me.Controls.Add(Me.kkitaichi)
        Me.Controls.Add(Me.Panel102)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.Labelb)
        Me.Controls.Add(Me.Labela)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.Label46)
        Me.Controls.Add(Me.Label51)
        Me.Controls.Add(Me.Label52)
        Me.Controls.Add(Me.Label54)
        Me.Controls.Add(Me.moodo)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(1010, 530)
        Me.Name = "FormExtra1"
        Me.ShowInTaskbar = False
        Me.Text = "(その他)複数回のベルヌーイ試行を行った際のベイズ推測"
        CType(Me.TrackBarJogen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBarKagen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.maeSippaiBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SeikoBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SippaiBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.maeSeikoBar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

#End Region

End Class
