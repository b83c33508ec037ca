Partial Public Class Form10
    Inherits Form

    ''' <summary>
    ''' Switches the form between the Japanese and English layouts, with count as the state. When
    ''' count is 0 it applies Japanese and becomes 1. When count is 1 it applies English and goes
    ''' back to 0. Any other value only resets count to 0. count starts at 1, so the first
    ''' click applies English. The Japanese branch sets Location, Size, Font and
    ''' Text. The English branch mostly sets Font and Text, so it relies on the positions already in
    ''' place.
    ''' </summary>
    Private Sub switch_Click(sender As Object, e As EventArgs) Handles switch.Click
        ' The Japanese branch sets position, size and text for almost every control it touches. It
        ' can therefore be applied over either layout.
        If count = 0 Then
            ' Count moves to 1 before any control is touched, so if a later assignment in this
            ' branch throws, the next click still runs the English branch.
            count += 1
            ' The switch button's own caption changes with the layout: this branch writes "日/英"
            ' and the English branch writes "JPN/EN", so the caption shows which layout this
            ' method applied last.
            switch.Text = "日/英"
            ' Every font in this method passes GDI character set 128 (Shift-JIS), the set used for
            ' Japanese text with MS UI Gothic. New fonts should pass the same value to match the
            ' rest.
            Label15.Font = New Font("MS UI Gothic", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            ' Label15's box ends at y 29 (5+24), 6 pixels above Label8 at y 35. Both branches give
            ' it the same 11.25pt font, so only its text changes with the language.
            Label15.Location = New Point(136, 5)
            Label15.Size = New Size(264, 24)
            Label15.Text = "以下の2つのうちいずれかを選択してください"

            ' Label51 covers x 136–488 (136+352) and y 64–173 (64+109). The full-width spaces in
            ' this text are gaps for the 6–6.75pt subscript and superscript labels set further
            ' down, and all of their positions fall inside that rectangle. Changing this text or
            ' its font moves the gaps, so those labels must be moved to match.
            Label51.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            ' Label51 starts 10 pixels below the bottom of Label8 (35+19 = 54), so the two option
            ' descriptions stack without overlapping. The English branch keeps this box and only
            ' swaps the font to 9pt and the text.
            Label51.Location = New Point(136, 64)
            Label51.Size = New Size(352, 109)
            Label51.Text = "３つの正規母集団①②③についての事前情報が自然共役事前分布①´②´③´(①´②´③´の平均がそれぞれ平均μ 　  ,分散σ　 /ｎ 　、平均μ  　 ,分散σ 　/ｎ 　 、平均μ  　 ,分散σ 　/ｎ 　の正規分布に従い、σ　　　は未知で、それぞれ自由度ν 　,尺度母数λ 　 の逆χ二乗分布に従う)として得られている場合　λ 　=Ｓ　 ＋Ｓ 　＋Ｓ      , ν　　=ｎ　 +ｎ 　+ｎ   -3"
            ' Label8 is set to 9.5pt here and to 10pt in the English branch. Its 365-pixel width
            ' runs from x 134 to 499, a little past Label51's right edge at 488.
            Label8.Font = New Font("MS UI Gothic", 9.5!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label8.Location = New Point(134, 35)
            Label8.Size = New Size(365, 19)
            Label8.Text = "３つの正規母集団①②③についての事前情報が得られていない場合"

            ' The left-hand buttons form a 104-pixel-wide column at y 0, 24, 48 and 72. ButtonPO
            ' follows at 95 because Button1 is 23 tall (72+23).
            Button4.Location = New Point(0, 0)
            ' Neither branch sets Button4's font, so it keeps whatever font it already had, in
            ' both layouts.
            Button4.Size = New Size(104, 24)
            Button4.Text = "説明書を見る"

            ' Button3 uses 11.25pt in Japanese and 10pt in English. The font is written on every
            ' switch, so each branch fully decides this button's font.
            Button3.Font = New Font("MS UI Gothic", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Button3.Location = New Point(0, 24)
            Button3.Size = New Size(104, 24)
            Button3.Text = "Menuにもどる"

            ' ButtonVer uses 9.75pt here and drops to 8pt in the English branch, where its caption
            ' is longer. The 104×24 box is the same in both.
            ButtonVer.Font = New Font("MS UI Gothic", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            ButtonVer.Location = New Point(0, 48)
            ButtonVer.Size = New Size(104, 24)
            ButtonVer.Text = "バージョン情報"

            ' Button1 is 23 pixels tall, one less than the three buttons above it. Neither branch
            ' sets its font, and the two captions differ only in the capital letter.
            Button1.Location = New Point(0, 72)
            Button1.Size = New Size(104, 23)
            Button1.Text = "note"

            ' No ForeColor is set here. Whatever colour these tags last had stays in the Japanese
            ' layout.
            Label4.Location = New Point(785, 600)
            ' Label4 and Label3 share x 785 and a 44×16 box. They sit on the rows at y 600 and y
            ' 568, 32 pixels apart, the same spacing as Label2 and Label1.
            Label4.Size = New Size(44, 16)
            Label4.Text = "（赤線）"

            ' Label3 on the prior row at y 568 is the blue tag and Label4 on the posterior row at
            ' y 600 is the red one. This matches the paint handler, which draws the prior curve
            ' with the blue pen and the posterior curve with the red pen.
            Label3.Location = New Point(785, 568)
            Label3.Size = New Size(44, 16)
            Label3.Text = "（青線）"

            ' Label2 and Label1 are right-aligned and end at x 786 (490+296). Label4 and Label3
            ' start at x 785, so each caption runs straight into its line-colour tag.
            Label2.Font = New Font("MS UI Gothic", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label2.Location = New Point(490, 600)
            Label2.Size = New Size(296, 16)
            Label2.Text = "母集団の分散の事後分布"
            ' The English branch writes no TextAlign for Label2 or Label1. Once the right
            ' alignment is written here, it stays in force in the English layout too.
            Label2.TextAlign = ContentAlignment.TopRight

            Label1.Font = New Font("MS UI Gothic", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label1.Location = New Point(490, 568)
            Label1.Size = New Size(296, 16)
            Label1.Text = "母集団の分散の事前分布"
            Label1.TextAlign = ContentAlignment.TopRight

            ' Label26 spans x 624–936. Label28, set next, ends exactly at x 624 (600+24) and sits
            ' 8 pixels higher, so its "－２" lands just left of Label26's first character.
            Label26.Location = New Point(624, 632)
            Label26.Size = New Size(312, 16)
            Label26.Text = "(ν，λ)は自由度ν、尺度母数λの逆カイ二乗分布)"

            ' Label28, Label29 and Label5 carry the "－２" exponent of the inverse chi-square
            ' symbol. They are absent from both visibility lists, so they show in either language,
            ' and the English branch writes the same text.
            Label28.Font = New Font("MS UI Gothic", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label28.Location = New Point(600, 624)
            Label28.Size = New Size(24, 16)
            Label28.Text = "－２"

            Label29.Font = New Font("MS UI Gothic", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            ' Label29 and Label5 share x 849 and are only 8 pixels tall. They sit 8 pixels above
            ' the caption rows of Label1 (568) and Label2 (600), so they float at the top edge of
            ' those rows.
            Label29.Location = New Point(849, 560)
            Label29.Size = New Size(24, 8)
            Label29.Text = "－２"

            Label5.Font = New Font("MS UI Gothic", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label5.Location = New Point(849, 592)
            Label5.Size = New Size(24, 8)
            Label5.Text = "－２"

            ' Label36 is right-aligned within x 504–705 (504+201).
            Label36.Location = New Point(504, 408)
            ' Neither branch sets a font for Label36. The longer English text goes into the same
            ' 201-pixel right-aligned box.
            Label36.Size = New Size(201, 23)
            Label36.Text = "グラフ横軸のスケールを変える"
            Label36.TextAlign = ContentAlignment.TopRight

            ' Both branches hide ChuiLabel, so a language switch always clears the warning. It
            ' stays hidden until other code shows it again.
            ChuiLabel.Font = New Font("MS UI Gothic", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            ' Unlike Label4 and Label3, ChuiLabel gets its red colour in both branches, so its
            ' colour never depends on the order of switches.
            ChuiLabel.ForeColor = Color.Red
            ' ChuiLabel spans x 500–999, the same horizontal range as the plotted curve (pixels
            ' 500 to 1000 in the paint handler). At y 376 it sits below the zero line, which the
            ' paint handler draws at y 300.
            ChuiLabel.Location = New Point(500, 376)
            ChuiLabel.Size = New Size(499, 16)
            ChuiLabel.Text = "確率計算の際はグラフ横軸のスケールの調整を願います"
            ChuiLabel.Visible = False

            Label53.Font = New Font("MS UI Gothic", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            ' Label53 and Label46 end two rows 32 pixels apart (y 472 and 504). Each row begins
            ' with Label59 or Label58 at x 512 and has a "と" label at x 688, and each of these
            ' captions runs from x 760 to 928.
            Label53.Location = New Point(760, 504)
            Label53.Size = New Size(168, 18)
            Label53.Text = "の範囲で存在する確率≒"
            ' The English branch writes TextAlign again for Label53 and Label46 but not for
            ' Label55 and Label48. The centring of those two comes from here or from their earlier
            ' state.
            Label53.TextAlign = ContentAlignment.MiddleCenter

            Label55.Font = New Font("MS UI Gothic", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            ' Label55 and Label48 are 22 pixels wide (688–710). At the same 11.25pt they hold the
            ' single character "と" here and the word "to" in English.
            Label55.Location = New Point(688, 504)
            Label55.Size = New Size(22, 18)
            Label55.Text = "と"
            Label55.TextAlign = ContentAlignment.MiddleCenter

            Label46.Font = New Font("MS UI Gothic", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label46.Location = New Point(760, 472)
            Label46.Size = New Size(168, 18)
            Label46.Text = "の範囲で存在する確率≒"
            Label46.TextAlign = ContentAlignment.MiddleCenter

            Label48.Font = New Font("MS UI Gothic", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label48.Location = New Point(688, 472)
            Label48.Size = New Size(22, 18)
            Label48.Text = "と"
            Label48.TextAlign = ContentAlignment.MiddleCenter

            ' Label58 and Label59 end with a full-width space after σ. The "２" labels Label35
            ' (632, 496) and Label34 (632, 464) sit 120 pixels right of and 8 pixels above each
            ' caption's top, (512, 504) and (512, 472), so together they read as σ².
            Label58.Font = New Font("MS UI Gothic", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            ' The English branch shrinks Label58 and Label59 to 9pt and gives each a full
            ' sentence, but it keeps the 152×23 box set here.
            Label58.Location = New Point(512, 504)
            Label58.Size = New Size(152, 23)
            Label58.Text = "事後分布の分散σ　が"

            Label59.Font = New Font("MS UI Gothic", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label59.Location = New Point(512, 472)
            Label59.Size = New Size(152, 23)
            Label59.Text = "事前分布の分散σ　が"

            ' Label49 is right-aligned within x 502–578 (502+76) at y 328. Neither branch writes
            ' its font, and the English "Upper limit" goes into the same 76-pixel box.
            Label49.Location = New Point(502, 328)
            Label49.Size = New Size(76, 16)
            Label49.Text = "範囲上限"
            Label49.TextAlign = ContentAlignment.TopRight

            Label34.Font = New Font("MS UI Gothic", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            ' Label34 and Label35 are 8×12, taller than the 8-pixel subscript labels elsewhere in
            ' this branch. They share x 632, with rows 32 pixels apart.
            Label34.Location = New Point(632, 464)
            Label34.Size = New Size(8, 12)
            Label34.Text = "２"

            Label35.Font = New Font("MS UI Gothic", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label35.Location = New Point(632, 496)
            Label35.Size = New Size(8, 12)
            Label35.Text = "２"

            ' Label93, Label91 and Label76 are the subscripts 1, 2 and 3 of the x in Label80,
            ' Label45 and Label33. Each sits 12–15 pixels below its caption's top (435→449,
            ' 469→484, 506→518), near the right end of the 48-pixel caption.
            Label93.Font = New Font("MS UI Gothic", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            ' Label93 sits at x 227, while Label91 and Label76 sit at x 226. All three are 16×8.
            Label93.Location = New Point(227, 449)
            Label93.Size = New Size(16, 8)
            Label93.Text = "1"

            Label91.Font = New Font("MS UI Gothic", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label91.Location = New Point(226, 484)
            Label91.Size = New Size(16, 8)
            Label91.Text = "2"

            Label76.Font = New Font("MS UI Gothic", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label76.Location = New Point(226, 518)
            Label76.Size = New Size(16, 8)
            Label76.Text = "3"


            ' Label33, Label45 and Label80 share x 184 and a centred 48×16 box spanning x 184–232.
            ' The English branch drops their font to 9pt and writes text such as "x3 of ③" into
            ' the same 48-pixel width.
            Label33.Font = New Font("MS UI Gothic", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label33.Location = New Point(184, 506)
            Label33.Size = New Size(48, 16)
            Label33.Text = "平均x"
            Label33.TextAlign = ContentAlignment.TopCenter

            Label45.Font = New Font("MS UI Gothic", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label45.Location = New Point(184, 469)
            Label45.Size = New Size(48, 16)
            Label45.Text = "平均x"
            Label45.TextAlign = ContentAlignment.TopCenter

            Label80.Font = New Font("MS UI Gothic", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label80.Location = New Point(184, 435)
            Label80.Size = New Size(48, 16)
            Label80.Text = "平均x"
            Label80.TextAlign = ContentAlignment.TopCenter

            ' Label67, Label66 and Label99 ("01", "02", "03") are the subscripts of μ in Label69,
            ' Label68 and Label70. Each sits 12–13 pixels below its caption's top (177→189,
            ' 217→230, 258→270).
            Label66.Font = New Font("MS UI Gothic", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            ' Label66, Label67 and Label99 cover x 224–240. They overlap the last 15 pixels of the
            ' 66-pixel μ captions (173–239), so each subscript falls at the right end of the
            ' centred text.
            Label66.Location = New Point(224, 230)
            Label66.Size = New Size(16, 8)
            Label66.Text = "02"

            Label67.Font = New Font("MS UI Gothic", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label67.Location = New Point(224, 189)
            Label67.Size = New Size(16, 8)
            Label67.Text = "01"

            Label68.Font = New Font("MS UI Gothic", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            ' The μ captions are 40–41 pixels apart (177, 217, 258), close to the 40-pixel spacing
            ' of the prior sample-size pairs at y 168, 208 and 248.
            Label68.Location = New Point(173, 217)
            Label68.Size = New Size(66, 16)
            Label68.Text = "平均μ"
            Label68.TextAlign = ContentAlignment.TopCenter

            Label69.Font = New Font("MS UI Gothic", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label69.Location = New Point(173, 177)
            ' Label69 is the only control in this branch whose Name and TabIndex are written, as
            ' the string "Label69" and 422. Neither changes its position, size or text.
            Label69.Name = "Label69"
            Label69.Size = New Size(66, 16)
            Label69.TabIndex = 422
            Label69.Text = "平均μ"
            Label69.TextAlign = ContentAlignment.TopCenter

            Label99.Font = New Font("MS UI Gothic", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label99.Location = New Point(224, 270)
            Label99.Size = New Size(16, 8)
            Label99.Text = "03"

            Label70.Font = New Font("MS UI Gothic", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label70.Location = New Point(173, 258)
            Label70.Size = New Size(66, 16)
            Label70.Text = "平均μ"
            Label70.TextAlign = ContentAlignment.TopCenter

            ' Each prior sample-size caption spans two lines: Label89/Label107 at y 168/184,
            ' Label108/Label101 at 208/224, and Label103/Label78 at 248/264. The subscripts "01",
            ' "02" and "03" (Label106, Label100, Label77) sit at x 104, 8 pixels below the top of
            ' each second line.
            Label103.Font = New Font("MS UI Gothic", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            ' Label103's text ends with a full-width space, as does Label108 at y 208, while
            ' Label89 at y 168 has none.
            Label103.Location = New Point(8, 248)
            Label103.Size = New Size(122, 16)
            Label103.Text = "事前正規分布　"

            ' The observed sample-size captions pair Label87/Label109, Label81/Label110 and
            ' Label90/Label79. The second line is padded with leading spaces so that ｎ ends near x
            ' 120. There Label96 (119, 449), Label95 (120, 488) and Label75 (120, 521) add the
            ' subscripts 1, 2 and 3.
            Label90.Font = New Font("MS UI Gothic", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label90.Location = New Point(8, 496)
            Label90.Size = New Size(126, 16)
            Label90.Text = "③の観測値の"

            Label85.Font = New Font("MS UI Gothic", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            ' Label86 ("2", y 622) and Label85 ("3", y 632) sit 6 and 16 pixels below Label88's
            ' top at y 616. They are at x 210 and 207, at and just past the caption's right edge
            ' at x 208 (8+200).
            Label85.Location = New Point(207, 632)
            Label85.Size = New Size(16, 8)
            Label85.Text = "3"

            Label86.Font = New Font("MS UI Gothic", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label86.Location = New Point(210, 622)
            Label86.Size = New Size(16, 8)
            Label86.Text = "2"

            ' The sum-of-squares captions (Label111, Label98 and Label88 for ①②③, and Label74,
            ' Label64 and Label50 for ①´②´③´) are 200 wide and right-aligned, and they end in
            ' spaces. The spaces leave room before x 205–210, where an exponent "2" and a
            ' subscript label sit. For example, Label74 starts at y 306, with "2" at y 312 and
            ' "01" at y 321.
            Label88.Font = New Font("MS UI Gothic", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            ' The three observed sum-of-squares captions are 28 pixels tall, at y 554, 584 and
            ' 616, so their boxes do not overlap.
            Label88.Location = New Point(8, 616)
            Label88.Size = New Size(200, 28)
            ' Each observed caption ends in five spaces after S, while the prior captions Label74,
            ' Label64 and Label50 end in three. The prior subscripts take two characters ("01",
            ' "02", "03") where the observed ones take one ("1", "2", "3").
            Label88.Text = "③の観測値の偏差平方和S     "
            Label88.TextAlign = ContentAlignment.MiddleRight

            Label75.Font = New Font("MS UI Gothic", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label75.Location = New Point(120, 521)
            Label75.Size = New Size(16, 8)
            Label75.Text = "3"

            Label79.Font = New Font("MS UI Gothic", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            ' Label79, Label109 and Label110 are 130 wide, 4 more than their first lines Label90,
            ' Label81 and Label87 at 126.
            Label79.Location = New Point(8, 512)
            Label79.Size = New Size(130, 16)
            Label79.Text = "           標本数ｎ"

            Label77.Font = New Font("MS UI Gothic", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label77.Location = New Point(104, 272)
            Label77.Size = New Size(16, 8)
            Label77.Text = "03"

            Label78.Font = New Font("MS UI Gothic", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            ' The English branch writes "(prior distribution):ｎo3" at 9pt into this same 122-pixel
            ' box, as it does for Label101 and Label107.
            Label78.Location = New Point(8, 264)
            Label78.Size = New Size(122, 16)
            Label78.Text = "③´の標本数ｎ"

            Label81.Font = New Font("MS UI Gothic", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label81.Location = New Point(8, 464)
            Label81.Size = New Size(126, 16)
            Label81.Text = "②の観測値の"

            Label87.Font = New Font("MS UI Gothic", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label87.Location = New Point(8, 424)
            Label87.Size = New Size(126, 16)
            Label87.Text = "①の観測値の"

            Label89.Font = New Font("MS UI Gothic", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label89.Location = New Point(8, 168)
            Label89.Size = New Size(122, 16)
            Label89.Text = "事前正規分布"

            Label92.Font = New Font("MS UI Gothic", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            ' Label92 ("2", y 600) and Label97 ("2", y 592) sit 16 and 8 pixels below Label98's
            ' top at y 584. Label94 ("1", y 568) and Label105 ("2", y 560) do the same for
            ' Label111 at y 554, at 14 and 6 pixels.
            Label92.Location = New Point(207, 600)
            Label92.Size = New Size(16, 8)
            Label92.Text = "2"

            Label94.Font = New Font("MS UI Gothic", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label94.Location = New Point(208, 568)
            Label94.Size = New Size(16, 8)
            Label94.Text = "1"

            Label95.Font = New Font("MS UI Gothic", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label95.Location = New Point(120, 488)
            Label95.Size = New Size(16, 8)
            Label95.Text = "2"

            Label96.Font = New Font("MS UI Gothic", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            ' Label96 sits at x 119, one pixel left of Label95 and Label75 at x 120. Their drops
            ' below the second caption lines (440→449, 480→488, 512→521) are 9, 8 and 9 pixels.
            Label96.Location = New Point(119, 449)
            Label96.Size = New Size(16, 8)
            Label96.Text = "1"

            Label97.Font = New Font("MS UI Gothic", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label97.Location = New Point(210, 592)
            Label97.Size = New Size(16, 8)
            Label97.Text = "2"

            Label98.Font = New Font("MS UI Gothic", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label98.Location = New Point(8, 584)
            Label98.Size = New Size(200, 28)
            Label98.Text = "②の観測値の偏差平方和S     "
            Label98.TextAlign = ContentAlignment.MiddleRight

            Label100.Font = New Font("MS UI Gothic", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            ' Label106, Label100 and Label77 are at y 192, 232 and 272, 40 pixels apart, the same
            ' spacing as the second caption lines they follow.
            Label100.Location = New Point(104, 232)
            Label100.Size = New Size(16, 8)
            Label100.Text = "02"

            Label101.Font = New Font("MS UI Gothic", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label101.Location = New Point(8, 224)
            Label101.Size = New Size(122, 16)
            Label101.Text = "②´の標本数ｎ"

            Label105.Font = New Font("MS UI Gothic", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label105.Location = New Point(210, 560)
            Label105.Size = New Size(16, 8)
            Label105.Text = "2"

            Label106.Font = New Font("MS UI Gothic", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label106.Location = New Point(104, 192)
            Label106.Size = New Size(16, 8)
            Label106.Text = "01"

            Label107.Font = New Font("MS UI Gothic", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label107.Location = New Point(8, 184)
            Label107.Size = New Size(122, 16)
            Label107.Text = "①´の標本数ｎ"

            Label108.Font = New Font("MS UI Gothic", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label108.Location = New Point(8, 208)
            Label108.Size = New Size(122, 16)
            Label108.Text = "事前正規分布　"

            Label109.Font = New Font("MS UI Gothic", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label109.Location = New Point(8, 440)
            Label109.Size = New Size(130, 16)
            Label109.Text = "           標本数ｎ"

            Label110.Font = New Font("MS UI Gothic", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label110.Location = New Point(8, 480)
            Label110.Size = New Size(130, 16)
            Label110.Text = "           標本数ｎ"

            Label111.Font = New Font("MS UI Gothic", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label111.Location = New Point(8, 554)
            Label111.Size = New Size(200, 28)
            Label111.Text = "①の観測値の偏差平方和S     "
            Label111.TextAlign = ContentAlignment.MiddleRight

            Label19.Font = New Font("MS UI Gothic", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            ' Label19 ("03", y 384) and Label43 ("2", y 374) sit 16 and 6 pixels below Label50's
            ' top at y 368. For Label64 at y 336 the pair is Label56 at y 352 and Label61 at y
            ' 344, 16 and 8 pixels below.
            Label19.Location = New Point(205, 384)
            Label19.Size = New Size(16, 8)
            Label19.Text = "03"

            Label43.Font = New Font("MS UI Gothic", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label43.Location = New Point(208, 374)
            Label43.Size = New Size(16, 8)
            Label43.Text = "2"

            Label50.Font = New Font("MS UI Gothic", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label50.Location = New Point(8, 368)
            Label50.Size = New Size(200, 28)
            ' The prior sum-of-squares rows at y 306, 336 and 368 are 28 tall. Their boxes end at
            ' 334, 364 and 396, which leaves 2 and 4 pixels before the next row.
            Label50.Text = "③´の観測値の偏差平方和S   "
            Label50.TextAlign = ContentAlignment.MiddleRight

            Label56.Font = New Font("MS UI Gothic", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label56.Location = New Point(205, 352)
            Label56.Size = New Size(16, 8)
            Label56.Text = "02"

            Label60.Font = New Font("MS UI Gothic", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            ' Label60 sits at x 206, between the x 205 of Label19 and Label56 and the x 208 of the
            ' exponent labels.
            Label60.Location = New Point(206, 321)
            Label60.Size = New Size(16, 8)
            Label60.Text = "01"

            Label61.Font = New Font("MS UI Gothic", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label61.Location = New Point(208, 344)
            Label61.Size = New Size(16, 8)
            Label61.Text = "2"

            Label64.Font = New Font("MS UI Gothic", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label64.Location = New Point(8, 336)
            Label64.Size = New Size(200, 28)
            Label64.Text = "②´の観測値の偏差平方和S   "
            Label64.TextAlign = ContentAlignment.MiddleRight

            Label65.Font = New Font("MS UI Gothic", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label65.Location = New Point(208, 312)
            Label65.Size = New Size(16, 8)
            Label65.Text = "2"

            Label74.Font = New Font("MS UI Gothic", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label74.Location = New Point(8, 306)
            Label74.Size = New Size(200, 28)
            Label74.Text = "①´の観測値の偏差平方和S   "
            Label74.TextAlign = ContentAlignment.MiddleRight

            ' Label143 gets a font, position and size here but no text, so its current text is
            ' kept.
            Label143.Font = New Font("MS UI Gothic", 6.0!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            ' Label143 shares x 464 with Label83 ("0", y 96) and Label84 ("2", y 88) and sits 14
            ' pixels below Label83. It is in both visibility lists, so it hides and shows with the
            ' other overlay labels even though this method never writes its text.
            Label143.Location = New Point(464, 110)
            Label143.Size = New Size(8, 8)

            Label144.Font = New Font("MS UI Gothic", 6.0!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            ' Label144 is in neither visibility list, unlike the other "0" labels, so a language
            ' switch leaves its Visible state as it was. It sits 6 pixels below Label10 ("2",
            ' 281,103), which is in both lists.
            Label144.Location = New Point(276, 109)
            Label144.Size = New Size(8, 8)
            Label144.Text = "0"
            Label144.TextAlign = ContentAlignment.MiddleCenter

            Label117.Font = New Font("MS UI Gothic", 6.0!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            ' Label117 ("0", 152,96) sits 8 pixels below Label27 ("2", 152,88) at the same x.
            ' Label73 under Label82 at x 304, and Label83 under Label84 at x 464, repeat that
            ' stacking.
            Label117.Location = New Point(152, 96)
            Label117.Size = New Size(8, 8)
            Label117.Text = "0"
            Label117.TextAlign = ContentAlignment.MiddleCenter

            Label142.Font = New Font("MS UI Gothic", 6.0!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            ' Along y 136, Label72, Label52, Label54, Label57, Label142, Label114, Label112 and
            ' Label9 run from x 152 to 400. The "2" labels Label62, Label63 and Label71 sit 8
            ' pixels above them at y 128, at x 184, 224 and 256.
            Label142.Location = New Point(296, 136)
            Label142.Size = New Size(8, 8)
            Label142.Text = "0"
            Label142.TextAlign = ContentAlignment.MiddleCenter

            Label116.Font = New Font("MS UI Gothic", 6.0!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            ' Label116 at (208,120) is the only overlay label on y 120, between the y 109 row and
            ' the y 128 row.
            Label116.Location = New Point(208, 120)
            Label116.Size = New Size(8, 8)
            Label116.Text = "0"
            Label116.TextAlign = ContentAlignment.MiddleCenter

            Label114.Font = New Font("MS UI Gothic", 6.0!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            ' Label114 is the only two-character label set to 6pt. The other "01", "02" and "03"
            ' labels in this area use 6.75pt, and every "0" label uses 6pt.
            Label114.Location = New Point(330, 136)
            Label114.Size = New Size(14, 8)
            Label114.Text = "01"
            Label114.TextAlign = ContentAlignment.MiddleCenter

            Label112.Font = New Font("MS UI Gothic", 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label112.Location = New Point(360, 136)
            Label112.Size = New Size(14, 8)
            Label112.Text = "02"
            Label112.TextAlign = ContentAlignment.MiddleCenter

            Label9.Font = New Font("MS UI Gothic", 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            ' Two-character labels here are 13–16 wide and single characters are 8 wide. Label11,
            ' at 13, is the narrowest of the two-character ones.
            Label9.Location = New Point(386, 136)
            Label9.Size = New Size(14, 8)
            Label9.Text = "03"
            Label9.TextAlign = ContentAlignment.MiddleCenter

            Label10.Font = New Font("MS UI Gothic", 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            ' Label10 at y 103 is the only "2" label that is not at y 88 or y 128.
            Label10.Location = New Point(281, 103)
            Label10.Size = New Size(8, 8)
            Label10.Text = "2"
            Label10.TextAlign = ContentAlignment.MiddleCenter

            Label11.Font = New Font("MS UI Gothic", 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            ' This branch writes no TextAlign for Label11, Label12, Label13, Label14, Label18,
            ' Label47, Label52, Label54 or Label57, so their alignment stays as it was. The
            ' single-character overlay labels and Label114, Label112 and Label9 are centred here.
            Label11.Location = New Point(144, 109)
            Label11.Size = New Size(13, 8)
            Label11.Text = "03"

            Label12.Font = New Font("MS UI Gothic", 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            ' Along y 96, Label117, Label47, Label13, Label73, Label14, Label12 and Label83 sit at
            ' x 152, 178, 240, 304, 336, 400 and 464.
            Label12.Location = New Point(400, 96)
            Label12.Size = New Size(14, 8)
            Label12.Text = "03"

            Label13.Font = New Font("MS UI Gothic", 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label13.Location = New Point(240, 96)
            Label13.Size = New Size(16, 8)
            Label13.Text = "02"

            Label14.Font = New Font("MS UI Gothic", 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label14.Location = New Point(336, 96)
            Label14.Size = New Size(16, 8)
            Label14.Text = "02"

            Label18.Font = New Font("MS UI Gothic", 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            ' Label18 at y 80 is the highest overlay label, 16 pixels above the y 96 row and 16
            ' below Label51's top at 64.
            Label18.Location = New Point(424, 80)
            Label18.Size = New Size(16, 8)
            Label18.Text = "01"

            Label27.Font = New Font("MS UI Gothic", 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label27.Location = New Point(152, 88)
            Label27.Size = New Size(8, 8)
            Label27.Text = "2"
            Label27.TextAlign = ContentAlignment.MiddleCenter

            Label47.Font = New Font("MS UI Gothic", 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label47.Location = New Point(178, 96)
            Label47.Size = New Size(16, 8)
            Label47.Text = "01"

            Label52.Font = New Font("MS UI Gothic", 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label52.Location = New Point(180, 136)
            Label52.Size = New Size(16, 8)
            Label52.Text = "01"

            Label54.Font = New Font("MS UI Gothic", 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label54.Location = New Point(216, 136)
            Label54.Size = New Size(16, 8)
            Label54.Text = "02"

            Label57.Font = New Font("MS UI Gothic", 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label57.Location = New Point(254, 136)
            Label57.Size = New Size(14, 8)
            Label57.Text = "03"

            Label62.Font = New Font("MS UI Gothic", 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label62.Location = New Point(184, 128)
            Label62.Size = New Size(8, 8)
            Label62.Text = "2"
            Label62.TextAlign = ContentAlignment.MiddleCenter

            Label63.Font = New Font("MS UI Gothic", 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label63.Location = New Point(224, 128)
            Label63.Size = New Size(8, 8)
            Label63.Text = "2"
            Label63.TextAlign = ContentAlignment.MiddleCenter

            Label71.Font = New Font("MS UI Gothic", 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label71.Location = New Point(256, 128)
            Label71.Size = New Size(8, 8)
            Label71.Text = "2"
            Label71.TextAlign = ContentAlignment.MiddleCenter

            Label72.Font = New Font("MS UI Gothic", 6.0!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label72.Location = New Point(152, 136)
            Label72.Size = New Size(8, 8)
            Label72.Text = "0"
            Label72.TextAlign = ContentAlignment.MiddleCenter

            Label73.Font = New Font("MS UI Gothic", 6.0!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label73.Location = New Point(304, 96)
            Label73.Size = New Size(8, 8)
            Label73.Text = "0"
            Label73.TextAlign = ContentAlignment.MiddleCenter

            Label82.Font = New Font("MS UI Gothic", 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label82.Location = New Point(304, 88)
            Label82.Size = New Size(8, 8)
            Label82.Text = "2"
            Label82.TextAlign = ContentAlignment.MiddleCenter

            Label83.Font = New Font("MS UI Gothic", 6.0!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label83.Location = New Point(464, 96)
            Label83.Size = New Size(8, 8)
            Label83.Text = "0"
            Label83.TextAlign = ContentAlignment.MiddleCenter

            Label84.Font = New Font("MS UI Gothic", 6.75!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label84.Location = New Point(464, 88)
            Label84.Size = New Size(8, 8)
            Label84.Text = "2"
            Label84.TextAlign = ContentAlignment.MiddleCenter

            ' Button5 only gets new text. Neither branch sets its position or size.
            Button5.Text = "初期表示"

            ' Label102 is right-aligned within x 500–672 at y 16. Neither branch writes its font,
            ' and the English text goes into the same box.
            Label102.Location = New Point(500, 16)
            Label102.Size = New Size(172, 16)
            Label102.Text = "平均の選択範囲をずらす"
            Label102.TextAlign = ContentAlignment.TopRight

            ButtonPO.Location = New Point(0, 95)
            ButtonPO.Size = New Size(104, 23)
            ButtonPO.Text = "画面を印刷する"

            ' Label104, Label113 and Label115 draw the bar of x̄ over the x in Label80, Label45
            ' and Label33, 6–10 pixels above each caption's top (427/435, 459/469, 500/506). They
            ' are in neither visibility list, so the bar shows in both languages. The English
            ' branch moves all three to x 183.
            Label104.Location = New Point(214, 427)
            Label104.Size = New Size(16, 6)
            Label104.Text = "―"
            Label104.TextAlign = ContentAlignment.TopCenter

            Label113.Location = New Point(214, 459)
            Label113.Size = New Size(16, 6)
            Label113.Text = "―"
            Label113.TextAlign = ContentAlignment.TopCenter

            Label115.Location = New Point(215, 500)
            Label115.Size = New Size(16, 6)
            Label115.Text = "―"
            Label115.TextAlign = ContentAlignment.TopCenter

            ' This list must name the same labels as the hide list in the English branch. A label
            ' in only one list keeps the visibility it had in the other language when the user
            ' switches back.
            Label9.Visible = True
            ' This list names 52 labels, each once. The hide list in the English branch names the
            ' same 52 in the same order.
            Label10.Visible = True
            Label11.Visible = True
            Label12.Visible = True
            Label13.Visible = True
            Label14.Visible = True
            Label18.Visible = True
            Label19.Visible = True
            Label27.Visible = True
            Label34.Visible = True
            Label35.Visible = True
            Label43.Visible = True
            Label47.Visible = True
            Label52.Visible = True
            Label54.Visible = True
            Label56.Visible = True
            Label57.Visible = True
            Label60.Visible = True
            Label61.Visible = True
            Label62.Visible = True
            Label63.Visible = True
            Label65.Visible = True
            Label66.Visible = True
            Label67.Visible = True
            Label71.Visible = True
            Label72.Visible = True
            Label73.Visible = True
            Label75.Visible = True
            Label76.Visible = True
            Label77.Visible = True
            Label82.Visible = True
            Label83.Visible = True
            Label84.Visible = True
            Label85.Visible = True
            Label86.Visible = True
            Label91.Visible = True
            Label92.Visible = True
            Label93.Visible = True
            Label94.Visible = True
            Label95.Visible = True
            Label96.Visible = True
            Label97.Visible = True
            Label99.Visible = True
            Label100.Visible = True
            Label105.Visible = True
            Label106.Visible = True
            Label112.Visible = True
            Label114.Visible = True
            Label116.Visible = True
            Label117.Visible = True
            Label142.Visible = True
            Label143.Visible = True

            ' Panel5 is the opposite of the subscript labels: hidden in Japanese, shown in
            ' English.
            Panel5.Visible = False

            ' The window title is the last thing each branch writes.
            Me.Text = "3つの正規母集団の分散が未知で等しい場合、3つの正規母集団の分散を推測する"
        ElseIf count = 1 Then
            ' For the English layout only the three bars get new coordinates. Every other control
            ' keeps the Location and Size it had before, whether set by the designer or by the
            ' Japanese branch.
            count = 0
            ' With count now 0 and the caption "JPN/EN", the next click runs the Japanese branch.
            switch.Text = "JPN/EN"
            ' Label15 keeps the same 11.25pt font in both layouts, so only the prompt text changes
            ' here.
            Label15.Font = New Font("MS UI Gothic", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label15.Text = "Select one of the following"
            Label8.Font = New Font("MS UI Gothic", 10.0!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            ' TabIndex changes only the ordering among controls, not placement or text. In this
            ' branch it is written for Label8, Label51 and the three bars.
            Label8.TabIndex = 54
            Label8.Text = "No prior information on 3 normal populations ①②and③"
            ' The English text starts with vbCrLf, which leaves the first line blank. Its inline
            ' notation, such as μo1 and σ^2, takes the place of the overlay labels hidden further
            ' down.
            Label51.Font = New Font("MS UI Gothic", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            ' Label51 gets TabIndex 498 and a 9pt font, 0.75pt smaller than in Japanese, while its
            ' 352×109 box stays the same.
            Label51.TabIndex = 498
            ' Every operand here is a String, so + joins the pieces just as & would.
            Label51.Text = vbCrLf & "Prior information on three normal populations ①②and③ is obtained as natural conjugate prior distributions ①´②´and③´.①´:N(μo1,σ^2/no1),②´：N(μo2,σ^2/no2)," + "③´:N(μo3,σ^2/no3), μo1,μo2,μo3:mean,σ^2/no1,σ^2/no2,σ^2/no3 :varience, σo^2 is unknown and ～X^(-2)(νo, λo). Scale λo=So1^2+So2^2+So3^2, DOF: νo=no1+no2+no3. " + " DOF=degrees of freedom, x*: mean of observed values."
            Button4.Text = "Instructions"
            Button3.Font = New Font("MS UI Gothic", 10.0!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Button3.Text = "Back to Menu"
            ButtonVer.Font = New Font("MS UI Gothic", 8.0!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            ButtonVer.Text = "Version information"
            Button1.Text = "Note"
            ' These colours are set only here, because the Japanese branch never touches
            ' ForeColor. After one switch to English, these tags stay red and blue in the Japanese
            ' layout as well.
            Label4.ForeColor = Color.Red
            Label4.Text = "（Red）"
            Label3.ForeColor = Color.Blue
            Label3.Text = "（Blue）"
            ' Label2 and Label1 keep 11.25pt. The longer English captions go into the same
            ' right-aligned 296-pixel boxes ending at x 786.
            Label2.Font = New Font("MS UI Gothic", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label2.Text = "posterior distribution of population variance"
            Label1.Font = New Font("MS UI Gothic", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label1.Text = "prior distribution of population variance"
            ' Neither branch writes Label26's font, and the English text uses the same 312-pixel
            ' box at (624,632).
            Label26.Text = "(ν，λ): inverse chi square dustribution, DOF:ν、Scale:λ)"
            ' Label16, Label30, Label7 and Label31 are written only in this branch. The Japanese
            ' branch leaves them with the text set here.
            Label16.Text = "（Χ"
            Label28.Text = "－２"
            Label29.Text = "－２"
            Label30.Text = "Χ"
            Label5.Text = "－２"
            Label7.Text = "Χ"
            Label31.Text = "："
            Label36.Text = "Change the scale on the horizontal axis ←→"
            ' ChuiLabel drops to 9pt in English from 11.25pt in Japanese. Its longer message uses
            ' the same 499-pixel width.
            ChuiLabel.Font = New Font("MS UI Gothic", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            ChuiLabel.ForeColor = Color.Red
            ChuiLabel.Text = "When calculating the probability, adjust the scale on the horizontal axis of the graph."
            ChuiLabel.Visible = False
            Label53.Font = New Font("MS UI Gothic", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            ' The exponent is written inline as σ^2 because Label34 and Label35 are hidden further
            ' down.
            Label53.Text = "the probability of σ^2≒"
            Label53.TextAlign = ContentAlignment.MiddleCenter
            Label55.Font = New Font("MS UI Gothic", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label55.Text = "to"
            Label46.Font = New Font("MS UI Gothic", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label46.Text = "the probability of σ^2≒"
            Label46.TextAlign = ContentAlignment.MiddleCenter
            Label48.Font = New Font("MS UI Gothic", 11.25!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label48.Text = "to"
            Label58.Font = New Font("MS UI Gothic", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label58.Text = "In posterior distribution of①②and③, in the range of"
            Label59.Font = New Font("MS UI Gothic", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label59.Text = "In prior distribution of①´②´and③´,in the range of"
            Label49.Text = "Upper limit"
            Label33.Font = New Font("MS UI Gothic", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label33.Text = "x3 of ③"
            Label45.Font = New Font("MS UI Gothic", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label45.Text = "x2 of ②"
            Label80.Font = New Font("MS UI Gothic", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label80.Text = "x1 of ①"
            ' Label68, Label69 and Label70 write μo1, μo2 and μo3 inline at 9pt in the same
            ' 66-pixel boxes. Their subscript labels Label67, Label66 and Label99 are in the hide
            ' list.
            Label68.Font = New Font("MS UI Gothic", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label68.Text = "μo2 of ②´"
            Label69.Font = New Font("MS UI Gothic", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label69.Text = "μo1 of ①´"
            Label70.Font = New Font("MS UI Gothic", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label70.Text = "μo3 of ③´"
            ' Each two-line prior caption reads "Sample size of①´" and then "(prior
            ' distribution):ｎo1", with the subscript written inline. Label106, Label100 and
            ' Label77 are hidden below.
            Label89.Font = New Font("MS UI Gothic", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label89.Text = "Sample size of①´"
            Label107.Font = New Font("MS UI Gothic", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label107.Text = "(prior distribution):ｎo1"
            Label108.Font = New Font("MS UI Gothic", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label108.Text = "Sample size of②´"
            Label101.Font = New Font("MS UI Gothic", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label101.Text = "(prior distribution):ｎo2"
            Label103.Font = New Font("MS UI Gothic", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label103.Text = "Sample size of③´"
            Label78.Font = New Font("MS UI Gothic", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label78.Text = "(prior distribution):ｎo3"
            ' Label74, Label64 and Label50 now end in inline text such as "So1^2" in place of
            ' trailing spaces, because the overlay "2" and "01"–"03" labels beside them are in the
            ' hide list.
            Label74.Font = New Font("MS UI Gothic", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label74.Text = "Sum of squared deviations of the observed values on①´ ： So1^2"
            Label64.Font = New Font("MS UI Gothic", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label64.Text = "Sum of squared deviations of the observed values on②´ ： So2^2"
            Label50.Font = New Font("MS UI Gothic", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label50.Text = "Sum of squared deviations of the observed values on③´ ： So3^2"
            ' The observed sample-size pairs put "Sample size of" on the first line and name the
            ' population with ｎ1–ｎ3 inline on the second. Label96, Label95 and Label75 are hidden
            ' below.
            Label87.Font = New Font("MS UI Gothic", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label87.Text = "Sample size of"
            Label109.Font = New Font("MS UI Gothic", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label109.Text = "observed values of①:ｎ1"
            Label81.Font = New Font("MS UI Gothic", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label81.Text = "Sample size of"
            Label110.Font = New Font("MS UI Gothic", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label110.Text = "observed values of②:ｎ2"
            Label90.Font = New Font("MS UI Gothic", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label90.Text = "Sample size of"
            Label79.Font = New Font("MS UI Gothic", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label79.Text = "observed values of③:ｎ3"
            ' The observed sum-of-squares captions end in S1^2–S3^2 inline. They keep the
            ' MiddleRight alignment and the 200×28 boxes set before.
            Label111.Font = New Font("MS UI Gothic", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label111.Text = "Sum of squared deviations of the observed values on① ： S1^2"
            Label98.Font = New Font("MS UI Gothic", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label98.Text = "Sum of squared deviations of the observed values on② ： S2^2"
            Label88.Font = New Font("MS UI Gothic", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label88.Text = "Sum of squared deviations of the observed values on③ ： S3^2"
            Button5.Text = "Refresh"
            Label102.Text = "Move the average range←→"
            ButtonPO.Text = "Print"
            ' These bars are the only controls the English branch moves: from x 214, 214 and 215
            ' to 183.
            Label104.Location = New Point(183, 427)
            ' The bars also get Name and TabIndex 528, 529 and 530 here. Their size and "―" text
            ' are the same as in the Japanese branch.
            Label104.Name = "Label104"
            Label104.Size = New Size(16, 6)
            Label104.TabIndex = 528
            Label104.Text = "―"
            Label104.TextAlign = ContentAlignment.TopCenter
            Label113.Location = New Point(183, 459)
            Label113.Name = "Label113"
            Label113.Size = New Size(16, 6)
            Label113.TabIndex = 529
            Label113.Text = "―"
            Label113.TextAlign = ContentAlignment.TopCenter
            Label115.Location = New Point(183, 500)
            Label115.Name = "Label115"
            Label115.Size = New Size(16, 6)
            Label115.TabIndex = 530
            Label115.Text = "―"
            Label115.TextAlign = ContentAlignment.TopCenter
            ' This list hides exactly the labels the Japanese branch shows, because the English
            ' captions write subscripts and exponents inline.
            Label9.Visible = False
            Label10.Visible = False
            Label11.Visible = False
            Label12.Visible = False
            Label13.Visible = False
            Label14.Visible = False
            Label18.Visible = False
            Label19.Visible = False
            Label27.Visible = False
            Label34.Visible = False
            Label35.Visible = False
            Label43.Visible = False
            Label47.Visible = False
            Label52.Visible = False
            Label54.Visible = False
            Label56.Visible = False
            Label57.Visible = False
            Label60.Visible = False
            Label61.Visible = False
            Label62.Visible = False
            Label63.Visible = False
            Label65.Visible = False
            Label66.Visible = False
            Label67.Visible = False
            Label71.Visible = False
            Label72.Visible = False
            Label73.Visible = False
            Label75.Visible = False
            Label76.Visible = False
            Label77.Visible = False
            Label82.Visible = False
            Label83.Visible = False
            Label84.Visible = False
            Label85.Visible = False
            Label86.Visible = False
            Label91.Visible = False
            Label92.Visible = False
            Label93.Visible = False
            Label94.Visible = False
            Label95.Visible = False
            Label96.Visible = False
            Label97.Visible = False
            Label99.Visible = False
            Label100.Visible = False
            Label105.Visible = False
            Label106.Visible = False
            Label112.Visible = False
            Label114.Visible = False
            Label116.Visible = False
            Label117.Visible = False
            Label142.Visible = False
            Label143.Visible = False
            ' Panel5 is written after the visibility list in both branches, so it is the last
            ' control touched before the window title.
            Panel5.Visible = True
            ' Writing Me.Text changes the form's title bar.
            Me.Text = "Inference of the variance of three normal populations (where the three groups' variances are unknown but their equality is known."
        Else
            ' Runs when count is neither 0 nor 1. It only resets count to 0.
            count = 0
        End If
    End Sub

End Class
