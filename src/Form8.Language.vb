' Switches Form8 between a Japanese and an English screen layout on each click of the switch
' button, by rewriting properties of controls the form already holds. The form field count picks
' the branch and is updated inside it, so successive clicks alternate between the two layouts. The
' Japanese branch sets font, location, name, size, tab index and text for most controls it
' touches, while the English branch mostly swaps text and shrinks some fonts. Japanese formula
' captions leave gaps that tiny overlay labels fill with superscripts and subscripts; English
' captions write these inline, hide the overlays and show LabelLumdaNyu and LabelXin instead.
Partial Public Class Form8
    ''' <summary>
    ''' Runs on switch.Click through the Handles clause. Its only effects are on control properties,
    ''' the form caption and count. Each branch reassigns count before returning, so one click runs
    ''' exactly one arm. Example with count = 2: the Else arm sets 0 and changes nothing on screen,
    ''' so the user sees no effect until the next click, which takes the Japanese branch.
    ''' </summary>
    Private Sub switch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles switch.Click
        ' count picks the branch. 0 applies the Japanese layout and moves to 1. 1 applies the
        ' English layout and moves back to 0. Any other value only resets count to 0. count starts
        ' at 1, so the first click applies English.
        If count = 0 Then
            count += 1
            ' The toggle's own caption reads 日/英 in the Japanese layout and JPN/EN in the English
            ' one, so it names both languages in either state rather than the one the next click
            ' will pick.
            switch.Text = "日/英"

            '上スイッチ
            Label15.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label15.Location = New System.Drawing.Point(144, 24)
            Label15.Name = "Label15"
            Label15.Size = New System.Drawing.Size(264, 24)
            Label15.TabIndex = 64
            Label15.Text = "以下の2つのうちいずれかを選択してください"
            ' The side buttons form one column at x 0, each 104 wide and each placed directly
            ' under the one before: Button4 at y 0, Button3 at 24, ButtonVer at 48, Button1 at 72,
            ' ButtonPO at 95 (72 + 23) and Button5 at 118 (95 + 23). Changing one button's height
            ' means shifting every button below it, in this branch only, because the English
            ' branch sets no button positions.
            Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
            Button4.Location = New System.Drawing.Point(0, 0)
            Button4.Name = "Button4"
            Button4.Size = New System.Drawing.Size(104, 24)
            Button4.TabIndex = 53
            Button4.Text = "説明書を見る"
            ' Button3 and ButtonVer get a hand cursor and an explicit font here, while Button4,
            ' Button1, Button5 and ButtonPO get no font from this handler. The English branch
            ' lowers these two fonts (11.25 to 10 and 9.75 to 8 points), and this branch is where
            ' the larger sizes are put back.
            Button3.Cursor = System.Windows.Forms.Cursors.Hand
            Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
            Button3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Button3.Location = New System.Drawing.Point(0, 24)
            Button3.Name = "Button3"
            Button3.Size = New System.Drawing.Size(104, 24)
            Button3.TabIndex = 52
            Button3.Text = "Menuにもどる"
            ButtonVer.Cursor = System.Windows.Forms.Cursors.Hand
            ButtonVer.FlatStyle = System.Windows.Forms.FlatStyle.Flat
            ButtonVer.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            ButtonVer.Location = New System.Drawing.Point(0, 48)
            ButtonVer.Name = "ButtonVer"
            ButtonVer.Size = New System.Drawing.Size(104, 24)
            ButtonVer.TabIndex = 51
            ButtonVer.Text = "バージョン情報"
            Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
            Button1.Location = New System.Drawing.Point(0, 72)
            Button1.Name = "Button1"
            Button1.Size = New System.Drawing.Size(104, 23)
            Button1.TabIndex = 50
            Button1.Text = "note"

            '-----------------------------------
            Label17.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label17.Location = New System.Drawing.Point(168, 285)
            Label17.Name = "Label17"
            Label17.Size = New System.Drawing.Size(40, 16)
            Label17.TabIndex = 71
            Label17.Text = "0"
            Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight

            Label19.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label19.Location = New System.Drawing.Point(168, 528)
            Label19.Name = "Label19"
            Label19.Size = New System.Drawing.Size(44, 16)
            Label19.TabIndex = 73
            Label19.Text = "0"
            Label19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
            '------------------------------------------------------------------
            '変数に関するグラフにおける説明

            '赤、青説明
            Label4.ForeColor = System.Drawing.Color.Red
            Label4.Location = New System.Drawing.Point(805, 614)
            Label4.Name = "Label4"
            Label4.Size = New System.Drawing.Size(44, 16)
            Label4.TabIndex = 78
            Label4.Text = "（赤線）"
            ' Label3 and Label4 take the Blue and Red colours of the rows they start, and their
            ' Japanese text names that colour in brackets. Label3 is 46 wide from 803 and Label4
            ' is 44 wide from 805, so both end at 849, where the colons Label6 and Label31 begin.
            Label3.ForeColor = System.Drawing.Color.Blue
            Label3.Location = New System.Drawing.Point(803, 582)
            Label3.Name = "Label3"
            Label3.Size = New System.Drawing.Size(46, 16)
            Label3.TabIndex = 77
            Label3.Text = "（青線）"

            ' Label24 and Label25 are set back to 16 by 16 here. The English branch widens both to
            ' 300 by 18 with left alignment during its Label124 and Label125 updates, so this
            ' branch is where their narrow size returns.
            Label25.Location = New System.Drawing.Point(965, 614)
            Label25.Name = "Label25"
            Label25.Size = New System.Drawing.Size(16, 16)
            Label25.TabIndex = 115
            Label25.Text = "）"
            Label24.Location = New System.Drawing.Point(965, 582)
            Label24.Name = "Label24"
            Label24.Size = New System.Drawing.Size(16, 16)
            Label24.TabIndex = 114
            Label24.Text = "）"
            Label23.Location = New System.Drawing.Point(921, 614)
            Label23.Name = "Label23"
            Label23.Size = New System.Drawing.Size(12, 16)
            Label23.TabIndex = 113
            Label23.Text = "，"
            Label22.Location = New System.Drawing.Point(921, 582)
            Label22.Name = "Label22"
            Label22.Size = New System.Drawing.Size(12, 16)
            Label22.TabIndex = 112
            Label22.Text = "，"
            Label21.Location = New System.Drawing.Point(881, 614)
            Label21.Name = "Label21"
            Label21.Size = New System.Drawing.Size(16, 16)
            Label21.TabIndex = 111
            Label21.Text = "（"
            Label20.Location = New System.Drawing.Point(881, 582)
            Label20.Name = "Label20"
            Label20.Size = New System.Drawing.Size(16, 16)
            Label20.TabIndex = 110
            Label20.Text = "（"
            Label6.Location = New System.Drawing.Point(849, 582)
            Label6.Name = "Label6"
            Label6.Size = New System.Drawing.Size(8, 16)
            Label6.TabIndex = 117
            Label6.Text = "："
            ' Label26 sits under the legend at y 642 and explains the notation F(m, n) as an F
            ' distribution with degrees of freedom m and n. Its English text says the same in a
            ' longer string but keeps this 248 by 16 box.
            Label26.Location = New System.Drawing.Point(616, 642)
            Label26.Name = "Label26"
            Label26.Size = New System.Drawing.Size(248, 16)
            Label26.TabIndex = 118
            Label26.Text = "(F(ｍ，ｎ)は自由度ｍ、ｎのF分布)"
            ' Label30 (22 wide) and Label7 (24 wide) hold the F of each legend row. They start at
            ' 859 and 857 and both end at 881, where the opening brackets Label20 and Label21
            ' begin.
            Label30.Location = New System.Drawing.Point(859, 582)
            Label30.Name = "Label30"
            Label30.Size = New System.Drawing.Size(22, 16)
            Label30.TabIndex = 121
            Label30.Text = "F"

            Label7.Location = New System.Drawing.Point(857, 614)
            Label7.Name = "Label7"
            Label7.Size = New System.Drawing.Size(24, 16)
            Label7.TabIndex = 124
            Label7.Text = "F"
            Label31.Location = New System.Drawing.Point(849, 614)
            Label31.Name = "Label31"
            Label31.Size = New System.Drawing.Size(8, 16)
            Label31.TabIndex = 123
            Label31.Text = "："

            ' Label12 is one of twelve tiny labels (6.75 or 8.25 points, 8 pixels high) laid
            ' inside Label70's box, which spans x 144 to 432 and y 106 to 186. Label70's Japanese
            ' text leaves full-width spaces after each σ, ν and λ, and these labels put the
            ' superscript 2s and the 01 or 02 indices into those spaces.
            Label12.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label12.Location = New System.Drawing.Point(382, 114)
            Label12.Name = "Label12"
            Label12.Size = New System.Drawing.Size(8, 8)
            Label12.TabIndex = 131
            Label12.Text = "2"

            ' The four legend numbers start as 1 and 0 on each row and are right-aligned in
            ' 24-pixel cells, so a longer value grows leftward toward the bracket rather than into
            ' the comma label. Only this branch resets them; the English branch keeps whatever
            ' they show.
            LabelMaeJiyudo.Location = New System.Drawing.Point(897, 582)
            LabelMaeJiyudo.Name = "LabelMaeJiyudo"
            LabelMaeJiyudo.Size = New System.Drawing.Size(24, 16)
            LabelMaeJiyudo.TabIndex = 133
            LabelMaeJiyudo.Text = "1"
            LabelMaeJiyudo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
            LabelMaeshaku.Location = New System.Drawing.Point(941, 582)
            LabelMaeshaku.Name = "LabelMaeshaku"
            LabelMaeshaku.Size = New System.Drawing.Size(24, 15)
            LabelMaeshaku.TabIndex = 134
            LabelMaeshaku.Text = "0"
            LabelMaeshaku.TextAlign = System.Drawing.ContentAlignment.MiddleRight

            ' The red-row numbers use the same x positions as the blue ones, 897 and 941, moved
            ' down 32 pixels to y 614, so both rows line up column by column under each other.
            LabelJigojiyudo.Location = New System.Drawing.Point(897, 614)
            LabelJigojiyudo.Name = "LabelJigojiyudo"
            LabelJigojiyudo.Size = New System.Drawing.Size(24, 16)
            LabelJigojiyudo.TabIndex = 135
            LabelJigojiyudo.Text = "1"
            LabelJigojiyudo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
            LabelJigoshaku.Location = New System.Drawing.Point(941, 614)
            LabelJigoshaku.Name = "LabelJigoshaku"
            LabelJigoshaku.Size = New System.Drawing.Size(24, 15)
            LabelJigoshaku.TabIndex = 136
            LabelJigoshaku.Text = "0"
            LabelJigoshaku.TextAlign = System.Drawing.ContentAlignment.MiddleRight
            ' Label36 captions a row of tick labels at y 414: 1, 5, 10, 20, 50, 100 and 500 at x
            ' 648, 688, 720, 752, 784, 816 and 848, each 16 or 24 pixels wide. Only Label36 has
            ' language-dependent text, so the English branch rewrites it and leaves the numbers
            ' unchanged.
            Label36.Location = New System.Drawing.Point(488, 390)
            Label36.Name = "Label36"
            Label36.Size = New System.Drawing.Size(152, 23)
            Label36.TabIndex = 137
            Label36.Text = "グラフ横軸のスケールを変える"
            Label37.Location = New System.Drawing.Point(648, 414)
            Label37.Name = "Label37"
            Label37.Size = New System.Drawing.Size(16, 16)
            Label37.TabIndex = 138
            Label37.Text = "1"
            Label38.Location = New System.Drawing.Point(688, 414)
            Label38.Name = "Label38"
            Label38.Size = New System.Drawing.Size(16, 16)
            Label38.TabIndex = 139
            Label38.Text = "5"
            Label39.Location = New System.Drawing.Point(720, 414)
            Label39.Name = "Label39"
            Label39.Size = New System.Drawing.Size(24, 16)
            Label39.TabIndex = 140
            Label39.Text = "10"
            Label40.Location = New System.Drawing.Point(752, 414)
            Label40.Name = "Label40"
            Label40.Size = New System.Drawing.Size(24, 16)
            Label40.TabIndex = 141
            Label40.Text = "20"
            Label41.Location = New System.Drawing.Point(784, 414)
            Label41.Name = "Label41"
            Label41.Size = New System.Drawing.Size(24, 16)
            Label41.TabIndex = 142
            Label41.Text = "50"
            Label42.Location = New System.Drawing.Point(816, 414)
            Label42.Name = "Label42"
            Label42.Size = New System.Drawing.Size(24, 16)
            Label42.TabIndex = 143
            Label42.Text = "100"

            '0(グラフ上のスケール)
            Label44.Location = New System.Drawing.Point(448, 304)
            Label44.Name = "Label44"
            Label44.Size = New System.Drawing.Size(16, 16)
            Label44.TabIndex = 160
            Label44.Text = "0"
            ' ChuiLabel
            ChuiLabel.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            ChuiLabel.ForeColor = System.Drawing.Color.Red
            ChuiLabel.Location = New System.Drawing.Point(520, 364)
            ChuiLabel.Name = "ChuiLabel"
            ChuiLabel.Size = New System.Drawing.Size(459, 16)
            ChuiLabel.TabIndex = 161
            ChuiLabel.Text = "確率計算の際はグラフ横軸のスケールの調整を願います"
            ChuiLabel.Visible = False

            LabelSaidai.Location = New System.Drawing.Point(920, 304)
            LabelSaidai.Name = "LabelSaidai"
            LabelSaidai.Size = New System.Drawing.Size(40, 16)
            LabelSaidai.TabIndex = 164
            LabelSaidai.Text = "1"
            LabelSaidai.TextAlign = System.Drawing.ContentAlignment.MiddleRight
            LabelHanbun.Location = New System.Drawing.Point(680, 304)
            LabelHanbun.Name = "LabelHanbun"
            LabelHanbun.Size = New System.Drawing.Size(40, 16)
            LabelHanbun.TabIndex = 165
            LabelHanbun.Text = "0.5"
            LabelHanbun.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
            ' The probability readouts LabelPost and probValue are reset to "0" here, and Paint
            ' writes them again. The bound labels Label201, Label203 and LabelJogen keep the upper
            ' bar's value in both branches.
            Label203.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label203.Location = New System.Drawing.Point(695, 510)
            Label203.Name = "Label203"
            Label203.Size = New System.Drawing.Size(48, 18)
            Label203.TabIndex = 215
            Label203.TextAlign = System.Drawing.ContentAlignment.MiddleRight
            ' The two probability readouts share x 912, 72 pixels apart: probValue at y 458 on the
            ' prior sentence's row and LabelPost at y 530 on the posterior row. Both are 64 wide
            ' and right-aligned, so their digits end at 976.
            LabelPost.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            LabelPost.Location = New System.Drawing.Point(912, 530)
            LabelPost.Name = "LabelPost"
            LabelPost.Size = New System.Drawing.Size(64, 17)
            LabelPost.TabIndex = 212
            LabelPost.Text = "0"
            LabelPost.TextAlign = System.Drawing.ContentAlignment.MiddleRight
            Label201.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label201.Location = New System.Drawing.Point(695, 438)
            Label201.Name = "Label201"
            Label201.Size = New System.Drawing.Size(48, 18)
            Label201.TabIndex = 209
            Label201.TextAlign = System.Drawing.ContentAlignment.MiddleRight
            probValue.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            probValue.Location = New System.Drawing.Point(912, 458)
            probValue.Name = "probValue"
            probValue.Size = New System.Drawing.Size(64, 17)
            probValue.TabIndex = 206
            probValue.Text = "0"
            probValue.TextAlign = System.Drawing.ContentAlignment.MiddleRight
            ' Label59's Japanese text leaves a gap after each σ. Label84 and Label83 (superscript
            ' 2 at x 596 and 624, y 458) and Label86 and Label34 (subscripts 02 and 01 at y 472)
            ' fill them, matching the σo2^2 /σo1^2 the English text writes inline. The box spans
            ' 460 to 656 here. The English branch widens it to 296 (ending at 756), and there
            ' LabelmaeFchi is moved from 691 to 791.
            Label59.BackColor = System.Drawing.SystemColors.ControlLightLight
            Label59.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label59.Location = New System.Drawing.Point(460, 458)
            Label59.Name = "Label59"
            Label59.Size = New System.Drawing.Size(196, 23)
            Label59.TabIndex = 204
            Label59.Text = "⇒事前分布で分散σ /σ　が"

            ' Label49 spans x 459 to 536 (459 + 77), and LabelJogen starts right at 536, so the
            ' range-upper-limit caption runs straight into its 32-pixel right-aligned value. The
            ' English branch only retitles Label49.
            LabelJogen.Location = New System.Drawing.Point(536, 328)
            LabelJogen.Name = "LabelJogen"
            LabelJogen.Size = New System.Drawing.Size(32, 16)
            LabelJogen.TabIndex = 219
            LabelJogen.TextAlign = System.Drawing.ContentAlignment.MiddleRight
            Label49.Location = New System.Drawing.Point(459, 328)
            Label49.Name = "Label49"
            Label49.Size = New System.Drawing.Size(77, 16)
            Label49.TabIndex = 218
            Label49.Text = "範囲上限"

            ' Label47 through Label69 in this run are the superscripts and subscripts for the
            ' left-column captions. Label51 puts 01 after the ν of Label63 and Label57 puts 02
            ' after Label60. Label50 and Label66 index the λ of Label62 and Label67, and Label69
            ' and Label54 index the n of Label65 and Label33. Label47 with Label52 and Label43
            ' with Label56 give the superscript 2 and the index 1 or 2 to the S of the two
            ' sum-of-squares captions.
            Label47.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label47.Location = New System.Drawing.Point(100, 533)
            Label47.Name = "Label47"
            Label47.Size = New System.Drawing.Size(12, 8)
            Label47.TabIndex = 239
            Label47.Text = "2"
            Label50.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label50.Location = New System.Drawing.Point(87, 293)
            Label50.Name = "Label50"
            Label50.Size = New System.Drawing.Size(16, 8)
            Label50.TabIndex = 238
            Label50.Text = "01"
            Label51.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label51.Location = New System.Drawing.Point(179, 213)
            Label51.Name = "Label51"
            Label51.Size = New System.Drawing.Size(16, 8)
            Label51.TabIndex = 237
            Label51.Text = "01"
            Label52.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label52.Location = New System.Drawing.Point(99, 547)
            Label52.Name = "Label52"
            Label52.Size = New System.Drawing.Size(12, 8)
            Label52.TabIndex = 235
            Label52.Text = "1"
            Label54.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label54.Location = New System.Drawing.Point(128, 489)
            Label54.Name = "Label54"
            Label54.Size = New System.Drawing.Size(16, 8)
            Label54.TabIndex = 234
            Label54.Text = "2"
            Label56.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label56.Location = New System.Drawing.Point(98, 613)
            Label56.Name = "Label56"
            Label56.Size = New System.Drawing.Size(8, 8)
            Label56.TabIndex = 233
            Label56.Text = "2"
            ' The left column stacks the input captions from top to bottom: ν of prior ①´´ at y
            ' 205 and of ②´´ at 229, λ of ①´´ at 285 and of ②´´ at 354, then sample size n of
            ' population ① at 424 and of ② at 480. The headings Label76 to Label79 sit 16 pixels
            ' above the λ and n captions.
            Label62.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label62.Location = New System.Drawing.Point(11, 285)
            Label62.Name = "Label62"
            Label62.Size = New System.Drawing.Size(141, 16)
            Label62.TabIndex = 223
            Label62.Text = "尺度母数λ"
            Label63.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label63.Location = New System.Drawing.Point(8, 205)
            Label63.Name = "Label63"
            Label63.Size = New System.Drawing.Size(184, 16)
            Label63.TabIndex = 222
            Label63.Text = "事前分布①´´の自由度 ν"
            Label65.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label65.Location = New System.Drawing.Point(12, 424)
            Label65.Name = "Label65"
            Label65.Size = New System.Drawing.Size(172, 16)
            Label65.TabIndex = 220
            Label65.Text = "観測値標本数　ｎ"
            Label10.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label10.Location = New System.Drawing.Point(386, 106)
            Label10.Name = "Label10"
            Label10.Size = New System.Drawing.Size(8, 8)
            Label10.TabIndex = 244
            Label10.Text = "2"
            Label11.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label11.Location = New System.Drawing.Point(345, 106)
            Label11.Name = "Label11"
            Label11.Size = New System.Drawing.Size(8, 8)
            Label11.TabIndex = 245
            Label11.Text = "2"
            Label13.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label13.Location = New System.Drawing.Point(158, 158)
            Label13.Name = "Label13"
            Label13.Size = New System.Drawing.Size(16, 8)
            Label13.TabIndex = 246
            Label13.Text = "01"
            Label14.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label14.Location = New System.Drawing.Point(342, 114)
            Label14.Name = "Label14"
            Label14.Size = New System.Drawing.Size(16, 8)
            Label14.TabIndex = 247
            Label14.Text = "1"
            Label18.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label18.Location = New System.Drawing.Point(403, 120)
            Label18.Name = "Label18"
            Label18.Size = New System.Drawing.Size(8, 8)
            Label18.TabIndex = 248
            Label18.Text = "2"
            Label27.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label27.Location = New System.Drawing.Point(192, 158)
            Label27.Name = "Label27"
            Label27.Size = New System.Drawing.Size(16, 8)
            Label27.TabIndex = 249
            Label27.Text = "02"
            ' Label32 adds the 500 tick at x 848, 32 pixels past the 100 tick at 816, and ends the
            ' row captioned by Label36.
            Label32.Location = New System.Drawing.Point(848, 414)
            Label32.Name = "Label32"
            Label32.Size = New System.Drawing.Size(24, 16)
            Label32.TabIndex = 250
            Label32.Text = "500"
            '01(本文)
            Label34.BackColor = System.Drawing.SystemColors.ControlLightLight
            Label34.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label34.Location = New System.Drawing.Point(620, 472)
            Label34.Name = "Label34"
            Label34.Size = New System.Drawing.Size(16, 12)
            Label34.TabIndex = 252
            Label34.Text = "01"
            Label35.BackColor = System.Drawing.SystemColors.ControlLightLight
            Label35.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label35.Location = New System.Drawing.Point(624, 528)
            Label35.Name = "Label35"
            Label35.Size = New System.Drawing.Size(8, 12)
            Label35.TabIndex = 253
            Label35.Text = "2"
            Label33.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label33.Location = New System.Drawing.Point(14, 480)
            Label33.Name = "Label33"
            Label33.Size = New System.Drawing.Size(170, 16)
            Label33.TabIndex = 255
            Label33.Text = "観測値標本数　ｎ"
            Label43.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label43.Location = New System.Drawing.Point(100, 602)
            Label43.Name = "Label43"
            Label43.Size = New System.Drawing.Size(12, 8)
            Label43.TabIndex = 259
            Label43.Text = "2"
            Label61.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label61.Location = New System.Drawing.Point(168, 597)
            Label61.Name = "Label61"
            Label61.Size = New System.Drawing.Size(44, 16)
            Label61.TabIndex = 257
            Label61.Text = "0"
            Label61.TextAlign = System.Drawing.ContentAlignment.MiddleRight
            Label57.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label57.Location = New System.Drawing.Point(180, 237)
            Label57.Name = "Label57"
            Label57.Size = New System.Drawing.Size(16, 8)
            Label57.TabIndex = 262
            Label57.Text = "02"
            Label60.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label60.Location = New System.Drawing.Point(8, 229)
            Label60.Name = "Label60"
            Label60.Size = New System.Drawing.Size(188, 16)
            Label60.TabIndex = 261
            Label60.Text = "事前分布②´´の自由度 ν"
            Label66.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label66.Location = New System.Drawing.Point(90, 362)
            Label66.Name = "Label66"
            Label66.Size = New System.Drawing.Size(16, 8)
            Label66.TabIndex = 266
            Label66.Text = "02"
            Label67.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label67.Location = New System.Drawing.Point(14, 354)
            Label67.Name = "Label67"
            Label67.Size = New System.Drawing.Size(138, 16)
            Label67.TabIndex = 265
            Label67.Text = "尺度母数λ"
            Label68.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label68.Location = New System.Drawing.Point(168, 350)
            Label68.Name = "Label68"
            Label68.Size = New System.Drawing.Size(40, 16)
            Label68.TabIndex = 264
            Label68.Text = "0"
            Label68.TextAlign = System.Drawing.ContentAlignment.MiddleRight
            Label69.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label69.Location = New System.Drawing.Point(125, 433)
            Label69.Name = "Label69"
            Label69.Size = New System.Drawing.Size(16, 8)
            Label69.TabIndex = 267
            Label69.Text = "1"
            ' Label70 is the second choice, 288 by 80 at y 106, below Label9, which is 32 high
            ' from y 56 and so ends at 88. Its Japanese text covers the case where prior
            ' information on both variances comes as natural conjugate priors, inverse chi-square
            ' with degrees of freedom ν and scale λ. Label9 covers the case with no prior
            ' information.
            Label70.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label70.Location = New System.Drawing.Point(144, 106)
            Label70.Name = "Label70"
            Label70.Size = New System.Drawing.Size(288, 80)
            Label70.TabIndex = 268
            Label70.Text = "2つの正規母集団①②の分散σ　　,σ　　の事前情報が自然共役事前分布(σ　　,σ　　　はそれぞれ自由度ν 　,ν　  ,尺度母数λ 　,λ 　 の逆χ二乗分布に従う)①´´②´´)として得られている場合"
            Label9.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label9.Location = New System.Drawing.Point(144, 56)
            Label9.Name = "Label9"
            Label9.Size = New System.Drawing.Size(288, 32)
            Label9.TabIndex = 269
            Label9.Text = "2つの正規母集団①②の分散 についての事前情報が得られていない場合"

            Label71.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label71.Location = New System.Drawing.Point(399, 129)
            Label71.Name = "Label71"
            Label71.Size = New System.Drawing.Size(16, 8)
            Label71.TabIndex = 271
            Label71.Text = "02"
            Label72.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label72.Location = New System.Drawing.Point(363, 120)
            Label72.Name = "Label72"
            Label72.Size = New System.Drawing.Size(8, 8)
            Label72.TabIndex = 270
            Label72.Text = "2"
            Label73.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label73.Location = New System.Drawing.Point(302, 143)
            Label73.Name = "Label73"
            Label73.Size = New System.Drawing.Size(16, 8)
            Label73.TabIndex = 275
            Label73.Text = "02"
            Label74.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label74.Location = New System.Drawing.Point(361, 128)
            Label74.Name = "Label74"
            Label74.Size = New System.Drawing.Size(16, 8)
            Label74.TabIndex = 274
            Label74.Text = "01"
            Label75.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label75.Location = New System.Drawing.Point(268, 143)
            Label75.Name = "Label75"
            Label75.Size = New System.Drawing.Size(16, 8)
            Label75.TabIndex = 273
            Label75.Text = "01"
            ' Label76 to Label79 are headings over the λ and n captions. The English branch writes
            ' an English heading into Label76 and Label77 and a full-width space into Label78 and
            ' Label79, but it also hides all four, so in the English layout the lower captions
            ' alone carry the text.
            Label76.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label76.Location = New System.Drawing.Point(8, 269)
            Label76.Name = "Label76"
            Label76.Size = New System.Drawing.Size(116, 16)
            Label76.TabIndex = 277
            Label76.Text = "事前分布①´´の"
            Label77.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label77.Location = New System.Drawing.Point(8, 338)
            Label77.Name = "Label77"
            Label77.Size = New System.Drawing.Size(112, 16)
            Label77.TabIndex = 278
            Label77.Text = "事前分布②´´の"
            Label78.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label78.Location = New System.Drawing.Point(8, 408)
            Label78.Name = "Label78"
            Label78.Size = New System.Drawing.Size(116, 16)
            Label78.TabIndex = 279
            Label78.Text = "正規母集団①の"
            Label79.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label79.Location = New System.Drawing.Point(8, 464)
            Label79.Name = "Label79"
            Label79.Size = New System.Drawing.Size(116, 16)
            Label79.TabIndex = 280
            Label79.Text = "正規母集団②の"


            ' Label48 and Label53 hold the Japanese sentence endings that follow the bound values
            ' Label201 (y 438) and Label203 (y 510). They are right-aligned in boxes from 749 or
            ' 752 to 896, so their text ends just before the readout column at 912. The English
            ' branch replaces both with a single space.
            Label48.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label48.Location = New System.Drawing.Point(749, 438)
            Label48.Name = "Label48"
            Label48.Size = New System.Drawing.Size(147, 18)
            Label48.TabIndex = 285
            Label48.Text = "以下の値を取る確率"
            Label48.TextAlign = System.Drawing.ContentAlignment.MiddleRight
            Label53.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label53.Location = New System.Drawing.Point(752, 510)
            Label53.Name = "Label53"
            Label53.Size = New System.Drawing.Size(144, 18)
            Label53.TabIndex = 286
            Label53.Text = "以下の値を取る確率"
            Label53.TextAlign = System.Drawing.ContentAlignment.MiddleRight
            ' The gaps after σ, λ and ν in Label46 are filled by overlays inside its 456–656 by
            ' 438–456 box. Label96 and Label95 add superscript ２ at 476 and 572. The subscripts
            ' read 02, 01, 02 at 476, 500 and 524 (Label88, Label89, Label90), then 01, 02, 01 at
            ' 568, 596 and 620 (Label93, Label92, Label91). That is the order the English text
            ' writes inline: (σo2^2・λo1・νo2)/(σo1^2・λo2・νo1).
            Label46.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label46.Location = New System.Drawing.Point(456, 438)
            Label46.Name = "Label46"
            Label46.Size = New System.Drawing.Size(200, 18)
            Label46.TabIndex = 287
            Label46.Text = "(σ　λ　ν　)/(σ　λ　ν　)が"
            Label46.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
            ' Label55 and Label80 end with ≒ and are right-aligned in boxes from 752 to 912, so
            ' the sign sits directly before probValue and LabelPost at x 912. The English branch
            ' keeps only the ≒.
            Label55.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label55.Location = New System.Drawing.Point(752, 458)
            Label55.Name = "Label55"
            Label55.Size = New System.Drawing.Size(160, 18)
            Label55.TabIndex = 288
            Label55.Text = "以下の値を取る確率≒"
            Label55.TextAlign = System.Drawing.ContentAlignment.MiddleRight
            Label80.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label80.Location = New System.Drawing.Point(752, 530)
            Label80.Name = "Label80"
            Label80.Size = New System.Drawing.Size(160, 18)
            Label80.TabIndex = 289
            Label80.Text = "以下の値を取る確率≒"
            Label80.TextAlign = System.Drawing.ContentAlignment.MiddleRight
            ' LabelmaeFchi and LabelFchi get no Text in either branch. They sit at x 691 on the
            ' rows of probValue and LabelPost (y 458 and 530). The English branch moves both to
            ' 791, beyond the widened Label59 and Label58 boxes, which end at 756 and 760 there.
            LabelmaeFchi.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            LabelmaeFchi.Location = New System.Drawing.Point(691, 458)
            LabelmaeFchi.Name = "LabelmaeFchi"
            LabelmaeFchi.Size = New System.Drawing.Size(56, 20)
            LabelmaeFchi.TabIndex = 290
            LabelFchi.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            LabelFchi.Location = New System.Drawing.Point(691, 530)
            LabelFchi.Name = "LabelFchi"
            LabelFchi.Size = New System.Drawing.Size(56, 20)
            LabelFchi.TabIndex = 291
            ' Label58 is the posterior counterpart of Label59, 72 pixels lower at y 530. Its
            ' overlays are Label85 and Label35 (superscript 2 at x 596 and 624, y 528) and Label82
            ' and Label81 (2 and 1 at y 540), matching the English text σ2^2 /σ1^2.
            Label58.BackColor = System.Drawing.SystemColors.ControlLightLight
            Label58.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label58.Location = New System.Drawing.Point(460, 530)
            Label58.Name = "Label58"
            Label58.Size = New System.Drawing.Size(196, 23)
            Label58.TabIndex = 292
            Label58.Text = "⇒事後分布で分散σ /σ　が"
            Label81.BackColor = System.Drawing.SystemColors.ControlLightLight
            Label81.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label81.Location = New System.Drawing.Point(620, 540)
            Label81.Name = "Label81"
            Label81.Size = New System.Drawing.Size(12, 12)
            Label81.TabIndex = 295
            Label81.Text = "1"
            Label82.BackColor = System.Drawing.SystemColors.ControlLightLight
            Label82.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label82.Location = New System.Drawing.Point(592, 540)
            Label82.Name = "Label82"
            Label82.Size = New System.Drawing.Size(12, 12)
            Label82.TabIndex = 294
            Label82.Text = "2"
            Label83.BackColor = System.Drawing.SystemColors.ControlLightLight
            Label83.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label83.Location = New System.Drawing.Point(624, 458)
            Label83.Name = "Label83"
            Label83.Size = New System.Drawing.Size(8, 12)
            Label83.TabIndex = 297
            Label83.Text = "2"
            Label84.BackColor = System.Drawing.SystemColors.ControlLightLight
            Label84.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label84.Location = New System.Drawing.Point(596, 458)
            Label84.Name = "Label84"
            Label84.Size = New System.Drawing.Size(8, 12)
            Label84.TabIndex = 296
            Label84.Text = "2"
            Label85.BackColor = System.Drawing.SystemColors.ControlLightLight
            Label85.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label85.Location = New System.Drawing.Point(596, 528)
            Label85.Name = "Label85"
            Label85.Size = New System.Drawing.Size(8, 12)
            Label85.TabIndex = 298
            Label85.Text = "2"
            Label86.BackColor = System.Drawing.SystemColors.ControlLightLight
            Label86.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label86.Location = New System.Drawing.Point(588, 472)
            Label86.Name = "Label86"
            Label86.Size = New System.Drawing.Size(16, 12)
            Label86.TabIndex = 300
            Label86.Text = "02"
            Label87.BackColor = System.Drawing.SystemColors.ControlLightLight
            Label87.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label87.Location = New System.Drawing.Point(476, 516)
            Label87.Name = "Label87"
            Label87.Size = New System.Drawing.Size(8, 12)
            Label87.TabIndex = 299
            Label87.Text = "2"
            Label88.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label88.Location = New System.Drawing.Point(476, 446)
            Label88.Name = "Label88"
            Label88.Size = New System.Drawing.Size(16, 8)
            Label88.TabIndex = 301
            Label88.Text = "02"
            ' Label8 repeats Label46's layout 70 pixels lower (y 508 against 438) for the
            ' posterior ratio. Its subscripts Label87, Label94 and Label98 at 476, 500 and 528,
            ' then Label100, Label99 and Label97 at 572, 596 and 620, read 2, 1, 2 and 1, 2, 1.
            ' That is the order in the English text (σ2^2・λ1・ν2)/(σ1^2・λ2・ν1). Label102 and
            ' Label101 supply the superscript ２s.
            Label8.BackColor = System.Drawing.SystemColors.ControlLightLight
            Label8.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label8.Location = New System.Drawing.Point(456, 508)
            Label8.Name = "Label8"
            Label8.Size = New System.Drawing.Size(200, 18)
            Label8.TabIndex = 302
            Label8.Text = "(σ　λ　ν　)/(σ　λ　ν　)が"
            Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
            Label89.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label89.Location = New System.Drawing.Point(500, 446)
            Label89.Name = "Label89"
            Label89.Size = New System.Drawing.Size(16, 8)
            Label89.TabIndex = 303
            Label89.Text = "01"
            Label90.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label90.Location = New System.Drawing.Point(524, 446)
            Label90.Name = "Label90"
            Label90.Size = New System.Drawing.Size(16, 8)
            Label90.TabIndex = 304
            Label90.Text = "02"
            Label91.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label91.Location = New System.Drawing.Point(620, 448)
            Label91.Name = "Label91"
            Label91.Size = New System.Drawing.Size(16, 8)
            Label91.TabIndex = 305
            Label91.Text = "01"
            Label92.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label92.Location = New System.Drawing.Point(596, 448)
            Label92.Name = "Label92"
            Label92.Size = New System.Drawing.Size(16, 8)
            Label92.TabIndex = 306
            Label92.Text = "02"
            Label93.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label93.Location = New System.Drawing.Point(568, 448)
            Label93.Name = "Label93"
            Label93.Size = New System.Drawing.Size(16, 8)
            Label93.TabIndex = 307
            Label93.Text = "01"
            Label94.BackColor = System.Drawing.SystemColors.ControlLightLight
            Label94.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label94.Location = New System.Drawing.Point(500, 516)
            Label94.Name = "Label94"
            Label94.Size = New System.Drawing.Size(8, 12)
            Label94.TabIndex = 308
            Label94.Text = "1"
            Label95.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label95.Location = New System.Drawing.Point(572, 436)
            Label95.Name = "Label95"
            Label95.Size = New System.Drawing.Size(8, 12)
            Label95.TabIndex = 310
            Label95.Text = "２"
            Label96.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label96.Location = New System.Drawing.Point(476, 436)
            Label96.Name = "Label96"
            Label96.Size = New System.Drawing.Size(8, 12)
            Label96.TabIndex = 309
            Label96.Text = "２"
            Label97.BackColor = System.Drawing.SystemColors.ControlLightLight
            Label97.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label97.Location = New System.Drawing.Point(620, 516)
            Label97.Name = "Label97"
            Label97.Size = New System.Drawing.Size(8, 12)
            Label97.TabIndex = 314
            Label97.Text = "1"
            Label98.BackColor = System.Drawing.SystemColors.ControlLightLight
            Label98.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label98.Location = New System.Drawing.Point(528, 516)
            Label98.Name = "Label98"
            Label98.Size = New System.Drawing.Size(8, 12)
            Label98.TabIndex = 313
            Label98.Text = "2"
            Label99.BackColor = System.Drawing.SystemColors.ControlLightLight
            Label99.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label99.Location = New System.Drawing.Point(596, 516)
            Label99.Name = "Label99"
            Label99.Size = New System.Drawing.Size(8, 12)
            Label99.TabIndex = 312
            Label99.Text = "2"
            Label100.BackColor = System.Drawing.SystemColors.ControlLightLight
            Label100.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label100.Location = New System.Drawing.Point(572, 516)
            Label100.Name = "Label100"
            Label100.Size = New System.Drawing.Size(8, 12)
            Label100.TabIndex = 311
            Label100.Text = "1"
            Label101.BackColor = System.Drawing.SystemColors.ControlLightLight
            Label101.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label101.Location = New System.Drawing.Point(572, 504)
            Label101.Name = "Label101"
            Label101.Size = New System.Drawing.Size(8, 12)
            Label101.TabIndex = 316
            Label101.Text = "２"
            Label102.BackColor = System.Drawing.SystemColors.ControlLightLight
            Label102.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label102.Location = New System.Drawing.Point(476, 504)
            Label102.Name = "Label102"
            Label102.Size = New System.Drawing.Size(8, 12)
            Label102.TabIndex = 315
            Label102.Text = "２"
            ' Label5, Label16, Label28 and Label29, together with Label103 to Label115, Label45
            ' and the Labeljigo labels, form a formula block from x 284 to about 393 and y 422 to
            ' 514 whose text is symbols only. Neither visibility list includes any of its pieces,
            ' and the English branch assigns the same fonts and texts to its main labels, so the
            ' block looks alike in both layouts.
            Label5.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label5.Location = New System.Drawing.Point(284, 472)
            Label5.Name = "Label5"
            Label5.Size = New System.Drawing.Size(36, 18)
            Label5.TabIndex = 317
            Label5.Text = "λ ="
            Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
            Label16.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label16.Location = New System.Drawing.Point(284, 494)
            Label16.Name = "Label16"
            Label16.Size = New System.Drawing.Size(36, 18)
            Label16.TabIndex = 318
            Label16.Text = "λ ="
            Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
            Label28.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label28.Location = New System.Drawing.Point(284, 444)
            Label28.Name = "Label28"
            Label28.Size = New System.Drawing.Size(36, 18)
            Label28.TabIndex = 319
            Label28.Text = "ν ="
            Label28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
            ' The row at y 422 reads left to right: Label29 "ν =" (284), Label109 subscript 1
            ' (296, y 434), Label114 "ｎ -1" (320), Label115 subscript 1 (330, y 432), Labeljigo1
            ' "+ν" (356) and Labeljigo5 "01" (377, y 429). This gives ν1 = n1 - 1 + ν01. The row
            ' at y 444 repeats it with 2 and 02, using Label28, Label112, Label113, Label111,
            ' Labeljigo2 and Labeljigo6.
            Label29.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label29.Location = New System.Drawing.Point(284, 422)
            Label29.Name = "Label29"
            Label29.Size = New System.Drawing.Size(36, 18)
            Label29.TabIndex = 320
            Label29.Text = "ν ="
            Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
            Label104.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label104.Location = New System.Drawing.Point(320, 472)
            Label104.Name = "Label104"
            Label104.Size = New System.Drawing.Size(12, 16)
            Label104.TabIndex = 322
            Label104.Text = "S"
            Label105.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label105.Location = New System.Drawing.Point(320, 496)
            Label105.Name = "Label105"
            Label105.Size = New System.Drawing.Size(12, 16)
            Label105.TabIndex = 323
            Label105.Text = "S"

            ' The λ rows work the same way. At y 472 come Label5 "λ =", subscript 1 (Label110), S
            ' (Label104) with superscript 2 (Label103, y 472) and subscript 1 (Label108, y 482)
            ' stacked at x 332, then "+λ" (Labeljigo3) and 01 (Labeljigo7), giving λ1 = S1² + λ01.
            ' The row at y 494 uses Label16, Label45, Label105, Label107, Label106, Labeljigo4 and
            ' Labeljigo8 for index 2.
            Label103.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label103.Location = New System.Drawing.Point(332, 472)
            Label103.Name = "Label103"
            Label103.Size = New System.Drawing.Size(12, 8)
            Label103.TabIndex = 324
            Label103.Text = "2"
            Label106.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label106.Location = New System.Drawing.Point(332, 506)
            Label106.Name = "Label106"
            Label106.Size = New System.Drawing.Size(12, 8)
            Label106.TabIndex = 325
            Label106.Text = "2"
            Label107.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label107.Location = New System.Drawing.Point(332, 496)
            Label107.Name = "Label107"
            Label107.Size = New System.Drawing.Size(12, 8)
            Label107.TabIndex = 326
            Label107.Text = "2"
            Label108.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label108.Location = New System.Drawing.Point(332, 482)
            Label108.Name = "Label108"
            Label108.Size = New System.Drawing.Size(12, 8)
            Label108.TabIndex = 327
            Label108.Text = "1"
            Label109.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label109.Location = New System.Drawing.Point(296, 434)
            Label109.Name = "Label109"
            Label109.Size = New System.Drawing.Size(12, 8)
            Label109.TabIndex = 328
            Label109.Text = "1"
            Label110.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label110.Location = New System.Drawing.Point(296, 482)
            Label110.Name = "Label110"
            Label110.Size = New System.Drawing.Size(12, 8)
            Label110.TabIndex = 329
            Label110.Text = "1"
            Label111.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label111.Location = New System.Drawing.Point(329, 453)
            Label111.Name = "Label111"
            Label111.Size = New System.Drawing.Size(8, 8)
            Label111.TabIndex = 330
            Label111.Text = "2"
            Label112.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label112.Location = New System.Drawing.Point(296, 453)
            Label112.Name = "Label112"
            Label112.Size = New System.Drawing.Size(8, 8)
            Label112.TabIndex = 331
            Label112.Text = "2"
            Label113.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label113.Location = New System.Drawing.Point(320, 444)
            Label113.Name = "Label113"
            Label113.Size = New System.Drawing.Size(36, 16)
            Label113.TabIndex = 332
            Label113.Text = "ｎ -1"

            Label114.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label114.Location = New System.Drawing.Point(320, 422)
            Label114.Name = "Label114"
            Label114.Size = New System.Drawing.Size(36, 16)
            Label114.TabIndex = 333
            Label114.Text = "ｎ -1"
            Label115.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label115.Location = New System.Drawing.Point(330, 432)
            Label115.Name = "Label115"
            Label115.Size = New System.Drawing.Size(12, 8)
            Label115.TabIndex = 334
            Label115.Text = "1"
            Labeljigo4.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Labeljigo4.Location = New System.Drawing.Point(344, 496)
            Labeljigo4.Name = "Labeljigo4"
            Labeljigo4.Size = New System.Drawing.Size(32, 16)
            Labeljigo4.TabIndex = 335
            Labeljigo4.Text = "+λ"
            Labeljigo3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Labeljigo3.Location = New System.Drawing.Point(344, 474)
            Labeljigo3.Name = "Labeljigo3"
            Labeljigo3.Size = New System.Drawing.Size(32, 16)
            Labeljigo3.TabIndex = 336
            Labeljigo3.Text = "+λ"
            Labeljigo2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Labeljigo2.Location = New System.Drawing.Point(356, 444)
            Labeljigo2.Name = "Labeljigo2"
            Labeljigo2.Size = New System.Drawing.Size(32, 16)
            Labeljigo2.TabIndex = 337
            Labeljigo2.Text = "+ν"
            Labeljigo1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Labeljigo1.Location = New System.Drawing.Point(356, 422)
            Labeljigo1.Name = "Labeljigo1"
            Labeljigo1.Size = New System.Drawing.Size(32, 16)
            Labeljigo1.TabIndex = 338
            Labeljigo1.Text = "+ν"
            Labeljigo7.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Labeljigo7.Location = New System.Drawing.Point(367, 482)
            Labeljigo7.Name = "Labeljigo7"
            Labeljigo7.Size = New System.Drawing.Size(16, 8)
            Labeljigo7.TabIndex = 339
            Labeljigo7.Text = "01"
            Labeljigo5.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Labeljigo5.Location = New System.Drawing.Point(377, 429)
            Labeljigo5.Name = "Labeljigo5"
            Labeljigo5.Size = New System.Drawing.Size(16, 8)
            Labeljigo5.TabIndex = 340
            Labeljigo5.Text = "01"
            Labeljigo6.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Labeljigo6.Location = New System.Drawing.Point(377, 451)
            Labeljigo6.Name = "Labeljigo6"
            Labeljigo6.Size = New System.Drawing.Size(16, 8)
            Labeljigo6.TabIndex = 341
            Labeljigo6.Text = "02"
            Labeljigo8.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Labeljigo8.Location = New System.Drawing.Point(367, 504)
            Labeljigo8.Name = "Labeljigo8"
            Labeljigo8.Size = New System.Drawing.Size(16, 8)
            Labeljigo8.TabIndex = 342
            Labeljigo8.Text = "02"
            ' Label124 and Label125 are right-aligned in 342-wide boxes from 459, so their text
            ' ends at 801, just left of Label3 at 803 and Label4 at 805. By y they caption the
            ' blue prior row (580 against 582) and the red posterior row (612 against 614). The
            ' gaps in their Japanese ratio text are filled by the overlays set further down at y
            ' 577/592 and 609/622.
            Label124.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label124.Location = New System.Drawing.Point(459, 580)
            Label124.Name = "Label124"
            Label124.Size = New System.Drawing.Size(342, 18)
            Label124.TabIndex = 343
            Label124.Text = "分散の比(σ　λ　ν　)/(σ　λ　ν　)の事前分布"
            Label124.TextAlign = System.Drawing.ContentAlignment.MiddleRight
            Label125.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label125.Location = New System.Drawing.Point(459, 612)
            Label125.Name = "Label125"
            Label125.Size = New System.Drawing.Size(342, 18)
            Label125.TabIndex = 344
            Label125.Text = "分散の比(σ　λ　ν　)/(σ　λ　ν　)の事後分布"
            Label125.TextAlign = System.Drawing.ContentAlignment.MiddleRight

            ' The prior-row overlays read by x: Label126 02 (605), Label129 01 (625), Label1 02
            ' (645), Label127 01 (681), Label2 02 (701) and Label128 01 (724). Label64 and
            ' Label118 add superscript 2 at 609 and 685 on y 577. The sequence 02 01 02 over 01 02
            ' 01 follows the English text (σo2^2・λo1・νo2)/(σo1^2・λo2・νo1).
            Label1.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label1.Location = New System.Drawing.Point(645, 592)
            Label1.Name = "Label1"
            Label1.Size = New System.Drawing.Size(16, 8)
            Label1.TabIndex = 345
            Label1.Text = "02"
            Label2.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label2.Location = New System.Drawing.Point(701, 592)
            Label2.Name = "Label2"
            Label2.Size = New System.Drawing.Size(16, 8)
            Label2.TabIndex = 346
            Label2.Text = "02"

            Label126.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label126.Location = New System.Drawing.Point(605, 592)
            Label126.Name = "Label126"
            Label126.Size = New System.Drawing.Size(16, 8)
            Label126.TabIndex = 347
            Label126.Text = "02"
            Label127.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label127.Location = New System.Drawing.Point(681, 592)
            Label127.Name = "Label127"
            Label127.Size = New System.Drawing.Size(16, 8)
            Label127.TabIndex = 348
            Label127.Text = "01"
            Label128.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label128.Location = New System.Drawing.Point(724, 592)
            Label128.Name = "Label128"
            Label128.Size = New System.Drawing.Size(13, 8)
            Label128.TabIndex = 349
            Label128.Text = "01"
            Label129.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label129.Location = New System.Drawing.Point(625, 592)
            Label129.Name = "Label129"
            Label129.Size = New System.Drawing.Size(16, 8)
            Label129.TabIndex = 350
            Label129.Text = "01"
            ' The posterior row repeats this at y 622 with single digits: Label132 2 (609),
            ' Label135 1 (629), Label131 2 (649), Label134 1 (685), Label130 2 (705) and Label133
            ' 1 (725). Label119 and Label120 add the superscript 2 at y 609.
            Label130.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label130.Location = New System.Drawing.Point(705, 622)
            Label130.Name = "Label130"
            Label130.Size = New System.Drawing.Size(8, 12)
            Label130.TabIndex = 351
            Label130.Text = "2"
            Label131.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label131.Location = New System.Drawing.Point(649, 622)
            Label131.Name = "Label131"
            Label131.Size = New System.Drawing.Size(8, 12)
            Label131.TabIndex = 352
            Label131.Text = "2"
            Label132.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label132.Location = New System.Drawing.Point(609, 622)
            Label132.Name = "Label132"
            Label132.Size = New System.Drawing.Size(8, 12)
            Label132.TabIndex = 353
            Label132.Text = "2"
            Label133.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label133.Location = New System.Drawing.Point(725, 622)
            Label133.Name = "Label133"
            Label133.Size = New System.Drawing.Size(8, 12)
            Label133.TabIndex = 354
            Label133.Text = "1"
            Label134.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label134.Location = New System.Drawing.Point(685, 622)
            Label134.Name = "Label134"
            Label134.Size = New System.Drawing.Size(8, 12)
            Label134.TabIndex = 355
            Label134.Text = "1"
            Label135.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label135.Location = New System.Drawing.Point(629, 622)
            Label135.Name = "Label135"
            Label135.Size = New System.Drawing.Size(8, 12)
            Label135.TabIndex = 356
            Label135.Text = "1"
            ' Button5 ends the side column at y 118, directly under ButtonPO (95 + 23). Its
            ' caption is 初期表示 here and Refresh in English.
            Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
            Button5.Location = New System.Drawing.Point(0, 118)
            Button5.Name = "Button5"
            Button5.Size = New System.Drawing.Size(104, 23)
            Button5.TabIndex = 357
            Button5.Text = "初期表示"

            ' Label117 and Label116 head the two sum-of-squares inputs, each 180 by 32 at x 0 or
            ' 1. Label117L and Label116L below them (y 536 and 606) complete the Japanese caption
            ' with 偏差平方和S. In English the whole caption, with S1^2 or S2^2 written inline, goes
            ' into the heading at 9 points, and the L labels are hidden.
            Label116.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label116.Location = New System.Drawing.Point(1, 589)
            Label116.Name = "Label116"
            Label116.Size = New System.Drawing.Size(180, 32)
            Label116.TabIndex = 359
            Label116.Text = " 正規母集団②の観測値の "
            Label117.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label117.Location = New System.Drawing.Point(1, 520)
            Label117.Name = "Label117"
            Label117.Size = New System.Drawing.Size(180, 32)
            Label117.TabIndex = 358
            Label117.Text = " 正規母集団①の観測値の"
            Label45.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label45.Location = New System.Drawing.Point(296, 501)
            Label45.Name = "Label45"
            Label45.Size = New System.Drawing.Size(8, 8)
            Label45.TabIndex = 360
            Label45.Text = "2"
            Label64.BackColor = System.Drawing.SystemColors.ControlLightLight
            Label64.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label64.Location = New System.Drawing.Point(609, 577)
            Label64.Name = "Label64"
            Label64.Size = New System.Drawing.Size(8, 12)
            Label64.TabIndex = 361
            Label64.Text = "2"
            Label118.BackColor = System.Drawing.SystemColors.ControlLightLight
            Label118.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label118.Location = New System.Drawing.Point(685, 577)
            Label118.Name = "Label118"
            Label118.Size = New System.Drawing.Size(8, 12)
            Label118.TabIndex = 362
            Label118.Text = "2"
            Label119.BackColor = System.Drawing.SystemColors.ControlLightLight
            Label119.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label119.Location = New System.Drawing.Point(609, 609)
            Label119.Name = "Label119"
            Label119.Size = New System.Drawing.Size(8, 12)
            Label119.TabIndex = 363
            Label119.Text = "2"
            Label120.BackColor = System.Drawing.SystemColors.ControlLightLight
            Label120.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label120.Location = New System.Drawing.Point(685, 609)
            Label120.Name = "Label120"
            Label120.Size = New System.Drawing.Size(8, 12)
            Label120.TabIndex = 364
            Label120.Text = "2"
            ButtonPO.FlatStyle = System.Windows.Forms.FlatStyle.Flat
            ButtonPO.Location = New System.Drawing.Point(0, 95)
            ButtonPO.Name = "ButtonPO"
            ButtonPO.Size = New System.Drawing.Size(104, 23)
            ButtonPO.TabIndex = 365
            ButtonPO.Text = "画面を印刷する"
            ' Panelmid is a 1 by 4 pixel strip in the ControlText colour at (700, 300). It forms a
            ' tick mark just above the axis labels at y 304, under the centre of LabelHanbun.
            Panelmid.BackColor = System.Drawing.SystemColors.ControlText
            Panelmid.Location = New System.Drawing.Point(700, 300)
            Panelmid.Name = "Panelmid"
            Panelmid.Size = New System.Drawing.Size(1, 4)
            Panelmid.TabIndex = 366

            ' Label121, Label122, Label123 and Label136 carry the same caption, the unbiased
            ' sample variance of ②, at y 304, 376, 560 and 624. Both branches give them identical
            ' font and text and hide them, so this handler never shows them in either language.
            Label121.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label121.Location = New System.Drawing.Point(64, 304)
            Label121.Name = "Label121"
            Label121.Size = New System.Drawing.Size(96, 16)
            Label121.TabIndex = 367
            Label121.Text = "②の標本不偏分散"
            Label121.Visible = False

            Label122.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label122.Location = New System.Drawing.Point(64, 376)
            Label122.Name = "Label122"
            Label122.Size = New System.Drawing.Size(96, 16)
            Label122.TabIndex = 368
            Label122.Text = "②の標本不偏分散"
            Label122.Visible = False

            Label123.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label123.Location = New System.Drawing.Point(56, 560)
            Label123.Name = "Label123"
            Label123.Size = New System.Drawing.Size(96, 16)
            Label123.TabIndex = 369
            Label123.Text = "②の標本不偏分散"
            Label123.Visible = False

            Label136.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label136.Location = New System.Drawing.Point(56, 624)
            Label136.Name = "Label136"
            Label136.Size = New System.Drawing.Size(96, 16)
            Label136.TabIndex = 370
            Label136.Text = "②の標本不偏分散"
            Label136.Visible = False

            Label117L.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label117L.Location = New System.Drawing.Point(0, 536)
            Label117L.Name = "Label117L"
            Label117L.Size = New System.Drawing.Size(117, 25)
            Label117L.TabIndex = 372
            Label117L.Text = "　偏差平方和S"
            Label116L.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label116L.Location = New System.Drawing.Point(0, 606)
            Label116L.Name = "Label116L"
            Label116L.Size = New System.Drawing.Size(117, 25)
            Label116L.TabIndex = 373
            Label116L.Text = "　偏差平方和S"

            ' These are the same labels, in the same order, that the English branch hides. A label
            ' added to one list and not the other will keep the wrong visibility after a switch.
            Label10.Visible = True
            Label11.Visible = True
            Label12.Visible = True
            Label13.Visible = True
            Label14.Visible = True
            Label18.Visible = True
            Label18.Visible = True
            Label27.Visible = True
            Label43.Visible = True
            Label47.Visible = True
            Label50.Visible = True
            Label51.Visible = True
            Label52.Visible = True
            Label54.Visible = True
            Label56.Visible = True
            Label57.Visible = True
            Label66.Visible = True
            Label69.Visible = True
            Label71.Visible = True
            Label72.Visible = True
            Label73.Visible = True
            Label74.Visible = True
            Label75.Visible = True
            Label76.Visible = True
            Label77.Visible = True
            Label78.Visible = True
            Label79.Visible = True
            Label81.Visible = True
            Label82.Visible = True
            Label83.Visible = True
            Label84.Visible = True
            Label85.Visible = True
            Label86.Visible = True
            Label87.Visible = True
            Label88.Visible = True
            Label89.Visible = True
            Label90.Visible = True
            Label91.Visible = True
            Label92.Visible = True
            Label93.Visible = True
            Label94.Visible = True
            Label95.Visible = True
            Label96.Visible = True
            Label97.Visible = True
            Label98.Visible = True
            Label99.Visible = True
            Label100.Visible = True
            Label101.Visible = True
            Label102.Visible = True
            Label118.Visible = True
            Label119.Visible = True
            Label120.Visible = True
            Label126.Visible = True
            Label127.Visible = True
            Label128.Visible = True
            Label129.Visible = True
            Label130.Visible = True
            Label131.Visible = True
            Label132.Visible = True
            Label133.Visible = True
            Label134.Visible = True
            Label135.Visible = True

            Label1.Visible = True
            Label2.Visible = True
            Label34.Visible = True
            Label35.Visible = True
            Label64.Visible = True
            Label116L.Visible = True
            Label117L.Visible = True

            ' This handler sets only visibility on LabelLumdaNyu and LabelXin. They are hidden in
            ' the Japanese layout and shown in the English one.
            LabelLumdaNyu.Visible = False
            LabelXin.Visible = False

            ' Text with no qualifier is the form's own caption, so the title bar names the screen
            ' in the current language.
            Text = "２つの正規母集団の分散の比を推測する"
        ElseIf count = 1 Then
            ' The English branch mostly assigns Text and Font. Unlike the Japanese branch, it sets
            ' Location, Size, Name or TabIndex on only a few controls, so every other property
            ' keeps whatever value it last held.
            switch.Text = "JPN/EN"
            count = 0
            Label15.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label15.Text = "Select one of the following"
            Button4.Text = "Instructions"
            ' Button3 drops to 10 points and ButtonVer to 8 points as their captions lengthen. The
            ' Japanese branch restores 11.25 and 9.75.
            Button3.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Button3.Text = "Back to Menu"
            ButtonVer.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            ButtonVer.Text = "Version information"
            Button1.Text = "Note"
            ' In the legend only the colour words change. The brackets, commas, colons and F get
            ' their Japanese-layout characters again, and the four numeric cells are not touched.
            Label4.Text = "（Red）"
            Label3.Text = "（Blue）"
            Label25.Text = "）"
            Label24.Text = "）"
            Label23.Text = "，"
            Label22.Text = "，"
            Label21.Text = "（"
            Label20.Text = "（"
            Label6.Text = "："
            ' The longer English explanation keeps the 248 by 16 box that the Japanese branch
            ' gives Label26.
            Label26.Text = "(F(ｍ，ｎ) is F-distribution. DOF = ｍ, ｎ )"
            Label30.Text = "F"
            Label7.Text = "F"
            Label31.Text = "："
            ' Label36's English caption ends with arrows and keeps its 152 by 23 box. None of the
            ' tick numbers is rewritten.
            Label36.Text = "Change the scale on the horizontal axis ←→"
            ' The English reminder is longer, so its font drops from 11.25 to 9 points within the
            ' same 459-wide box, and it stays hidden.
            ChuiLabel.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            ChuiLabel.Text = "When calculating the probability, adjust the scale on the horizontal axis of the graph."
            ChuiLabel.Visible = False
            ' Label59 gets the whole English prior sentence, including "probability" and the ≦
            ' sign, in a 296-wide left-aligned box from 460 to 756. The row then reads on to
            ' LabelmaeFchi at 791, Label55's ≒ right-aligned to 912, and probValue.
            Label59.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label59.Location = New System.Drawing.Point(460, 458)
            Label59.Size = New System.Drawing.Size(296, 23)
            Label59.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
            Label59.Text = "⇒In prior diostribution, probability σo2^2 /σo1^2 ≦"
            Label49.Text = "Upper limit"
            ' In English the λ, ν and n captions carry their indices inline (λo1, νo1, ｎ1 and so
            ' on). The overlay digits Label50, Label51, Label57, Label66, Label69 and Label54 are
            ' hidden further down. Label65 and Label33 also drop to 9 points for their longer
            ' text.
            Label62.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label62.Text = "Scale of ①´´:λo1"
            Label63.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label63.Text = "DOF of ①´´: νo1"
            Label65.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label65.Text = "Observed sample saize of① :ｎ1"
            Label33.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label33.Text = "Observed sample saize of② :ｎ2"
            Label60.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label60.Text = "DOF of ②´´: νo2"
            Label67.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label67.Text = "Scale of ②´´:λo2"
            ' Label70's English text is far longer than the Japanese one and is set at 9 points in
            ' the same 288 by 80 box. Its σ, ν and λ indices are spelled inline, and the twelve
            ' overlays inside that box are hidden below.
            Label70.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label70.Text = "Prior information on two variances σ1^2 and σ2^2 of normal populations ①and② is obtained as σ1^2 and σ2^2 ～ natural conjugate prior distributions ①´and ②´.σo1^2～X^(-2)(νo1, λo1), σo2^2～X^(-2)(νo2, λo2), "
            Label9.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label9.Text = "No prior information on variances σ1^2 and σ2^2 of 2 normal populations ①②"
            Label76.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label76.Text = "Scale of ①´´:λo1"
            Label77.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label77.Text = "Scale of ②´´:λo2"
            Label78.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label78.Text = "　"
            Label79.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label79.Text = "　"
            Label48.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label48.Text = " "
            Label53.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label53.Text = " "
            ' Label46 widens from 200 by 18 to 300 by 23 and drops to 9 points, so it spans 456 to
            ' 756. Label201, moved to 750 further down, is 48 wide, so its right-aligned number
            ' ends at 798.
            Label46.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label46.Location = New System.Drawing.Point(456, 438)
            Label46.Size = New System.Drawing.Size(300, 23)
            Label46.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
            Label46.Text = "Probability (σo2^2・λo1・νo2)/(σo1^2・λo2・νo1)≦"
            Label55.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label55.Text = "≒"
            Label80.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label80.Text = "≒"
            ' Label58 becomes the 300-wide English posterior sentence ending at 760, matching the
            ' change to Label59. LabelFchi moves to 791 further down so it follows that sentence.
            Label58.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label58.Location = New System.Drawing.Point(460, 530)
            Label58.Size = New System.Drawing.Size(300, 23)
            Label58.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
            Label58.Text = "⇒In posterior diostribution, probability σ2^2 /σ1^2 ≦"
            ' Label8 widens to 300 by 18 at 9 points, like Label46, so its text can run to x 756
            ' on the row of Label203.
            Label8.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label8.Location = New System.Drawing.Point(456, 508)
            Label8.Size = New System.Drawing.Size(300, 18)
            Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
            Label8.Text = "Probability (σ2^2・λ1・ν2)/(σ1^2・λ2・ν1)≦"
            Label5.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label5.Text = "λ ="
            Label16.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label16.Text = "λ ="
            Label28.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label28.Text = "ν ="
            Label29.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label29.Text = "ν ="
            Label104.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label104.Text = "S"
            Label105.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label105.Text = "S"
            Label113.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label113.Text = "ｎ -1"
            Label114.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label114.Text = "ｎ -1"
            Labeljigo4.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Labeljigo4.Text = "+λ"
            Labeljigo3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Labeljigo3.Text = "+λ"
            Labeljigo2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Labeljigo2.Text = "+ν"
            Labeljigo1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Labeljigo1.Text = "+ν"

            ' Label24 and Label25 are widened to 300 by 18 and left-aligned between the Label124
            ' and Label125 updates. Label124 and Label125 themselves keep their 342-wide
            ' right-aligned boxes, so the inline English ratio text still ends at 801.
            Label124.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label24.Size = New System.Drawing.Size(300, 18)
            Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
            Label124.Text = "Prior disribution of (σo2^2・λo1・νo2)/(σo1^2・λo2・νo1)"
            Label125.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label25.Size = New System.Drawing.Size(300, 18)
            Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
            Label125.Text = "Posterior disribution of (σ2^2・λ1・ν2)/(σ1^2・λ2・ν1)"

            Button5.Text = "Refresh"
            Label116.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label116.Text = "Sum of squared deviations of the observed values on② ：  S2^2"
            Label117.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label117.Text = "Sum of squared deviations of the observed values on① ：  S1^2"

            ButtonPO.Text = "Print"

            Label121.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label121.Text = "②の標本不偏分散"
            Label121.Visible = False

            Label122.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label122.Text = "②の標本不偏分散"
            Label122.Visible = False

            Label123.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label123.Text = "②の標本不偏分散"
            Label123.Visible = False

            Label136.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label136.Text = "②の標本不偏分散"
            Label136.Visible = False

            Label203.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label203.Location = New System.Drawing.Point(700, 510)
            Label203.Size = New System.Drawing.Size(48, 18)
            Label203.TabIndex = 215
            Label203.TextAlign = System.Drawing.ContentAlignment.MiddleRight
            ' The prior readout moves from 695 to 750, while Label203 above
            ' moves only from 695 to 700. The Japanese branch puts both back at 695.
            Label201.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label201.Location = New System.Drawing.Point(750, 438)
            Label201.Name = "Label201"
            Label201.Size = New System.Drawing.Size(48, 18)
            Label201.TabIndex = 209
            Label201.TextAlign = System.Drawing.ContentAlignment.MiddleRight


            ' Both result-row labels shift 100 pixels right, from 691 to 791, keeping their y. At
            ' 56 wide they end at 847, short of the readout column at 912.
            LabelmaeFchi.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            LabelmaeFchi.Location = New System.Drawing.Point(791, 458)
            LabelmaeFchi.Name = "LabelmaeFchi"
            LabelmaeFchi.Size = New System.Drawing.Size(56, 20)
            LabelmaeFchi.TabIndex = 290
            LabelFchi.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            LabelFchi.Location = New System.Drawing.Point(791, 530)
            LabelFchi.Name = "LabelFchi"
            LabelFchi.Size = New System.Drawing.Size(56, 20)
            LabelFchi.TabIndex = 291

            ' The labels the Japanese branch shows are hidden here, in the same order. In English
            ' their digits are written inline in the larger captions instead.
            Label10.Visible = False
            Label11.Visible = False
            Label12.Visible = False
            Label13.Visible = False
            Label14.Visible = False
            Label18.Visible = False
            Label18.Visible = False
            Label27.Visible = False
            Label43.Visible = False
            Label47.Visible = False
            Label50.Visible = False
            Label51.Visible = False
            Label52.Visible = False
            Label54.Visible = False
            Label56.Visible = False
            Label57.Visible = False
            Label66.Visible = False
            Label69.Visible = False
            Label71.Visible = False
            Label72.Visible = False
            Label73.Visible = False
            Label74.Visible = False
            Label75.Visible = False
            Label76.Visible = False
            Label77.Visible = False
            Label78.Visible = False
            Label79.Visible = False
            Label81.Visible = False
            Label82.Visible = False
            Label83.Visible = False
            Label84.Visible = False
            Label85.Visible = False
            Label86.Visible = False
            Label87.Visible = False
            Label88.Visible = False
            Label89.Visible = False
            Label90.Visible = False
            Label91.Visible = False
            Label92.Visible = False
            Label93.Visible = False
            Label94.Visible = False
            Label95.Visible = False
            Label96.Visible = False
            Label97.Visible = False
            Label98.Visible = False
            Label99.Visible = False
            Label100.Visible = False
            Label101.Visible = False
            Label102.Visible = False

            Label118.Visible = False
            Label119.Visible = False
            Label120.Visible = False
            Label126.Visible = False
            Label127.Visible = False
            Label128.Visible = False
            Label129.Visible = False
            Label130.Visible = False
            Label131.Visible = False
            Label132.Visible = False
            Label133.Visible = False
            Label134.Visible = False
            Label135.Visible = False

            Label1.Visible = False
            Label2.Visible = False
            Label34.Visible = False
            Label35.Visible = False
            Label64.Visible = False
            Label116L.Visible = False
            Label117L.Visible = False

            ' LabelLumdaNyu and LabelXin are the only controls this handler shows in the English
            ' layout and hides in the Japanese one.
            LabelLumdaNyu.Visible = True
            LabelXin.Visible = True

            ' The English caption is much longer than the Japanese one and also spells out the
            ' notation for both populations' means and variances.
            Text = "Inference of variance ratio (σ2^2/σ1^2) on two normal populations.  N1(μ1, σ^2) and N2(μ2, σ^2) : Normal distribution, μ1 and μ2: mean, σ1^2 and σ2^2: variance)"
        Else
            ' This branch changes no control. Any value that is neither 0 nor 1 lands here and is
            ' reset to 0.
            count = 0
        End If 'countの制御文の終わり
    End Sub
End Class
