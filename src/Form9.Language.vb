Partial Public Class Form9
    Inherits System.Windows.Forms.Form

    '日本語/英語表示の切り替え
    Private Sub switch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles switch.Click
        ' Each click moves count to its next state. At 0 the Japanese captions and layout
        ' are applied and count becomes 1. At 1 the English ones are applied and count goes back
        ' to 0. Any other value only puts count back to 0. Starting from 1, the clicks therefore
        ' alternate English and Japanese. Neither branch restores every
        ' property. Each one writes only what it lists, and anything it leaves out keeps the value
        ' it had before the click. Removing an assignment from one branch therefore also changes
        ' what the other language shows.
        If count = 0 Then
            ' count moves to 1 before any control is changed, unlike the English branch, which
            ' advances it last. If this branch throws part way through, the next click still runs
            ' the English branch over a half-applied Japanese layout.
            count = count + 1
            ' The button caption is the only visible sign of which layout is showing, because
            ' count itself is not displayed.
            switch.Text = "日/英"
            ' Every font in both branches is MS UI Gothic with the same gdiCharSet byte, 128, so
            ' the English texts are drawn with the same face and only the point size changes
            ' between languages. The trailing ! makes the size a Single literal, the type the Font
            ' constructor takes.
            Label15.Font = New Font("MS UI Gothic", 12.0!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            ' Label15 gets the same font, location and size in both branches, so only its text
            ' changes between languages.
            Label15.Location = New Point(136, 8)
            ' Setting Name at run time changes only Control.Name, which lookups by name use; the
            ' field this code refers to stays the same. Each Name assigned in this method equals
            ' the name of its field.
            Label15.Name = "Label15"
            Label15.Size = New Size(288, 20)
            ' TabIndex only orders keyboard focus. A label is not a tab stop, so for labels it
            ' matters only for mnemonic access keys, which pass focus to the next control in that
            ' order.
            Label15.TabIndex = 83
            Label15.Text = "以下の2つのうちいずれかを選択してください"

            ' Label14 sits at y 327. The English branch keeps this location and hides the label.
            Label14.Font = New Font("MS UI Gothic", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label14.Location = New Point(8, 327)
            Label14.Name = "Label14"
            Label14.Size = New Size(100, 16)
            Label14.TabIndex = 81
            Label14.Text = "①´の標本数ｎ"

            Label11.Font = New Font("MS UI Gothic", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            ' The three S captions step down the left edge: Label11 at y 628, Label57 at 662 (34
            ' px lower) and Label88 at 694 (32 px lower).
            Label11.Location = New Point(8, 628)
            Label11.Name = "Label11"
            Label11.Size = New Size(184, 18)
            Label11.TextAlign = System.Drawing.ContentAlignment.TopLeft
            Label11.TabIndex = 79
            Label11.Text = "①の観測値の偏差平方和S"

            ' Only Button5's text is set here. Its font, position and size are whatever the
            ' English branch or the form's earlier state left.
            Button5.Text = "説明書を見る"

            ' Here Button6 is drawn at 11.25 pt and ButtonVer at 9.75 pt. The English branch uses
            ' 9 and 8 pt for its longer captions in the same 104 px width.
            Button6.Font = New Font("MS UI Gothic", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Button6.Text = "Menuにもどる"

            ButtonVer.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            ButtonVer.Text = "バージョン情報"
            Button8.Text = "note"
            ' Only the six captions are written here. Boxes 1 to 3 name the posterior curves of
            ' ①②③ and boxes 4 to 6 the priors ①´②´③´, in the same order as the English captions.
            CheckBox1.Text = "①の平均の周辺事後分布のグラフを表示"
            CheckBox2.Text = "②の平均の周辺事後分布のグラフを表示"
            CheckBox3.Text = "③の平均の周辺事後分布のグラフを表示"
            CheckBox4.Text = "①の平均の事前分布①´のグラフを表示"
            CheckBox5.Text = "②の平均の事前分布②´のグラフを表示"
            CheckBox6.Text = "③の平均の事前分布③´のグラフを表示"

            ' Label2 gets this same Japanese text in both branches, and only the English branch
            ' positions it.
            Label2.Text = "2つの正規母集団の平均の差δの事後分布："

            Label1.Size = New Size(400, 16)
            Label1.Text = "自由度ν、平均φ、分散σ　の一般ｔ分布を、ｔ（φ,σ  ,ν）とすると、"

            ' Label16 at (828, 932) matches the English branch exactly and closes the posterior
            ' sentence.
            Label16.Location = New Point(828, 932)
            Label16.Size = New Size(152, 16)
            Label16.Text = "の一般ｔ分布に近似される。"

            ' Label6 and Labela get only their text here. Their places, (540, 932) and (516, 932),
            ' come from the English branch.
            Label6.Text = "は自由度"

            Labela.Text = "δ"

            ' Label18's location, size, tab index and text match the English branch, so it looks
            ' the same in both languages.
            Label18.Location = New Point(716, 956)
            Label18.Name = "Label18"
            Label18.Size = New Size(144, 15)
            Label18.TabIndex = 177
            Label18.Text = "事後分布の95％確信区間"

            Label26.Text = "範囲上限"
            Label26.TextAlign = System.Drawing.ContentAlignment.TopRight

            Label27.Text = "範囲下限"
            Label27.TextAlign = System.Drawing.ContentAlignment.TopRight

            ' The ① posterior row at y 384 takes its caption from Label53, and the ①´ row at y 368
            ' uses Label45 below. Both are 9.75 pt here and 9 pt in English.
            Label53.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label53.Location = New Point(825, 384)
            Label53.Size = New Size(148, 12)
            Label53.Text = "の範囲で存在する確率≒"
            Label53.TextAlign = System.Drawing.ContentAlignment.MiddleLeft

            ' Label55 gets ControlLightLight only in this branch. The English branch sets no back
            ' colour for it, so after the first Japanese pass it keeps this colour in both
            ' languages.
            Label55.BackColor = System.Drawing.SystemColors.ControlLightLight
            Label55.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label55.Text = "と"
            Label55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter

            Label45.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label45.Location = New Point(825, 368)
            Label45.Size = New Size(148, 12)
            Label45.Text = "の範囲で存在する確率≒"
            Label45.TextAlign = System.Drawing.ContentAlignment.MiddleLeft

            ' Label25 gets ControlLightLight only in the English branch, so it keeps that colour
            ' here after the first English pass. The same holds for Label65, Label92 and Label204,
            ' while Label28, Label35, Label38 and Label206 get it only in this branch.
            Label25.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label25.Location = New Point(761, 368)
            Label25.Size = New Size(16, 12)
            Label25.Text = "と"
            Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter

            ' Neither branch writes the texts of the bound and probability labels of these rows, so
            ' they keep the range and probabilities that Paint last wrote.
            Label201.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label201.Location = New Point(713, 368)
            Label201.Size = New Size(44, 12)
            Label201.TextAlign = System.Drawing.ContentAlignment.MiddleRight

            probValue.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            probValue.Location = New Point(977, 368)
            probValue.Size = New Size(40, 12)
            probValue.TextAlign = System.Drawing.ContentAlignment.MiddleRight

            Label21.Font = New Font("MS UI Gothic", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label21.Location = New Point(8, 367)
            Label21.Size = New Size(100, 16)
            Label21.Text = "②´の標本数ｎ"

            Label57.Font = New Font("MS UI Gothic", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label57.Location = New Point(8, 662)
            Label57.Size = New Size(184, 16)
            Label57.TextAlign = System.Drawing.ContentAlignment.TopLeft
            Label57.Text = "②の観測値の偏差平方和S"

            ' Label62 is the caption of the first option, and its font, location and size are the
            ' same in both branches.
            Label62.Font = New Font("MS UI Gothic", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label62.Location = New Point(140, 32)
            Label62.Size = New Size(344, 32)
            Label62.Text = "３つの正規母集団①②③についての事前情報が得られていない場合"

            ' Label9 starts at y 68, 4 px below the end of Label62 (32+32 = 64). Both labels share
            ' x 140 and the width 344.
            Label9.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label9.Location = New Point(140, 68)
            Label9.Size = New Size(344, 80)
            ' The text keeps wide blank runs after μ, σ, ｎ, ν and λ. Its wrapping inside the 344
            ' by 80 box depends on those spaces as much as on the words.
            Label9.Text = "３つの正規母集団①②③についての事前情報が自然共役事前分布①´②´③´(①´②´③´の平均がそれぞれ平均μ 　  ,分散σ　 /ｎ 　、平均μ  　 ,分散σ 　/ｎ 　 、平均μ  　 ,分散σ 　/ｎ 　の正規分布に従い、σ　　　は未知で、それぞれ自由度ν 　,尺度母数λ 　 の逆χ二乗分布に従う)として得られている場合"

            ' Label30, Label66 and Label103 are 38 to 40 px tall top-left captions, each with a
            ' second label 16 px below its top in the same column, which reads as a second line:
            ' 311+16 = 327 for Label14, 351+16 = 367 for Label21, 391+16 = 407 for Label63. The
            ' English branch cuts these captions to 16 px, aligns them bottom-right and hides the
            ' second-line labels.
            Label30.Font = New Font("MS UI Gothic", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            ' The three prior captions stack almost without gaps: Label30 covers 311 to 349,
            ' Label66 351 to 391 and Label103 391 to 430.
            Label30.Location = New Point(8, 311)
            Label30.Size = New Size(100, 38)
            Label30.TextAlign = System.Drawing.ContentAlignment.TopLeft
            Label30.Text = "事前正規分布"

            Label66.Font = New Font("MS UI Gothic", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label66.Location = New Point(8, 351)
            Label66.Size = New Size(100, 40)

            Label66.TextAlign = System.Drawing.ContentAlignment.TopLeft
            Label66.Text = "事前正規分布　"

            ' Label10 at (8, 522) keeps this location in English, where it is hidden.
            Label10.Font = New Font("MS UI Gothic", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label10.Location = New Point(8, 522)
            Label10.Size = New Size(96, 16)

            Label10.Text = "標本数ｎ"

            Label51.Font = New Font("MS UI Gothic", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label51.Location = New Point(8, 562)
            Label51.Size = New Size(96, 16)

            Label51.Text = "標本数ｎ"

            ' This is the same two-line arrangement. Label67, Label68 and Label90 at y 506, 546
            ' and 582 carry the first line, and Label10, Label51 and Label79 at 522, 562 and 598
            ' carry the second, each 16 px lower.
            Label67.Font = New Font("MS UI Gothic", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            ' Label67 ends at 506+40 = 546, where Label68 starts, and Label68 ends at 546+36 =
            ' 582, where Label90 starts. The three observed-data captions therefore touch each
            ' other.
            Label67.Location = New Point(8, 506)
            Label67.Size = New Size(96, 40)

            Label67.TextAlign = System.Drawing.ContentAlignment.TopLeft
            Label67.Text = "①の観測値の"

            Label68.Font = New Font("MS UI Gothic", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label68.Location = New Point(8, 546)
            Label68.Size = New Size(96, 36)

            Label68.TextAlign = System.Drawing.ContentAlignment.TopLeft
            Label68.Text = "②の観測値の"

            ' The six probability rows run 16 px apart, each prior row above its posterior row: ①´
            ' at y 368, ① at 384, ②´ at 400, ② at 416, ③´ at 432, ③ at 448. Along a row the pieces
            ' follow each other with 4 px gaps: lower bound 713+44 = 757, と at 761+16 = 777, upper
            ' bound 777+44 = 821, caption 825+148 = 973, probability 977+40 = 1017. Changing one
            ' width means shifting everything to its right on all six rows.
            Label71.BackColor = System.Drawing.SystemColors.ControlLightLight
            ' The prior captions are 211 px wide and end at 709, 4 px before the lower bound at
            ' 713. The posterior captions are 215 px wide and end exactly at 713.
            Label71.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label71.Location = New Point(498, 368)
            Label71.Size = New Size(211, 12)
            Label71.Text = "事前正規分布①´で平均が"
            Label71.TextAlign = System.Drawing.ContentAlignment.MiddleLeft

            Label72.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label72.Location = New Point(498, 384)
            Label72.Size = New Size(215, 12)
            Label72.Text = "①の周辺事後分布で平均が"
            Label72.TextAlign = System.Drawing.ContentAlignment.MiddleLeft

            ' Label42 and Label43 get the same geometry and text in both branches.
            Label42.Location = New Point(980, 868)
            Label42.Size = New Size(8, 16)
            Label42.Text = ")"

            Label43.Location = New Point(924, 868)
            Label43.Size = New Size(16, 15)
            Label43.Text = "±"

            ' Label74 gets only its text here. The English branch places it at (860, 868).
            Label74.Text = "("

            Label75.Location = New Point(716, 868)
            Label75.Size = New Size(144, 15)
            Label75.Text = "事前分布の95％確信区間"

            ' Both branches reset Label109's text to four asterisks, so a value written there is
            ' lost on every click until something writes it again. Label104, Label105, Label106,
            ' Label100 and Label101 are reset like this only in the English branch.
            Label109.Location = New Point(604, 844)
            Label109.Size = New Size(32, 15)
            Label109.Text = "****"

            Label77.Location = New Point(828, 844)
            Label77.Size = New Size(152, 16)
            Label77.Text = "の一般ｔ分布に近似される。"

            ' This branch repeats the English coordinates for Label78, Label95, Label96, Label5
            ' and Label7, so those pieces stay put in both languages. Label20, Label105, Label106,
            ' Label100 and Label101 are placed only in English.
            Label78.Location = New Point(548, 844)
            Label78.Size = New Size(56, 16)
            Label78.Text = "は自由度"

            Label95.Location = New Point(636, 844)
            Label95.Size = New Size(56, 16)
            Label95.Text = "、期待値"

            Label96.Location = New Point(740, 844)
            Label96.Size = New Size(40, 16)
            Label96.Text = "、分散"

            Label5.Location = New Point(628, 932)
            Label5.Size = New Size(56, 16)
            Label5.Text = "、期待値"

            Label7.Location = New Point(724, 932)
            Label7.Size = New Size(40, 16)
            Label7.Text = "、分散"

            ' Label63 at (8, 407) keeps this location in English, where it is hidden.
            Label63.Font = New Font("MS UI Gothic", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label63.Location = New Point(8, 407)
            Label63.Size = New Size(100, 16)
            Label63.Text = "③´の標本数ｎ"

            Label79.Font = New Font("MS UI Gothic", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label79.Location = New Point(8, 598)
            Label79.Size = New Size(96, 16)
            Label79.Text = "標本数ｎ"

            ' The 3 sits inside the right end of Label88 (8+184 = 192), 10 px below its top at y
            ' 694, after the S that ends the caption. The English caption writes S3^2, and this
            ' label is hidden there.
            Label85.Font = New Font("MS UI Gothic", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label85.Location = New Point(183, 704)
            Label85.Size = New Size(16, 8)
            Label85.Text = "3"

            Label88.Font = New Font("MS UI Gothic", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label88.Location = New Point(8, 694)
            Label88.Size = New Size(184, 16)
            Label88.TextAlign = System.Drawing.ContentAlignment.TopLeft
            Label88.Text = "③の観測値の偏差平方和S"

            Label90.Font = New Font("MS UI Gothic", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label90.Location = New Point(8, 582)
            Label90.Size = New Size(96, 34)
            Label90.TextAlign = System.Drawing.ContentAlignment.TopLeft
            Label90.Text = "③の観測値の"

            ' LabelmaeHeikin3 starts at x 230, 6 px right of where Label8 ends (168+56 = 224). Its
            ' 23 px height covers y 403 to 426, across Label8's row.
            LabelmaeHeikin3.Location = New Point(230, 403)
            LabelmaeHeikin3.Name = "LabelmaeHeikin3"
            LabelmaeHeikin3.Size = New Size(40, 23)
            LabelmaeHeikin3.TabIndex = 316
            LabelmaeHeikin3.Text = "0 "
            LabelmaeHeikin3.TextAlign = System.Drawing.ContentAlignment.MiddleRight

            Label103.Font = New Font("MS UI Gothic", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label103.Location = New Point(8, 391)
            Label103.Size = New Size(100, 39)
            Label103.TextAlign = System.Drawing.ContentAlignment.TopLeft
            Label103.Text = "事前正規分布　"

            ' Label84's box stays 238 px wide in English, which draws the longer caption at 9 pt
            ' instead of 11.25.
            Label84.Font = New Font("MS UI Gothic", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label84.Location = New Point(4, 477)
            Label84.Size = New Size(238, 16)
            Label84.Text = "分散σ　の事前分布の自由度ν　＝"

            ' LabelmaeJ starts at 242, exactly where Label84 ends (4+238 = 242), so the value
            ' reads straight after the ＝ of the caption. The Japanese branch overwrites the texts
            ' of LabelmaeHeikin3, LabelmaeJ and Labelmaeshaku with fixed values, which the English
            ' branch leaves alone.
            LabelmaeJ.Location = New Point(242, 479)
            LabelmaeJ.Name = "LabelmaeJ"
            LabelmaeJ.Size = New Size(24, 16)
            LabelmaeJ.TabIndex = 325
            LabelmaeJ.Text = "6"
            LabelmaeJ.TextAlign = System.Drawing.ContentAlignment.MiddleLeft

            ' This 2 sits on Label50's top row (y 437) at x 52, where the full-width space after σ
            ' in Label50's text falls. The English caption writes σo^2 instead, and this label is
            ' hidden there.
            Label70.Font = New Font("MS UI Gothic", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label70.Location = New Point(52, 437)
            Label70.Name = "Label70"
            Label70.Size = New Size(8, 8)
            Label70.TabIndex = 324
            Label70.Text = "2"

            ' The 0 sits at x 193, inside the last 8 px of Label34 (46+155 = 201) and 8 px below
            ' its top (453+8 = 461), after the λ that ends Label34's text.
            Label33.Font = New Font("MS UI Gothic", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label33.Location = New Point(193, 461)
            Label33.Name = "Label33"
            Label33.Size = New Size(12, 8)
            Label33.TabIndex = 323
            Label33.Text = "0"

            Label50.Font = New Font("MS UI Gothic", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label50.Location = New Point(4, 437)
            Label50.Name = "Label50"
            ' Label50 is 24 px tall. Its first line sits at 437 and Label34 continues the caption
            ' at 453 = 437+16, so together they span 437 to 469.
            Label50.Size = New Size(201, 24)
            Label50.TextAlign = System.Drawing.ContentAlignment.TopLeft
            Label50.TabIndex = 322
            Label50.Text = "分散σ　の事前分布の"

            ' Labelmaeshaku starts at 206, 1 px past Label50's right edge (4+201 = 205), with its
            ' text right-aligned in 40 px.
            Labelmaeshaku.Location = New Point(206, 443)
            Labelmaeshaku.Name = "Labelmaeshaku"
            Labelmaeshaku.Size = New Size(40, 16)
            Labelmaeshaku.TabIndex = 321
            ' The text 100 matches the value Button1_Click gives maeshakuBar on reset.
            Labelmaeshaku.Text = "100"
            Labelmaeshaku.TextAlign = System.Drawing.ContentAlignment.MiddleRight

            ' The leading full-width blanks push 尺度母数λ to the right end of Label34's 155 px box,
            ' under the end of Label50's first line.
            Label34.Font = New Font("MS UI Gothic", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label34.Location = New Point(46, 453)
            Label34.Size = New Size(155, 16)
            Label34.Text = "　　　　　　　尺度母数λ"

            Label8.Font = New Font("MS UI Gothic", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label8.Location = New Point(168, 399)
            Label8.Size = New Size(56, 16)
            Label8.TextAlign = System.Drawing.ContentAlignment.TopLeft
            Label8.Text = "平均μ"

            ' The three 平均μ captions sit at y 323, 363 and 399. That is 12, 12 and 8 px below the
            ' tops of the prior captions Label30, Label66 and Label103.
            Label23.Font = New Font("MS UI Gothic", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label23.Location = New Point(168, 323)
            Label23.Size = New Size(60, 16)
            Label23.TextAlign = System.Drawing.ContentAlignment.TopLeft
            Label23.Text = "平均μ"

            Label31.Font = New Font("MS UI Gothic", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label31.Location = New Point(168, 363)
            Label31.Size = New Size(60, 16)
            Label31.TextAlign = System.Drawing.ContentAlignment.TopLeft
            Label31.Text = "平均μ"

            ' Label76, Label91 and Label93 put the digits 3, 2 and 1 at x 208, 8 px below the top
            ' of the 平均x captions for ③, ② and ① (586+8 = 594, 550+8 = 558, 514+8 = 522). They sit
            ' inside the caption boxes, which end at 168+72 = 240.
            Label76.Font = New Font("MS UI Gothic", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label76.Location = New Point(208, 594)
            Label76.Size = New Size(16, 8)
            Label76.Text = "3"

            ' The three 平均x captions are 36 px apart, at 514 for ①, 550 for ② and 586 for ③, and
            ' all are 72 px wide from x 168.
            Label80.Font = New Font("MS UI Gothic", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label80.Location = New Point(168, 514)
            Label80.Size = New Size(72, 16)
            Label80.Text = "平均x"

            Label91.Font = New Font("MS UI Gothic", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label91.Location = New Point(208, 558)
            Label91.Size = New Size(16, 8)
            Label91.Text = "2"

            Label93.Font = New Font("MS UI Gothic", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label93.Location = New Point(208, 522)
            Label93.Size = New Size(16, 8)
            Label93.Text = "1"

            Label13.Font = New Font("MS UI Gothic", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label13.Location = New Point(168, 550)
            Label13.Size = New Size(72, 16)
            Label13.Text = "平均x"

            Label17.Font = New Font("MS UI Gothic", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label17.Location = New Point(168, 586)
            Label17.Size = New Size(72, 16)
            Label17.Text = "平均x"

            ' The ② posterior row at y 416 and the ②´ row at y 400 use the same columns as the ①
            ' rows: caption at 498, lower bound at 713, と at 761, upper bound at 777 and
            ' probability at 977.
            Label28.BackColor = System.Drawing.SystemColors.ControlLightLight
            Label28.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label28.Location = New Point(498, 416)
            Label28.Name = "Label28"
            Label28.Size = New Size(215, 12)
            Label28.TabIndex = 374
            Label28.Text = "②の周辺事後分布で平均が"
            Label28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft

            Label35.BackColor = System.Drawing.SystemColors.ControlLightLight
            Label35.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label35.Location = New Point(498, 400)
            Label35.Name = "Label35"
            Label35.Size = New Size(211, 12)
            Label35.TabIndex = 373
            Label35.Text = "事前正規分布②´で平均が"
            Label35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft

            Label38.BackColor = System.Drawing.SystemColors.ControlLightLight
            Label38.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label38.Location = New Point(825, 416)
            Label38.Name = "Label38"
            Label38.Size = New Size(148, 12)
            Label38.TabIndex = 372
            Label38.Text = "の範囲で存在する確率≒"
            Label38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft

            Label206.BackColor = System.Drawing.SystemColors.ControlLightLight
            Label206.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label206.Location = New Point(777, 416)
            Label206.Name = "Label206"
            Label206.Size = New Size(44, 12)
            Label206.TabIndex = 371
            Label206.TextAlign = System.Drawing.ContentAlignment.MiddleRight

            Label65.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label65.Location = New Point(761, 416)
            Label65.Size = New Size(16, 12)
            Label65.Text = "と"
            Label65.TextAlign = System.Drawing.ContentAlignment.MiddleCenter

            Label207.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label207.Location = New Point(713, 416)
            Label207.Size = New Size(44, 12)
            Label207.TextAlign = System.Drawing.ContentAlignment.MiddleRight

            Labelpost2.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Labelpost2.Location = New Point(977, 416)
            Labelpost2.Size = New Size(40, 12)
            Labelpost2.TextAlign = System.Drawing.ContentAlignment.MiddleRight

            ' In the ②´ row, Label205 is the lower bound at 713, Label92 the と at 761, Label204
            ' the upper bound at 777 and Label87 the caption at 825.
            Label87.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label87.Location = New Point(825, 400)
            Label87.Name = "Label87"
            Label87.Size = New Size(148, 12)
            Label87.TabIndex = 367
            Label87.Text = "の範囲で存在する確率≒"
            Label87.TextAlign = System.Drawing.ContentAlignment.MiddleLeft

            Label204.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label204.Location = New Point(777, 400)
            Label204.Name = "Label204"
            Label204.Size = New Size(44, 12)
            Label204.TabIndex = 366
            Label204.TextAlign = System.Drawing.ContentAlignment.MiddleRight

            Label92.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label92.Location = New Point(761, 400)
            Label92.Name = "Label92"
            Label92.Size = New Size(16, 12)
            Label92.TabIndex = 365
            Label92.Text = "と"
            Label92.TextAlign = System.Drawing.ContentAlignment.MiddleCenter

            Label205.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label205.Location = New Point(713, 400)
            Label205.Name = "Label205"
            Label205.Size = New Size(44, 12)
            Label205.TabIndex = 364
            Label205.TextAlign = System.Drawing.ContentAlignment.MiddleRight

            ' Label98 and Label102 start 1 px later, at 499. Their widths of 214 and 210 end at
            ' 713 and 709, the same ends as the ① and ② rows.
            Label98.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label98.Location = New Point(499, 448)
            Label98.Size = New Size(214, 12)
            Label98.Text = "③の周辺事後分布で平均が"
            Label98.TextAlign = System.Drawing.ContentAlignment.MiddleLeft

            Label102.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label102.Location = New Point(499, 432)
            Label102.Size = New Size(210, 12)
            Label102.Text = "事前正規分布③´で平均が"
            Label102.TextAlign = System.Drawing.ContentAlignment.MiddleLeft

            Label107.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label107.Location = New Point(825, 448)
            Label107.Size = New Size(148, 12)
            Label107.Text = "の範囲で存在する確率≒"
            Label107.TextAlign = System.Drawing.ContentAlignment.MiddleLeft

            Label210.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label210.Location = New Point(777, 448)
            Label210.Size = New Size(44, 12)
            Label210.TextAlign = System.Drawing.ContentAlignment.MiddleRight

            Label110.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label110.Location = New Point(761, 448)
            Label110.Size = New Size(16, 12)
            Label110.Text = "と"
            Label110.TextAlign = System.Drawing.ContentAlignment.MiddleCenter

            Label211.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label211.Location = New Point(713, 448)
            Label211.Size = New Size(44, 12)
            Label211.TextAlign = System.Drawing.ContentAlignment.MiddleRight

            Labelpost3.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Labelpost3.Location = New Point(977, 448)
            Labelpost3.Size = New Size(40, 12)
            Labelpost3.TextAlign = System.Drawing.ContentAlignment.MiddleRight

            Label113.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label113.Location = New Point(825, 432)
            Label113.Size = New Size(148, 12)
            Label113.Text = "の範囲で存在する確率≒"
            Label113.TextAlign = System.Drawing.ContentAlignment.MiddleLeft

            Label208.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label208.Location = New Point(777, 432)
            Label208.Size = New Size(44, 12)
            Label208.TextAlign = System.Drawing.ContentAlignment.MiddleRight

            Label115.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label115.Location = New Point(761, 432)
            Label115.Size = New Size(16, 12)
            Label115.Text = "と"
            Label115.TextAlign = System.Drawing.ContentAlignment.MiddleCenter

            ' Label209 is the only bound label in these rows whose TabIndex is set here.
            Label209.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label209.Location = New Point(713, 432)
            Label209.Size = New Size(44, 12)
            Label209.TabIndex = 376
            Label209.TextAlign = System.Drawing.ContentAlignment.MiddleRight

            ' The English branch sets only font, text and alignment for these row labels. Their
            ' positions and sizes are therefore the ones this branch gives, or the form's earlier
            ' ones before the first Japanese pass.
            probValue3.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            probValue3.Location = New Point(977, 432)
            probValue3.Size = New Size(40, 12)
            probValue3.TextAlign = System.Drawing.ContentAlignment.MiddleRight

            ' The six t( captions stack 16 px apart from y 486: ① 486, ② 502, ③ 518, ①´ 534, ②´
            ' 550, ③´ 566. All start at x 546 and are 264 to 266 px wide, ending near x 812. Here
            ' they are right-aligned, so the short Japanese text ends against the values that
            ' follow. The English branch left-aligns its longer text from x 546 and drops to 9 pt.
            Label3.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label3.Location = New Point(546, 534)
            Label3.Size = New Size(264, 12)
            Label3.Text = "①´の平均の周辺事前分布はt("
            Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight

            Label22.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label22.Location = New Point(546, 518)
            Label22.Size = New Size(266, 12)
            Label22.Text = "③の平均の周辺事後分布は  t("
            Label22.TextAlign = System.Drawing.ContentAlignment.MiddleRight

            Label118.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label118.Location = New Point(546, 502)
            Label118.Size = New Size(266, 12)
            Label118.Text = "②の平均の周辺事後分布は  t("
            Label118.TextAlign = System.Drawing.ContentAlignment.MiddleRight

            Label119.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label119.Location = New Point(546, 486)
            Label119.Size = New Size(266, 12)
            Label119.Text = "①の平均の周辺事後分布は  t("
            Label119.TextAlign = System.Drawing.ContentAlignment.MiddleRight

            Label4.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label4.Location = New Point(546, 566)
            Label4.Size = New Size(266, 12)
            Label4.Text = "③´の平均の周辺事前分布はt("
            Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight

            Label24.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label24.Location = New Point(546, 550)
            Label24.Size = New Size(266, 12)
            Label24.Text = "②´の平均の周辺事前分布はt("
            Label24.TextAlign = System.Drawing.ContentAlignment.MiddleRight

            ' Only font and alignment are set for the mean, degree-of-freedom and variance labels
            ' of the t( rows. Their text is left as it was, so they keep the values last written
            ' there.
            Labelheikin1.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Labelheikin1.TextAlign = System.Drawing.ContentAlignment.MiddleRight

            ' Both branches give each value label the same 9.75 pt font and alignment: means and
            ' variances right-aligned, degrees of freedom centred. Switching language changes
            ' nothing about them.
            Labeljiyudo1.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Labeljiyudo1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter

            Labelbunsan1.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Labelbunsan1.TextAlign = System.Drawing.ContentAlignment.MiddleRight

            ' Unlike the other comma labels, Label123 gets no text here. Its comma is written by
            ' the English branch.
            Label123.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label123.TextAlign = System.Drawing.ContentAlignment.MiddleLeft

            Labelbunsan2.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Labelbunsan2.TextAlign = System.Drawing.ContentAlignment.MiddleRight

            Labeljiyudo2.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Labeljiyudo2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter

            Labelheikin2.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Labelheikin2.TextAlign = System.Drawing.ContentAlignment.MiddleRight

            Labelbunsan01.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Labelbunsan01.TextAlign = System.Drawing.ContentAlignment.MiddleRight

            Labeljiyudo01.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Labeljiyudo01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter

            Labelheikin01.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Labelheikin01.TextAlign = System.Drawing.ContentAlignment.MiddleRight

            Labelbunsan3.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Labelbunsan3.TextAlign = System.Drawing.ContentAlignment.MiddleRight

            Labeljiyudo3.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Labeljiyudo3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter

            Labelheikin3.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Labelheikin3.TextAlign = System.Drawing.ContentAlignment.MiddleRight

            Labelbunsan03.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Labelbunsan03.TextAlign = System.Drawing.ContentAlignment.MiddleRight

            Labeljiyudo03.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Labeljiyudo03.TextAlign = System.Drawing.ContentAlignment.MiddleCenter

            Labelheikin03.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Labelheikin03.TextAlign = System.Drawing.ContentAlignment.MiddleRight

            Labelbunsan02.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Labelbunsan02.TextAlign = System.Drawing.ContentAlignment.MiddleRight

            Labeljiyudo02.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Labeljiyudo02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter

            Labelheikin02.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Labelheikin02.TextAlign = System.Drawing.ContentAlignment.MiddleRight

            ' Each t( row holds three values and so two commas. The six rows need 12 comma labels:
            ' the 11 written here plus Label123.
            Label73.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label73.Text = ","
            Label73.TextAlign = System.Drawing.ContentAlignment.MiddleLeft

            Label120.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label120.Text = ","
            Label120.TextAlign = System.Drawing.ContentAlignment.MiddleLeft

            Label121.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label121.Text = ","
            Label121.TextAlign = System.Drawing.ContentAlignment.MiddleLeft

            Label122.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label122.Text = ","
            Label122.TextAlign = System.Drawing.ContentAlignment.MiddleLeft

            Label124.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label124.Text = ","
            Label124.TextAlign = System.Drawing.ContentAlignment.MiddleLeft

            Label125.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label125.Text = ","
            Label125.TextAlign = System.Drawing.ContentAlignment.MiddleLeft

            Label126.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label126.Text = ","
            Label126.TextAlign = System.Drawing.ContentAlignment.MiddleLeft

            Label131.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label131.Text = ","
            Label131.TextAlign = System.Drawing.ContentAlignment.MiddleLeft

            Label132.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label132.Text = ","
            Label132.TextAlign = System.Drawing.ContentAlignment.MiddleLeft

            Label133.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label133.Text = ","
            Label133.TextAlign = System.Drawing.ContentAlignment.MiddleLeft

            Label134.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label134.Text = ","
            Label134.TextAlign = System.Drawing.ContentAlignment.MiddleLeft

            ' The closing label of each t( row ends the Japanese sentence with に従う. The English
            ' branch sets only ) because its caption already reads ～t( before the values.
            Label127.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label127.Text = ") に従う"
            Label127.TextAlign = System.Drawing.ContentAlignment.MiddleLeft

            Label128.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label128.Text = ") に従う"
            Label128.TextAlign = System.Drawing.ContentAlignment.MiddleLeft

            Label129.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label129.Text = ") に従う"
            Label129.TextAlign = System.Drawing.ContentAlignment.MiddleLeft

            Label130.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label130.Text = ") に従う"
            Label130.TextAlign = System.Drawing.ContentAlignment.MiddleLeft

            Label135.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label135.Text = ") に従う"
            Label135.TextAlign = System.Drawing.ContentAlignment.MiddleLeft

            Label136.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label136.Text = ") に従う"
            Label136.TextAlign = System.Drawing.ContentAlignment.MiddleLeft

            Label137.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            ' The upper block, Label137 to Label141, states the posterior of the mean vector, and
            ' the lower block, Label156 to Label160, the prior. This branch sets only their fonts
            ' and texts.
            Label137.Text = "①②③の平均ベクトルの事後分布は、"

            Label138.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label138.Text = "位置ベクトル"

            Label139.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label139.Text = "尺度行列"

            Label140.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label140.Text = "自由度"

            Label141.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label141.Text = "の三次元多変量t分布に従う"

            Label156.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label156.Text = "の三次元多変量t分布に従う"

            Label157.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label157.Text = "自由度"

            Label158.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label158.Text = "尺度行列"

            Label159.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label159.Text = "位置ベクトル"

            Label160.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label160.Text = "①´②´③´の平均ベクトルの事前分布は、"

            Label54.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            ' Label54 heads the check boxes. The English branch places it at (122, 152), 16 px
            ' above their first row at 168.
            Label54.Text = "↓表示させたいグラフ曲線をチェックしてください↓"

            ' Only the caption changes here. Button1's position (0, 118) comes from the English
            ' branch.
            Button1.Text = "初期表示"

            ' Label146, Label147, Label150 and Label151 are 0 entries off the matrix diagonals.
            ' Label151 and Label150 sit at y 604 and 630 in the upper matrix, and Label147 and
            ' Label146 sit at 668 and 694 in the lower one, 64 px further down (604+64 = 668,
            ' 630+64 = 694). Both branches place them identically, and the English branch also
            ' gives them the ControlLightLight background.
            Label146.Location = New Point(708, 694)
            Label146.Name = "Label146"
            Label146.Size = New Size(8, 16)
            Label146.TabIndex = 498
            Label146.Text = "0"
            Label146.TextAlign = System.Drawing.ContentAlignment.MiddleCenter

            Label147.Location = New Point(752, 668)
            Label147.Name = "Label147"
            Label147.Size = New Size(8, 16)
            Label147.TabIndex = 499
            Label147.Text = "0"
            Label147.TextAlign = System.Drawing.ContentAlignment.MiddleCenter

            Label150.Location = New Point(708, 630)
            Label150.Name = "Label150"
            Label150.Size = New Size(8, 16)
            Label150.TabIndex = 500
            Label150.Text = "0"
            Label150.TextAlign = System.Drawing.ContentAlignment.MiddleCenter

            Label151.Location = New Point(752, 604)
            Label151.Name = "Label151"
            Label151.Size = New Size(8, 12)
            Label151.TabIndex = 501
            Label151.Text = "0"
            Label151.TextAlign = System.Drawing.ContentAlignment.MiddleCenter

            ' Only the text is set here. Label39's position (544, 8) comes from the English
            ' branch.
            Label39.Text = "グラフ横軸をずらす"

            ButtonPO.FlatStyle = FlatStyle.Flat
            ' ButtonPO gets the same geometry as in the English branch; only its text differs.
            ButtonPO.Location = New Point(0, 95)
            ButtonPO.Name = "ButtonPO"
            ButtonPO.Size = New Size(104, 23)
            ButtonPO.TabIndex = 506
            ButtonPO.Text = "画面を印刷する"

            ' Label145, Label152 and Label153 are 6 px tall ― labels sitting just above the 平均x
            ' captions (581 over 586, 544 over 550, 508 over 514). Here they are at x 198, 30 px
            ' into captions that start at x 168, past the two characters before x. The English
            ' branch moves them to x 168 because its captions start with x.
            Label145.Location = New Point(198, 581)
            Label145.Name = "Label145"
            Label145.Size = New Size(16, 6)
            Label145.TabIndex = 507
            Label145.Text = "―"
            Label145.TextAlign = System.Drawing.ContentAlignment.TopCenter

            Label152.Location = New Point(198, 544)
            Label152.Name = "Label152"
            Label152.Size = New Size(16, 6)
            Label152.TabIndex = 508
            Label152.Text = "―"
            Label152.TextAlign = System.Drawing.ContentAlignment.TopCenter

            Label153.Location = New Point(198, 508)
            Label153.Name = "Label153"
            Label153.Size = New Size(16, 6)
            Label153.TabIndex = 509
            Label153.Text = "―"
            Label153.TextAlign = System.Drawing.ContentAlignment.TopCenter

            ' switch sits below the button column at y 140. Its text repeats what the start of
            ' this branch set, and the English branch changes only its text.
            switch.FlatStyle = FlatStyle.Flat
            switch.Location = New Point(0, 140)
            switch.Name = "switch"
            switch.Size = New Size(104, 22)
            switch.TabIndex = 511
            switch.Text = "日/英"
            switch.UseVisualStyleBackColor = True

            '棒消し
            LabelTEIGI.Visible = False
            ' This list mirrors the one at the end of the English branch entry for entry, with the
            ' values flipped except for Label44 and Label134, which both lists show. LabelTEIGI and
            ' PanelBar are switched the opposite way to the
            ' rest. A control put in only one of the two lists keeps whatever visibility the last
            ' click gave it. Of the labels also placed in this method, the list holds the second
            ' lines of two-line captions (Label14, Label21, Label63, Label10, Label51, Label79,
            ' Label34) and the small index digits drawn over captions (Label33, Label40, Label41,
            ' Label70, Label76, Label85, Label91, Label93).
            Label10.Visible = True
            Label12.Visible = True
            Label14.Visible = True
            Label19.Visible = True
            Label21.Visible = True
            Label29.Visible = True
            Label32.Visible = True
            Label33.Visible = True
            Label34.Visible = True
            Label36.Visible = True
            Label37.Visible = True
            Label40.Visible = True
            Label41.Visible = True
            Label44.Visible = True
            Label46.Visible = True
            Label48.Visible = True
            Label51.Visible = True
            Label52.Visible = True
            Label56.Visible = True
            Label58.Visible = True
            Label60.Visible = True
            Label61.Visible = True
            Label63.Visible = True
            Label64.Visible = True
            Label69.Visible = True
            Label70.Visible = True
            Label76.Visible = True
            Label97.Visible = True
            Label79.Visible = True
            Label81.Visible = True
            Label82.Visible = True
            Label83.Visible = True
            Label85.Visible = True
            Label86.Visible = True
            Label89.Visible = True
            Label91.Visible = True
            Label93.Visible = True
            Label94.Visible = True
            Label97.Visible = True
            Label99.Visible = True
            Label108.Visible = True
            Label111.Visible = True
            Label112.Visible = True
            Label114.Visible = True
            Label116.Visible = True
            Label117.Visible = True
            Label142.Visible = True
            Label143.Visible = True
            Label144.Visible = True
            Label134.Visible = True

            PanelBar.Visible = False

            ' The window title is replaced on every pass, with Japanese here and English at the
            ' end of the other branch.
            Me.Text = "3つの正規母集団の分散が未知で、等しい場合、3つの正規母集団の平均を推測する"
        ElseIf count = 1 Then

            ' The caption reads JPN/EN in this state and 日/英 in the Japanese one.
            switch.Text = "JPN/EN"

            Label15.Font = New Font("MS UI Gothic", 12.0!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label15.Location = New Point(136, 8)
            Label15.Name = "Label15"
            Label15.Size = New Size(288, 20)
            Label15.TabIndex = 83
            Label15.Text = "Select one of the following"

            ' Label14 gets a font, a size and its Japanese text but no location, and the list
            ' below hides it.
            Label14.Font = New Font("MS UI Gothic", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label14.Size = New Size(100, 16)
            Label14.TabIndex = 81
            Label14.Text = "①´の標本数ｎ"

            ' Only text and alignment change here. Label11, Label57 and Label88 keep the 184 px
            ' boxes from the Japanese branch, so the English captions end at 8+184 = 192.
            Label11.Font = New Font("MS UI Gothic", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
            Label11.Text = "S1^2 of ①"

            ' The side buttons stack in one 104 px column. Button5, Button6 and ButtonVer are 24
            ' px tall at y 0, 24 and 48. Button8, ButtonPO and Button1 are 23 px tall at 72, 95
            ' (72+23) and 118 (95+23). The Japanese branch moves only ButtonPO and switch, so the
            ' other buttons keep these positions.
            Button5.FlatStyle = FlatStyle.Flat
            Button5.Location = New Point(0, 0)
            Button5.Name = "Button5"
            Button5.Size = New Size(104, 24)
            Button5.TabIndex = 72
            Button5.Text = "Instructions"

            ' The hand cursor is set only in this branch. The Japanese branch never resets it, so
            ' Button6 and ButtonVer keep it after the first English pass.
            Button6.Cursor = Cursors.Hand
            Button6.FlatStyle = FlatStyle.Flat
            Button6.Font = New Font("MS UI Gothic", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Button6.Location = New Point(0, 24)
            Button6.Name = "Button6"
            Button6.Size = New Size(104, 24)
            Button6.TabIndex = 71
            Button6.Text = "Back to Menu"

            ButtonVer.Cursor = Cursors.Hand
            ButtonVer.FlatStyle = FlatStyle.Flat
            ButtonVer.Font = New Font("MS UI Gothic", 8.0!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            ButtonVer.Location = New Point(0, 48)
            ButtonVer.Name = "ButtonVer"
            ButtonVer.Size = New Size(104, 24)
            ButtonVer.TabIndex = 70
            ButtonVer.Text = "Version information"

            Button8.FlatStyle = FlatStyle.Flat
            Button8.Location = New Point(0, 72)
            Button8.Name = "Button8"
            Button8.Size = New Size(104, 23)
            Button8.TabIndex = 69
            Button8.Text = "Note"

            ' Label2 is positioned only in this branch, 24 px above the posterior sentence (908+24
            ' = 932). The Japanese branch sets its text and relies on this position.
            Label2.Location = New Point(492, 908)
            Label2.Name = "Label2"
            Label2.Size = New Size(240, 16)
            Label2.TabIndex = 101
            Label2.Text = "2つの正規母集団の平均の差δの事後分布："

            ' Label1 is placed only here, at (496, 468) on a ControlLightLight background. The
            ' Japanese branch changes only its size and text.
            Label1.BackColor = System.Drawing.SystemColors.ControlLightLight
            Label1.Location = New Point(496, 468)
            Label1.Name = "Label1"
            Label1.Size = New Size(400, 16)
            Label1.TabIndex = 100
            Label1.Text = "t(mean, variance, degree of freedom) is generalized Student's t-distribution."

            Label104.Location = New Point(596, 932)
            Label104.Name = "Label104"
            Label104.Size = New Size(32, 15)
            Label104.TabIndex = 113
            Label104.Text = "****"

            ' The prior sentence on y 844 is a chain of labels laid end to end: Label20 to 516+32
            ' = 548, Label78 to 548+56 = 604, Label109 to 604+32 = 636, Label95 to 636+56 = 692,
            ' Label105 to 724, Label96 from 740 to 780, Label106 to 780+48 = 828, where Label77
            ' takes over. Moving one piece means moving every piece after it.
            Label20.Location = New Point(516, 844)
            Label20.Name = "Label20"
            Label20.Size = New Size(32, 16)
            Label20.TabIndex = 108
            Label20.Text = "δ "

            ' Label16, Label6 and Labela keep Japanese texts in the English layout; this branch
            ' sets the same texts as the Japanese one.
            Label16.Location = New Point(828, 932)
            Label16.Name = "Label16"
            Label16.Size = New Size(152, 16)
            Label16.TabIndex = 107
            Label16.Text = "の一般ｔ分布に近似される。"

            Label6.Location = New Point(540, 932)
            Label6.Name = "Label6"
            Label6.Size = New Size(56, 16)
            Label6.TabIndex = 105
            Label6.Text = "は自由度"

            Labela.Location = New Point(516, 932)
            Labela.Name = "Labela"
            Labela.Size = New Size(24, 16)
            Labela.TabIndex = 115
            Labela.Text = "δ"

            ' The posterior sentence on y 932 repeats the chain 88 px lower than the prior one
            ' (844+88 = 932): Labela to 516+24 = 540, Label6 to 596, Label104 to 628, Label5 to
            ' 684, Label100 to 724, Label7 to 764, Label101 from 772 to 820, then Label16 at 828.
            Label100.Location = New Point(684, 932)
            Label100.Name = "Label100"
            Label100.Size = New Size(40, 15)
            Label100.TabIndex = 116
            Label100.Text = "*****"
            Label100.TextAlign = System.Drawing.ContentAlignment.MiddleRight

            Label101.Location = New Point(772, 932)
            Label101.Name = "Label101"
            Label101.Size = New Size(48, 15)
            Label101.TabIndex = 118
            Label101.Text = "*****"
            Label101.TextAlign = System.Drawing.ContentAlignment.MiddleRight

            ' These are the axis labels under the graph: -100 at x 487, 0 centred in 732 to 772
            ' (centre 752), and 100 right-aligned to end at 976+32 = 1008. Only this branch sets
            ' them, and the Japanese branch keeps them.
            Labelleft.Location = New Point(487, 284)
            Labelleft.Name = "Labelleft"
            Labelleft.Size = New Size(36, 16)
            Labelleft.TabIndex = 158
            Labelleft.Text = "-100"

            ' Labelmid is placed and aligned, but neither branch sets its text.
            Labelmid.Location = New Point(732, 284)
            Labelmid.Name = "Labelmid"
            Labelmid.Size = New Size(40, 16)
            Labelmid.TabIndex = 159

            Labelmid.TextAlign = System.Drawing.ContentAlignment.MiddleCenter

            Labelright.Location = New Point(976, 284)
            Labelright.Name = "Labelright"
            Labelright.Size = New Size(32, 16)
            Labelright.TabIndex = 160
            Labelright.Text = "100"
            Labelright.TextAlign = System.Drawing.ContentAlignment.TopRight

            ' PanelJogen is a 1 px lime-green line from y 30 to 30+250 = 280, the height where
            ' Panelmid's 4 px tick starts. The axis labels sit at 280+4 = 284, just under that
            ' tick.
            PanelJogen.BackColor = System.Drawing.Color.LimeGreen

            ' For a value of 250 the slider handlers put this marker at 500+2×250 = 1000, the same
            ' x. The next ValueChanged of either slider recomputes it from the slider.
            PanelJogen.Location = New Point(1000, 30)
            PanelJogen.Name = "PanelJogen"
            PanelJogen.Size = New Size(1, 250)
            PanelJogen.TabIndex = 163

            Label105.Location = New Point(692, 844)
            Label105.Name = "Label105"
            Label105.Size = New Size(32, 15)
            Label105.TabIndex = 166
            Label105.Text = "****"
            Label105.TextAlign = System.Drawing.ContentAlignment.MiddleRight

            Label106.Location = New Point(780, 844)
            Label106.Name = "Label106"
            Label106.Size = New Size(48, 15)
            Label106.TabIndex = 167
            Label106.Text = "　　***"
            Label106.TextAlign = System.Drawing.ContentAlignment.MiddleRight

            ' Label49, Label47, LabelKakushin2, LabelKakushin and Label44 make up the posterior
            ' interval row. Only this branch places them.
            Label49.Location = New Point(980, 956)
            Label49.Name = "Label49"
            Label49.Size = New Size(8, 16)
            Label49.TabIndex = 182
            Label49.Text = ")"

            Label47.Location = New Point(924, 956)
            Label47.Name = "Label47"
            Label47.Size = New Size(16, 15)
            Label47.TabIndex = 181
            Label47.Text = "±"

            LabelKakushin2.Location = New Point(940, 956)
            LabelKakushin2.Name = "LabelKakushin2"
            LabelKakushin2.Size = New Size(48, 15)
            LabelKakushin2.TabIndex = 180

            LabelKakushin.Location = New Point(876, 956)
            LabelKakushin.Name = "LabelKakushin"
            LabelKakushin.Size = New Size(48, 15)
            LabelKakushin.TabIndex = 179

            Label44.Location = New Point(860, 956)
            Label44.Name = "Label44"
            Label44.Size = New Size(16, 16)
            Label44.TabIndex = 178
            Label44.Text = "("
            ' Label18 is written exactly as in the Japanese branch.
            Label18.Location = New Point(716, 956)
            Label18.Name = "Label18"
            Label18.Size = New Size(144, 15)
            Label18.TabIndex = 177
            Label18.Text = "事後分布の95％確信区間"

            ' LabelKagen and LabelJogen get the same -100 and 100 texts as Labelleft and
            ' Labelright, bottom-right aligned. The Japanese branch does not set them.
            LabelKagen.Text = "-100"
            LabelKagen.TextAlign = System.Drawing.ContentAlignment.BottomRight

            LabelJogen.Text = "100"
            LabelJogen.TextAlign = System.Drawing.ContentAlignment.BottomRight

            ' Label26 and Label27 keep the TopRight alignment the Japanese branch gives them; only
            ' their text changes here.
            Label26.Text = "Upper limit"
            Label27.Text = "Lower limit"

            ' The six probability captions drop to 9 pt here and name the mean each row refers to:
            ' μ1, μo1 and so on.
            Label53.Font = New Font("MS UI Gothic", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label53.Text = ", the probability of μ1≒"
            Label53.TextAlign = System.Drawing.ContentAlignment.MiddleLeft

            ' Label200, Label202, Label203, Labelpost and probValue2 get their font and alignment
            ' only in this branch. The Japanese branch leaves them as this branch set them.
            Label202.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label202.TextAlign = System.Drawing.ContentAlignment.MiddleRight

            Label55.Font = New Font("MS UI Gothic", 8.5!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label55.Text = "to"
            Label55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter

            Label203.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label203.TextAlign = System.Drawing.ContentAlignment.MiddleRight

            Labelpost.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Labelpost.TextAlign = System.Drawing.ContentAlignment.MiddleRight

            Label45.Font = New Font("MS UI Gothic", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label45.Text = ", the probability of μo1≒"
            Label45.TextAlign = System.Drawing.ContentAlignment.MiddleLeft

            Label200.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label200.TextAlign = System.Drawing.ContentAlignment.MiddleRight

            Label25.BackColor = System.Drawing.SystemColors.ControlLightLight

            Label25.Font = New Font("MS UI Gothic", 8.5!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label25.Text = "to"
            Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter

            ' Label201 and probValue get the same font and alignment in both branches.
            Label201.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label201.TextAlign = System.Drawing.ContentAlignment.MiddleRight

            probValue.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            probValue.TextAlign = System.Drawing.ContentAlignment.MiddleRight

            Label21.Font = New Font("MS UI Gothic", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label21.Size = New Size(100, 16)
            Label21.TabIndex = 205
            Label21.Text = "②´の標本数ｎ"

            Label57.Font = New Font("MS UI Gothic", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label57.TextAlign = System.Drawing.ContentAlignment.MiddleRight
            Label57.Text = "S2^2 of ②"

            Label62.Font = New Font("MS UI Gothic", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label62.Location = New Point(140, 32)
            Label62.Name = "Label62"
            Label62.Size = New Size(344, 32)
            Label62.TabIndex = 226
            Label62.Text = "No prior information on the 3 normal populations ①②and③"

            ' Label9's geometry is the same as in the Japanese branch. Only the text changes, and
            ' it writes the model inline.
            Label9.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label9.Location = New Point(140, 68)
            Label9.Name = "Label9"
            Label9.Size = New Size(344, 80)
            Label9.TabIndex = 227
            Label9.Text = "Prior information on 3 normal populations ①②and③ is obtained as natural conjugate prior distribution ①´②´and③´respectively.①～N(μ1,σ^2), ②～N(μ2,σ^2), ③～N(μ3,σ^2), ①´～N(μo1 ,σo^2/no1), ②´～N(μo2,σo^2/no2), ③´～N(μo3 ,σo^2/no3), σo^2 is unknown and σo^2～X^(-2)(νo, λo)"

            ' Label30 shrinks from 38 to 16 px tall. BottomRight in its 100 px box puts the text
            ' against the right edge at x 108.
            Label30.Font = New Font("MS UI Gothic", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label30.Size = New Size(100, 16)
            Label30.TabIndex = 231
            Label30.TextAlign = System.Drawing.ContentAlignment.BottomRight
            Label30.Text = "ｎo1 of ①´"

            Label66.Font = New Font("MS UI Gothic", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label66.Size = New Size(100, 16)
            Label66.TabIndex = 234
            Label66.TextAlign = System.Drawing.ContentAlignment.BottomRight
            Label66.Text = "ｎo2 of ②´"

            ' Label10 and Label51 are sized and given Japanese text, but the list below hides
            ' them.
            Label10.Font = New Font("MS UI Gothic", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label10.Size = New Size(96, 16)
            Label10.TabIndex = 236
            Label10.Text = "標本数ｎ"

            Label51.Font = New Font("MS UI Gothic", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label51.Size = New Size(96, 16)
            Label51.TabIndex = 237
            Label51.Text = "標本数ｎ"

            ' Label67 shrinks from 40 to 16 px, so it now covers 506 to 522, ending at the top of
            ' the hidden Label10.
            Label67.Font = New Font("MS UI Gothic", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label67.Size = New Size(96, 16)
            Label67.TextAlign = System.Drawing.ContentAlignment.BottomRight
            Label67.TabIndex = 238
            Label67.Text = "ｎ1 of ①"

            Label68.Font = New Font("MS UI Gothic", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label68.Size = New Size(96, 16)
            Label68.TextAlign = System.Drawing.ContentAlignment.BottomRight
            Label68.TabIndex = 240
            Label68.Text = "ｎ2 of ②"

            ' The English captions are longer than the Japanese ones but keep the same boxes, 211
            ' to 215 px here and 148 px for the probability captions. This branch draws them at 9
            ' pt instead of 9.75 pt, and the と labels, now to, at 8.5 pt.
            Label71.BackColor = System.Drawing.SystemColors.ControlLightLight
            Label71.Font = New Font("MS UI Gothic", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label71.Text = "In ①´(prior),in the range of"
            Label71.TextAlign = System.Drawing.ContentAlignment.MiddleLeft

            Label72.Font = New Font("MS UI Gothic", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label72.Text = "In marginal posterior distribution of①, in the range of"
            Label72.TextAlign = System.Drawing.ContentAlignment.MiddleLeft

            Label42.Location = New Point(980, 868)
            Label42.Name = "Label42"
            Label42.Size = New Size(8, 16)
            Label42.TabIndex = 260
            Label42.Text = ")"

            Label43.Location = New Point(924, 868)
            Label43.Name = "Label43"
            Label43.Size = New Size(16, 15)
            Label43.TabIndex = 259
            Label43.Text = "±"

            ' The prior 95% interval reads Label75 to 716+144 = 860, ( to 860+16 = 876,
            ' LabelmaeKakushin to 876+48 = 924, ± to 924+16 = 940, then LabelmaeKakushin2. The
            ' posterior interval at y 956 uses the same x values, 88 px below this row at 868.
            LabelmaeKakushin2.Location = New Point(940, 868)
            LabelmaeKakushin2.Name = "LabelmaeKakushin2"
            LabelmaeKakushin2.Size = New Size(48, 15)
            LabelmaeKakushin2.TabIndex = 258

            LabelmaeKakushin.Location = New Point(876, 868)
            LabelmaeKakushin.Name = "LabelmaeKakushin"
            LabelmaeKakushin.Size = New Size(48, 15)
            LabelmaeKakushin.TabIndex = 257

            Label74.Location = New Point(860, 868)
            Label74.Name = "Label74"
            Label74.Size = New Size(16, 16)
            Label74.TabIndex = 256
            Label74.Text = "("

            Label75.Location = New Point(716, 868)
            Label75.Name = "Label75"
            Label75.Size = New Size(144, 15)
            Label75.TabIndex = 255
            Label75.Text = "事前分布の95％確信区間"

            Label109.Location = New Point(604, 844)
            Label109.Name = "Label109"
            Label109.Size = New Size(32, 15)
            Label109.TabIndex = 254
            Label109.Text = "****"

            Label77.Location = New Point(828, 844)
            Label77.Name = "Label77"
            Label77.Size = New Size(152, 16)
            Label77.TabIndex = 253
            Label77.Text = "の一般ｔ分布に近似される。"

            Label78.Location = New Point(548, 844)
            Label78.Name = "Label78"
            Label78.Size = New Size(56, 16)
            Label78.TabIndex = 252
            Label78.Text = "は自由度"

            ' LabelAA, LabelBB, Label300a and Label300b are hidden here and shown by neither
            ' branch, so after the first English pass they stay hidden in both languages.
            LabelAA.Location = New Point(80, 756)
            LabelAA.Name = "LabelAA"
            LabelAA.Size = New Size(20, 16)
            LabelAA.TabIndex = 283
            LabelAA.Text = "a="
            LabelAA.Visible = False

            LabelBB.Location = New Point(264, 756)
            LabelBB.Name = "LabelBB"
            LabelBB.Size = New Size(20, 16)
            LabelBB.TabIndex = 284
            LabelBB.Text = "b="
            LabelBB.Visible = False

            Label300a.Location = New Point(104, 756)
            Label300a.Name = "Label300a"
            Label300a.Size = New Size(112, 16)
            Label300a.TabIndex = 285
            Label300a.Visible = False

            Label300b.Location = New Point(296, 756)
            Label300b.Name = "Label300b"
            Label300b.Size = New Size(96, 20)
            Label300b.TabIndex = 286
            Label300b.Visible = False

            Label95.Location = New Point(636, 844)
            Label95.Name = "Label95"
            Label95.Size = New Size(56, 16)
            Label95.TabIndex = 287
            Label95.Text = "、期待値"

            Label96.Location = New Point(740, 844)
            Label96.Name = "Label96"
            Label96.Size = New Size(40, 16)
            Label96.TabIndex = 288
            Label96.Text = "、分散"

            Label5.Location = New Point(628, 932)
            Label5.Name = "Label5"
            Label5.Size = New Size(56, 16)
            Label5.TabIndex = 289
            Label5.Text = "、期待値"

            Label7.Location = New Point(724, 932)
            Label7.Name = "Label7"
            Label7.Size = New Size(40, 16)
            Label7.TabIndex = 290
            Label7.Text = "、分散"

            Label63.Font = New Font("MS UI Gothic", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label63.Size = New Size(100, 16)
            Label63.TabIndex = 294
            Label63.Text = "③´の標本数ｎ"

            Label79.Font = New Font("MS UI Gothic", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label79.Size = New Size(96, 16)
            Label79.TabIndex = 304
            Label79.Text = "標本数ｎ"

            Label88.Font = New Font("MS UI Gothic", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label88.TextAlign = System.Drawing.ContentAlignment.MiddleRight
            Label88.Text = "S3^2 of ③"

            ' Label90 also shrinks to 16 px with BottomRight, covering 582 to 598, where the
            ' hidden Label79 starts.
            Label90.Font = New Font("MS UI Gothic", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label90.Size = New Size(96, 16)
            Label90.TextAlign = System.Drawing.ContentAlignment.BottomRight
            Label90.TabIndex = 314
            Label90.Text = "ｎ3 of ③"

            ' Label103 becomes 16 px tall, like Label30 and Label66, so the three prior captions
            ' become single-line boxes at their old tops.
            Label103.Font = New Font("MS UI Gothic", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label103.Size = New Size(100, 16)
            Label103.TextAlign = System.Drawing.ContentAlignment.BottomRight
            Label103.TabIndex = 318
            Label103.Text = "ｎo3 of ③´"

            ' Label84 drops to 9 pt here, against 11.25 pt in Japanese, in the same 238 px box.
            Label84.Font = New Font("MS UI Gothic", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label84.Size = New Size(238, 16)
            Label84.TabIndex = 326
            Label84.Text = "DOF of prior distribution of σo^2 : νo"

            ' Label50's English caption fits on one line, so its box drops from 24 to 16 px at 8
            ' pt. Label34, which holds the rest of the Japanese caption, is hidden below.
            Label50.Font = New Font("MS UI Gothic", 8.0!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label50.Size = New Size(201, 16)
            Label50.TextAlign = System.Drawing.ContentAlignment.BottomLeft
            Label50.TabIndex = 322
            Label50.Text = "Scale of prior distribution of σo^2:λo"

            ' The English branch right-aligns μo1, μo2 and μo3 in the boxes the Japanese 平均μ used.
            ' They end at 168+60 = 228 for Label23 and Label31 and at 168+56 = 224 for Label8,
            ' just before value labels such as LabelmaeHeikin3 at 230.
            Label8.Font = New Font("MS UI Gothic", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label8.TextAlign = System.Drawing.ContentAlignment.TopRight
            Label8.Text = "μo3"

            Label23.Font = New Font("MS UI Gothic", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label23.TextAlign = System.Drawing.ContentAlignment.TopRight
            Label23.Text = "μo1"

            Label31.Font = New Font("MS UI Gothic", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label31.TextAlign = System.Drawing.ContentAlignment.TopRight
            Label31.Text = "μo2"

            ' Label80, Label13 and Label17 keep their 72 px boxes and 11.25 pt font; only their
            ' text is English.
            Label80.Font = New Font("MS UI Gothic", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label80.Text = "x1 of①"

            ' Label93 is moved to y 484 here, but the list below hides it, so the move is not
            ' seen. The Japanese branch puts it back at y 522 before making it visible.
            Label93.Font = New Font("MS UI Gothic", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label93.Location = New Point(208, 484)
            Label93.Name = "Label93"
            Label93.Size = New Size(16, 8)
            Label93.TabIndex = 348
            Label93.Text = "1"

            Label13.Font = New Font("MS UI Gothic", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label13.Text = "x2 of②"

            Label17.Font = New Font("MS UI Gothic", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label17.Text = "x3 of③"

            ' Switching to English resets the curve check boxes whatever the user chose. The three
            ' posterior boxes are checked, the three prior boxes are disabled, and all six get
            ' their colours. The Japanese branch never touches them, so after a full cycle they
            ' keep this state.
            CheckBox1.BackColor = System.Drawing.Color.Red
            CheckBox1.Checked = True
            ' Setting Checked to True already sets CheckState to Checked, so the CheckState line
            ' writes the same state. Each real change raises CheckBox1_CheckedChanged and a
            ' repaint.
            CheckBox1.CheckState = System.Windows.Forms.CheckState.Checked
            ' The text is white on red and royal blue and black on orange and pink. CheckBox5 and
            ' CheckBox6 get no ForeColor here, so they keep whatever they had.
            CheckBox1.ForeColor = System.Drawing.Color.White
            ' The boxes form two columns at x 12 and 256, with rows at y 168, 196 and 224, 28 px
            ' apart. The posterior boxes are 228 px wide and the prior ones 220.
            CheckBox1.Location = New System.Drawing.Point(12, 168)
            CheckBox1.Name = "CheckBox1"
            CheckBox1.Size = New System.Drawing.Size(228, 24)
            CheckBox1.TabIndex = 357
            CheckBox1.Text = "Marginal posterior distribution of μ1 on①"
            ' UseVisualStyleBackColor False lets BackColor show instead of the visual-style
            ' background.
            CheckBox1.UseVisualStyleBackColor = False

            CheckBox2.BackColor = System.Drawing.Color.RoyalBlue
            CheckBox2.Checked = True
            CheckBox2.CheckState = System.Windows.Forms.CheckState.Checked
            CheckBox2.ForeColor = System.Drawing.Color.White
            CheckBox2.Location = New System.Drawing.Point(12, 196)
            CheckBox2.Name = "CheckBox2"
            CheckBox2.Size = New System.Drawing.Size(228, 24)
            CheckBox2.TabIndex = 358
            CheckBox2.Text = "Marginal posterior distribution of μ2 on②"
            CheckBox2.UseVisualStyleBackColor = False

            CheckBox3.BackColor = System.Drawing.Color.Orange
            CheckBox3.Checked = True
            CheckBox3.CheckState = System.Windows.Forms.CheckState.Checked
            CheckBox3.ForeColor = System.Drawing.Color.Black
            CheckBox3.Location = New System.Drawing.Point(12, 224)
            CheckBox3.Name = "CheckBox3"
            CheckBox3.Size = New System.Drawing.Size(228, 24)
            CheckBox3.TabIndex = 359
            CheckBox3.Text = "Marginal posterior distribution of μ3 on③"
            CheckBox3.UseVisualStyleBackColor = False

            CheckBox4.BackColor = System.Drawing.Color.Pink
            ' Only Enabled changes for the prior boxes. If RadioButton2 was selected they stay
            ' disabled until it is clicked again, because only RadioButton2_Click enables them.
            CheckBox4.Enabled = False
            CheckBox4.ForeColor = System.Drawing.Color.Black
            CheckBox4.Location = New System.Drawing.Point(256, 168)
            CheckBox4.Name = "CheckBox4"
            CheckBox4.Size = New System.Drawing.Size(220, 24)
            CheckBox4.TabIndex = 360
            CheckBox4.Text = "Prior distribution of μo1 : ①´"
            CheckBox4.UseVisualStyleBackColor = False

            CheckBox5.BackColor = System.Drawing.Color.LightBlue
            CheckBox5.Enabled = False
            CheckBox5.Location = New System.Drawing.Point(256, 196)
            CheckBox5.Name = "CheckBox5"
            CheckBox5.Size = New System.Drawing.Size(220, 24)
            CheckBox5.TabIndex = 361
            CheckBox5.Text = "Prior distribution of μo2 : ②´"
            CheckBox5.UseVisualStyleBackColor = False

            CheckBox6.BackColor = System.Drawing.Color.Gold
            CheckBox6.Enabled = False
            CheckBox6.Location = New System.Drawing.Point(256, 224)
            CheckBox6.Name = "CheckBox6"
            CheckBox6.Size = New System.Drawing.Size(220, 24)
            CheckBox6.TabIndex = 362
            CheckBox6.Text = "Prior distribution of μo3 : ③´"
            CheckBox6.UseVisualStyleBackColor = False

            ' As in the ① rows, captions drop to 9 pt, bounds stay at 9.75 pt and the と labels,
            ' now to, become 8.5 pt.
            Label28.Font = New Font("MS UI Gothic", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label28.Text = "In marginal posterior distribution of②, in the range of"
            Label28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft

            Label35.Font = New Font("MS UI Gothic", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label35.Text = "In ②´(prior),in the range of"
            Label35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft

            Label38.Font = New Font("MS UI Gothic", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label38.Text = ", the probability of μ2≒"
            Label38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft

            Label206.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label206.TextAlign = System.Drawing.ContentAlignment.MiddleRight

            Label65.BackColor = System.Drawing.SystemColors.ControlLightLight
            Label65.Font = New Font("MS UI Gothic", 8.5!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label65.Text = "to"
            Label65.TextAlign = System.Drawing.ContentAlignment.MiddleCenter

            Label207.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label207.TextAlign = System.Drawing.ContentAlignment.MiddleRight

            Labelpost2.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Labelpost2.TextAlign = System.Drawing.ContentAlignment.MiddleRight

            Label87.Font = New Font("MS UI Gothic", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label87.Text = ", the probability of μo2≒"
            Label87.TextAlign = System.Drawing.ContentAlignment.MiddleLeft

            Label204.BackColor = System.Drawing.SystemColors.ControlLightLight
            Label204.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label204.TextAlign = System.Drawing.ContentAlignment.MiddleRight

            Label92.BackColor = System.Drawing.SystemColors.ControlLightLight
            Label92.Font = New Font("MS UI Gothic", 8.5!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label92.Text = "to"
            Label92.TextAlign = System.Drawing.ContentAlignment.MiddleCenter

            Label205.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label205.TextAlign = System.Drawing.ContentAlignment.MiddleRight

            probValue2.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            probValue2.TextAlign = System.Drawing.ContentAlignment.MiddleRight

            Label98.Font = New Font("MS UI Gothic", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label98.Text = "In marginal posterior distribution of③, in the range of"
            Label98.TextAlign = System.Drawing.ContentAlignment.MiddleLeft

            Label102.Font = New Font("MS UI Gothic", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label102.Text = "In ③´(prior),in the range of"
            Label102.TextAlign = System.Drawing.ContentAlignment.MiddleLeft

            Label107.Font = New Font("MS UI Gothic", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label107.Text = ", the probability of μ3≒"
            Label107.TextAlign = System.Drawing.ContentAlignment.MiddleLeft

            Label210.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label210.TextAlign = System.Drawing.ContentAlignment.MiddleRight

            Label110.Font = New Font("MS UI Gothic", 8.5!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label110.Text = "to"
            Label110.TextAlign = System.Drawing.ContentAlignment.MiddleCenter

            Label211.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label211.TextAlign = System.Drawing.ContentAlignment.MiddleRight

            Labelpost3.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Labelpost3.TextAlign = System.Drawing.ContentAlignment.MiddleRight

            Label113.Font = New Font("MS UI Gothic", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label113.Text = ", the probability of μo3≒"
            Label113.TextAlign = System.Drawing.ContentAlignment.MiddleLeft

            Label208.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label208.TextAlign = System.Drawing.ContentAlignment.MiddleRight

            Label115.Font = New Font("MS UI Gothic", 8.5!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label115.Text = "to"
            Label115.TextAlign = System.Drawing.ContentAlignment.MiddleCenter

            Label209.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label209.TextAlign = System.Drawing.ContentAlignment.MiddleRight

            probValue3.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            probValue3.TextAlign = System.Drawing.ContentAlignment.MiddleRight

            Label3.Font = New Font("MS UI Gothic", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label3.Text = "Marginal prior distribution of μo1 of ①´～t("
            Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft

            Label22.Font = New Font("MS UI Gothic", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label22.Text = "Marginal posterior distribution of μ3 of ③～ t("
            Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft

            Label118.Font = New Font("MS UI Gothic", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label118.Text = "Marginal posterior distribution of μ2 of ②～ t("
            Label118.TextAlign = System.Drawing.ContentAlignment.MiddleLeft

            Label119.Font = New Font("MS UI Gothic", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label119.Text = "Marginal posterior distribution of μ1 of ①～ t("
            Label119.TextAlign = System.Drawing.ContentAlignment.MiddleLeft

            Label4.Font = New Font("MS UI Gothic", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label4.Text = "Marginal prior distribution of μo3 of ③´～t("
            Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft

            Label24.Font = New Font("MS UI Gothic", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label24.Text = "Marginal prior distribution of μo2 of ②´～t("
            Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft

            ' Only font and alignment are set for each value label here, and its text is left as
            ' it was.
            Labelheikin1.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Labelheikin1.TextAlign = System.Drawing.ContentAlignment.MiddleRight

            Labeljiyudo1.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Labeljiyudo1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter

            Labelbunsan1.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Labelbunsan1.TextAlign = System.Drawing.ContentAlignment.MiddleRight

            ' Label123's comma is written only here, which completes the twelve commas of the t(
            ' rows.
            Label123.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label123.Text = ","
            Label123.TextAlign = System.Drawing.ContentAlignment.MiddleLeft

            Labelbunsan2.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Labelbunsan2.TextAlign = System.Drawing.ContentAlignment.MiddleRight

            Labeljiyudo2.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Labeljiyudo2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter

            Labelheikin2.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Labelheikin2.TextAlign = System.Drawing.ContentAlignment.MiddleRight

            Labelbunsan01.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Labelbunsan01.TextAlign = System.Drawing.ContentAlignment.MiddleRight

            Labeljiyudo01.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Labeljiyudo01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter

            Labelheikin01.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Labelheikin01.TextAlign = System.Drawing.ContentAlignment.MiddleRight

            Labelbunsan3.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Labelbunsan3.TextAlign = System.Drawing.ContentAlignment.MiddleRight

            Labeljiyudo3.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Labeljiyudo3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter

            Labelheikin3.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Labelheikin3.TextAlign = System.Drawing.ContentAlignment.MiddleRight

            Labelbunsan03.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Labelbunsan03.TextAlign = System.Drawing.ContentAlignment.MiddleRight

            Labeljiyudo03.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Labeljiyudo03.TextAlign = System.Drawing.ContentAlignment.MiddleCenter

            Labelheikin03.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Labelheikin03.TextAlign = System.Drawing.ContentAlignment.MiddleRight

            Labelbunsan02.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Labelbunsan02.TextAlign = System.Drawing.ContentAlignment.MiddleRight

            Labeljiyudo02.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Labeljiyudo02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter

            Labelheikin02.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Labelheikin02.TextAlign = System.Drawing.ContentAlignment.MiddleRight

            Label73.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label73.Text = ","
            Label73.TextAlign = System.Drawing.ContentAlignment.MiddleLeft

            Label120.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label120.Text = ","
            Label120.TextAlign = System.Drawing.ContentAlignment.MiddleLeft

            Label121.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label121.Text = ","
            Label121.TextAlign = System.Drawing.ContentAlignment.MiddleLeft

            Label122.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label122.Text = ","
            Label122.TextAlign = System.Drawing.ContentAlignment.MiddleLeft

            Label124.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label124.Text = ","
            Label124.TextAlign = System.Drawing.ContentAlignment.MiddleLeft

            Label125.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label125.Text = ","
            Label125.TextAlign = System.Drawing.ContentAlignment.MiddleLeft

            Label126.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label126.Text = ","
            Label126.TextAlign = System.Drawing.ContentAlignment.MiddleLeft

            Label131.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label131.Text = ","
            Label131.TextAlign = System.Drawing.ContentAlignment.MiddleLeft

            Label132.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label132.Text = ","
            Label132.TextAlign = System.Drawing.ContentAlignment.MiddleLeft

            Label133.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label133.Text = ","
            Label133.TextAlign = System.Drawing.ContentAlignment.MiddleLeft

            Label134.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label134.Text = ","
            Label134.TextAlign = System.Drawing.ContentAlignment.MiddleLeft

            ' Here the closing labels hold only ). They are 9 pt except Label136, which stays at
            ' 9.75 pt.
            Label127.Font = New Font("MS UI Gothic", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label127.Text = ")"
            Label127.TextAlign = System.Drawing.ContentAlignment.MiddleLeft

            Label128.Font = New Font("MS UI Gothic", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label128.Text = ")"
            Label128.TextAlign = System.Drawing.ContentAlignment.MiddleLeft

            Label129.Font = New Font("MS UI Gothic", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label129.Text = ")"
            Label129.TextAlign = System.Drawing.ContentAlignment.MiddleLeft

            Label130.Font = New Font("MS UI Gothic", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label130.Text = ")"
            Label130.TextAlign = System.Drawing.ContentAlignment.MiddleLeft

            Label135.Font = New Font("MS UI Gothic", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label135.Text = ")"
            Label135.TextAlign = System.Drawing.ContentAlignment.MiddleLeft

            Label136.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label136.Text = ")"
            Label136.TextAlign = System.Drawing.ContentAlignment.MiddleLeft

            Label137.Font = New Font("MS UI Gothic", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label137.Text = "Posterior distribution of Mean vector of ①②③ is"

            ' Label138 to Label141 get the ControlLightLight background only in this branch.
            Label138.BackColor = System.Drawing.SystemColors.ControlLightLight
            Label138.Font = New Font("MS UI Gothic", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label138.Text = "location vector :"

            Label139.BackColor = System.Drawing.SystemColors.ControlLightLight
            Label139.Font = New Font("MS UI Gothic", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label139.Text = "Scale matrix :"

            Label140.BackColor = System.Drawing.SystemColors.ControlLightLight
            Label140.Font = New Font("MS UI Gothic", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            ' Label140 ends at 772+48 = 820, where Label148 starts on the same row, so the DOF
            ' value follows the caption directly. Label149 uses the same x for the lower block at
            ' y 670.
            Label140.Location = New Point(772, 608)
            Label140.Name = "Label140"
            Label140.Size = New Size(48, 16)
            Label140.TabIndex = 434
            Label140.Text = "DOF :"
            Label141.BackColor = System.Drawing.SystemColors.ControlLightLight
            Label141.Font = New Font("MS UI Gothic", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label141.Text = ", 3-dimensional multivariate t-distribution"

            ' The black panels draw the brackets of the location vector and the scale matrix. Each
            ' bracket is a 1 px wide, 40 px tall bar with 6 px ticks at its top (y 604) and bottom
            ' (604+40 = 644). Panel5, Panel9 and Panel10 open the vector at x 568, and Panel6
            ' closes it at 624. Panel17, Panel15 and Panel14 open the matrix at 696, and Panel16
            ' closes it at 768. The Japanese branch leaves all of them where this branch puts
            ' them.
            Panel5.BackColor = System.Drawing.Color.Black
            Panel5.Location = New Point(568, 604)
            Panel5.Name = "Panel5"
            Panel5.Size = New Size(1, 40)
            Panel5.TabIndex = 436

            Panel6.BackColor = System.Drawing.Color.Black
            Panel6.Location = New Point(624, 604)
            Panel6.Name = "Panel6"
            Panel6.Size = New Size(1, 40)
            Panel6.TabIndex = 437

            ' Panel7 is put at the form's top-left corner, (0, 0), 1 by 64 px, away from both
            ' brackets.
            Panel7.BackColor = System.Drawing.Color.Black
            Panel7.Location = New Point(0, 0)
            Panel7.Name = "Panel7"
            Panel7.Size = New Size(1, 64)
            Panel7.TabIndex = 438

            Panel9.BackColor = System.Drawing.Color.Black
            Panel9.Location = New Point(568, 604)
            Panel9.Name = "Panel9"
            Panel9.Size = New Size(6, 1)
            Panel9.TabIndex = 440

            Panel10.BackColor = System.Drawing.Color.Black
            Panel10.Location = New Point(568, 644)
            Panel10.Name = "Panel10"
            Panel10.Size = New Size(6, 1)
            Panel10.TabIndex = 441

            ' The closing ticks Panel12 at 618 and Panel11 at 620 are 6 px wide and reach 624 and
            ' 626, around the vector's right bar at 624. Panel8 and Panel13 at 764 reach 770,
            ' around the matrix's right bar at 768.
            Panel11.BackColor = System.Drawing.Color.Black
            Panel11.Location = New Point(620, 644)
            Panel11.Name = "Panel11"
            Panel11.Size = New Size(6, 1)
            Panel11.TabIndex = 442

            Panel12.BackColor = System.Drawing.Color.Black
            Panel12.Location = New Point(618, 604)
            Panel12.Name = "Panel12"
            Panel12.Size = New Size(6, 1)
            Panel12.TabIndex = 443

            Panel8.BackColor = System.Drawing.Color.Black
            Panel8.Location = New Point(764, 604)
            Panel8.Name = "Panel8"
            Panel8.Size = New Size(6, 1)
            Panel8.TabIndex = 449

            Panel13.BackColor = System.Drawing.Color.Black
            Panel13.Location = New Point(764, 644)
            Panel13.Name = "Panel13"
            Panel13.Size = New Size(6, 1)
            Panel13.TabIndex = 448

            Panel14.BackColor = System.Drawing.Color.Black
            Panel14.Location = New Point(696, 644)
            Panel14.Name = "Panel14"
            Panel14.Size = New Size(6, 1)
            Panel14.TabIndex = 447

            Panel15.BackColor = System.Drawing.Color.Black
            Panel15.Location = New Point(696, 604)
            Panel15.Name = "Panel15"
            Panel15.Size = New Size(6, 1)
            Panel15.TabIndex = 446

            Panel16.BackColor = System.Drawing.Color.Black
            Panel16.Location = New Point(768, 604)
            Panel16.Name = "Panel16"
            Panel16.Size = New Size(1, 40)
            Panel16.TabIndex = 445

            Panel17.BackColor = System.Drawing.Color.Black
            Panel17.Location = New Point(696, 604)
            Panel17.Name = "Panel17"
            Panel17.Size = New Size(1, 40)
            Panel17.TabIndex = 444

            ' The three location vector entries stack at x 576, 8 px right of the left bar at 568,
            ' and end at 576+44 = 620, just short of the right bar at 624.
            Labelichi1.BackColor = System.Drawing.SystemColors.ControlLightLight
            ' The three vector entries sit at y 604, 618 and 634, inside the 604 to 644 bracket
            ' height.
            Labelichi1.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Labelichi1.Location = New Point(576, 604)
            Labelichi1.Name = "Labelichi1"
            Labelichi1.Size = New Size(44, 12)
            Labelichi1.TabIndex = 450
            Labelichi1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter

            Labelichi2.BackColor = System.Drawing.SystemColors.ControlLightLight
            Labelichi2.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Labelichi2.Location = New Point(576, 618)
            Labelichi2.Name = "Labelichi2"
            Labelichi2.Size = New Size(44, 12)
            Labelichi2.TabIndex = 451
            Labelichi2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter

            Labelichi3.BackColor = System.Drawing.SystemColors.ControlLightLight
            Labelichi3.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Labelichi3.Location = New Point(576, 634)
            Labelichi3.Name = "Labelichi3"
            Labelichi3.Size = New Size(44, 12)
            Labelichi3.TabIndex = 452
            Labelichi3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter

            ' The diagonal of the scale matrix steps 20 px right per entry (704, 724, 744 at y
            ' 604, 620, 634), between the brackets at 696 and 768. The lower matrix repeats the
            ' same x steps at y 668, 682 and 696.
            Labelten1.BackColor = System.Drawing.SystemColors.ControlLightLight
            Labelten1.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Labelten1.Location = New Point(704, 604)
            Labelten1.Name = "Labelten1"
            Labelten1.Size = New Size(20, 12)
            Labelten1.TabIndex = 453
            Labelten1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter

            Labelten2.BackColor = System.Drawing.SystemColors.ControlLightLight
            Labelten2.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Labelten2.Location = New Point(724, 620)
            Labelten2.Name = "Labelten2"
            Labelten2.Size = New Size(20, 12)
            Labelten2.TabIndex = 454
            Labelten2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter

            Labelten3.BackColor = System.Drawing.SystemColors.ControlLightLight
            Labelten3.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Labelten3.Location = New Point(744, 634)
            Labelten3.Name = "Labelten3"
            Labelten3.Size = New Size(20, 12)
            Labelten3.TabIndex = 455
            Labelten3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter

            Label148.BackColor = System.Drawing.SystemColors.ControlLightLight
            Label148.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label148.Location = New Point(820, 608)
            Label148.Name = "Label148"
            Label148.Size = New Size(20, 12)
            Label148.TabIndex = 456
            Label148.TextAlign = System.Drawing.ContentAlignment.MiddleCenter

            ' Label149, the lower degree-of-freedom value, sits at (820, 670), 62 px below
            ' Label148.
            Label149.BackColor = System.Drawing.SystemColors.ControlLightLight
            Label149.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label149.Location = New Point(820, 670)
            Label149.Name = "Label149"
            Label149.Size = New Size(20, 12)
            Label149.TabIndex = 480
            Label149.TextAlign = System.Drawing.ContentAlignment.MiddleCenter

            Labelten03.BackColor = System.Drawing.SystemColors.ControlLightLight
            Labelten03.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Labelten03.Location = New Point(744, 696)
            Labelten03.Name = "Labelten03"
            Labelten03.Size = New Size(20, 12)
            Labelten03.TabIndex = 479
            Labelten03.TextAlign = System.Drawing.ContentAlignment.MiddleCenter

            Labelten02.BackColor = System.Drawing.SystemColors.ControlLightLight
            Labelten02.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Labelten02.Location = New Point(724, 682)
            Labelten02.Name = "Labelten02"
            Labelten02.Size = New Size(20, 12)
            Labelten02.TabIndex = 478
            Labelten02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter

            Labelten01.BackColor = System.Drawing.SystemColors.ControlLightLight
            Labelten01.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Labelten01.Location = New Point(704, 668)
            Labelten01.Name = "Labelten01"
            Labelten01.Size = New Size(20, 12)
            Labelten01.TabIndex = 477
            Labelten01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter

            ' Labelichi03 uses the same x, 576, as the upper vector entries, in the lower block at
            ' y 696.
            Labelichi03.BackColor = System.Drawing.SystemColors.ControlLightLight
            Labelichi03.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Labelichi03.Location = New Point(576, 696)
            Labelichi03.Name = "Labelichi03"
            Labelichi03.Size = New Size(44, 12)
            Labelichi03.TabIndex = 476
            Labelichi03.TextAlign = System.Drawing.ContentAlignment.MiddleCenter

            ' The lower block captions get only font, text and, for Label156, a tab index. Apart
            ' from Label160, neither branch places them.
            Label156.Font = New Font("MS UI Gothic", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label156.TabIndex = 461
            Label156.Text = ", 3-dimensional multivariate t-distribution"

            Label157.Font = New Font("MS UI Gothic", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label157.Text = "DOF :"

            Label158.Font = New Font("MS UI Gothic", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label158.Text = "Scale matrix :"

            Label159.Font = New Font("MS UI Gothic", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label159.Text = "location vector :"

            Label160.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            ' Label160 sits at y 650, 18 px above the lower block's first row at 668.
            Label160.Location = New Point(492, 650)
            Label160.Name = "Label160"
            Label160.Size = New Size(260, 14)
            Label160.TabIndex = 457
            Label160.Text = "Prior distribution of Mean vector of ①´②´③´ is"

            Label54.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label54.Location = New Point(122, 152)
            Label54.Name = "Label54"
            Label54.Size = New Size(264, 12)
            Label54.TabIndex = 481
            Label54.Text = "↓Click following items to display curves.↓"

            Button1.FlatStyle = FlatStyle.Flat
            Button1.Location = New Point(0, 118)
            Button1.Name = "Button1"
            Button1.Size = New Size(104, 23)
            Button1.TabIndex = 496
            Button1.Text = "Refresh"

            Label146.BackColor = System.Drawing.SystemColors.ControlLightLight
            Label146.Location = New Point(708, 694)
            Label146.Name = "Label146"
            Label146.Size = New Size(8, 16)
            Label146.TabIndex = 498
            Label146.Text = "0"
            Label146.TextAlign = System.Drawing.ContentAlignment.MiddleCenter

            Label147.BackColor = System.Drawing.SystemColors.ControlLightLight
            Label147.Location = New Point(752, 668)
            Label147.Name = "Label147"
            Label147.Size = New Size(8, 16)
            Label147.TabIndex = 499
            Label147.Text = "0"
            Label147.TextAlign = System.Drawing.ContentAlignment.MiddleCenter

            Label150.BackColor = System.Drawing.SystemColors.ControlLightLight
            Label150.Location = New Point(708, 630)
            Label150.Name = "Label150"
            Label150.Size = New Size(8, 16)
            Label150.TabIndex = 500
            Label150.Text = "0"
            Label150.TextAlign = System.Drawing.ContentAlignment.MiddleCenter

            Label151.BackColor = System.Drawing.SystemColors.ControlLightLight
            Label151.Location = New Point(752, 604)
            Label151.Name = "Label151"
            Label151.Size = New Size(8, 12)
            Label151.TabIndex = 501
            Label151.Text = "0"
            Label151.TextAlign = System.Drawing.ContentAlignment.MiddleCenter

            ' Label39 is placed only here, at (544, 8), above the graph.
            Label39.Location = New Point(544, 8)
            Label39.Name = "Label39"
            Label39.Size = New Size(96, 16)
            Label39.TabIndex = 502
            Label39.Text = "Move axis ←→"

            ' Label40 and Label41 are positioned only in this branch, 3 px above Label1 at y 468,
            ' and the visibility list below hides them again. The Japanese branch shows them
            ' without moving them, where Label1's Japanese text leaves blanks after σ, so it
            ' relies on these coordinates having been set.
            Label40.BackColor = System.Drawing.SystemColors.ControlLightLight
            Label40.Font = New Font("MS UI Gothic", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label40.Location = New Point(636, 465)
            Label40.Name = "Label40"
            Label40.Size = New Size(12, 8)
            Label40.TabIndex = 504
            Label40.Text = "2"

            Label41.BackColor = System.Drawing.SystemColors.ControlLightLight
            Label41.Font = New Font("MS UI Gothic", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label41.Location = New Point(763, 465)
            Label41.Name = "Label41"
            Label41.Size = New Size(12, 8)
            Label41.TabIndex = 505
            Label41.Text = "2"

            ' ButtonPO gets the same geometry as in the Japanese branch; only the text differs.
            ButtonPO.FlatStyle = FlatStyle.Flat
            ButtonPO.Location = New Point(0, 95)
            ButtonPO.Name = "ButtonPO"
            ButtonPO.Size = New Size(104, 23)
            ButtonPO.TabIndex = 506
            ButtonPO.Text = "Print"

            ' The bars move to x 168, the left edge of the English captions x1 of①, x2 of② and x3
            ' of③, keeping the same y values as in the Japanese branch.
            Label145.Location = New Point(168, 581)
            Label145.Name = "Label145"
            Label145.Size = New Size(16, 6)
            Label145.TabIndex = 507
            Label145.Text = "―"
            Label145.TextAlign = System.Drawing.ContentAlignment.TopCenter

            Label152.Location = New Point(168, 544)
            Label152.Name = "Label152"
            Label152.Size = New Size(16, 6)
            Label152.TabIndex = 508
            Label152.Text = "―"
            Label152.TextAlign = System.Drawing.ContentAlignment.TopCenter

            Label153.Location = New Point(168, 508)
            Label153.Name = "Label153"
            Label153.Size = New Size(16, 6)
            Label153.TabIndex = 509
            Label153.Text = "―"
            Label153.TextAlign = System.Drawing.ContentAlignment.TopCenter

            ' Panelmid is a 1 by 4 px tick at x 750, y 280 to 284, beside the centre of Labelmid
            ' (732+40/2 = 752) and directly above the axis labels at y 284.
            Panelmid.BackColor = SystemColors.ControlText
            Panelmid.Location = New Point(750, 280)
            Panelmid.Name = "Panelmid"
            Panelmid.Size = New Size(1, 4)
            Panelmid.TabIndex = 510

            '棒消し
            LabelTEIGI.Visible = True
            ' The English captions write their indices inline, such as σo^2, S1^2 and ｎo1 of ①´,
            ' and fit on one line. The second-line labels and index digits that the Japanese
            ' layout needs are therefore hidden here rather than given English text, which is also
            ' why several of them keep Japanese text in this branch.
            Label10.Visible = False
            Label12.Visible = False
            Label14.Visible = False
            Label19.Visible = False
            Label21.Visible = False
            Label29.Visible = False
            Label32.Visible = False
            Label33.Visible = False
            Label34.Visible = False
            Label36.Visible = False
            Label37.Visible = False
            Label40.Visible = False
            Label41.Visible = False
            Label44.Visible = True
            Label46.Visible = False
            Label48.Visible = False
            Label51.Visible = False
            Label52.Visible = False
            Label56.Visible = False
            Label58.Visible = False
            Label60.Visible = False
            Label61.Visible = False
            Label63.Visible = False
            Label64.Visible = False
            Label69.Visible = False
            Label70.Visible = False
            Label76.Visible = False
            Label97.Visible = False
            Label79.Visible = False
            Label81.Visible = False
            Label82.Visible = False
            Label83.Visible = False
            Label85.Visible = False
            Label86.Visible = False
            Label89.Visible = False
            Label91.Visible = False
            Label93.Visible = False
            Label94.Visible = False
            Label97.Visible = False
            Label99.Visible = False
            Label108.Visible = False
            Label111.Visible = False
            Label112.Visible = False
            Label114.Visible = False
            Label116.Visible = False
            Label117.Visible = False
            Label142.Visible = False
            Label143.Visible = False
            Label144.Visible = False

            Label134.Visible = True
            ' PanelBar is shown in English and hidden in Japanese.
            PanelBar.Visible = True
            ' The English title replaces the Japanese one set at the end of the other branch.
            Me.Text = "Inference of μ = (μ1,μ2,μ3) (where σ1^2, σ2^2, and σ3^2 are unknown, σ1^2=σ2^2=σ3^2=σ^2 can be assumed). N1(μ1, σ^2),N2(μ2, σ^2) and N3(μ3, σ^2) : Normal distribution, μ1,μ2and μ3: mean, σ^2: variance)"
            ' count is reset only after every English assignment has run, which sends the next
            ' click back into the Japanese branch. If an assignment
            ' above throws, count stays at 1 and the next click repeats the English branch.
            count = 0
        Else
            ' No control is touched in this state. Only the next click, with count back at 0,
            ' runs the Japanese branch.
            count = 0
        End If
    End Sub
End Class
