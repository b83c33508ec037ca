<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Form22
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.ButtonPO = New System.Windows.Forms.Button()
        Me.LabelbunsanX = New System.Windows.Forms.Label()
        Me.LabelbunsanY = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.keisanLabel = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.keisanBar1 = New System.Windows.Forms.TrackBar()
        Me.LabelkyoBunsan = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.KyoBunsanBar = New System.Windows.Forms.TrackBar()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.XheihouwaBar = New System.Windows.Forms.TrackBar()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.LabelJogen = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label201 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label200 = New System.Windows.Forms.Label()
        Me.probValue = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.LabelHanbun = New System.Windows.Forms.Label()
        Me.LabelSaidai = New System.Windows.Forms.Label()
        Me.TrackBarJogen = New System.Windows.Forms.TrackBar()
        Me.ChuiLabel = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.LabelJigoshaku1 = New System.Windows.Forms.Label()
        Me.LabelJigojiyudo1 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.yokoScaleBar = New System.Windows.Forms.TrackBar()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.NumericUpDown2 = New System.Windows.Forms.NumericUpDown()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PanelJogen = New System.Windows.Forms.Panel()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.ButtonReSet = New System.Windows.Forms.Button()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        CType(Me.keisanBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KyoBunsanBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XheihouwaBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBarJogen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.yokoScaleBar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ButtonPO
        '
        Me.ButtonPO.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonPO.Location = New System.Drawing.Point(0, 91)
        Me.ButtonPO.Name = "ButtonPO"
        Me.ButtonPO.Size = New System.Drawing.Size(104, 23)
        Me.ButtonPO.TabIndex = 437
        Me.ButtonPO.Text = "画面を印刷する"
        '
        'LabelbunsanX
        '
        Me.LabelbunsanX.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelbunsanX.Location = New System.Drawing.Point(169, 226)
        Me.LabelbunsanX.Name = "LabelbunsanX"
        Me.LabelbunsanX.Size = New System.Drawing.Size(40, 24)
        Me.LabelbunsanX.TabIndex = 419
        Me.LabelbunsanX.Text = "0"
        Me.LabelbunsanX.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelbunsanY
        '
        Me.LabelbunsanY.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelbunsanY.Location = New System.Drawing.Point(173, 280)
        Me.LabelbunsanY.Name = "LabelbunsanY"
        Me.LabelbunsanY.Size = New System.Drawing.Size(68, 24)
        Me.LabelbunsanY.TabIndex = 420
        Me.LabelbunsanY.Text = "0"
        Me.LabelbunsanY.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label12.Location = New System.Drawing.Point(157, 240)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(8, 8)
        Me.Label12.TabIndex = 434
        Me.Label12.Text = "2"
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11.Location = New System.Drawing.Point(137, 178)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(8, 8)
        Me.Label11.TabIndex = 433
        Me.Label11.Text = "2"
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.Location = New System.Drawing.Point(97, 180)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(8, 8)
        Me.Label9.TabIndex = 432
        Me.Label9.Text = "2"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.Location = New System.Drawing.Point(53, 180)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(8, 8)
        Me.Label7.TabIndex = 431
        Me.Label7.Text = "2"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.Location = New System.Drawing.Point(157, 319)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(8, 8)
        Me.Label5.TabIndex = 430
        Me.Label5.Text = "2"
        '
        'keisanLabel
        '
        Me.keisanLabel.Location = New System.Drawing.Point(169, 180)
        Me.keisanLabel.Name = "keisanLabel"
        Me.keisanLabel.Size = New System.Drawing.Size(40, 16)
        Me.keisanLabel.TabIndex = 429
        Me.keisanLabel.Text = "100"
        Me.keisanLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(33, 180)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(120, 22)
        Me.Label4.TabIndex = 428
        Me.Label4.Text = "Sｙ　－Sxｙ　/Sx"
        '
        'keisanBar1
        '
        Me.keisanBar1.AutoSize = False
        Me.keisanBar1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.keisanBar1.LargeChange = 1
        Me.keisanBar1.Location = New System.Drawing.Point(213, 176)
        Me.keisanBar1.Maximum = 2000
        Me.keisanBar1.Minimum = 2
        Me.keisanBar1.Name = "keisanBar1"
        Me.keisanBar1.Size = New System.Drawing.Size(220, 45)
        Me.keisanBar1.TabIndex = 427
        Me.keisanBar1.TickFrequency = 100
        Me.keisanBar1.TickStyle = System.Windows.Forms.TickStyle.None
        Me.keisanBar1.Value = 10
        '
        'LabelkyoBunsan
        '
        Me.LabelkyoBunsan.Location = New System.Drawing.Point(169, 323)
        Me.LabelkyoBunsan.Name = "LabelkyoBunsan"
        Me.LabelkyoBunsan.Size = New System.Drawing.Size(40, 16)
        Me.LabelkyoBunsan.TabIndex = 426
        Me.LabelkyoBunsan.Text = "100"
        Me.LabelkyoBunsan.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(9, 321)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(160, 20)
        Me.Label2.TabIndex = 425
        Me.Label2.Text = "観測値の偏差積和Sｘｙ"
        '
        'KyoBunsanBar
        '
        Me.KyoBunsanBar.AutoSize = False
        Me.KyoBunsanBar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.KyoBunsanBar.LargeChange = 1
        Me.KyoBunsanBar.Location = New System.Drawing.Point(213, 319)
        Me.KyoBunsanBar.Maximum = 3000
        Me.KyoBunsanBar.Minimum = 1
        Me.KyoBunsanBar.Name = "KyoBunsanBar"
        Me.KyoBunsanBar.Size = New System.Drawing.Size(220, 45)
        Me.KyoBunsanBar.TabIndex = 424
        Me.KyoBunsanBar.TickFrequency = 100
        Me.KyoBunsanBar.TickStyle = System.Windows.Forms.TickStyle.None
        Me.KyoBunsanBar.Value = 100
        '
        'Label103
        '
        Me.Label103.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label103.Location = New System.Drawing.Point(85, 378)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(8, 12)
        Me.Label103.TabIndex = 423
        Me.Label103.Text = "２"
        '
        'Label98
        '
        Me.Label98.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label98.Location = New System.Drawing.Point(155, 291)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(8, 8)
        Me.Label98.TabIndex = 422
        Me.Label98.Text = "2"
        '
        'Label94
        '
        Me.Label94.Location = New System.Drawing.Point(913, 400)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(32, 16)
        Me.Label94.TabIndex = 421
        Me.Label94.Text = "1000"
        '
        'XheihouwaBar
        '
        Me.XheihouwaBar.AutoSize = False
        Me.XheihouwaBar.LargeChange = 1
        Me.XheihouwaBar.Location = New System.Drawing.Point(213, 226)
        Me.XheihouwaBar.Maximum = 2000
        Me.XheihouwaBar.Minimum = 1
        Me.XheihouwaBar.Name = "XheihouwaBar"
        Me.XheihouwaBar.Size = New System.Drawing.Size(220, 45)
        Me.XheihouwaBar.TabIndex = 418
        Me.XheihouwaBar.TickFrequency = 40
        Me.XheihouwaBar.TickStyle = System.Windows.Forms.TickStyle.None
        Me.XheihouwaBar.Value = 1
        '
        'Label72
        '
        Me.Label72.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label72.Location = New System.Drawing.Point(9, 222)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(164, 20)
        Me.Label72.TabIndex = 417
        Me.Label72.Text = "Xの観測値の偏差平方和"
        '
        'Label73
        '
        Me.Label73.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label73.Location = New System.Drawing.Point(9, 273)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(164, 20)
        Me.Label73.TabIndex = 416
        Me.Label73.Text = "Yの観測値の偏差平方和"
        '
        'Label47
        '
        Me.Label47.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label47.Location = New System.Drawing.Point(477, 418)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(8, 12)
        Me.Label47.TabIndex = 415
        Me.Label47.Text = "２"
        '
        'LabelJogen
        '
        Me.LabelJogen.Location = New System.Drawing.Point(537, 328)
        Me.LabelJogen.Name = "LabelJogen"
        Me.LabelJogen.Size = New System.Drawing.Size(32, 16)
        Me.LabelJogen.TabIndex = 414
        Me.LabelJogen.Text = "0"
        Me.LabelJogen.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label49
        '
        Me.Label49.Location = New System.Drawing.Point(481, 328)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(56, 16)
        Me.Label49.TabIndex = 413
        Me.Label49.Text = "範囲上限"
        '
        'Label46
        '
        Me.Label46.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label46.Location = New System.Drawing.Point(721, 420)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(182, 18)
        Me.Label46.TabIndex = 412
        Me.Label46.Text = "の範囲で存在する確率≒"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label201
        '
        Me.Label201.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label201.Location = New System.Drawing.Point(673, 420)
        Me.Label201.Name = "Label201"
        Me.Label201.Size = New System.Drawing.Size(48, 18)
        Me.Label201.TabIndex = 411
        Me.Label201.Text = "0"
        Me.Label201.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label48
        '
        Me.Label48.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label48.Location = New System.Drawing.Point(649, 420)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(22, 18)
        Me.Label48.TabIndex = 410
        Me.Label48.Text = "と"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label200
        '
        Me.Label200.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label200.Location = New System.Drawing.Point(601, 420)
        Me.Label200.Name = "Label200"
        Me.Label200.Size = New System.Drawing.Size(48, 18)
        Me.Label200.TabIndex = 409
        Me.Label200.Text = "0"
        Me.Label200.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'probValue
        '
        Me.probValue.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.probValue.Location = New System.Drawing.Point(897, 420)
        Me.probValue.Name = "probValue"
        Me.probValue.Size = New System.Drawing.Size(80, 17)
        Me.probValue.TabIndex = 408
        Me.probValue.Text = "0"
        Me.probValue.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label59
        '
        Me.Label59.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label59.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label59.Location = New System.Drawing.Point(457, 420)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(140, 20)
        Me.Label59.TabIndex = 407
        Me.Label59.Text = "σ　eの事後分布が"
        '
        'LabelHanbun
        '
        Me.LabelHanbun.Location = New System.Drawing.Point(681, 304)
        Me.LabelHanbun.Name = "LabelHanbun"
        Me.LabelHanbun.Size = New System.Drawing.Size(40, 16)
        Me.LabelHanbun.TabIndex = 406
        Me.LabelHanbun.Text = "0.5"
        Me.LabelHanbun.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelSaidai
        '
        Me.LabelSaidai.Location = New System.Drawing.Point(921, 304)
        Me.LabelSaidai.Name = "LabelSaidai"
        Me.LabelSaidai.Size = New System.Drawing.Size(40, 16)
        Me.LabelSaidai.TabIndex = 405
        Me.LabelSaidai.Text = "1"
        Me.LabelSaidai.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TrackBarJogen
        '
        Me.TrackBarJogen.Location = New System.Drawing.Point(569, 320)
        Me.TrackBarJogen.Maximum = 250
        Me.TrackBarJogen.Name = "TrackBarJogen"
        Me.TrackBarJogen.Size = New System.Drawing.Size(392, 45)
        Me.TrackBarJogen.TabIndex = 404
        Me.TrackBarJogen.TickFrequency = 5
        '
        'ChuiLabel
        '
        Me.ChuiLabel.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ChuiLabel.ForeColor = System.Drawing.Color.Red
        Me.ChuiLabel.Location = New System.Drawing.Point(529, 24)
        Me.ChuiLabel.Name = "ChuiLabel"
        Me.ChuiLabel.Size = New System.Drawing.Size(344, 16)
        Me.ChuiLabel.TabIndex = 403
        Me.ChuiLabel.Text = "確率計算の際はグラフ横軸のスケールの調整を願います"
        Me.ChuiLabel.Visible = False
        '
        'Label44
        '
        Me.Label44.Location = New System.Drawing.Point(449, 304)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(16, 16)
        Me.Label44.TabIndex = 402
        Me.Label44.Text = "0"
        '
        'Label43
        '
        Me.Label43.Location = New System.Drawing.Point(877, 400)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(24, 16)
        Me.Label43.TabIndex = 401
        Me.Label43.Text = "500"
        '
        'Label42
        '
        Me.Label42.Location = New System.Drawing.Point(837, 400)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(24, 16)
        Me.Label42.TabIndex = 400
        Me.Label42.Text = "100"
        '
        'Label41
        '
        Me.Label41.Location = New System.Drawing.Point(805, 400)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(24, 16)
        Me.Label41.TabIndex = 399
        Me.Label41.Text = "50"
        '
        'Label40
        '
        Me.Label40.Location = New System.Drawing.Point(769, 400)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(24, 16)
        Me.Label40.TabIndex = 398
        Me.Label40.Text = "20"
        '
        'Label39
        '
        Me.Label39.Location = New System.Drawing.Point(733, 400)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(24, 16)
        Me.Label39.TabIndex = 397
        Me.Label39.Text = "10"
        '
        'Label38
        '
        Me.Label38.Location = New System.Drawing.Point(701, 400)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(16, 16)
        Me.Label38.TabIndex = 396
        Me.Label38.Text = "5"
        '
        'Label37
        '
        Me.Label37.Location = New System.Drawing.Point(665, 400)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(16, 16)
        Me.Label37.TabIndex = 395
        Me.Label37.Text = "1"
        '
        'Label36
        '
        Me.Label36.Location = New System.Drawing.Point(505, 370)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(152, 16)
        Me.Label36.TabIndex = 394
        Me.Label36.Text = "グラフ横軸のスケールを変える"
        '
        'LabelJigoshaku1
        '
        Me.LabelJigoshaku1.Location = New System.Drawing.Point(353, 386)
        Me.LabelJigoshaku1.Name = "LabelJigoshaku1"
        Me.LabelJigoshaku1.Size = New System.Drawing.Size(60, 16)
        Me.LabelJigoshaku1.TabIndex = 393
        Me.LabelJigoshaku1.Text = "0"
        Me.LabelJigoshaku1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelJigojiyudo1
        '
        Me.LabelJigojiyudo1.Location = New System.Drawing.Point(317, 386)
        Me.LabelJigojiyudo1.Name = "LabelJigojiyudo1"
        Me.LabelJigojiyudo1.Size = New System.Drawing.Size(24, 16)
        Me.LabelJigojiyudo1.TabIndex = 392
        Me.LabelJigojiyudo1.Text = "1"
        Me.LabelJigojiyudo1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label29
        '
        Me.Label29.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label29.Location = New System.Drawing.Point(277, 378)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(24, 16)
        Me.Label29.TabIndex = 391
        Me.Label29.Text = "－２"
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(261, 386)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(24, 16)
        Me.Label30.TabIndex = 390
        Me.Label30.Text = "Χ"
        '
        'Label28
        '
        Me.Label28.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label28.Location = New System.Drawing.Point(89, 412)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(24, 12)
        Me.Label28.TabIndex = 389
        Me.Label28.Text = "－２"
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(73, 416)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(24, 16)
        Me.Label16.TabIndex = 388
        Me.Label16.Text = "（Χ"
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(113, 416)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(312, 16)
        Me.Label26.TabIndex = 387
        Me.Label26.Text = "(ν，λ)は自由度ν、尺度母数λの逆カイ二乗分布)"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(253, 386)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(8, 16)
        Me.Label6.TabIndex = 386
        Me.Label6.Text = "："
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(413, 386)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(16, 16)
        Me.Label24.TabIndex = 385
        Me.Label24.Text = "）"
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(341, 386)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(6, 16)
        Me.Label22.TabIndex = 384
        Me.Label22.Text = "，"
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(301, 386)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(16, 16)
        Me.Label20.TabIndex = 383
        Me.Label20.Text = "（"
        '
        'Label3
        '
        Me.Label3.ForeColor = System.Drawing.Color.Red
        Me.Label3.Location = New System.Drawing.Point(205, 386)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(48, 16)
        Me.Label3.TabIndex = 382
        Me.Label3.Text = "（赤線）"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(69, 386)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(136, 16)
        Me.Label1.TabIndex = 381
        Me.Label1.Text = "σ　e の事後分布"
        '
        'yokoScaleBar
        '
        Me.yokoScaleBar.Location = New System.Drawing.Point(657, 368)
        Me.yokoScaleBar.Maximum = 7
        Me.yokoScaleBar.Name = "yokoScaleBar"
        Me.yokoScaleBar.Size = New System.Drawing.Size(276, 45)
        Me.yokoScaleBar.TabIndex = 380
        Me.yokoScaleBar.Value = 3
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label15.Location = New System.Drawing.Point(133, 82)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(264, 24)
        Me.Label15.TabIndex = 379
        Me.Label15.Text = "σe  を推測する。"
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.Location = New System.Drawing.Point(33, 150)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(120, 16)
        Me.Label10.TabIndex = 378
        Me.Label10.Text = "観測値標本数　ｎ"
        '
        'NumericUpDown2
        '
        Me.NumericUpDown2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NumericUpDown2.Location = New System.Drawing.Point(161, 150)
        Me.NumericUpDown2.Maximum = New Decimal(New Integer() {25, 0, 0, 0})
        Me.NumericUpDown2.Minimum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.NumericUpDown2.Name = "NumericUpDown2"
        Me.NumericUpDown2.Size = New System.Drawing.Size(48, 19)
        Me.NumericUpDown2.TabIndex = 377
        Me.NumericUpDown2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumericUpDown2.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.Location = New System.Drawing.Point(133, 28)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(312, 50)
        Me.Label8.TabIndex = 376
        Me.Label8.Text = "確率変数X, Yが二変量正規分布に従う場合、単回帰Y = a + bX " &
    "において、観測値X = ｘ が所与のモデル分布をN(a + bx, σe  )として、"
        '
        'Button4
        '
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Location = New System.Drawing.Point(0, 0)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(104, 24)
        Me.Button4.TabIndex = 375
        Me.Button4.Text = "説明書を見る"
        '
        'Button3
        '
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button3.Location = New System.Drawing.Point(0, 23)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(104, 24)
        Me.Button3.TabIndex = 374
        Me.Button3.Text = "Menuにもどる"
        '
        'Button2
        '
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button2.Location = New System.Drawing.Point(0, 46)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(104, 24)
        Me.Button2.TabIndex = 373
        Me.Button2.Text = "バージョン情報"
        '
        'Button1
        '
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Location = New System.Drawing.Point(0, 69)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(104, 23)
        Me.Button1.TabIndex = 372
        Me.Button1.Text = "note"
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Black
        Me.Panel4.Location = New System.Drawing.Point(951, 50)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(1, 250)
        Me.Panel4.TabIndex = 370
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Black
        Me.Panel3.ForeColor = System.Drawing.Color.Black
        Me.Panel3.Location = New System.Drawing.Point(451, 50)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1, 250)
        Me.Panel3.TabIndex = 369
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Black
        Me.Panel2.Location = New System.Drawing.Point(451, 300)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(500, 1)
        Me.Panel2.TabIndex = 368
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Black
        Me.Panel1.Location = New System.Drawing.Point(451, 50)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(500, 1)
        Me.Panel1.TabIndex = 367
        '
        'PanelJogen
        '
        Me.PanelJogen.BackColor = System.Drawing.Color.LimeGreen
        Me.PanelJogen.Location = New System.Drawing.Point(451, 50)
        Me.PanelJogen.Name = "PanelJogen"
        Me.PanelJogen.Size = New System.Drawing.Size(1, 250)
        Me.PanelJogen.TabIndex = 371
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label13.Location = New System.Drawing.Point(137, 240)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(24, 16)
        Me.Label13.TabIndex = 435
        Me.Label13.Text = "Sｘ"
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label21.Location = New System.Drawing.Point(137, 291)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(24, 16)
        Me.Label21.TabIndex = 436
        Me.Label21.Text = "Sｙ"
        '
        'ButtonReSet
        '
        Me.ButtonReSet.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonReSet.Location = New System.Drawing.Point(0, 113)
        Me.ButtonReSet.Name = "ButtonReSet"
        Me.ButtonReSet.Size = New System.Drawing.Size(104, 23)
        Me.ButtonReSet.TabIndex = 438
        Me.ButtonReSet.Text = "初期値にもどす"
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label14.Location = New System.Drawing.Point(357, 61)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(8, 8)
        Me.Label14.TabIndex = 439
        Me.Label14.Text = "2"
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label17.Location = New System.Drawing.Point(161, 82)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(8, 8)
        Me.Label17.TabIndex = 440
        Me.Label17.Text = "2"
        '
        'Form22
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
        Me.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.ClientSize = New System.Drawing.Size(984, 461)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.ButtonReSet)
        Me.Controls.Add(Me.ButtonPO)
        Me.Controls.Add(Me.LabelbunsanX)
        Me.Controls.Add(Me.LabelbunsanY)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.keisanLabel)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.keisanBar1)
        Me.Controls.Add(Me.LabelkyoBunsan)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.KyoBunsanBar)
        Me.Controls.Add(Me.Label103)
        Me.Controls.Add(Me.Label98)
        Me.Controls.Add(Me.Label94)
        Me.Controls.Add(Me.XheihouwaBar)
        Me.Controls.Add(Me.Label72)
        Me.Controls.Add(Me.Label73)
        Me.Controls.Add(Me.Label47)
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
        Me.Controls.Add(Me.LabelJigoshaku1)
        Me.Controls.Add(Me.LabelJigojiyudo1)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.yokoScaleBar)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.NumericUpDown2)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.PanelJogen)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label8)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(1000, 500)
        Me.Name = "Form22"
        Me.ShowInTaskbar = False
        Me.Text = "二変量正規母集団の単回帰モデルで周辺事後確率分布を推測する"
        CType(Me.keisanBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KyoBunsanBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XheihouwaBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBarJogen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.yokoScaleBar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents ButtonPO As Button
    Friend WithEvents LabelbunsanX As Label
    Friend WithEvents LabelbunsanY As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents keisanLabel As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents keisanBar1 As TrackBar
    Friend WithEvents LabelkyoBunsan As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents KyoBunsanBar As TrackBar
    Friend WithEvents Label103 As Label
    Friend WithEvents Label98 As Label
    Friend WithEvents Label94 As Label
    Friend WithEvents XheihouwaBar As TrackBar
    Friend WithEvents Label72 As Label
    Friend WithEvents Label73 As Label
    Friend WithEvents Label47 As Label
    Friend WithEvents LabelJogen As Label
    Friend WithEvents Label49 As Label
    Friend WithEvents Label46 As Label
    Friend WithEvents Label201 As Label
    Friend WithEvents Label48 As Label
    Friend WithEvents Label200 As Label
    Friend WithEvents probValue As Label
    Friend WithEvents Label59 As Label
    Friend WithEvents LabelHanbun As Label
    Friend WithEvents LabelSaidai As Label
    Friend WithEvents TrackBarJogen As TrackBar
    Friend WithEvents ChuiLabel As Label
    Friend WithEvents Label44 As Label
    Friend WithEvents Label43 As Label
    Friend WithEvents Label42 As Label
    Friend WithEvents Label41 As Label
    Friend WithEvents Label40 As Label
    Friend WithEvents Label39 As Label
    Friend WithEvents Label38 As Label
    Friend WithEvents Label37 As Label
    Friend WithEvents Label36 As Label
    Friend WithEvents LabelJigoshaku1 As Label
    Friend WithEvents LabelJigojiyudo1 As Label
    Friend WithEvents Label29 As Label
    Friend WithEvents Label30 As Label
    Friend WithEvents Label28 As Label
    Friend WithEvents Label16 As Label
    Friend WithEvents Label26 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label24 As Label
    Friend WithEvents Label22 As Label
    Friend WithEvents Label20 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents yokoScaleBar As TrackBar
    Friend WithEvents Label15 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents NumericUpDown2 As NumericUpDown
    Friend WithEvents Label8 As Label
    Friend WithEvents Button4 As Button
    Friend WithEvents Button3 As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents Button1 As Button
    Friend WithEvents Panel4 As Panel
    Friend WithEvents Panel3 As Panel
    Friend WithEvents Panel2 As Panel
    Friend WithEvents Panel1 As Panel
    Friend WithEvents PanelJogen As Panel
    Friend WithEvents Label13 As Label
    Friend WithEvents Label21 As Label
    Friend WithEvents ButtonReSet As Button
    Friend WithEvents Label14 As Label
    Friend WithEvents Label17 As Label
End Class
