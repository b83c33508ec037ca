Partial Public Class Form17
    Inherits System.Windows.Forms.Form

#Region " Windows フォーム デザイナで生成されたコード "

    '注意: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.PanelKagen = New System.Windows.Forms.Panel
        Me.Label15 = New System.Windows.Forms.Label
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.Button5 = New System.Windows.Forms.Button
        Me.Button6 = New System.Windows.Forms.Button
        Me.ButtonVer = New System.Windows.Forms.Button
        Me.Button8 = New System.Windows.Forms.Button
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.LabelatoJiyu1 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Labelleft = New System.Windows.Forms.Label
        Me.Labelmid = New System.Windows.Forms.Label
        Me.Labelright = New System.Windows.Forms.Label
        Me.TrackBarJogen = New System.Windows.Forms.TrackBar
        Me.TrackBarKagen = New System.Windows.Forms.TrackBar
        Me.PanelJogen = New System.Windows.Forms.Panel
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.LabelKakushin2 = New System.Windows.Forms.Label
        Me.LabelKakushin = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.LabelKagen = New System.Windows.Forms.Label
        Me.LabelJogen = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.LabelmaeHanniU2 = New System.Windows.Forms.Label
        Me.Label55 = New System.Windows.Forms.Label
        Me.LabelmaeHanniL2 = New System.Windows.Forms.Label
        Me.proValue2 = New System.Windows.Forms.Label
        Me.Label45 = New System.Windows.Forms.Label
        Me.LabelmaeHanniU1 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.LabelmaeHanniL1 = New System.Windows.Forms.Label
        Me.proValue = New System.Windows.Forms.Label
        Me.Label62 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label71 = New System.Windows.Forms.Label
        Me.Label72 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.LabelmaeKakushin2 = New System.Windows.Forms.Label
        Me.LabelmaeKakushin = New System.Windows.Forms.Label
        Me.Label74 = New System.Windows.Forms.Label
        Me.Label75 = New System.Windows.Forms.Label
        Me.LabelmJiyu1 = New System.Windows.Forms.Label
        Me.Label77 = New System.Windows.Forms.Label
        Me.Label78 = New System.Windows.Forms.Label
        Me.Label73 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.LabelKakushin22 = New System.Windows.Forms.Label
        Me.LabelKakushin12 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.LabelatoJiyu2 = New System.Windows.Forms.Label
        Me.Label83 = New System.Windows.Forms.Label
        Me.Label84 = New System.Windows.Forms.Label
        Me.Label85 = New System.Windows.Forms.Label
        Me.Label86 = New System.Windows.Forms.Label
        Me.Label87 = New System.Windows.Forms.Label
        Me.Label89 = New System.Windows.Forms.Label
        Me.Label90 = New System.Windows.Forms.Label
        Me.LabelmaeKakushin22 = New System.Windows.Forms.Label
        Me.LabelmaeKakushin12 = New System.Windows.Forms.Label
        Me.Label93 = New System.Windows.Forms.Label
        Me.Label94 = New System.Windows.Forms.Label
        Me.LabelmJiyu2 = New System.Windows.Forms.Label
        Me.Label96 = New System.Windows.Forms.Label
        Me.Label97 = New System.Windows.Forms.Label
        Me.Label118 = New System.Windows.Forms.Label
        Me.Label119 = New System.Windows.Forms.Label
        Me.Label120 = New System.Windows.Forms.Label
        Me.Label121 = New System.Windows.Forms.Label
        Me.Label122 = New System.Windows.Forms.Label
        Me.LabelHanniU2 = New System.Windows.Forms.Label
        Me.Label124 = New System.Windows.Forms.Label
        Me.LabelHanniL2 = New System.Windows.Forms.Label
        Me.postValue2 = New System.Windows.Forms.Label
        Me.Label127 = New System.Windows.Forms.Label
        Me.LabelHanniU1 = New System.Windows.Forms.Label
        Me.Label129 = New System.Windows.Forms.Label
        Me.LabelHanniL1 = New System.Windows.Forms.Label
        Me.postValue = New System.Windows.Forms.Label
        Me.HScrollBar1 = New System.Windows.Forms.HScrollBar
        Me.Label5 = New System.Windows.Forms.Label
        Me.ButtonReSet = New System.Windows.Forms.Button
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.Label58 = New System.Windows.Forms.Label
        Me.Label65 = New System.Windows.Forms.Label
        Me.Label59 = New System.Windows.Forms.Label
        Me.Label60 = New System.Windows.Forms.Label
        Me.Labelbar4 = New System.Windows.Forms.Label
        Me.Labelbar3 = New System.Windows.Forms.Label
        Me.Labelbar2 = New System.Windows.Forms.Label
        Me.Labelbar1 = New System.Windows.Forms.Label
        Me.Label69 = New System.Windows.Forms.Label
        Me.Label70 = New System.Windows.Forms.Label
        Me.Label150 = New System.Windows.Forms.Label
        Me.Label149 = New System.Windows.Forms.Label
        Me.Label64 = New System.Windows.Forms.Label
        Me.Label61 = New System.Windows.Forms.Label
        Me.Label80 = New System.Windows.Forms.Label
        Me.Label79 = New System.Windows.Forms.Label
        Me.Label1002 = New System.Windows.Forms.Label
        Me.Label1001 = New System.Windows.Forms.Label
        Me.Label136 = New System.Windows.Forms.Label
        Me.Label134 = New System.Windows.Forms.Label
        Me.Label133 = New System.Windows.Forms.Label
        Me.NumericUpDown2 = New System.Windows.Forms.NumericUpDown
        Me.heihouwaBar2y = New System.Windows.Forms.TrackBar
        Me.kansokuheikinBar2y = New System.Windows.Forms.TrackBar
        Me.kansokuheikinBar2x = New System.Windows.Forms.TrackBar
        Me.heihouwaBar2x = New System.Windows.Forms.TrackBar
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Labelheihouwa1y = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.Labelheihouwa1x = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.Label68 = New System.Windows.Forms.Label
        Me.Label67 = New System.Windows.Forms.Label
        Me.heihouwaBar1y = New System.Windows.Forms.TrackBar
        Me.Label57 = New System.Windows.Forms.Label
        Me.Labelkansokuheikin1y = New System.Windows.Forms.Label
        Me.kansokuheikinBar1y = New System.Windows.Forms.TrackBar
        Me.Labelkansokuheikin1x = New System.Windows.Forms.Label
        Me.kansokuheikinBar1x = New System.Windows.Forms.TrackBar
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown
        Me.heihouwaBar1x = New System.Windows.Forms.TrackBar
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Labelheihouwa2y = New System.Windows.Forms.Label
        Me.Label63 = New System.Windows.Forms.Label
        Me.Labelheihouwa2x = New System.Windows.Forms.Label
        Me.Label76 = New System.Windows.Forms.Label
        Me.Labelkansokuheikin2y = New System.Windows.Forms.Label
        Me.Labelkansokuheikin2x = New System.Windows.Forms.Label
        Me.Label81 = New System.Windows.Forms.Label
        Me.Label82 = New System.Windows.Forms.Label
        Me.Label135 = New System.Windows.Forms.Label
        Me.Label88 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label159 = New System.Windows.Forms.Label
        Me.Label160 = New System.Windows.Forms.Label
        Me.Label157 = New System.Windows.Forms.Label
        Me.Labelmaeshaku2y = New System.Windows.Forms.Label
        Me.Label146 = New System.Windows.Forms.Label
        Me.Label145 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label132 = New System.Windows.Forms.Label
        Me.Label131 = New System.Windows.Forms.Label
        Me.Label130 = New System.Windows.Forms.Label
        Me.Label128 = New System.Windows.Forms.Label
        Me.Label125 = New System.Windows.Forms.Label
        Me.Label123 = New System.Windows.Forms.Label
        Me.Label117 = New System.Windows.Forms.Label
        Me.Label116 = New System.Windows.Forms.Label
        Me.Label95 = New System.Windows.Forms.Label
        Me.Label98 = New System.Windows.Forms.Label
        Me.Label99 = New System.Windows.Forms.Label
        Me.Label100 = New System.Windows.Forms.Label
        Me.Label101 = New System.Windows.Forms.Label
        Me.Label102 = New System.Windows.Forms.Label
        Me.Label105 = New System.Windows.Forms.Label
        Me.LabelmaeHeikin2y = New System.Windows.Forms.Label
        Me.LabelmaeHeikin2x = New System.Windows.Forms.Label
        Me.Label108 = New System.Windows.Forms.Label
        Me.NumericUpDown02 = New System.Windows.Forms.NumericUpDown
        Me.maeshakuBar0222 = New System.Windows.Forms.TrackBar
        Me.maeHeikinBar2x = New System.Windows.Forms.TrackBar
        Me.maeHeikinBar2y = New System.Windows.Forms.TrackBar
        Me.maeshakuBar0211 = New System.Windows.Forms.TrackBar
        Me.Labelmaeshaku1x = New System.Windows.Forms.Label
        Me.Labelmaeshaku1y = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.maeshakuBar0122 = New System.Windows.Forms.TrackBar
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.NumericUpDown01 = New System.Windows.Forms.NumericUpDown
        Me.LabelmaeHeikin1y = New System.Windows.Forms.Label
        Me.LabelmaeHeikin1x = New System.Windows.Forms.Label
        Me.maeHeikinBar1x = New System.Windows.Forms.TrackBar
        Me.maeHeikinBar1y = New System.Windows.Forms.TrackBar
        Me.maeshakuBar0111 = New System.Windows.Forms.TrackBar
        Me.Label103 = New System.Windows.Forms.Label
        Me.Label104 = New System.Windows.Forms.Label
        Me.Label126 = New System.Windows.Forms.Label
        Me.Labelmaeshaku2x = New System.Windows.Forms.Label
        Me.Labelp1001 = New System.Windows.Forms.Label
        Me.Labelp1002 = New System.Windows.Forms.Label
        Me.Label107 = New System.Windows.Forms.Label
        Me.Label106 = New System.Windows.Forms.Label
        Me.Label158 = New System.Windows.Forms.Label
        Me.Label115 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label66 = New System.Windows.Forms.Label
        Me.Label91 = New System.Windows.Forms.Label
        Me.Label92 = New System.Windows.Forms.Label
        Me.Label109 = New System.Windows.Forms.Label
        Me.Label110 = New System.Windows.Forms.Label
        Me.Label111 = New System.Windows.Forms.Label
        Me.Label112 = New System.Windows.Forms.Label
        Me.Label113 = New System.Windows.Forms.Label
        Me.Label114 = New System.Windows.Forms.Label
        Me.Label137 = New System.Windows.Forms.Label
        Me.Label138 = New System.Windows.Forms.Label
        Me.Label139 = New System.Windows.Forms.Label
        Me.Label140 = New System.Windows.Forms.Label
        Me.Label141 = New System.Windows.Forms.Label
        Me.Label142 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label143 = New System.Windows.Forms.Label
        Me.Label144 = New System.Windows.Forms.Label
        Me.Label147 = New System.Windows.Forms.Label
        Me.Label148 = New System.Windows.Forms.Label
        Me.Label151 = New System.Windows.Forms.Label
        Me.Label152 = New System.Windows.Forms.Label
        Me.Label153 = New System.Windows.Forms.Label
        Me.Label154 = New System.Windows.Forms.Label
        Me.Label155 = New System.Windows.Forms.Label
        Me.Label156 = New System.Windows.Forms.Label
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.HScrollBar2 = New System.Windows.Forms.HScrollBar
        Me.Label161 = New System.Windows.Forms.Label
        Me.ButtonPO = New System.Windows.Forms.Button
        Me.Panelmid = New System.Windows.Forms.Panel
        Me.switch = New System.Windows.Forms.Button
        Me.LabelDOF = New System.Windows.Forms.Label
        CType(Me.TrackBarJogen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBarKagen, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.heihouwaBar2y, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.kansokuheikinBar2y, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.kansokuheikinBar2x, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.heihouwaBar2x, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.heihouwaBar1y, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.kansokuheikinBar1y, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.kansokuheikinBar1x, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.heihouwaBar1x, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.NumericUpDown02, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.maeshakuBar0222, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.maeHeikinBar2x, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.maeHeikinBar2y, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.maeshakuBar0211, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.maeshakuBar0122, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown01, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.maeHeikinBar1x, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.maeHeikinBar1y, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.maeshakuBar0111, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label15.Location = New System.Drawing.Point(144, 8)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(264, 24)
        Me.Label15.TabIndex = 83
        Me.Label15.Text = "以下の2つのうちいずれかを選択してください"
        '
        'RadioButton2
        '
        Me.RadioButton2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton2.Location = New System.Drawing.Point(120, 120)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(16, 24)
        Me.RadioButton2.TabIndex = 76
        Me.RadioButton2.Text = "RadioButton2"
        '
        'RadioButton1
        '
        Me.RadioButton1.Checked = True
        Me.RadioButton1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RadioButton1.Location = New System.Drawing.Point(120, 32)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(16, 24)
        Me.RadioButton1.TabIndex = 75
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "RadioButton1"
        '
        'Button5
        '
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Location = New System.Drawing.Point(0, 0)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(104, 24)
        Me.Button5.TabIndex = 72
        Me.Button5.Text = "説明書を見る"
        '
        'Button6
        '
        Me.Button6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button6.Location = New System.Drawing.Point(0, 24)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(104, 24)
        Me.Button6.TabIndex = 71
        Me.Button6.Text = "Menuにもどる"
        '
        'ButtonVer
        '
        Me.ButtonVer.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ButtonVer.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonVer.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ButtonVer.Location = New System.Drawing.Point(0, 48)
        Me.ButtonVer.Name = "ButtonVer"
        Me.ButtonVer.Size = New System.Drawing.Size(104, 24)
        Me.ButtonVer.TabIndex = 70
        Me.ButtonVer.Text = "バージョン情報"
        '
        'Button8
        '
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button8.Location = New System.Drawing.Point(0, 72)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(104, 23)
        Me.Button8.TabIndex = 69
        Me.Button8.Text = "note"
        '
        'Label4
        '
        Me.Label4.ForeColor = System.Drawing.Color.Red
        Me.Label4.Location = New System.Drawing.Point(840, 632)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(40, 16)
        Me.Label4.TabIndex = 103
        Me.Label4.Text = "(赤線）"
        '
        'Label3
        '
        Me.Label3.ForeColor = System.Drawing.Color.HotPink
        Me.Label3.Location = New System.Drawing.Point(832, 544)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(64, 16)
        Me.Label3.TabIndex = 102
        Me.Label3.Text = "（薄赤線）"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(456, 632)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(526, 16)
        Me.Label2.TabIndex = 101
        Me.Label2.Text = "二変量正規母集団の平均ベクトル要素μ　　-μ　　の事後分布："
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(456, 544)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(526, 16)
        Me.Label1.TabIndex = 100
        Me.Label1.Text = "二変量正規母集団の平均ベクトル要素μ   　-μ   　の事前分布："
        '
        'LabelatoJiyu1
        '
        Me.LabelatoJiyu1.Location = New System.Drawing.Point(520, 648)
        Me.LabelatoJiyu1.Name = "LabelatoJiyu1"
        Me.LabelatoJiyu1.Size = New System.Drawing.Size(20, 15)
        Me.LabelatoJiyu1.TabIndex = 113
        Me.LabelatoJiyu1.Text = "**"
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(540, 648)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(140, 16)
        Me.Label16.TabIndex = 107
        Me.Label16.Text = "の一般化ｔ分布に従う。"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(466, 648)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(52, 16)
        Me.Label6.TabIndex = 105
        Me.Label6.Text = "は自由度"
        '
        'Label31
        '
        Me.Label31.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label31.Location = New System.Drawing.Point(304, 150)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(16, 8)
        Me.Label31.TabIndex = 147
        Me.Label31.Text = "02"
        '
        'Label36
        '
        Me.Label36.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label36.Location = New System.Drawing.Point(178, 168)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(16, 8)
        Me.Label36.TabIndex = 150
        Me.Label36.Text = "02"
        '
        'Labelleft
        '
        Me.Labelleft.Location = New System.Drawing.Point(440, 304)
        Me.Labelleft.Name = "Labelleft"
        Me.Labelleft.Size = New System.Drawing.Size(40, 16)
        Me.Labelleft.TabIndex = 158
        Me.Labelleft.Text = "-100"
        '
        'Labelmid
        '
        Me.Labelmid.Location = New System.Drawing.Point(682, 304)
        Me.Labelmid.Name = "Labelmid"
        Me.Labelmid.Size = New System.Drawing.Size(40, 16)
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
        Me.Labelright.TextAlign = System.Drawing.ContentAlignment.TopCenter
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
        Me.TrackBarKagen.BackColor = System.Drawing.SystemColors.ControlLightLight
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
        Me.Label49.Location = New System.Drawing.Point(982, 648)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(8, 16)
        Me.Label49.TabIndex = 182
        Me.Label49.Text = ")"
        '
        'Label47
        '
        Me.Label47.Location = New System.Drawing.Point(904, 648)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(16, 15)
        Me.Label47.TabIndex = 181
        Me.Label47.Text = "±"
        '
        'LabelKakushin2
        '
        Me.LabelKakushin2.Location = New System.Drawing.Point(920, 648)
        Me.LabelKakushin2.Name = "LabelKakushin2"
        Me.LabelKakushin2.Size = New System.Drawing.Size(60, 15)
        Me.LabelKakushin2.TabIndex = 180
        Me.LabelKakushin2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelKakushin
        '
        Me.LabelKakushin.Location = New System.Drawing.Point(848, 648)
        Me.LabelKakushin.Name = "LabelKakushin"
        Me.LabelKakushin.Size = New System.Drawing.Size(56, 15)
        Me.LabelKakushin.TabIndex = 179
        Me.LabelKakushin.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label44
        '
        Me.Label44.Location = New System.Drawing.Point(840, 648)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(12, 23)
        Me.Label44.TabIndex = 178
        Me.Label44.Text = "("
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(678, 648)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(171, 15)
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
        Me.Label26.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label26.Location = New System.Drawing.Point(448, 328)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(82, 16)
        Me.Label26.TabIndex = 184
        Me.Label26.Text = "範囲上限"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(448, 360)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(82, 16)
        Me.Label27.TabIndex = 183
        Me.Label27.Text = "範囲下限"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label53
        '
        Me.Label53.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label53.Location = New System.Drawing.Point(746, 424)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(178, 18)
        Me.Label53.TabIndex = 202
        Me.Label53.Text = "の間で存在する確率≒"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelmaeHanniU2
        '
        Me.LabelmaeHanniU2.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelmaeHanniU2.Location = New System.Drawing.Point(700, 424)
        Me.LabelmaeHanniU2.Name = "LabelmaeHanniU2"
        Me.LabelmaeHanniU2.Size = New System.Drawing.Size(44, 18)
        Me.LabelmaeHanniU2.TabIndex = 201
        Me.LabelmaeHanniU2.Text = "1"
        Me.LabelmaeHanniU2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label55
        '
        Me.Label55.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label55.Location = New System.Drawing.Point(678, 424)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(22, 16)
        Me.Label55.TabIndex = 200
        Me.Label55.Text = "と"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelmaeHanniL2
        '
        Me.LabelmaeHanniL2.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.LabelmaeHanniL2.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelmaeHanniL2.Location = New System.Drawing.Point(632, 424)
        Me.LabelmaeHanniL2.Name = "LabelmaeHanniL2"
        Me.LabelmaeHanniL2.Size = New System.Drawing.Size(46, 18)
        Me.LabelmaeHanniL2.TabIndex = 199
        Me.LabelmaeHanniL2.Text = "0"
        Me.LabelmaeHanniL2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'proValue2
        '
        Me.proValue2.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.proValue2.Location = New System.Drawing.Point(909, 424)
        Me.proValue2.Name = "proValue2"
        Me.proValue2.Size = New System.Drawing.Size(80, 18)
        Me.proValue2.TabIndex = 198
        Me.proValue2.Text = "1"
        Me.proValue2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label45
        '
        Me.Label45.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label45.Location = New System.Drawing.Point(746, 392)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(178, 18)
        Me.Label45.TabIndex = 196
        Me.Label45.Text = "の間で存在する確率≒"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelmaeHanniU1
        '
        Me.LabelmaeHanniU1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelmaeHanniU1.Location = New System.Drawing.Point(700, 392)
        Me.LabelmaeHanniU1.Name = "LabelmaeHanniU1"
        Me.LabelmaeHanniU1.Size = New System.Drawing.Size(44, 18)
        Me.LabelmaeHanniU1.TabIndex = 195
        Me.LabelmaeHanniU1.Text = "1"
        Me.LabelmaeHanniU1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label25.Location = New System.Drawing.Point(678, 392)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(22, 18)
        Me.Label25.TabIndex = 194
        Me.Label25.Text = "と"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelmaeHanniL1
        '
        Me.LabelmaeHanniL1.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.LabelmaeHanniL1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelmaeHanniL1.Location = New System.Drawing.Point(632, 392)
        Me.LabelmaeHanniL1.Name = "LabelmaeHanniL1"
        Me.LabelmaeHanniL1.Size = New System.Drawing.Size(46, 18)
        Me.LabelmaeHanniL1.TabIndex = 193
        Me.LabelmaeHanniL1.Text = "0"
        Me.LabelmaeHanniL1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'proValue
        '
        Me.proValue.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.proValue.Location = New System.Drawing.Point(909, 392)
        Me.proValue.Name = "proValue"
        Me.proValue.Size = New System.Drawing.Size(80, 18)
        Me.proValue.TabIndex = 192
        Me.proValue.Text = "***"
        Me.proValue.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label62
        '
        Me.Label62.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label62.Location = New System.Drawing.Point(136, 32)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(304, 72)
        Me.Label62.TabIndex = 226
        Me.Label62.Text = "二変量正規母集団(確率変数X　,X　の平均ベクトルμ　=(μ 　 、μ 　 ), μ　=(μ 　 、μ 　 ), サンプル数ｎ　,n  , 分散共分散行列Σ　=Σ　=Σ)についての事前情報が得られていない場合"
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.Location = New System.Drawing.Point(136, 112)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(312, 64)
        Me.Label9.TabIndex = 227
        Me.Label9.Text = "二変量正規母集団の事後分布の自然共役事前分布の平均ベクトル、サンプル数、尺度行列がそれぞれ(μ 　=(μ    ,μ    ),μ   =(μ    , μ    ) ), ｎ   , n   , Λ   ,Λ   　である場合"
        '
        'Label71
        '
        Me.Label71.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label71.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label71.Location = New System.Drawing.Point(456, 384)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(168, 32)
        Me.Label71.TabIndex = 244
        Me.Label71.Text = "平均ベクトルの要素μ    -μ　　が周辺事前分布で"
        '
        'Label72
        '
        Me.Label72.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label72.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label72.Location = New System.Drawing.Point(456, 424)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(168, 32)
        Me.Label72.TabIndex = 245
        Me.Label72.Text = "平均ベクトルの要素μ　　-μ　　が周辺事前分布で"
        '
        'Label42
        '
        Me.Label42.Location = New System.Drawing.Point(982, 568)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(8, 16)
        Me.Label42.TabIndex = 260
        Me.Label42.Text = ")"
        '
        'Label43
        '
        Me.Label43.Location = New System.Drawing.Point(904, 568)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(16, 15)
        Me.Label43.TabIndex = 259
        Me.Label43.Text = "±"
        '
        'LabelmaeKakushin2
        '
        Me.LabelmaeKakushin2.Location = New System.Drawing.Point(920, 568)
        Me.LabelmaeKakushin2.Name = "LabelmaeKakushin2"
        Me.LabelmaeKakushin2.Size = New System.Drawing.Size(60, 15)
        Me.LabelmaeKakushin2.TabIndex = 258
        Me.LabelmaeKakushin2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelmaeKakushin
        '
        Me.LabelmaeKakushin.Location = New System.Drawing.Point(848, 568)
        Me.LabelmaeKakushin.Name = "LabelmaeKakushin"
        Me.LabelmaeKakushin.Size = New System.Drawing.Size(56, 15)
        Me.LabelmaeKakushin.TabIndex = 257
        Me.LabelmaeKakushin.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label74
        '
        Me.Label74.Location = New System.Drawing.Point(840, 568)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(12, 23)
        Me.Label74.TabIndex = 256
        Me.Label74.Text = "("
        '
        'Label75
        '
        Me.Label75.Location = New System.Drawing.Point(696, 568)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(144, 15)
        Me.Label75.TabIndex = 255
        Me.Label75.Text = "事前分布の95％確信区間"
        '
        'LabelmJiyu1
        '
        Me.LabelmJiyu1.Location = New System.Drawing.Point(520, 568)
        Me.LabelmJiyu1.Name = "LabelmJiyu1"
        Me.LabelmJiyu1.Size = New System.Drawing.Size(23, 15)
        Me.LabelmJiyu1.TabIndex = 254
        Me.LabelmJiyu1.Text = "**"
        '
        'Label77
        '
        Me.Label77.Location = New System.Drawing.Point(543, 568)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(140, 16)
        Me.Label77.TabIndex = 253
        Me.Label77.Text = "の一般化ｔ分布に従う。"
        '
        'Label78
        '
        Me.Label78.Location = New System.Drawing.Point(466, 568)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(52, 16)
        Me.Label78.TabIndex = 252
        Me.Label78.Text = "は自由度"
        '
        'Label73
        '
        Me.Label73.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label73.Location = New System.Drawing.Point(664, 552)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(22, 8)
        Me.Label73.TabIndex = 262
        Me.Label73.Text = "01ｘ"
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.Location = New System.Drawing.Point(181, 150)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(16, 8)
        Me.Label8.TabIndex = 263
        Me.Label8.Text = "01"
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(982, 686)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(8, 16)
        Me.Label12.TabIndex = 288
        Me.Label12.Text = ")"
        '
        'Label32
        '
        Me.Label32.Location = New System.Drawing.Point(904, 688)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(16, 15)
        Me.Label32.TabIndex = 287
        Me.Label32.Text = "±"
        '
        'LabelKakushin22
        '
        Me.LabelKakushin22.Location = New System.Drawing.Point(920, 688)
        Me.LabelKakushin22.Name = "LabelKakushin22"
        Me.LabelKakushin22.Size = New System.Drawing.Size(60, 15)
        Me.LabelKakushin22.TabIndex = 286
        Me.LabelKakushin22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelKakushin12
        '
        Me.LabelKakushin12.Location = New System.Drawing.Point(848, 688)
        Me.LabelKakushin12.Name = "LabelKakushin12"
        Me.LabelKakushin12.Size = New System.Drawing.Size(56, 15)
        Me.LabelKakushin12.TabIndex = 285
        Me.LabelKakushin12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label37
        '
        Me.Label37.Location = New System.Drawing.Point(840, 688)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(12, 23)
        Me.Label37.TabIndex = 284
        Me.Label37.Text = "("
        '
        'Label38
        '
        Me.Label38.Location = New System.Drawing.Point(678, 688)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(171, 15)
        Me.Label38.TabIndex = 283
        Me.Label38.Text = "事後分布の95％確信区間"
        '
        'LabelatoJiyu2
        '
        Me.LabelatoJiyu2.Location = New System.Drawing.Point(520, 688)
        Me.LabelatoJiyu2.Name = "LabelatoJiyu2"
        Me.LabelatoJiyu2.Size = New System.Drawing.Size(20, 15)
        Me.LabelatoJiyu2.TabIndex = 272
        Me.LabelatoJiyu2.Text = "**"
        '
        'Label83
        '
        Me.Label83.Location = New System.Drawing.Point(540, 688)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(140, 16)
        Me.Label83.TabIndex = 271
        Me.Label83.Text = "の一般化ｔ分布に従う。"
        '
        'Label84
        '
        Me.Label84.Location = New System.Drawing.Point(466, 688)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(52, 16)
        Me.Label84.TabIndex = 270
        Me.Label84.Text = "は自由度"
        '
        'Label85
        '
        Me.Label85.ForeColor = System.Drawing.Color.Blue
        Me.Label85.Location = New System.Drawing.Point(840, 672)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(40, 16)
        Me.Label85.TabIndex = 269
        Me.Label85.Text = "(青線）"
        '
        'Label86
        '
        Me.Label86.Location = New System.Drawing.Point(456, 672)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(526, 16)
        Me.Label86.TabIndex = 268
        Me.Label86.Text = "二変量正規母集団の平均ベクトル要素μ　　-μ　　の事後分布："
        '
        'Label87
        '
        Me.Label87.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label87.Location = New System.Drawing.Point(702, 596)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(22, 9)
        Me.Label87.TabIndex = 311
        Me.Label87.Text = "02ｙ"
        '
        'Label89
        '
        Me.Label89.Location = New System.Drawing.Point(982, 608)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(8, 16)
        Me.Label89.TabIndex = 309
        Me.Label89.Text = ")"
        '
        'Label90
        '
        Me.Label90.Location = New System.Drawing.Point(904, 608)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(16, 15)
        Me.Label90.TabIndex = 308
        Me.Label90.Text = "±"
        '
        'LabelmaeKakushin22
        '
        Me.LabelmaeKakushin22.Location = New System.Drawing.Point(920, 608)
        Me.LabelmaeKakushin22.Name = "LabelmaeKakushin22"
        Me.LabelmaeKakushin22.Size = New System.Drawing.Size(60, 15)
        Me.LabelmaeKakushin22.TabIndex = 307
        Me.LabelmaeKakushin22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelmaeKakushin12
        '
        Me.LabelmaeKakushin12.Location = New System.Drawing.Point(848, 608)
        Me.LabelmaeKakushin12.Name = "LabelmaeKakushin12"
        Me.LabelmaeKakushin12.Size = New System.Drawing.Size(56, 15)
        Me.LabelmaeKakushin12.TabIndex = 306
        Me.LabelmaeKakushin12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label93
        '
        Me.Label93.Location = New System.Drawing.Point(840, 608)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(12, 23)
        Me.Label93.TabIndex = 305
        Me.Label93.Text = "("
        '
        'Label94
        '
        Me.Label94.Location = New System.Drawing.Point(696, 608)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(144, 15)
        Me.Label94.TabIndex = 304
        Me.Label94.Text = "事前分布の95％確信区間"
        '
        'LabelmJiyu2
        '
        Me.LabelmJiyu2.Location = New System.Drawing.Point(520, 608)
        Me.LabelmJiyu2.Name = "LabelmJiyu2"
        Me.LabelmJiyu2.Size = New System.Drawing.Size(23, 15)
        Me.LabelmJiyu2.TabIndex = 303
        Me.LabelmJiyu2.Text = "**"
        '
        'Label96
        '
        Me.Label96.Location = New System.Drawing.Point(543, 608)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(140, 16)
        Me.Label96.TabIndex = 302
        Me.Label96.Text = "の一般化ｔ分布に従う。"
        '
        'Label97
        '
        Me.Label97.Location = New System.Drawing.Point(466, 608)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(52, 16)
        Me.Label97.TabIndex = 301
        Me.Label97.Text = "は自由度"
        '
        'Label118
        '
        Me.Label118.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label118.Location = New System.Drawing.Point(832, 592)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(96, 16)
        Me.Label118.TabIndex = 290
        Me.Label118.Text = "（薄青線）"
        '
        'Label119
        '
        Me.Label119.Location = New System.Drawing.Point(456, 592)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(526, 16)
        Me.Label119.TabIndex = 289
        Me.Label119.Text = "二変量正規母集団の平均ベクトル要素μ     -μ　 　の事前分布："
        '
        'Label120
        '
        Me.Label120.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label120.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label120.Location = New System.Drawing.Point(456, 504)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(184, 32)
        Me.Label120.TabIndex = 323
        Me.Label120.Text = "平均ベクトルの要素μ　　-μ　　が周辺事後分布で"
        '
        'Label121
        '
        Me.Label121.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label121.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label121.Location = New System.Drawing.Point(456, 464)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(184, 32)
        Me.Label121.TabIndex = 322
        Me.Label121.Text = "平均ベクトルの要素μ　　-μ　　が周辺事後分布で"
        '
        'Label122
        '
        Me.Label122.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label122.Location = New System.Drawing.Point(746, 504)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(178, 18)
        Me.Label122.TabIndex = 321
        Me.Label122.Text = "の間で存在する確率≒"
        Me.Label122.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelHanniU2
        '
        Me.LabelHanniU2.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelHanniU2.Location = New System.Drawing.Point(700, 504)
        Me.LabelHanniU2.Name = "LabelHanniU2"
        Me.LabelHanniU2.Size = New System.Drawing.Size(44, 18)
        Me.LabelHanniU2.TabIndex = 320
        Me.LabelHanniU2.Text = "1"
        Me.LabelHanniU2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label124
        '
        Me.Label124.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label124.Location = New System.Drawing.Point(678, 504)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(22, 18)
        Me.Label124.TabIndex = 319
        Me.Label124.Text = "と"
        Me.Label124.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelHanniL2
        '
        Me.LabelHanniL2.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.LabelHanniL2.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelHanniL2.Location = New System.Drawing.Point(632, 504)
        Me.LabelHanniL2.Name = "LabelHanniL2"
        Me.LabelHanniL2.Size = New System.Drawing.Size(46, 18)
        Me.LabelHanniL2.TabIndex = 318
        Me.LabelHanniL2.Text = "0"
        Me.LabelHanniL2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'postValue2
        '
        Me.postValue2.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.postValue2.Location = New System.Drawing.Point(909, 504)
        Me.postValue2.Name = "postValue2"
        Me.postValue2.Size = New System.Drawing.Size(80, 18)
        Me.postValue2.TabIndex = 317
        Me.postValue2.Text = "1"
        Me.postValue2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label127
        '
        Me.Label127.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label127.Location = New System.Drawing.Point(746, 472)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(178, 18)
        Me.Label127.TabIndex = 316
        Me.Label127.Text = "の間で存在する確率≒"
        Me.Label127.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelHanniU1
        '
        Me.LabelHanniU1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelHanniU1.Location = New System.Drawing.Point(700, 472)
        Me.LabelHanniU1.Name = "LabelHanniU1"
        Me.LabelHanniU1.Size = New System.Drawing.Size(44, 18)
        Me.LabelHanniU1.TabIndex = 315
        Me.LabelHanniU1.Text = "1"
        Me.LabelHanniU1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label129
        '
        Me.Label129.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label129.Location = New System.Drawing.Point(678, 472)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(22, 18)
        Me.Label129.TabIndex = 314
        Me.Label129.Text = "と"
        Me.Label129.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LabelHanniL1
        '
        Me.LabelHanniL1.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.LabelHanniL1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelHanniL1.Location = New System.Drawing.Point(632, 472)
        Me.LabelHanniL1.Name = "LabelHanniL1"
        Me.LabelHanniL1.Size = New System.Drawing.Size(46, 18)
        Me.LabelHanniL1.TabIndex = 313
        Me.LabelHanniL1.Text = "0"
        Me.LabelHanniL1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'postValue
        '
        Me.postValue.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.postValue.Location = New System.Drawing.Point(909, 472)
        Me.postValue.Name = "postValue"
        Me.postValue.Size = New System.Drawing.Size(80, 18)
        Me.postValue.TabIndex = 312
        Me.postValue.Text = "***"
        Me.postValue.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'HScrollBar1
        '
        Me.HScrollBar1.Location = New System.Drawing.Point(835, 16)
        Me.HScrollBar1.Maximum = 309
        Me.HScrollBar1.Minimum = -300
        Me.HScrollBar1.Name = "HScrollBar1"
        Me.HScrollBar1.Size = New System.Drawing.Size(112, 16)
        Me.HScrollBar1.TabIndex = 327
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(735, 19)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(96, 16)
        Me.Label5.TabIndex = 328
        Me.Label5.Text = "グラフ横軸をずらす"
        '
        'ButtonReSet
        '
        Me.ButtonReSet.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonReSet.Location = New System.Drawing.Point(0, 118)
        Me.ButtonReSet.Name = "ButtonReSet"
        Me.ButtonReSet.Size = New System.Drawing.Size(104, 23)
        Me.ButtonReSet.TabIndex = 329
        Me.ButtonReSet.Text = "初期値にもどす"
        '
        'Label35
        '
        Me.Label35.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label35.Location = New System.Drawing.Point(184, 52)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(8, 8)
        Me.Label35.TabIndex = 330
        Me.Label35.Text = "1"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.Location = New System.Drawing.Point(320, 52)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(8, 8)
        Me.Label7.TabIndex = 331
        Me.Label7.Text = "2"
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label24.Location = New System.Drawing.Point(662, 678)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(16, 12)
        Me.Label24.TabIndex = 335
        Me.Label24.Text = "1ｙ"
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label28.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label28.Location = New System.Drawing.Point(610, 472)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(16, 8)
        Me.Label28.TabIndex = 336
        Me.Label28.Text = "2ｘ"
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label34.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label34.Location = New System.Drawing.Point(576, 472)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(16, 8)
        Me.Label34.TabIndex = 337
        Me.Label34.Text = "1ｘ"
        '
        'Label39
        '
        Me.Label39.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label39.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label39.Location = New System.Drawing.Point(609, 392)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(22, 8)
        Me.Label39.TabIndex = 338
        Me.Label39.Text = "02ｘ"
        '
        'Label40
        '
        Me.Label40.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label40.Location = New System.Drawing.Point(662, 638)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(16, 8)
        Me.Label40.TabIndex = 339
        Me.Label40.Text = "1ｘ"
        '
        'Label41
        '
        Me.Label41.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label41.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label41.Location = New System.Drawing.Point(574, 392)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(24, 8)
        Me.Label41.TabIndex = 340
        Me.Label41.Text = "01ｘ"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.ItemSize = New System.Drawing.Size(82, 17)
        Me.TabControl1.Location = New System.Drawing.Point(0, 192)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.ShowToolTips = True
        Me.TabControl1.Size = New System.Drawing.Size(444, 530)
        Me.TabControl1.TabIndex = 345
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.TabPage1.Controls.Add(Me.Label58)
        Me.TabPage1.Controls.Add(Me.Label65)
        Me.TabPage1.Controls.Add(Me.Label59)
        Me.TabPage1.Controls.Add(Me.Label60)
        Me.TabPage1.Controls.Add(Me.Labelbar4)
        Me.TabPage1.Controls.Add(Me.Labelbar3)
        Me.TabPage1.Controls.Add(Me.Labelbar2)
        Me.TabPage1.Controls.Add(Me.Labelbar1)
        Me.TabPage1.Controls.Add(Me.Label69)
        Me.TabPage1.Controls.Add(Me.Label70)
        Me.TabPage1.Controls.Add(Me.Label150)
        Me.TabPage1.Controls.Add(Me.Label149)
        Me.TabPage1.Controls.Add(Me.Label64)
        Me.TabPage1.Controls.Add(Me.Label61)
        Me.TabPage1.Controls.Add(Me.Label80)
        Me.TabPage1.Controls.Add(Me.Label79)
        Me.TabPage1.Controls.Add(Me.Label1002)
        Me.TabPage1.Controls.Add(Me.Label1001)
        Me.TabPage1.Controls.Add(Me.Label136)
        Me.TabPage1.Controls.Add(Me.Label134)
        Me.TabPage1.Controls.Add(Me.Label133)
        Me.TabPage1.Controls.Add(Me.NumericUpDown2)
        Me.TabPage1.Controls.Add(Me.heihouwaBar2y)
        Me.TabPage1.Controls.Add(Me.kansokuheikinBar2y)
        Me.TabPage1.Controls.Add(Me.kansokuheikinBar2x)
        Me.TabPage1.Controls.Add(Me.heihouwaBar2x)
        Me.TabPage1.Controls.Add(Me.Label56)
        Me.TabPage1.Controls.Add(Me.Label52)
        Me.TabPage1.Controls.Add(Me.Label17)
        Me.TabPage1.Controls.Add(Me.Labelheihouwa1y)
        Me.TabPage1.Controls.Add(Me.Label51)
        Me.TabPage1.Controls.Add(Me.Labelheihouwa1x)
        Me.TabPage1.Controls.Add(Me.Label54)
        Me.TabPage1.Controls.Add(Me.Label68)
        Me.TabPage1.Controls.Add(Me.Label67)
        Me.TabPage1.Controls.Add(Me.heihouwaBar1y)
        Me.TabPage1.Controls.Add(Me.Label57)
        Me.TabPage1.Controls.Add(Me.Labelkansokuheikin1y)
        Me.TabPage1.Controls.Add(Me.kansokuheikinBar1y)
        Me.TabPage1.Controls.Add(Me.Labelkansokuheikin1x)
        Me.TabPage1.Controls.Add(Me.kansokuheikinBar1x)
        Me.TabPage1.Controls.Add(Me.NumericUpDown1)
        Me.TabPage1.Controls.Add(Me.heihouwaBar1x)
        Me.TabPage1.Controls.Add(Me.Label29)
        Me.TabPage1.Controls.Add(Me.Label11)
        Me.TabPage1.Controls.Add(Me.Labelheihouwa2y)
        Me.TabPage1.Controls.Add(Me.Label63)
        Me.TabPage1.Controls.Add(Me.Labelheihouwa2x)
        Me.TabPage1.Controls.Add(Me.Label76)
        Me.TabPage1.Controls.Add(Me.Labelkansokuheikin2y)
        Me.TabPage1.Controls.Add(Me.Labelkansokuheikin2x)
        Me.TabPage1.Controls.Add(Me.Label81)
        Me.TabPage1.Controls.Add(Me.Label82)
        Me.TabPage1.Controls.Add(Me.Label135)
        Me.TabPage1.Controls.Add(Me.Label88)
        Me.TabPage1.Controls.Add(Me.Label10)
        Me.TabPage1.Location = New System.Drawing.Point(4, 21)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(436, 505)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "観測値の入力"
        Me.TabPage1.ToolTipText = "事前情報を入力するときはタブを切り替えてください"
        '
        'Label58
        '
        Me.Label58.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label58.Location = New System.Drawing.Point(12, 331)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(8, 8)
        Me.Label58.TabIndex = 378
        Me.Label58.Text = "2"
        '
        'Label65
        '
        Me.Label65.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label65.Location = New System.Drawing.Point(116, 330)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(8, 8)
        Me.Label65.TabIndex = 374
        Me.Label65.Text = "2"
        '
        'Label59
        '
        Me.Label59.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label59.Location = New System.Drawing.Point(13, 283)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(8, 8)
        Me.Label59.TabIndex = 377
        Me.Label59.Text = "2"
        '
        'Label60
        '
        Me.Label60.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label60.Location = New System.Drawing.Point(118, 280)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(8, 8)
        Me.Label60.TabIndex = 372
        Me.Label60.Text = "2"
        '
        'Labelbar4
        '
        Me.Labelbar4.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Labelbar4.Location = New System.Drawing.Point(102, 311)
        Me.Labelbar4.Name = "Labelbar4"
        Me.Labelbar4.Size = New System.Drawing.Size(16, 6)
        Me.Labelbar4.TabIndex = 376
        Me.Labelbar4.Text = "―"
        Me.Labelbar4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Labelbar3
        '
        Me.Labelbar3.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Labelbar3.Location = New System.Drawing.Point(104, 263)
        Me.Labelbar3.Name = "Labelbar3"
        Me.Labelbar3.Size = New System.Drawing.Size(16, 6)
        Me.Labelbar3.TabIndex = 377
        Me.Labelbar3.Text = "―"
        Me.Labelbar3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Labelbar2
        '
        Me.Labelbar2.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Labelbar2.Location = New System.Drawing.Point(103, 71)
        Me.Labelbar2.Name = "Labelbar2"
        Me.Labelbar2.Size = New System.Drawing.Size(16, 6)
        Me.Labelbar2.TabIndex = 379
        Me.Labelbar2.Text = "―"
        Me.Labelbar2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Labelbar1
        '
        Me.Labelbar1.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Labelbar1.Location = New System.Drawing.Point(104, 30)
        Me.Labelbar1.Name = "Labelbar1"
        Me.Labelbar1.Size = New System.Drawing.Size(16, 6)
        Me.Labelbar1.TabIndex = 378
        Me.Labelbar1.Text = "―"
        Me.Labelbar1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label69
        '
        Me.Label69.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label69.Location = New System.Drawing.Point(1, 320)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(184, 15)
        Me.Label69.TabIndex = 373
        Me.Label69.Text = "y　の観測値の平均y　"
        '
        'Label70
        '
        Me.Label70.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label70.Location = New System.Drawing.Point(1, 272)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(184, 16)
        Me.Label70.TabIndex = 371
        Me.Label70.Text = "ｘ　の観測値の平均ｘ　"
        '
        'Label150
        '
        Me.Label150.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label150.Location = New System.Drawing.Point(72, 248)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(8, 8)
        Me.Label150.TabIndex = 388
        Me.Label150.Text = "2"
        '
        'Label149
        '
        Me.Label149.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label149.Location = New System.Drawing.Point(48, 248)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(8, 8)
        Me.Label149.TabIndex = 388
        Me.Label149.Text = "2"
        '
        'Label64
        '
        Me.Label64.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label64.Location = New System.Drawing.Point(72, 16)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(8, 8)
        Me.Label64.TabIndex = 365
        Me.Label64.Text = "1"
        '
        'Label61
        '
        Me.Label61.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label61.Location = New System.Drawing.Point(48, 16)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(8, 8)
        Me.Label61.TabIndex = 365
        Me.Label61.Text = "1"
        '
        'Label80
        '
        Me.Label80.Location = New System.Drawing.Point(24, 480)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(80, 24)
        Me.Label80.TabIndex = 391
        Me.Label80.Text = "xの差の分散="
        Me.Label80.Visible = False
        '
        'Label79
        '
        Me.Label79.Location = New System.Drawing.Point(208, 480)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(80, 24)
        Me.Label79.TabIndex = 390
        Me.Label79.Text = "ｙの差の分散="
        Me.Label79.Visible = False
        '
        'Label1002
        '
        Me.Label1002.Location = New System.Drawing.Point(296, 480)
        Me.Label1002.Name = "Label1002"
        Me.Label1002.Size = New System.Drawing.Size(88, 24)
        Me.Label1002.TabIndex = 389
        Me.Label1002.Text = "Label64"
        Me.Label1002.Visible = False
        '
        'Label1001
        '
        Me.Label1001.Location = New System.Drawing.Point(112, 480)
        Me.Label1001.Name = "Label1001"
        Me.Label1001.Size = New System.Drawing.Size(72, 24)
        Me.Label1001.TabIndex = 388
        Me.Label1001.Text = "Label61"
        Me.Label1001.Visible = False
        '
        'Label136
        '
        Me.Label136.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label136.Location = New System.Drawing.Point(22, 248)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(8, 8)
        Me.Label136.TabIndex = 387
        Me.Label136.Text = "2"
        '
        'Label134
        '
        Me.Label134.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label134.Location = New System.Drawing.Point(224, 248)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(8, 8)
        Me.Label134.TabIndex = 386
        Me.Label134.Text = "2"
        '
        'Label133
        '
        Me.Label133.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label133.Location = New System.Drawing.Point(224, 16)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(8, 8)
        Me.Label133.TabIndex = 385
        Me.Label133.Text = "1"
        '
        'NumericUpDown2
        '
        Me.NumericUpDown2.BackColor = System.Drawing.Color.White
        Me.NumericUpDown2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NumericUpDown2.Location = New System.Drawing.Point(248, 240)
        Me.NumericUpDown2.Maximum = New Decimal(New Integer() {25, 0, 0, 0})
        Me.NumericUpDown2.Minimum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.NumericUpDown2.Name = "NumericUpDown2"
        Me.NumericUpDown2.ReadOnly = True
        Me.NumericUpDown2.Size = New System.Drawing.Size(48, 19)
        Me.NumericUpDown2.TabIndex = 369
        Me.NumericUpDown2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown2.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'heihouwaBar2y
        '
        Me.heihouwaBar2y.AutoSize = False
        Me.heihouwaBar2y.Cursor = System.Windows.Forms.Cursors.Hand
        Me.heihouwaBar2y.LargeChange = 1
        Me.heihouwaBar2y.Location = New System.Drawing.Point(213, 424)
        Me.heihouwaBar2y.Maximum = 3000
        Me.heihouwaBar2y.Minimum = 1
        Me.heihouwaBar2y.Name = "heihouwaBar2y"
        Me.heihouwaBar2y.Size = New System.Drawing.Size(230, 45)
        Me.heihouwaBar2y.TabIndex = 368
        Me.heihouwaBar2y.TickFrequency = 100
        Me.heihouwaBar2y.TickStyle = System.Windows.Forms.TickStyle.None
        Me.heihouwaBar2y.Value = 100
        '
        'kansokuheikinBar2y
        '
        Me.kansokuheikinBar2y.AutoSize = False
        Me.kansokuheikinBar2y.LargeChange = 1
        Me.kansokuheikinBar2y.Location = New System.Drawing.Point(213, 312)
        Me.kansokuheikinBar2y.Maximum = 3000
        Me.kansokuheikinBar2y.Minimum = -1000
        Me.kansokuheikinBar2y.Name = "kansokuheikinBar2y"
        Me.kansokuheikinBar2y.Size = New System.Drawing.Size(230, 45)
        Me.kansokuheikinBar2y.TabIndex = 367
        Me.kansokuheikinBar2y.TickFrequency = 40
        Me.kansokuheikinBar2y.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'kansokuheikinBar2x
        '
        Me.kansokuheikinBar2x.AutoSize = False
        Me.kansokuheikinBar2x.LargeChange = 1
        Me.kansokuheikinBar2x.Location = New System.Drawing.Point(213, 264)
        Me.kansokuheikinBar2x.Maximum = 3000
        Me.kansokuheikinBar2x.Minimum = -1000
        Me.kansokuheikinBar2x.Name = "kansokuheikinBar2x"
        Me.kansokuheikinBar2x.Size = New System.Drawing.Size(230, 45)
        Me.kansokuheikinBar2x.TabIndex = 366
        Me.kansokuheikinBar2x.TickFrequency = 40
        Me.kansokuheikinBar2x.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'heihouwaBar2x
        '
        Me.heihouwaBar2x.AutoSize = False
        Me.heihouwaBar2x.Cursor = System.Windows.Forms.Cursors.Hand
        Me.heihouwaBar2x.LargeChange = 1
        Me.heihouwaBar2x.Location = New System.Drawing.Point(213, 368)
        Me.heihouwaBar2x.Maximum = 3000
        Me.heihouwaBar2x.Minimum = 1
        Me.heihouwaBar2x.Name = "heihouwaBar2x"
        Me.heihouwaBar2x.Size = New System.Drawing.Size(230, 45)
        Me.heihouwaBar2x.TabIndex = 365
        Me.heihouwaBar2x.TickFrequency = 100
        Me.heihouwaBar2x.TickStyle = System.Windows.Forms.TickStyle.None
        Me.heihouwaBar2x.Value = 100
        '
        'Label56
        '
        Me.Label56.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label56.Location = New System.Drawing.Point(14, 88)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(8, 8)
        Me.Label56.TabIndex = 364
        Me.Label56.Text = "1"
        '
        'Label52
        '
        Me.Label52.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label52.Location = New System.Drawing.Point(13, 48)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(8, 8)
        Me.Label52.TabIndex = 363
        Me.Label52.Text = "1"
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label17.Location = New System.Drawing.Point(115, 48)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(8, 8)
        Me.Label17.TabIndex = 358
        Me.Label17.Text = "1"
        '
        'Labelheihouwa1y
        '
        Me.Labelheihouwa1y.Location = New System.Drawing.Point(182, 192)
        Me.Labelheihouwa1y.Name = "Labelheihouwa1y"
        Me.Labelheihouwa1y.Size = New System.Drawing.Size(32, 16)
        Me.Labelheihouwa1y.TabIndex = 355
        Me.Labelheihouwa1y.Text = "100"
        Me.Labelheihouwa1y.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label51
        '
        Me.Label51.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label51.Location = New System.Drawing.Point(17, 192)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(8, 8)
        Me.Label51.TabIndex = 362
        Me.Label51.Text = "1"
        '
        'Labelheihouwa1x
        '
        Me.Labelheihouwa1x.Location = New System.Drawing.Point(182, 144)
        Me.Labelheihouwa1x.Name = "Labelheihouwa1x"
        Me.Labelheihouwa1x.Size = New System.Drawing.Size(32, 16)
        Me.Labelheihouwa1x.TabIndex = 350
        Me.Labelheihouwa1x.Text = "100"
        Me.Labelheihouwa1x.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label54
        '
        Me.Label54.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label54.Location = New System.Drawing.Point(116, 88)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(8, 8)
        Me.Label54.TabIndex = 360
        Me.Label54.Text = "1"
        '
        'Label68
        '
        Me.Label68.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label68.Location = New System.Drawing.Point(1, 80)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(180, 32)
        Me.Label68.TabIndex = 359
        Me.Label68.Text = "y　の観測値の平均y　"
        '
        'Label67
        '
        Me.Label67.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label67.Location = New System.Drawing.Point(1, 40)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(180, 24)
        Me.Label67.TabIndex = 357
        Me.Label67.Text = "ｘ　の観測値の平均ｘ　"
        '
        'heihouwaBar1y
        '
        Me.heihouwaBar1y.AutoSize = False
        Me.heihouwaBar1y.Cursor = System.Windows.Forms.Cursors.Hand
        Me.heihouwaBar1y.LargeChange = 1
        Me.heihouwaBar1y.Location = New System.Drawing.Point(213, 184)
        Me.heihouwaBar1y.Maximum = 3000
        Me.heihouwaBar1y.Minimum = 1
        Me.heihouwaBar1y.Name = "heihouwaBar1y"
        Me.heihouwaBar1y.Size = New System.Drawing.Size(230, 45)
        Me.heihouwaBar1y.TabIndex = 354
        Me.heihouwaBar1y.TickFrequency = 100
        Me.heihouwaBar1y.TickStyle = System.Windows.Forms.TickStyle.None
        Me.heihouwaBar1y.Value = 100
        '
        'Label57
        '
        Me.Label57.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label57.Location = New System.Drawing.Point(3, 184)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(170, 32)
        Me.Label57.TabIndex = 353
        Me.Label57.Text = "y  　の観測値の偏差平方和"
        '
        'Labelkansokuheikin1y
        '
        Me.Labelkansokuheikin1y.Location = New System.Drawing.Point(176, 88)
        Me.Labelkansokuheikin1y.Name = "Labelkansokuheikin1y"
        Me.Labelkansokuheikin1y.Size = New System.Drawing.Size(40, 16)
        Me.Labelkansokuheikin1y.TabIndex = 352
        Me.Labelkansokuheikin1y.Text = "0"
        Me.Labelkansokuheikin1y.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'kansokuheikinBar1y
        '
        Me.kansokuheikinBar1y.AutoSize = False
        Me.kansokuheikinBar1y.LargeChange = 1
        Me.kansokuheikinBar1y.Location = New System.Drawing.Point(213, 80)
        Me.kansokuheikinBar1y.Maximum = 3000
        Me.kansokuheikinBar1y.Minimum = -1000
        Me.kansokuheikinBar1y.Name = "kansokuheikinBar1y"
        Me.kansokuheikinBar1y.Size = New System.Drawing.Size(230, 45)
        Me.kansokuheikinBar1y.TabIndex = 351
        Me.kansokuheikinBar1y.TickFrequency = 40
        Me.kansokuheikinBar1y.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Labelkansokuheikin1x
        '
        Me.Labelkansokuheikin1x.Location = New System.Drawing.Point(176, 40)
        Me.Labelkansokuheikin1x.Name = "Labelkansokuheikin1x"
        Me.Labelkansokuheikin1x.Size = New System.Drawing.Size(40, 16)
        Me.Labelkansokuheikin1x.TabIndex = 349
        Me.Labelkansokuheikin1x.Text = "0"
        Me.Labelkansokuheikin1x.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'kansokuheikinBar1x
        '
        Me.kansokuheikinBar1x.AutoSize = False
        Me.kansokuheikinBar1x.LargeChange = 1
        Me.kansokuheikinBar1x.Location = New System.Drawing.Point(213, 32)
        Me.kansokuheikinBar1x.Maximum = 3000
        Me.kansokuheikinBar1x.Minimum = -1000
        Me.kansokuheikinBar1x.Name = "kansokuheikinBar1x"
        Me.kansokuheikinBar1x.Size = New System.Drawing.Size(230, 45)
        Me.kansokuheikinBar1x.TabIndex = 348
        Me.kansokuheikinBar1x.TickFrequency = 40
        Me.kansokuheikinBar1x.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.BackColor = System.Drawing.Color.White
        Me.NumericUpDown1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NumericUpDown1.Location = New System.Drawing.Point(240, 8)
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {25, 0, 0, 0})
        Me.NumericUpDown1.Minimum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.ReadOnly = True
        Me.NumericUpDown1.Size = New System.Drawing.Size(48, 19)
        Me.NumericUpDown1.TabIndex = 347
        Me.NumericUpDown1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown1.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'heihouwaBar1x
        '
        Me.heihouwaBar1x.AutoSize = False
        Me.heihouwaBar1x.Cursor = System.Windows.Forms.Cursors.Hand
        Me.heihouwaBar1x.LargeChange = 1
        Me.heihouwaBar1x.Location = New System.Drawing.Point(213, 136)
        Me.heihouwaBar1x.Maximum = 3000
        Me.heihouwaBar1x.Minimum = 1
        Me.heihouwaBar1x.Name = "heihouwaBar1x"
        Me.heihouwaBar1x.Size = New System.Drawing.Size(230, 45)
        Me.heihouwaBar1x.TabIndex = 346
        Me.heihouwaBar1x.TickFrequency = 100
        Me.heihouwaBar1x.TickStyle = System.Windows.Forms.TickStyle.None
        Me.heihouwaBar1x.Value = 100
        '
        'Label29
        '
        Me.Label29.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label29.Location = New System.Drawing.Point(16, 144)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(8, 8)
        Me.Label29.TabIndex = 361
        Me.Label29.Text = "1"
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11.Location = New System.Drawing.Point(3, 136)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(174, 32)
        Me.Label11.TabIndex = 345
        Me.Label11.Text = "ｘ  　の観測値の偏差平方和"
        '
        'Labelheihouwa2y
        '
        Me.Labelheihouwa2y.Location = New System.Drawing.Point(182, 432)
        Me.Labelheihouwa2y.Name = "Labelheihouwa2y"
        Me.Labelheihouwa2y.Size = New System.Drawing.Size(32, 16)
        Me.Labelheihouwa2y.TabIndex = 370
        Me.Labelheihouwa2y.Text = "100"
        Me.Labelheihouwa2y.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label63
        '
        Me.Label63.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label63.Location = New System.Drawing.Point(17, 432)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(8, 8)
        Me.Label63.TabIndex = 376
        Me.Label63.Text = "2"
        '
        'Labelheihouwa2x
        '
        Me.Labelheihouwa2x.Location = New System.Drawing.Point(182, 376)
        Me.Labelheihouwa2x.Name = "Labelheihouwa2x"
        Me.Labelheihouwa2x.Size = New System.Drawing.Size(32, 16)
        Me.Labelheihouwa2x.TabIndex = 367
        Me.Labelheihouwa2x.Text = "100"
        Me.Labelheihouwa2x.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label76
        '
        Me.Label76.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label76.Location = New System.Drawing.Point(3, 424)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(170, 32)
        Me.Label76.TabIndex = 369
        Me.Label76.Text = "y  　の観測値の偏差平方和"
        '
        'Labelkansokuheikin2y
        '
        Me.Labelkansokuheikin2y.Location = New System.Drawing.Point(176, 320)
        Me.Labelkansokuheikin2y.Name = "Labelkansokuheikin2y"
        Me.Labelkansokuheikin2y.Size = New System.Drawing.Size(40, 16)
        Me.Labelkansokuheikin2y.TabIndex = 368
        Me.Labelkansokuheikin2y.Text = "0"
        Me.Labelkansokuheikin2y.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Labelkansokuheikin2x
        '
        Me.Labelkansokuheikin2x.Location = New System.Drawing.Point(176, 272)
        Me.Labelkansokuheikin2x.Name = "Labelkansokuheikin2x"
        Me.Labelkansokuheikin2x.Size = New System.Drawing.Size(40, 16)
        Me.Labelkansokuheikin2x.TabIndex = 366
        Me.Labelkansokuheikin2x.Text = "0"
        Me.Labelkansokuheikin2x.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label81
        '
        Me.Label81.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label81.Location = New System.Drawing.Point(17, 376)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(8, 8)
        Me.Label81.TabIndex = 375
        Me.Label81.Text = "2"
        '
        'Label82
        '
        Me.Label82.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label82.Location = New System.Drawing.Point(3, 368)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(174, 32)
        Me.Label82.TabIndex = 365
        Me.Label82.Text = "ｘ  　の観測値の偏差平方和"
        '
        'Label135
        '
        Me.Label135.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label135.Location = New System.Drawing.Point(22, 16)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(8, 8)
        Me.Label135.TabIndex = 364
        Me.Label135.Text = "1"
        '
        'Label88
        '
        Me.Label88.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label88.Location = New System.Drawing.Point(8, 240)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(336, 16)
        Me.Label88.TabIndex = 357
        Me.Label88.Text = "X　=(x　,y　)の観測値の標本数　ｎ"
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.Location = New System.Drawing.Point(8, 8)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(336, 16)
        Me.Label10.TabIndex = 356
        Me.Label10.Text = "X　=(x　,y　)の観測値の標本数　ｎ"
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.TabPage2.Controls.Add(Me.Label46)
        Me.TabPage2.Controls.Add(Me.Label159)
        Me.TabPage2.Controls.Add(Me.Label160)
        Me.TabPage2.Controls.Add(Me.Label157)
        Me.TabPage2.Controls.Add(Me.Labelmaeshaku2y)
        Me.TabPage2.Controls.Add(Me.Label146)
        Me.TabPage2.Controls.Add(Me.Label145)
        Me.TabPage2.Controls.Add(Me.Label19)
        Me.TabPage2.Controls.Add(Me.Label21)
        Me.TabPage2.Controls.Add(Me.Label132)
        Me.TabPage2.Controls.Add(Me.Label131)
        Me.TabPage2.Controls.Add(Me.Label130)
        Me.TabPage2.Controls.Add(Me.Label128)
        Me.TabPage2.Controls.Add(Me.Label125)
        Me.TabPage2.Controls.Add(Me.Label123)
        Me.TabPage2.Controls.Add(Me.Label117)
        Me.TabPage2.Controls.Add(Me.Label116)
        Me.TabPage2.Controls.Add(Me.Label95)
        Me.TabPage2.Controls.Add(Me.Label98)
        Me.TabPage2.Controls.Add(Me.Label99)
        Me.TabPage2.Controls.Add(Me.Label100)
        Me.TabPage2.Controls.Add(Me.Label101)
        Me.TabPage2.Controls.Add(Me.Label102)
        Me.TabPage2.Controls.Add(Me.Label105)
        Me.TabPage2.Controls.Add(Me.LabelmaeHeikin2y)
        Me.TabPage2.Controls.Add(Me.LabelmaeHeikin2x)
        Me.TabPage2.Controls.Add(Me.Label108)
        Me.TabPage2.Controls.Add(Me.NumericUpDown02)
        Me.TabPage2.Controls.Add(Me.maeshakuBar0222)
        Me.TabPage2.Controls.Add(Me.maeHeikinBar2x)
        Me.TabPage2.Controls.Add(Me.maeHeikinBar2y)
        Me.TabPage2.Controls.Add(Me.maeshakuBar0211)
        Me.TabPage2.Controls.Add(Me.Labelmaeshaku1x)
        Me.TabPage2.Controls.Add(Me.Labelmaeshaku1y)
        Me.TabPage2.Controls.Add(Me.Label22)
        Me.TabPage2.Controls.Add(Me.Label20)
        Me.TabPage2.Controls.Add(Me.Label14)
        Me.TabPage2.Controls.Add(Me.Label23)
        Me.TabPage2.Controls.Add(Me.maeshakuBar0122)
        Me.TabPage2.Controls.Add(Me.Label48)
        Me.TabPage2.Controls.Add(Me.Label33)
        Me.TabPage2.Controls.Add(Me.Label50)
        Me.TabPage2.Controls.Add(Me.NumericUpDown01)
        Me.TabPage2.Controls.Add(Me.LabelmaeHeikin1y)
        Me.TabPage2.Controls.Add(Me.LabelmaeHeikin1x)
        Me.TabPage2.Controls.Add(Me.maeHeikinBar1x)
        Me.TabPage2.Controls.Add(Me.maeHeikinBar1y)
        Me.TabPage2.Controls.Add(Me.maeshakuBar0111)
        Me.TabPage2.Controls.Add(Me.Label103)
        Me.TabPage2.Controls.Add(Me.Label104)
        Me.TabPage2.Controls.Add(Me.Label126)
        Me.TabPage2.Controls.Add(Me.Labelmaeshaku2x)
        Me.TabPage2.Controls.Add(Me.Labelp1001)
        Me.TabPage2.Controls.Add(Me.Labelp1002)
        Me.TabPage2.Controls.Add(Me.Label107)
        Me.TabPage2.Controls.Add(Me.Label106)
        Me.TabPage2.Controls.Add(Me.Label158)
        Me.TabPage2.Controls.Add(Me.Label115)
        Me.TabPage2.Controls.Add(Me.Label30)
        Me.TabPage2.Controls.Add(Me.Label66)
        Me.TabPage2.Location = New System.Drawing.Point(4, 21)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(436, 505)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "事前情報の入力"
        Me.TabPage2.ToolTipText = "観測値を入力するときはタブを切り替えてください"
        '
        'Label46
        '
        Me.Label46.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label46.Location = New System.Drawing.Point(93, 107)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(24, 16)
        Me.Label46.TabIndex = 341
        Me.Label46.Text = "01ｙ"
        '
        'Label159
        '
        Me.Label159.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label159.Location = New System.Drawing.Point(62, 251)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(8, 8)
        Me.Label159.TabIndex = 374
        Me.Label159.Text = "2"
        '
        'Label160
        '
        Me.Label160.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label160.Location = New System.Drawing.Point(43, 250)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(8, 8)
        Me.Label160.TabIndex = 375
        Me.Label160.Text = "2"
        '
        'Label157
        '
        Me.Label157.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label157.Location = New System.Drawing.Point(44, 18)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(8, 8)
        Me.Label157.TabIndex = 373
        Me.Label157.Text = "1"
        '
        'Labelmaeshaku2y
        '
        Me.Labelmaeshaku2y.Location = New System.Drawing.Point(179, 432)
        Me.Labelmaeshaku2y.Name = "Labelmaeshaku2y"
        Me.Labelmaeshaku2y.Size = New System.Drawing.Size(32, 16)
        Me.Labelmaeshaku2y.TabIndex = 406
        Me.Labelmaeshaku2y.Text = "100"
        Me.Labelmaeshaku2y.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label146
        '
        Me.Label146.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label146.Location = New System.Drawing.Point(121, 458)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(32, 8)
        Me.Label146.TabIndex = 405
        Me.Label146.Text = "0222"
        '
        'Label145
        '
        Me.Label145.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label145.Location = New System.Drawing.Point(120, 402)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(32, 8)
        Me.Label145.TabIndex = 404
        Me.Label145.Text = "0211"
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label19.Location = New System.Drawing.Point(208, 16)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(16, 8)
        Me.Label19.TabIndex = 400
        Me.Label19.Text = "01"
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label21.Location = New System.Drawing.Point(20, 16)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(8, 8)
        Me.Label21.TabIndex = 399
        Me.Label21.Text = "1"
        '
        'Label132
        '
        Me.Label132.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label132.Location = New System.Drawing.Point(12, 437)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(8, 8)
        Me.Label132.TabIndex = 397
        Me.Label132.Text = "2"
        '
        'Label131
        '
        Me.Label131.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label131.Location = New System.Drawing.Point(12, 381)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(8, 8)
        Me.Label131.TabIndex = 396
        Me.Label131.Text = "2"
        '
        'Label130
        '
        Me.Label130.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label130.Location = New System.Drawing.Point(11, 325)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(8, 8)
        Me.Label130.TabIndex = 395
        Me.Label130.Text = "2"
        '
        'Label128
        '
        Me.Label128.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label128.Location = New System.Drawing.Point(11, 278)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(8, 8)
        Me.Label128.TabIndex = 394
        Me.Label128.Text = "2"
        '
        'Label125
        '
        Me.Label125.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label125.Location = New System.Drawing.Point(12, 197)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(8, 8)
        Me.Label125.TabIndex = 392
        Me.Label125.Text = "1"
        '
        'Label123
        '
        Me.Label123.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label123.Location = New System.Drawing.Point(12, 142)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(8, 8)
        Me.Label123.TabIndex = 391
        Me.Label123.Text = "1"
        '
        'Label117
        '
        Me.Label117.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label117.Location = New System.Drawing.Point(13, 91)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(8, 8)
        Me.Label117.TabIndex = 390
        Me.Label117.Text = "1"
        '
        'Label116
        '
        Me.Label116.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label116.Location = New System.Drawing.Point(12, 46)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(8, 8)
        Me.Label116.TabIndex = 389
        Me.Label116.Text = "1"
        '
        'Label95
        '
        Me.Label95.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label95.Location = New System.Drawing.Point(43, 458)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(16, 8)
        Me.Label95.TabIndex = 372
        Me.Label95.Text = "02"
        '
        'Label98
        '
        Me.Label98.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label98.Location = New System.Drawing.Point(42, 402)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(16, 8)
        Me.Label98.TabIndex = 371
        Me.Label98.Text = "02"
        '
        'Label99
        '
        Me.Label99.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label99.Location = New System.Drawing.Point(1, 376)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(178, 36)
        Me.Label99.TabIndex = 370
        Me.Label99.Text = "X　の自然共役事前分布の尺度行列Λ の対角要素λ"
        '
        'Label100
        '
        Me.Label100.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label100.Location = New System.Drawing.Point(89, 299)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(24, 8)
        Me.Label100.TabIndex = 368
        Me.Label100.Text = "02ｘ"
        '
        'Label101
        '
        Me.Label101.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label101.Location = New System.Drawing.Point(1, 273)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(178, 36)
        Me.Label101.TabIndex = 367
        Me.Label101.Text = "X　の自然共役事前分布の平均ベクトルの要素μ"
        '
        'Label102
        '
        Me.Label102.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label102.Location = New System.Drawing.Point(1, 432)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(178, 36)
        Me.Label102.TabIndex = 366
        Me.Label102.Text = "X　の自然共役事前分布の尺度行列Λ の対角要素λ"
        '
        'Label105
        '
        Me.Label105.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label105.Location = New System.Drawing.Point(91, 345)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(24, 16)
        Me.Label105.TabIndex = 363
        Me.Label105.Text = "02ｙ"
        '
        'LabelmaeHeikin2y
        '
        Me.LabelmaeHeikin2y.Location = New System.Drawing.Point(171, 320)
        Me.LabelmaeHeikin2y.Name = "LabelmaeHeikin2y"
        Me.LabelmaeHeikin2y.Size = New System.Drawing.Size(40, 16)
        Me.LabelmaeHeikin2y.TabIndex = 362
        Me.LabelmaeHeikin2y.Text = "0 "
        Me.LabelmaeHeikin2y.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelmaeHeikin2x
        '
        Me.LabelmaeHeikin2x.Location = New System.Drawing.Point(171, 272)
        Me.LabelmaeHeikin2x.Name = "LabelmaeHeikin2x"
        Me.LabelmaeHeikin2x.Size = New System.Drawing.Size(40, 16)
        Me.LabelmaeHeikin2x.TabIndex = 361
        Me.LabelmaeHeikin2x.Text = "0"
        Me.LabelmaeHeikin2x.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label108
        '
        Me.Label108.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label108.Location = New System.Drawing.Point(1, 320)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(178, 36)
        Me.Label108.TabIndex = 369
        Me.Label108.Text = "X　の自然共役事前分布の平均ベクトルの要素μ"
        '
        'NumericUpDown02
        '
        Me.NumericUpDown02.BackColor = System.Drawing.Color.White
        Me.NumericUpDown02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NumericUpDown02.Location = New System.Drawing.Point(248, 238)
        Me.NumericUpDown02.Maximum = New Decimal(New Integer() {25, 0, 0, 0})
        Me.NumericUpDown02.Minimum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.NumericUpDown02.Name = "NumericUpDown02"
        Me.NumericUpDown02.ReadOnly = True
        Me.NumericUpDown02.Size = New System.Drawing.Size(48, 19)
        Me.NumericUpDown02.TabIndex = 360
        Me.NumericUpDown02.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown02.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'maeshakuBar0222
        '
        Me.maeshakuBar0222.AutoSize = False
        Me.maeshakuBar0222.LargeChange = 1
        Me.maeshakuBar0222.Location = New System.Drawing.Point(208, 424)
        Me.maeshakuBar0222.Maximum = 3000
        Me.maeshakuBar0222.Minimum = 1
        Me.maeshakuBar0222.Name = "maeshakuBar0222"
        Me.maeshakuBar0222.Size = New System.Drawing.Size(230, 45)
        Me.maeshakuBar0222.TabIndex = 359
        Me.maeshakuBar0222.TickFrequency = 40
        Me.maeshakuBar0222.TickStyle = System.Windows.Forms.TickStyle.None
        Me.maeshakuBar0222.Value = 100
        '
        'maeHeikinBar2x
        '
        Me.maeHeikinBar2x.AutoSize = False
        Me.maeHeikinBar2x.LargeChange = 1
        Me.maeHeikinBar2x.Location = New System.Drawing.Point(208, 264)
        Me.maeHeikinBar2x.Maximum = 3000
        Me.maeHeikinBar2x.Minimum = -1000
        Me.maeHeikinBar2x.Name = "maeHeikinBar2x"
        Me.maeHeikinBar2x.Size = New System.Drawing.Size(230, 45)
        Me.maeHeikinBar2x.TabIndex = 358
        Me.maeHeikinBar2x.TickFrequency = 40
        Me.maeHeikinBar2x.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'maeHeikinBar2y
        '
        Me.maeHeikinBar2y.AutoSize = False
        Me.maeHeikinBar2y.LargeChange = 1
        Me.maeHeikinBar2y.Location = New System.Drawing.Point(208, 312)
        Me.maeHeikinBar2y.Maximum = 3000
        Me.maeHeikinBar2y.Minimum = -1000
        Me.maeHeikinBar2y.Name = "maeHeikinBar2y"
        Me.maeHeikinBar2y.Size = New System.Drawing.Size(230, 45)
        Me.maeHeikinBar2y.TabIndex = 357
        Me.maeHeikinBar2y.TickFrequency = 40
        Me.maeHeikinBar2y.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'maeshakuBar0211
        '
        Me.maeshakuBar0211.AutoSize = False
        Me.maeshakuBar0211.LargeChange = 1
        Me.maeshakuBar0211.Location = New System.Drawing.Point(208, 368)
        Me.maeshakuBar0211.Maximum = 3000
        Me.maeshakuBar0211.Minimum = 1
        Me.maeshakuBar0211.Name = "maeshakuBar0211"
        Me.maeshakuBar0211.Size = New System.Drawing.Size(230, 45)
        Me.maeshakuBar0211.TabIndex = 356
        Me.maeshakuBar0211.TickFrequency = 40
        Me.maeshakuBar0211.TickStyle = System.Windows.Forms.TickStyle.None
        Me.maeshakuBar0211.Value = 100
        '
        'Labelmaeshaku1x
        '
        Me.Labelmaeshaku1x.Location = New System.Drawing.Point(180, 144)
        Me.Labelmaeshaku1x.Name = "Labelmaeshaku1x"
        Me.Labelmaeshaku1x.Size = New System.Drawing.Size(32, 16)
        Me.Labelmaeshaku1x.TabIndex = 340
        Me.Labelmaeshaku1x.Text = "100"
        Me.Labelmaeshaku1x.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Labelmaeshaku1y
        '
        Me.Labelmaeshaku1y.Location = New System.Drawing.Point(180, 192)
        Me.Labelmaeshaku1y.Name = "Labelmaeshaku1y"
        Me.Labelmaeshaku1y.Size = New System.Drawing.Size(32, 16)
        Me.Labelmaeshaku1y.TabIndex = 351
        Me.Labelmaeshaku1y.Text = "100"
        Me.Labelmaeshaku1y.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label22.Location = New System.Drawing.Point(42, 218)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(16, 8)
        Me.Label22.TabIndex = 355
        Me.Label22.Text = "01"
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label20.Location = New System.Drawing.Point(41, 163)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(16, 8)
        Me.Label20.TabIndex = 354
        Me.Label20.Text = "01"
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label14.Location = New System.Drawing.Point(122, 162)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(32, 8)
        Me.Label14.TabIndex = 353
        Me.Label14.Text = "0111"
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label23.Location = New System.Drawing.Point(1, 139)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(178, 40)
        Me.Label23.TabIndex = 352
        Me.Label23.Text = "X　の自然共役事前分布の尺度行列Λ の対角要素λ"
        '
        'maeshakuBar0122
        '
        Me.maeshakuBar0122.AutoSize = False
        Me.maeshakuBar0122.LargeChange = 1
        Me.maeshakuBar0122.Location = New System.Drawing.Point(208, 184)
        Me.maeshakuBar0122.Maximum = 3000
        Me.maeshakuBar0122.Minimum = 1
        Me.maeshakuBar0122.Name = "maeshakuBar0122"
        Me.maeshakuBar0122.Size = New System.Drawing.Size(230, 45)
        Me.maeshakuBar0122.TabIndex = 350
        Me.maeshakuBar0122.TickFrequency = 40
        Me.maeshakuBar0122.TickStyle = System.Windows.Forms.TickStyle.None
        Me.maeshakuBar0122.Value = 100
        '
        'Label48
        '
        Me.Label48.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label48.Location = New System.Drawing.Point(94, 61)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(24, 8)
        Me.Label48.TabIndex = 348
        Me.Label48.Text = "01ｘ"
        '
        'Label33
        '
        Me.Label33.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label33.Location = New System.Drawing.Point(121, 216)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(32, 8)
        Me.Label33.TabIndex = 346
        Me.Label33.Text = "0122"
        '
        'Label50
        '
        Me.Label50.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label50.Location = New System.Drawing.Point(1, 192)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(178, 40)
        Me.Label50.TabIndex = 345
        Me.Label50.Text = "X　の自然共役事前分布の尺度行列Λ の対角要素λ"
        '
        'NumericUpDown01
        '
        Me.NumericUpDown01.BackColor = System.Drawing.Color.White
        Me.NumericUpDown01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NumericUpDown01.Location = New System.Drawing.Point(240, 7)
        Me.NumericUpDown01.Maximum = New Decimal(New Integer() {25, 0, 0, 0})
        Me.NumericUpDown01.Minimum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.NumericUpDown01.Name = "NumericUpDown01"
        Me.NumericUpDown01.ReadOnly = True
        Me.NumericUpDown01.Size = New System.Drawing.Size(48, 19)
        Me.NumericUpDown01.TabIndex = 343
        Me.NumericUpDown01.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.NumericUpDown01.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'LabelmaeHeikin1y
        '
        Me.LabelmaeHeikin1y.Location = New System.Drawing.Point(171, 88)
        Me.LabelmaeHeikin1y.Name = "LabelmaeHeikin1y"
        Me.LabelmaeHeikin1y.Size = New System.Drawing.Size(40, 16)
        Me.LabelmaeHeikin1y.TabIndex = 339
        Me.LabelmaeHeikin1y.Text = "0 "
        Me.LabelmaeHeikin1y.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LabelmaeHeikin1x
        '
        Me.LabelmaeHeikin1x.Location = New System.Drawing.Point(171, 32)
        Me.LabelmaeHeikin1x.Name = "LabelmaeHeikin1x"
        Me.LabelmaeHeikin1x.Size = New System.Drawing.Size(40, 23)
        Me.LabelmaeHeikin1x.TabIndex = 338
        Me.LabelmaeHeikin1x.Text = "0"
        Me.LabelmaeHeikin1x.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'maeHeikinBar1x
        '
        Me.maeHeikinBar1x.AutoSize = False
        Me.maeHeikinBar1x.LargeChange = 1
        Me.maeHeikinBar1x.Location = New System.Drawing.Point(208, 32)
        Me.maeHeikinBar1x.Maximum = 3000
        Me.maeHeikinBar1x.Minimum = -1000
        Me.maeHeikinBar1x.Name = "maeHeikinBar1x"
        Me.maeHeikinBar1x.Size = New System.Drawing.Size(230, 45)
        Me.maeHeikinBar1x.TabIndex = 337
        Me.maeHeikinBar1x.TickFrequency = 40
        Me.maeHeikinBar1x.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'maeHeikinBar1y
        '
        Me.maeHeikinBar1y.AutoSize = False
        Me.maeHeikinBar1y.LargeChange = 1
        Me.maeHeikinBar1y.Location = New System.Drawing.Point(208, 80)
        Me.maeHeikinBar1y.Maximum = 3000
        Me.maeHeikinBar1y.Minimum = -1000
        Me.maeHeikinBar1y.Name = "maeHeikinBar1y"
        Me.maeHeikinBar1y.Size = New System.Drawing.Size(230, 45)
        Me.maeHeikinBar1y.TabIndex = 336
        Me.maeHeikinBar1y.TickFrequency = 40
        Me.maeHeikinBar1y.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'maeshakuBar0111
        '
        Me.maeshakuBar0111.AutoSize = False
        Me.maeshakuBar0111.LargeChange = 1
        Me.maeshakuBar0111.Location = New System.Drawing.Point(208, 136)
        Me.maeshakuBar0111.Maximum = 3000
        Me.maeshakuBar0111.Minimum = 1
        Me.maeshakuBar0111.Name = "maeshakuBar0111"
        Me.maeshakuBar0111.Size = New System.Drawing.Size(230, 45)
        Me.maeshakuBar0111.TabIndex = 335
        Me.maeshakuBar0111.TickFrequency = 40
        Me.maeshakuBar0111.TickStyle = System.Windows.Forms.TickStyle.None
        Me.maeshakuBar0111.Value = 100
        '
        'Label103
        '
        Me.Label103.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label103.Location = New System.Drawing.Point(208, 248)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(16, 8)
        Me.Label103.TabIndex = 403
        Me.Label103.Text = "02"
        '
        'Label104
        '
        Me.Label104.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label104.Location = New System.Drawing.Point(20, 248)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(8, 8)
        Me.Label104.TabIndex = 402
        Me.Label104.Text = "2"
        '
        'Label126
        '
        Me.Label126.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label126.Location = New System.Drawing.Point(8, 240)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(308, 16)
        Me.Label126.TabIndex = 401
        Me.Label126.Text = "X　=(x　,y　)の事前分布の標本数　ｎ"
        '
        'Labelmaeshaku2x
        '
        Me.Labelmaeshaku2x.Location = New System.Drawing.Point(179, 376)
        Me.Labelmaeshaku2x.Name = "Labelmaeshaku2x"
        Me.Labelmaeshaku2x.Size = New System.Drawing.Size(32, 16)
        Me.Labelmaeshaku2x.TabIndex = 365
        Me.Labelmaeshaku2x.Text = "100"
        Me.Labelmaeshaku2x.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Labelp1001
        '
        Me.Labelp1001.Location = New System.Drawing.Point(120, 480)
        Me.Labelp1001.Name = "Labelp1001"
        Me.Labelp1001.Size = New System.Drawing.Size(80, 24)
        Me.Labelp1001.TabIndex = 392
        Me.Labelp1001.Text = "Label150"
        Me.Labelp1001.Visible = False
        '
        'Labelp1002
        '
        Me.Labelp1002.Location = New System.Drawing.Point(312, 480)
        Me.Labelp1002.Name = "Labelp1002"
        Me.Labelp1002.Size = New System.Drawing.Size(88, 24)
        Me.Labelp1002.TabIndex = 393
        Me.Labelp1002.Text = "Label149"
        Me.Labelp1002.Visible = False
        '
        'Label107
        '
        Me.Label107.Location = New System.Drawing.Point(200, 480)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(104, 24)
        Me.Label107.TabIndex = 394
        Me.Label107.Text = "ｙの事前差の分散="
        Me.Label107.Visible = False
        '
        'Label106
        '
        Me.Label106.Location = New System.Drawing.Point(8, 480)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(104, 24)
        Me.Label106.TabIndex = 395
        Me.Label106.Text = "xの事前差の分散="
        Me.Label106.Visible = False
        '
        'Label158
        '
        Me.Label158.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label158.Location = New System.Drawing.Point(60, 18)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(8, 8)
        Me.Label158.TabIndex = 374
        Me.Label158.Text = "1"
        '
        'Label115
        '
        Me.Label115.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label115.Location = New System.Drawing.Point(8, 8)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(308, 16)
        Me.Label115.TabIndex = 398
        Me.Label115.Text = "X　=(x　,y　)の事前分布の標本数　ｎ"
        '
        'Label30
        '
        Me.Label30.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label30.Location = New System.Drawing.Point(1, 40)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(178, 40)
        Me.Label30.TabIndex = 347
        Me.Label30.Text = "X　の自然共役事前分布の平均ベクトルの要素μ"
        '
        'Label66
        '
        Me.Label66.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label66.Location = New System.Drawing.Point(1, 86)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(178, 40)
        Me.Label66.TabIndex = 349
        Me.Label66.Text = "X　の自然共役事前分布の平均ベクトルの要素μ"
        '
        'Label91
        '
        Me.Label91.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label91.Location = New System.Drawing.Point(368, 68)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(8, 8)
        Me.Label91.TabIndex = 346
        Me.Label91.Text = "1"
        '
        'Label92
        '
        Me.Label92.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label92.Location = New System.Drawing.Point(267, 52)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(16, 12)
        Me.Label92.TabIndex = 347
        Me.Label92.Text = "1ｙ"
        '
        'Label109
        '
        Me.Label109.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label109.Location = New System.Drawing.Point(224, 54)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(16, 8)
        Me.Label109.TabIndex = 348
        Me.Label109.Text = "1ｘ"
        '
        'Label110
        '
        Me.Label110.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label110.Location = New System.Drawing.Point(209, 68)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(8, 8)
        Me.Label110.TabIndex = 349
        Me.Label110.Text = "1"
        '
        'Label111
        '
        Me.Label111.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label111.Location = New System.Drawing.Point(355, 52)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(16, 8)
        Me.Label111.TabIndex = 350
        Me.Label111.Text = "2ｘ"
        '
        'Label112
        '
        Me.Label112.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label112.Location = New System.Drawing.Point(400, 52)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(16, 12)
        Me.Label112.TabIndex = 351
        Me.Label112.Text = "2ｙ"
        '
        'Label113
        '
        Me.Label113.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label113.Location = New System.Drawing.Point(408, 68)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(8, 8)
        Me.Label113.TabIndex = 352
        Me.Label113.Text = "2"
        '
        'Label114
        '
        Me.Label114.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label114.Location = New System.Drawing.Point(360, 40)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(8, 8)
        Me.Label114.TabIndex = 353
        Me.Label114.Text = "2"
        '
        'Label137
        '
        Me.Label137.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label137.Location = New System.Drawing.Point(232, 68)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(8, 8)
        Me.Label137.TabIndex = 354
        Me.Label137.Text = "2"
        '
        'Label138
        '
        Me.Label138.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label138.Location = New System.Drawing.Point(340, 40)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(8, 8)
        Me.Label138.TabIndex = 355
        Me.Label138.Text = "1"
        '
        'Label139
        '
        Me.Label139.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label139.Location = New System.Drawing.Point(224, 150)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(24, 8)
        Me.Label139.TabIndex = 356
        Me.Label139.Text = "01ｘ"
        '
        'Label140
        '
        Me.Label140.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label140.Location = New System.Drawing.Point(264, 148)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(22, 12)
        Me.Label140.TabIndex = 357
        Me.Label140.Text = "01y"
        '
        'Label141
        '
        Me.Label141.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label141.Location = New System.Drawing.Point(347, 150)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(24, 8)
        Me.Label141.TabIndex = 358
        Me.Label141.Text = "02ｘ"
        '
        'Label142
        '
        Me.Label142.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label142.Location = New System.Drawing.Point(392, 150)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(22, 16)
        Me.Label142.TabIndex = 359
        Me.Label142.Text = "02y"
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label13.Location = New System.Drawing.Point(146, 168)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(16, 8)
        Me.Label13.TabIndex = 360
        Me.Label13.Text = "01"
        '
        'Label143
        '
        Me.Label143.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label143.Location = New System.Drawing.Point(210, 168)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(16, 8)
        Me.Label143.TabIndex = 361
        Me.Label143.Text = "01"
        '
        'Label144
        '
        Me.Label144.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label144.Location = New System.Drawing.Point(246, 168)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(16, 8)
        Me.Label144.TabIndex = 362
        Me.Label144.Text = "02"
        '
        'Label147
        '
        Me.Label147.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label147.Location = New System.Drawing.Point(698, 638)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(16, 8)
        Me.Label147.TabIndex = 363
        Me.Label147.Text = "2ｘ"
        '
        'Label148
        '
        Me.Label148.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label148.Location = New System.Drawing.Point(702, 678)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(16, 12)
        Me.Label148.TabIndex = 364
        Me.Label148.Text = "2ｙ"
        '
        'Label151
        '
        Me.Label151.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label151.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label151.Location = New System.Drawing.Point(576, 432)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(24, 16)
        Me.Label151.TabIndex = 365
        Me.Label151.Text = "01y"
        '
        'Label152
        '
        Me.Label152.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label152.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label152.Location = New System.Drawing.Point(610, 433)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(22, 16)
        Me.Label152.TabIndex = 366
        Me.Label152.Text = "02y"
        '
        'Label153
        '
        Me.Label153.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label153.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label153.Location = New System.Drawing.Point(576, 512)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(16, 16)
        Me.Label153.TabIndex = 367
        Me.Label153.Text = "1ｙ"
        '
        'Label154
        '
        Me.Label154.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label154.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label154.Location = New System.Drawing.Point(610, 512)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(16, 16)
        Me.Label154.TabIndex = 368
        Me.Label154.Text = "2ｙ"
        '
        'Label155
        '
        Me.Label155.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label155.Location = New System.Drawing.Point(664, 596)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(22, 9)
        Me.Label155.TabIndex = 369
        Me.Label155.Text = "01ｙ"
        '
        'Label156
        '
        Me.Label156.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label156.Location = New System.Drawing.Point(704, 552)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(22, 8)
        Me.Label156.TabIndex = 370
        Me.Label156.Text = "02ｘ"
        '
        'Panel5
        '
        Me.Panel5.Location = New System.Drawing.Point(439, 184)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(6, 524)
        Me.Panel5.TabIndex = 371
        '
        'Panel6
        '
        Me.Panel6.Location = New System.Drawing.Point(0, 708)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(592, 24)
        Me.Panel6.TabIndex = 372
        '
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = 5000
        Me.ToolTip1.InitialDelay = 200
        Me.ToolTip1.ReshowDelay = 100
        '
        'HScrollBar2
        '
        Me.HScrollBar2.Location = New System.Drawing.Point(605, 16)
        Me.HScrollBar2.Maximum = 909
        Me.HScrollBar2.Minimum = -900
        Me.HScrollBar2.Name = "HScrollBar2"
        Me.HScrollBar2.Size = New System.Drawing.Size(112, 16)
        Me.HScrollBar2.TabIndex = 374
        '
        'Label161
        '
        Me.Label161.Location = New System.Drawing.Point(446, 19)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(156, 16)
        Me.Label161.TabIndex = 373
        Me.Label161.Text = "平均の選択範囲をずらす"
        Me.Label161.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ButtonPO
        '
        Me.ButtonPO.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ButtonPO.Location = New System.Drawing.Point(0, 95)
        Me.ButtonPO.Name = "ButtonPO"
        Me.ButtonPO.Size = New System.Drawing.Size(104, 23)
        Me.ButtonPO.TabIndex = 375
        Me.ButtonPO.Text = "画面を印刷する"
        '
        'Panelmid
        '
        Me.Panelmid.BackColor = System.Drawing.SystemColors.ControlText
        Me.Panelmid.Location = New System.Drawing.Point(700, 300)
        Me.Panelmid.Name = "Panelmid"
        Me.Panelmid.Size = New System.Drawing.Size(1, 4)
        Me.Panelmid.TabIndex = 376
        '
        'switch
        '
        Me.switch.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.switch.Location = New System.Drawing.Point(0, 141)
        Me.switch.Name = "switch"
        Me.switch.Size = New System.Drawing.Size(104, 22)
        Me.switch.TabIndex = 533
        Me.switch.Text = "日/英"
        Me.switch.UseVisualStyleBackColor = True
        '
        'LabelDOF
        '
        Me.LabelDOF.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LabelDOF.Location = New System.Drawing.Point(682, 711)
        Me.LabelDOF.Name = "LabelDOF"
        Me.LabelDOF.Size = New System.Drawing.Size(184, 18)
        Me.LabelDOF.TabIndex = 534
        Me.LabelDOF.Text = "(DOF = degrees of freedom)"
        Me.LabelDOF.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.LabelDOF.Visible = False
        '
        'Form17
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.ClientSize = New System.Drawing.Size(994, 729)
        Me.Controls.Add(Me.LabelDOF)
        Me.Controls.Add(Me.switch)
        Me.Controls.Add(Me.Panelmid)
        Me.Controls.Add(Me.Labelleft)
        Me.Controls.Add(Me.ButtonPO)
        Me.Controls.Add(Me.HScrollBar2)
        Me.Controls.Add(Me.Label161)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Label156)
        Me.Controls.Add(Me.Label155)
        Me.Controls.Add(Me.Label154)
        Me.Controls.Add(Me.Label153)
        Me.Controls.Add(Me.Label152)
        Me.Controls.Add(Me.Label151)
        Me.Controls.Add(Me.LabelHanniU2)
        Me.Controls.Add(Me.LabelHanniU1)
        Me.Controls.Add(Me.LabelmaeHanniU2)
        Me.Controls.Add(Me.LabelmaeHanniU1)
        Me.Controls.Add(Me.LabelmaeHanniL2)
        Me.Controls.Add(Me.Label147)
        Me.Controls.Add(Me.Label144)
        Me.Controls.Add(Me.Label143)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label142)
        Me.Controls.Add(Me.Label141)
        Me.Controls.Add(Me.Label140)
        Me.Controls.Add(Me.Label139)
        Me.Controls.Add(Me.Label138)
        Me.Controls.Add(Me.Label137)
        Me.Controls.Add(Me.Label114)
        Me.Controls.Add(Me.Label113)
        Me.Controls.Add(Me.Label112)
        Me.Controls.Add(Me.Label111)
        Me.Controls.Add(Me.Label110)
        Me.Controls.Add(Me.Label109)
        Me.Controls.Add(Me.Label92)
        Me.Controls.Add(Me.Label91)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Label41)
        Me.Controls.Add(Me.Label40)
        Me.Controls.Add(Me.Label39)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.ButtonReSet)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.HScrollBar1)
        Me.Controls.Add(Me.Label120)
        Me.Controls.Add(Me.Label121)
        Me.Controls.Add(Me.Label122)
        Me.Controls.Add(Me.Label124)
        Me.Controls.Add(Me.LabelHanniL2)
        Me.Controls.Add(Me.postValue2)
        Me.Controls.Add(Me.Label127)
        Me.Controls.Add(Me.Label129)
        Me.Controls.Add(Me.LabelHanniL1)
        Me.Controls.Add(Me.postValue)
        Me.Controls.Add(Me.Label87)
        Me.Controls.Add(Me.Label89)
        Me.Controls.Add(Me.Label90)
        Me.Controls.Add(Me.LabelmaeKakushin22)
        Me.Controls.Add(Me.LabelmaeKakushin12)
        Me.Controls.Add(Me.Label93)
        Me.Controls.Add(Me.Label94)
        Me.Controls.Add(Me.LabelmJiyu2)
        Me.Controls.Add(Me.Label96)
        Me.Controls.Add(Me.Label97)
        Me.Controls.Add(Me.Label118)
        Me.Controls.Add(Me.Label119)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.LabelKakushin22)
        Me.Controls.Add(Me.LabelKakushin12)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.LabelatoJiyu2)
        Me.Controls.Add(Me.Label83)
        Me.Controls.Add(Me.Label84)
        Me.Controls.Add(Me.Label85)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label73)
        Me.Controls.Add(Me.Label42)
        Me.Controls.Add(Me.Label43)
        Me.Controls.Add(Me.LabelmaeKakushin2)
        Me.Controls.Add(Me.LabelmaeKakushin)
        Me.Controls.Add(Me.Label74)
        Me.Controls.Add(Me.Label75)
        Me.Controls.Add(Me.LabelmJiyu1)
        Me.Controls.Add(Me.Label77)
        Me.Controls.Add(Me.Label78)
        Me.Controls.Add(Me.Label72)
        Me.Controls.Add(Me.Label71)
        Me.Controls.Add(Me.Label62)
        Me.Controls.Add(Me.Label53)
        Me.Controls.Add(Me.proValue2)
        Me.Controls.Add(Me.Label45)
        Me.Controls.Add(Me.LabelmaeHanniL1)
        Me.Controls.Add(Me.proValue)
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
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.LabelatoJiyu1)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.RadioButton2)
        Me.Controls.Add(Me.RadioButton1)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.ButtonVer)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.PanelKagen)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label148)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label55)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label38)
        Me.Controls.Add(Me.Label86)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(1010, 1456)
        Me.Name = "Form17"
        Me.ShowInTaskbar = False
        Me.Text = "二変量正規母集団の平均ベクトルの各要素の差の周辺事後確率分布を推測する"
        CType(Me.TrackBarJogen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBarKagen, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        CType(Me.NumericUpDown2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.heihouwaBar2y, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.kansokuheikinBar2y, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.kansokuheikinBar2x, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.heihouwaBar2x, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.heihouwaBar1y, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.kansokuheikinBar1y, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.kansokuheikinBar1x, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.heihouwaBar1x, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        CType(Me.NumericUpDown02, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.maeshakuBar0222, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.maeHeikinBar2x, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.maeHeikinBar2y, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.maeshakuBar0211, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.maeshakuBar0122, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown01, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.maeHeikinBar1x, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.maeHeikinBar1y, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.maeshakuBar0111, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

#End Region

End Class
