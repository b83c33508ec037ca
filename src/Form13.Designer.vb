Partial Class Form13
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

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
        Me.maeshakuBar = New System.Windows.Forms.TrackBar()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.NumericUpDown2 = New System.Windows.Forms.NumericUpDown()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.ButtonVer = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.TrackBarJogen = New System.Windows.Forms.TrackBar()
        Me.LabelSaidai = New System.Windows.Forms.Label()
        Me.LabelHanbun = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label201 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label200 = New System.Windows.Forms.Label()
        Me.probValue = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.LabelJogen = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TrackBarKagen = New System.Windows.Forms.TrackBar()
        Me.PanelKagen = New System.Windows.Forms.Panel()
        Me.LabelKagen = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.ButtonPO = New System.Windows.Forms.Button()
        Me.Panelmid = New System.Windows.Forms.Panel()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.switch = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        CType(Me.maeshakuBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBarJogen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBarKagen, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Black
        Me.Panel1.Location = New System.Drawing.Point(200, 50)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(750, 1)
        Me.Panel1.TabIndex = 11
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Black
        Me.Panel2.Location = New System.Drawing.Point(200, 300)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(750, 1)
        Me.Panel2.TabIndex = 12
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Black
        Me.Panel3.ForeColor = System.Drawing.Color.Black
        Me.Panel3.Location = New System.Drawing.Point(200, 50)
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
        Me.PanelJogen.Location = New System.Drawing.Point(950, 50)
        Me.PanelJogen.Name = "PanelJogen"
        Me.PanelJogen.Size = New System.Drawing.Size(1, 250)
        Me.PanelJogen.TabIndex = 24
        '
        'maeshakuBar
        '
        Me.maeshakuBar.AutoSize = False
        Me.maeshakuBar.LargeChange = 1
        Me.maeshakuBar.Location = New System.Drawing.Point(408, 409)
        Me.maeshakuBar.Maximum = 1999
        Me.maeshakuBar.Minimum = 1
        Me.maeshakuBar.Name = "maeshakuBar"
        Me.maeshakuBar.Size = New System.Drawing.Size(560, 45)
        Me.maeshakuBar.TabIndex = 66
        Me.maeshakuBar.TickFrequency = 50
        Me.maeshakuBar.Value = 1000
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label15.Location = New System.Drawing.Point(144, 8)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(807, 24)
        Me.Label15.TabIndex = 64
        Me.Label15.Text = "以下の観測値標本数と観測値の(標本)相関係数を入力してください"
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label13.Location = New System.Drawing.Point(210, 414)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(139, 40)
        Me.Label13.TabIndex = 63
        Me.Label13.Text = "観測値の相関係数"
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.Location = New System.Drawing.Point(0, 415)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(144, 39)
        Me.Label10.TabIndex = 59
        Me.Label10.Text = "観測値標本数ｎ"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'NumericUpDown2
        '
        Me.NumericUpDown2.BackColor = System.Drawing.Color.White
        Me.NumericUpDown2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NumericUpDown2.Location = New System.Drawing.Point(147, 412)
        Me.NumericUpDown2.Minimum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NumericUpDown2.Name = "NumericUpDown2"
        Me.NumericUpDown2.ReadOnly = True
        Me.NumericUpDown2.Size = New System.Drawing.Size(48, 19)
        Me.NumericUpDown2.TabIndex = 58
        Me.NumericUpDown2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown2.Value = New Decimal(New Integer() {5, 0, 0, 0})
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
        Me.Button3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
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
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label17.Location = New System.Drawing.Point(344, 409)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(56, 24)
        Me.Label17.TabIndex = 71
        Me.Label17.Text = "0"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label44
        '
        Me.Label44.Location = New System.Drawing.Point(194, 304)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(24, 16)
        Me.Label44.TabIndex = 160
        Me.Label44.Text = "-1"
        '
        'TrackBarJogen
        '
        Me.TrackBarJogen.LargeChange = 1
        Me.TrackBarJogen.Location = New System.Drawing.Point(192, 321)
        Me.TrackBarJogen.Maximum = 500
        Me.TrackBarJogen.Name = "TrackBarJogen"
        Me.TrackBarJogen.Size = New System.Drawing.Size(776, 45)
        Me.TrackBarJogen.TabIndex = 163
        Me.TrackBarJogen.TickFrequency = 10
        Me.TrackBarJogen.TickStyle = System.Windows.Forms.TickStyle.None
        Me.TrackBarJogen.Value = 500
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
        Me.LabelHanbun.Location = New System.Drawing.Point(572, 304)
        Me.LabelHanbun.Name = "LabelHanbun"
        Me.LabelHanbun.Size = New System.Drawing.Size(9, 16)
        Me.LabelHanbun.TabIndex = 165
        Me.LabelHanbun.Text = "0"
        Me.LabelHanbun.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label46
        '
        Me.Label46.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label46.Location = New System.Drawing.Point(672, 459)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(182, 18)
        Me.Label46.TabIndex = 210
        Me.Label46.Text = "の範囲で存在する確率≒"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label201
        '
        Me.Label201.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label201.Location = New System.Drawing.Point(600, 459)
        Me.Label201.Name = "Label201"
        Me.Label201.Size = New System.Drawing.Size(64, 18)
        Me.Label201.TabIndex = 209
        Me.Label201.Text = "0"
        Me.Label201.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label48
        '
        Me.Label48.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label48.Location = New System.Drawing.Point(560, 459)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(22, 18)
        Me.Label48.TabIndex = 208
        Me.Label48.Text = "と"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label200
        '
        Me.Label200.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label200.Location = New System.Drawing.Point(496, 459)
        Me.Label200.Name = "Label200"
        Me.Label200.Size = New System.Drawing.Size(64, 18)
        Me.Label200.TabIndex = 207
        Me.Label200.Text = "0"
        Me.Label200.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'probValue
        '
        Me.probValue.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.probValue.Location = New System.Drawing.Point(848, 459)
        Me.probValue.Name = "probValue"
        Me.probValue.Size = New System.Drawing.Size(80, 17)
        Me.probValue.TabIndex = 206
        Me.probValue.Text = "0"
        Me.probValue.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label59
        '
        Me.Label59.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label59.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label59.Location = New System.Drawing.Point(92, 459)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(396, 23)
        Me.Label59.TabIndex = 204
        Me.Label59.Text = "事後分布で二変量正規分布の相関係数が"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'LabelJogen
        '
        Me.LabelJogen.Location = New System.Drawing.Point(128, 321)
        Me.LabelJogen.Name = "LabelJogen"
        Me.LabelJogen.Size = New System.Drawing.Size(48, 16)
        Me.LabelJogen.TabIndex = 219
        Me.LabelJogen.Text = "0"
        Me.LabelJogen.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label49
        '
        Me.Label49.Location = New System.Drawing.Point(42, 321)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(78, 16)
        Me.Label49.TabIndex = 218
        Me.Label49.Text = "範囲上限"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(752, 304)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(24, 16)
        Me.Label5.TabIndex = 254
        Me.Label5.Text = "0.5"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(376, 304)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(32, 16)
        Me.Label7.TabIndex = 255
        Me.Label7.Text = "-0.5"
        '
        'TrackBarKagen
        '
        Me.TrackBarKagen.LargeChange = 1
        Me.TrackBarKagen.Location = New System.Drawing.Point(192, 353)
        Me.TrackBarKagen.Maximum = 500
        Me.TrackBarKagen.Name = "TrackBarKagen"
        Me.TrackBarKagen.Size = New System.Drawing.Size(776, 45)
        Me.TrackBarKagen.TabIndex = 256
        Me.TrackBarKagen.TickFrequency = 10
        Me.TrackBarKagen.TickStyle = System.Windows.Forms.TickStyle.TopLeft
        '
        'PanelKagen
        '
        Me.PanelKagen.BackColor = System.Drawing.Color.LimeGreen
        Me.PanelKagen.Location = New System.Drawing.Point(200, 50)
        Me.PanelKagen.Name = "PanelKagen"
        Me.PanelKagen.Size = New System.Drawing.Size(1, 250)
        Me.PanelKagen.TabIndex = 257
        '
        'LabelKagen
        '
        Me.LabelKagen.Location = New System.Drawing.Point(128, 369)
        Me.LabelKagen.Name = "LabelKagen"
        Me.LabelKagen.Size = New System.Drawing.Size(48, 16)
        Me.LabelKagen.TabIndex = 259
        Me.LabelKagen.Text = "0"
        Me.LabelKagen.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(42, 369)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(77, 16)
        Me.Label2.TabIndex = 258
        Me.Label2.Text = "範囲下限"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Button5
        '
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Location = New System.Drawing.Point(0, 118)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(104, 23)
        Me.Button5.TabIndex = 260
        Me.Button5.Text = "初期表示"
        '
        'ButtonPO
        '
        Me.ButtonPO.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonPO.Location = New System.Drawing.Point(0, 95)
        Me.ButtonPO.Name = "ButtonPO"
        Me.ButtonPO.Size = New System.Drawing.Size(104, 23)
        Me.ButtonPO.TabIndex = 266
        Me.ButtonPO.Text = "画面を印刷する"
        '
        'Panelmid
        '
        Me.Panelmid.BackColor = System.Drawing.SystemColors.ControlText
        Me.Panelmid.Location = New System.Drawing.Point(575, 300)
        Me.Panelmid.Name = "Panelmid"
        Me.Panelmid.Size = New System.Drawing.Size(1, 4)
        Me.Panelmid.TabIndex = 268
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.SystemColors.ControlText
        Me.Panel5.Location = New System.Drawing.Point(388, 300)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(1, 4)
        Me.Panel5.TabIndex = 269
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.SystemColors.ControlText
        Me.Panel6.Location = New System.Drawing.Point(762, 300)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(1, 4)
        Me.Panel6.TabIndex = 270
        '
        'switch
        '
        Me.switch.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.switch.Location = New System.Drawing.Point(0, 141)
        Me.switch.Name = "switch"
        Me.switch.Size = New System.Drawing.Size(104, 22)
        Me.switch.TabIndex = 271
        Me.switch.Text = "日/英"
        Me.switch.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(603, 482)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(325, 18)
        Me.Label1.TabIndex = 272
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Form13
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.ClientSize = New System.Drawing.Size(994, 506)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.switch)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Panelmid)
        Me.Controls.Add(Me.ButtonPO)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.LabelKagen)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.PanelKagen)
        Me.Controls.Add(Me.TrackBarKagen)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.LabelJogen)
        Me.Controls.Add(Me.Label49)
        Me.Controls.Add(Me.Label46)
        Me.Controls.Add(Me.Label201)
        Me.Controls.Add(Me.Label48)
        Me.Controls.Add(Me.Label200)
        Me.Controls.Add(Me.probValue)
        Me.Controls.Add(Me.Label59)
        Me.Controls.Add(Me.LabelHanbun)
        Me.Controls.Add(Me.LabelSaidai)
        Me.Controls.Add(Me.Label44)
        Me.Controls.Add(Me.maeshakuBar)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.NumericUpDown2)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.ButtonVer)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.PanelJogen)
        Me.Controls.Add(Me.TrackBarJogen)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label13)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(1010, 545)
        Me.Name = "Form13"
        Me.ShowInTaskbar = False
        Me.Text = "二変量正規母集団の相関係数を推測する"
        CType(Me.maeshakuBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBarJogen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBarKagen, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents switch As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents maeshakuBar As System.Windows.Forms.TrackBar
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents LabelSaidai As System.Windows.Forms.Label
    Friend WithEvents LabelHanbun As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents probValue As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents LabelJogen As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label201 As System.Windows.Forms.Label
    Friend WithEvents Label200 As System.Windows.Forms.Label
    Friend WithEvents TrackBarJogen As System.Windows.Forms.TrackBar
    Friend WithEvents PanelJogen As System.Windows.Forms.Panel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TrackBarKagen As System.Windows.Forms.TrackBar
    Friend WithEvents PanelKagen As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents LabelKagen As System.Windows.Forms.Label
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents ButtonVer As System.Windows.Forms.Button
    Friend WithEvents ButtonPO As System.Windows.Forms.Button
    Friend WithEvents Panelmid As System.Windows.Forms.Panel
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
End Class
