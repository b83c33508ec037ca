' Toggles the form's wording between Japanese and English from one click handler, with the
' form-level count choosing the branch and each branch writing the value that sends the next click
' to the other. The Japanese branch sets font, position and size for most controls. It also shows
' a group of tiny labels holding digits or dashes that sit in the blank spaces left inside the
' Japanese captions. The English branch writes those indices inline, such as μo1, λo22 and ｘ1, and
' hides the tiny labels. The English branch mostly changes only Text and Font, so positions and
' sizes from an earlier Japanese pass, or from the form's initial layout, stay in effect.
' ForeColor and BackColor assignments also persist, because each branch colours different labels.
Partial Class Form14
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Switches the form's language on each click. A count of 0 applies the Japanese captions and
    ''' full layout, then moves to 1. A count of 1, the starting value, applies the English
    ''' captions, then moves back to 0. Any other count only returns to 0.
    ''' </summary>
    Private Sub switch_Click(sender As Object, e As EventArgs) Handles switch.Click
        ' count is read once, and each branch writes it after the test. A click that finds 0
        ' leaves 1, and a click that finds 1 leaves 0, so successive clicks alternate between the
        ' two layouts.
        If count = 0 Then
            ' count is known to be 0 here, so this always stores 1 and routes the next click to
            ' the English branch.
            count = count + 1

            ' The toggle's own caption follows the language just applied: 日/英 here and JPN/EN in
            ' the English branch.
            switch.Text = "日/英"
            ' Every Font built in this handler uses the same family, style, point unit and 128
            ' character-set argument, so the two branches differ only in point size.
            Label15.Font = New Font("MS UI Gothic", 11.25, FontStyle.Regular, GraphicsUnit.Point, 128)
            Label15.Location = New Point(144, 32)
            Label15.Size = New Size(264, 24)
            Label15.Text = "以下の2つのうちいずれかを選択してください"
            ' Label11 and Label57 carry the same caption at y=616 and y=664. The index after ｘ in
            ' each comes from Label29 at (20,626) and Label51 at (19,674), positioned further
            ' down.
            Label11.Font = New Font("MS UI Gothic", 11.25, FontStyle.Regular, GraphicsUnit.Point, 128)
            Label11.Location = New Point(8, 616)
            Label11.Size = New Size(178, 32)
            Label11.Text = "ｘ  の観測値の偏差平方和"
            ' The left-hand buttons are stacked at x=0 with no gaps, each Y being the previous Y
            ' plus the previous height: Button5 0+24=24 for Button6, 24+24=48 for ButtonVer,
            ' 48+24=72 for Button8, 72+23=95 for ButtonPO and 95+23=118 for ButtonReSet. Changing
            ' one height means shifting every button below it.
            Button5.Location = New Point(0, 0)
            Button5.Size = New Size(104, 24)
            Button5.Text = "説明書を見る"
            Button6.Font = New Font("MS UI Gothic", 11.25, FontStyle.Regular, GraphicsUnit.Point, 128)
            Button6.Location = New Point(0, 24)
            Button6.Size = New Size(104, 24)
            Button6.Text = "Menuにもどる"
            ' ButtonVer gets 9.75 points here but 8 in the English branch. That branch keeps this
            ' 104 by 24 box, so its longer caption has to fit the same space.
            ButtonVer.Font = New Font("MS UI Gothic", 9.75, FontStyle.Regular, GraphicsUnit.Point, 128)
            ButtonVer.Location = New Point(0, 48)
            ButtonVer.Size = New Size(104, 24)
            ButtonVer.Text = "バージョン情報"
            Button8.Location = New Point(0, 72)
            Button8.Size = New Size(104, 23)
            Button8.Text = "note"
            ' Label4 and Label3 name a line colour. Their ForeColor is set only in the English
            ' branch, to Red and HotPink, while Label85 and Label118 get theirs only in this
            ' branch. A label's colour therefore depends on which branches have run at least once.
            Label4.Location = New Point(865, 652)
            Label4.Size = New Size(56, 16)
            Label4.Text = "(赤線）"
            Label3.Location = New Point(857, 564)
            Label3.Size = New Size(93, 16)
            Label3.Text = "（薄赤線）"
            ' Label1, Label2, Label86 and Label119 all use the same Japanese wording with a gap
            ' after μ. The element index comes from small labels at x≈654: Label73 (1) at y=573
            ' and Label87 (2) at y=620 for the prior rows, and Label40 at y=660 and Label24 at
            ' y=700 for the posterior rows. This handler sets no text for Label40 or Label24.
            Label2.Location = New Point(450, 652)
            Label2.Size = New Size(446, 16)
            Label2.Text = "二変量正規母集団の平均ベクトル要素μ　の事後分布："
            Label1.Location = New Point(450, 564)
            Label1.Size = New Size(446, 16)
            Label1.Text = "二変量正規母集団の平均ベクトル要素μ　の事前分布："
            ' Along y=668 the row reads Label6 at x=466, Label16 at 554 and Label18 at 683. Label6
            ' ends at 466+56=522, so a 32-pixel span up to 554 is left to whatever else occupies
            ' it. The rows at y=588, 628 and 708 follow the same pattern.
            Label16.Location = New Point(554, 668)
            Label16.Size = New Size(128, 16)
            Label16.Text = "の標準ｔ分布に従う。"
            Label6.Location = New Point(466, 668)
            Label6.Size = New Size(56, 16)
            Label6.Text = "は自由度"
            ' Label8 (01) and Label31 (02), in 6.75-point type at y=160, lie inside Label9's area
            ' from y=120 to 184 and fill the index gaps in its Japanese text. Label13 and Label36
            ' on the same row keep whatever text they already hold.
            Label31.Font = New Font("MS UI Gothic", 6.75, FontStyle.Regular, GraphicsUnit.Point, 128)
            Label31.Location = New Point(253, 160)
            Label31.Size = New Size(16, 8)
            Label31.Text = "02"
            Label36.Font = New Font("MS UI Gothic", 6.75, FontStyle.Regular, GraphicsUnit.Point, 128)
            Label36.Location = New Point(349, 160)
            Label36.Size = New Size(8, 8)
            Label18.Location = New Point(683, 668)
            Label18.Size = New Size(174, 15)
            Label18.Text = "事後分布の95％確信区間"
            ' Label26 and Label27 at x=452, y=328 and 360, get 78-pixel boxes here. The English
            ' branch only replaces their text with Upper limit and Lower limit.
            Label26.Location = New Point(452, 328)
            Label26.Size = New Size(78, 16)
            Label26.Text = "範囲上限"
            Label27.Location = New Point(452, 360)
            Label27.Size = New Size(78, 16)
            Label27.Text = "範囲下限"
            ' The rows at y=412, 444, 492 and 524 each build one sentence from separate labels.
            ' Reading left to right: a caption at x=448, a lower value at 616 (48 wide), と at 664
            ' (22 wide), an upper value at 688 (48 wide), the 確率≒ text at 736 (160 wide) and a
            ' result at 896. Because 616+48=664, 688+48=736 and 736+160=896, the pieces abut,
            ' apart from a 2-pixel gap after と.
            Label53.Font = New Font("MS UI Gothic", 12, FontStyle.Regular, GraphicsUnit.Point, 128)
            Label53.Location = New Point(736, 444)
            Label53.Size = New Size(160, 18)
            Label53.Text = "の間で存在する確率≒"
            Label53.TextAlign = ContentAlignment.MiddleCenter
            ' Label25 (y=412) and Label55 (y=444) are the と pieces of the two prior rows. The
            ' English branch turns them into "to" at 9 points within the same 22-pixel width.
            Label55.Font = New Font("MS UI Gothic", 12, FontStyle.Regular, GraphicsUnit.Point, 128)
            Label55.Location = New Point(664, 444)
            Label55.Size = New Size(22, 18)
            Label55.Text = "と"
            Label55.TextAlign = ContentAlignment.MiddleCenter
            Label45.Font = New Font("MS UI Gothic", 12, FontStyle.Regular, GraphicsUnit.Point, 128)
            Label45.Location = New Point(736, 412)
            Label45.Size = New Size(160, 18)
            Label45.Text = "の間で存在する確率≒"
            Label45.TextAlign = ContentAlignment.MiddleCenter
            Label25.Font = New Font("MS UI Gothic", 12, FontStyle.Regular, GraphicsUnit.Point, 128)
            Label25.Location = New Point(664, 412)
            Label25.Size = New Size(22, 18)
            Label25.Text = "と"
            Label25.TextAlign = ContentAlignment.MiddleCenter
            ' Label19's 0 at (140,200) falls within Label21's line at y=192 and supplies the index
            ' after ｎ. The English caption writes "no" inline instead.
            Label19.Font = New Font("MS UI Gothic", 8.25, FontStyle.Regular, GraphicsUnit.Point, 128)
            Label19.Location = New Point(140, 200)
            Label19.Size = New Size(16, 8)
            Label19.Text = "0"
            Label21.Font = New Font("MS UI Gothic", 11.25, FontStyle.Regular, GraphicsUnit.Point, 128)
            Label21.Location = New Point(8, 192)
            Label21.Size = New Size(193, 16)
            Label21.Text = "事前分布の標本数ｎ"
            ' Label14 (011) and Label33 (022) are the λ indices for Label23 at y=328 and Label50
            ' at y=385. Label20 and Label22 at x=69 supply the indices after Λ. Each caption box
            ' is 40 pixels high, and the digits land in its lower part, at y=358 and y=416.
            Label33.Font = New Font("MS UI Gothic", 8.25, FontStyle.Regular, GraphicsUnit.Point, 128)
            Label33.Location = New Point(162, 416)
            Label33.Size = New Size(24, 8)
            Label33.Text = "022"
            Label50.Font = New Font("MS UI Gothic", 11.25, FontStyle.Regular, GraphicsUnit.Point, 128)
            Label50.Location = New Point(8, 385)
            Label50.Size = New Size(168, 40)
            Label50.Text = "自然共役事前分布の尺度行列Λ　の対角要素λ"
            Label57.Font = New Font("MS UI Gothic", 11.25, FontStyle.Regular, GraphicsUnit.Point, 128)
            Label57.Location = New Point(8, 664)
            Label57.Size = New Size(178, 32)
            Label57.Text = "ｘ  の観測値の偏差平方和"
            ' Label62 (304 by 48) and Label9 (304 by 64) both start at x=136. Label35 and Label7
            ' at y=80, and Label58 and Label59 at y=64, lie inside Label62's area and fill the
            ' gaps after x and μ in its text.
            Label62.Font = New Font("MS UI Gothic", 11.25, FontStyle.Regular, GraphicsUnit.Point, 128)
            Label62.Location = New Point(136, 56)
            Label62.Size = New Size(304, 48)
            Label62.Text = "二変量正規母集団(確率変数x　、x　の平均ベクトル(μ　、μ　)、サンプル数ｎ、分散共分散行列Σ)についての事前情報が得られていない場合"
            Label9.Font = New Font("MS UI Gothic", 11.25, FontStyle.Regular, GraphicsUnit.Point, 128)
            Label9.Location = New Point(136, 120)
            Label9.Size = New Size(304, 64)
            Label9.Text = "二変量正規母集団の事後分布の自然共役事前分布の平均ベクトル、サンプル数、尺度行列がそれぞれ(μ 　 、μ 　 )　、ｎ　 、Λ　である場合"
            ' Label30 and Label66 share one Japanese caption ending in μ. Only the English texts
            ' distinguish them, as μo1 and μo2.
            Label30.Font = New Font("MS UI Gothic", 11.25, FontStyle.Regular, GraphicsUnit.Point, 128)
            Label30.Location = New Point(8, 224)
            Label30.Size = New Size(170, 32)
            Label30.Text = "自然共役事前分布の平均ベクトルの要素μ"
            Label66.Font = New Font("MS UI Gothic", 11.25, FontStyle.Regular, GraphicsUnit.Point, 128)
            Label66.Location = New Point(8, 280)
            Label66.Size = New Size(170, 32)
            Label66.Text = "自然共役事前分布の平均ベクトルの要素μ"
            Label10.Font = New Font("MS UI Gothic", 11.25, FontStyle.Regular, GraphicsUnit.Point, 128)
            Label10.Location = New Point(8, 464)
            Label10.Size = New Size(193, 16)
            Label10.Text = "観測値の標本数　ｎ"
            ' Label17 (1) at y=511 and Label54 (2) at y=562 give the index of the trailing ｘ in
            ' Label67 and Label68. Label52 and Label56 at x=19 give the index of the leading ｘ.
            Label17.Font = New Font("MS UI Gothic", 8.25, FontStyle.Regular, GraphicsUnit.Point, 128)
            Label17.Location = New Point(142, 511)
            Label17.Size = New Size(16, 8)
            Label17.Text = "1"
            Label67.Font = New Font("MS UI Gothic", 11.25, FontStyle.Regular, GraphicsUnit.Point, 128)
            Label67.Location = New Point(8, 501)
            Label67.Size = New Size(178, 32)
            Label67.Text = "ｘ　の観測値の平均 ｘ　"
            Label54.Font = New Font("MS UI Gothic", 8.25, FontStyle.Regular, GraphicsUnit.Point, 128)
            Label54.Location = New Point(142, 562)
            Label54.Size = New Size(16, 8)
            Label54.Text = "2"
            Label68.Font = New Font("MS UI Gothic", 11.25, FontStyle.Regular, GraphicsUnit.Point, 128)
            Label68.Location = New Point(8, 552)
            Label68.Size = New Size(178, 32)
            Label68.Text = "ｘ　の観測値の平均 ｘ　"
            ' Label71 (y=408) and Label72 (y=444) start the prior rows, and Label121 (y=484) and
            ' Label120 (y=524) start the posterior rows. Each row's μ index comes from Label41,
            ' Label39, Label34 and Label28 near x=590, at y=426, 464, 504 and 544, each inside its
            ' row's 32-pixel height.
            Label71.Font = New Font("MS UI Gothic", 9.75, FontStyle.Regular, GraphicsUnit.Point, 128)
            Label71.Location = New Point(448, 408)
            Label71.Size = New Size(176, 32)
            Label71.Text = "周辺事前分布で二変量正規分布の平均ベクトルの要素μ　が"
            Label72.Font = New Font("MS UI Gothic", 9.75, FontStyle.Regular, GraphicsUnit.Point, 128)
            Label72.Location = New Point(448, 444)
            Label72.Size = New Size(176, 32)
            Label72.Text = "周辺事前分布で二変量正規分布の平均ベクトルの要素μ　が"
            ' Label75/77/78 at y=588 and Label94/96/97 at y=628 form the two prior-distribution
            ' rows. They get only position, size and text, keeping their existing fonts.
            Label75.Location = New Point(713, 588)
            Label75.Size = New Size(144, 15)
            Label75.Text = "事前分布の95％確信区間"
            Label77.Location = New Point(585, 588)
            Label77.Size = New Size(128, 16)
            Label77.Text = "の標準ｔ分布に従う。"
            Label78.Location = New Point(497, 588)
            Label78.Size = New Size(56, 16)
            Label78.Text = "は自由度"
            Label73.Font = New Font("MS UI Gothic", 8.25, FontStyle.Regular, GraphicsUnit.Point, 128)
            Label73.Location = New Point(654, 573)
            Label73.Size = New Size(8, 8)
            Label73.Text = "1"
            Label8.Font = New Font("MS UI Gothic", 6.75, FontStyle.Regular, GraphicsUnit.Point, 128)
            Label8.Location = New Point(207, 160)
            Label8.Size = New Size(16, 8)
            Label8.Text = "01"
            Label14.Font = New Font("MS UI Gothic", 8.25, FontStyle.Regular, GraphicsUnit.Point, 128)
            Label14.Location = New Point(163, 358)
            Label14.Size = New Size(24, 8)
            Label14.Text = "011"
            Label23.Font = New Font("MS UI Gothic", 11.25, FontStyle.Regular, GraphicsUnit.Point, 128)
            Label23.Location = New Point(8, 328)
            Label23.Size = New Size(168, 40)
            Label23.Text = "自然共役事前分布の尺度行列Λ　の対角要素λ"
            Label38.Location = New Point(683, 708)
            Label38.Size = New Size(174, 15)
            Label38.Text = "事後分布の95％確信区間"
            Label83.Location = New Point(554, 708)
            Label83.Size = New Size(128, 16)
            Label83.Text = "の標準ｔ分布に従う。"
            Label84.Location = New Point(466, 708)
            Label84.Size = New Size(56, 16)
            Label84.Text = "は自由度"
            ' Blue is set only in this branch, so after the first Japanese pass Label85 stays blue
            ' in English too.
            Label85.ForeColor = Color.Blue
            Label85.Location = New Point(865, 692)
            Label85.Size = New Size(56, 16)
            Label85.Text = "(青線）"
            Label86.Location = New Point(450, 692)
            Label86.Size = New Size(446, 16)
            Label86.Text = "二変量正規母集団の平均ベクトル要素μ　の事後分布："
            Label87.Font = New Font("MS UI Gothic", 8.25, FontStyle.Regular, GraphicsUnit.Point, 128)
            Label87.Location = New Point(653, 620)
            Label87.Size = New Size(8, 8)
            Label87.Text = "2"
            Label94.Location = New Point(713, 628)
            Label94.Size = New Size(144, 15)
            Label94.Text = "事前分布の95％確信区間"
            Label96.Location = New Point(585, 628)
            Label96.Size = New Size(128, 16)
            Label96.Text = "の標準ｔ分布に従う。"
            Label97.Location = New Point(497, 628)
            Label97.Size = New Size(56, 16)
            Label97.Text = "は自由度"
            ' RoyalBlue is likewise set only here and persists across later English passes.
            Label118.ForeColor = Color.RoyalBlue
            Label118.Location = New Point(857, 612)
            Label118.Size = New Size(94, 16)
            Label118.Text = "（薄青線）"
            Label119.Location = New Point(450, 612)
            Label119.Size = New Size(446, 16)
            Label119.Text = "二変量正規母集団の平均ベクトル要素μ　の事前分布："
            Label120.Font = New Font("MS UI Gothic", 9.75, FontStyle.Regular, GraphicsUnit.Point, 128)
            Label120.Location = New Point(448, 524)
            Label120.Size = New Size(184, 32)
            Label120.Text = "周辺事後分布で二変量正規分布の平均ベクトルの要素μ　が"
            Label121.Font = New Font("MS UI Gothic", 9.75, FontStyle.Regular, GraphicsUnit.Point, 128)
            Label121.Location = New Point(448, 484)
            Label121.Size = New Size(184, 32)
            Label121.Text = "周辺事後分布で二変量正規分布の平均ベクトルの要素μ　が"
            Label122.Font = New Font("MS UI Gothic", 12, FontStyle.Regular, GraphicsUnit.Point, 128)
            Label122.Location = New Point(736, 524)
            Label122.Size = New Size(160, 18)
            Label122.Text = "の間で存在する確率≒"
            Label122.TextAlign = ContentAlignment.MiddleCenter
            ' LabelHanniL1/U1/L2/U2 and postValue2 receive font, position, size and right
            ' alignment but no text. The values they already display survive the language switch,
            ' and the English branch leaves them alone entirely.
            LabelHanniU2.Font = New Font("MS UI Gothic", 12, FontStyle.Regular, GraphicsUnit.Point, 128)
            LabelHanniU2.Location = New Point(688, 524)
            LabelHanniU2.Size = New Size(48, 18)
            LabelHanniU2.TextAlign = ContentAlignment.MiddleRight
            Label124.Font = New Font("MS UI Gothic", 12, FontStyle.Regular, GraphicsUnit.Point, 128)
            Label124.Location = New Point(664, 524)
            Label124.Size = New Size(22, 18)
            Label124.Text = "と"
            Label124.TextAlign = ContentAlignment.MiddleCenter
            LabelHanniL2.Font = New Font("MS UI Gothic", 12, FontStyle.Regular, GraphicsUnit.Point, 128)
            LabelHanniL2.Location = New Point(616, 524)
            LabelHanniL2.Size = New Size(48, 18)
            LabelHanniL2.TextAlign = ContentAlignment.MiddleRight
            ' postValue2 uses 14.25 points, larger than the 12-point text around it, and sits at
            ' x=896, directly after the 160-wide label ending at 896.
            postValue2.Font = New Font("MS UI Gothic", 14.25, FontStyle.Regular, GraphicsUnit.Point, 128)
            postValue2.Location = New Point(896, 524)
            postValue2.Size = New Size(80, 18)
            postValue2.TextAlign = ContentAlignment.MiddleRight
            Label127.Font = New Font("MS UI Gothic", 12, FontStyle.Regular, GraphicsUnit.Point, 128)
            Label127.Location = New Point(736, 492)
            Label127.Size = New Size(160, 18)
            Label127.Text = "の間で存在する確率≒"
            Label127.TextAlign = ContentAlignment.MiddleCenter
            LabelHanniU1.Font = New Font("MS UI Gothic", 12, FontStyle.Regular, GraphicsUnit.Point, 128)
            LabelHanniU1.Location = New Point(688, 492)
            LabelHanniU1.Size = New Size(48, 18)
            LabelHanniU1.TextAlign = ContentAlignment.MiddleRight
            Label129.Font = New Font("MS UI Gothic", 12, FontStyle.Regular, GraphicsUnit.Point, 128)
            Label129.Location = New Point(664, 492)
            Label129.Size = New Size(22, 18)
            Label129.Text = "と"
            Label129.TextAlign = ContentAlignment.MiddleCenter
            LabelHanniL1.Font = New Font("MS UI Gothic", 12, FontStyle.Regular, GraphicsUnit.Point, 128)
            LabelHanniL1.Location = New Point(616, 492)
            LabelHanniL1.Size = New Size(48, 18)
            LabelHanniL1.TextAlign = ContentAlignment.MiddleRight
            ' Label5 keeps this 96 by 16 box in English, where its text becomes "Move axis ←→".
            Label5.Location = New Point(536, 19)
            Label5.Size = New Size(96, 16)
            Label5.Text = "グラフ横軸をずらす"
            ButtonReSet.Location = New Point(0, 118)
            ButtonReSet.Size = New Size(104, 23)
            ButtonReSet.Text = "初期値にもどす"
            Label35.Font = New Font("MS UI Gothic", 8.25, FontStyle.Regular, GraphicsUnit.Point, 128)
            Label35.Location = New Point(191, 80)
            Label35.Size = New Size(8, 8)
            Label35.Text = "1"
            ' From here most small index labels get only font, position and size, so they show
            ' whatever text they held before the click.
            Label7.Font = New Font("MS UI Gothic", 8.25, FontStyle.Regular, GraphicsUnit.Point, 128)
            Label7.Location = New Point(226, 80)
            Label7.Size = New Size(8, 8)
            Label13.Font = New Font("MS UI Gothic", 6.75, FontStyle.Regular, GraphicsUnit.Point, 128)
            Label13.Location = New Point(308, 160)
            Label13.Size = New Size(8, 8)
            Label13.TabIndex = 332
            Label20.Font = New Font("MS UI Gothic", 8.25, FontStyle.Regular, GraphicsUnit.Point, 128)
            Label20.Location = New Point(69, 355)
            Label20.Size = New Size(8, 8)
            Label22.Font = New Font("MS UI Gothic", 8.25, FontStyle.Regular, GraphicsUnit.Point, 128)
            Label22.Location = New Point(69, 415)
            Label22.Size = New Size(8, 8)
            Label24.Font = New Font("MS UI Gothic", 8.25, FontStyle.Regular, GraphicsUnit.Point, 128)
            Label24.Location = New Point(654, 700)
            Label24.Size = New Size(8, 8)
            Label28.Font = New Font("MS UI Gothic", 8.25, FontStyle.Regular, GraphicsUnit.Point, 128)
            Label28.Location = New Point(590, 544)
            Label28.Size = New Size(8, 8)
            Label34.Font = New Font("MS UI Gothic", 8.25, FontStyle.Regular, GraphicsUnit.Point, 128)
            Label34.Location = New Point(591, 504)
            Label34.Size = New Size(8, 8)
            ' Label39 is the only label given a background colour, and only in this branch, so the
            ' colour remains after switching to English.
            Label39.BackColor = SystemColors.ControlLightLight
            Label39.Font = New Font("MS UI Gothic", 8.25, FontStyle.Regular, GraphicsUnit.Point, 128)
            Label39.Location = New Point(590, 464)
            Label39.Size = New Size(8, 8)
            Label40.Font = New Font("MS UI Gothic", 8.25, FontStyle.Regular, GraphicsUnit.Point, 128)
            Label40.Location = New Point(654, 660)
            Label40.Size = New Size(8, 8)
            Label41.Font = New Font("MS UI Gothic", 8.25, FontStyle.Regular, GraphicsUnit.Point, 128)
            Label41.Location = New Point(589, 426)
            Label41.Size = New Size(8, 8)
            Label29.Font = New Font("MS UI Gothic", 8.25, FontStyle.Regular, GraphicsUnit.Point, 128)
            Label29.Location = New Point(20, 626)
            Label29.Size = New Size(8, 8)
            Label51.Font = New Font("MS UI Gothic", 8.25, FontStyle.Regular, GraphicsUnit.Point, 128)
            Label51.Location = New Point(19, 674)
            Label51.Size = New Size(8, 8)
            Label52.Font = New Font("MS UI Gothic", 8.25, FontStyle.Regular, GraphicsUnit.Point, 128)
            Label52.Location = New Point(19, 511)
            Label52.Size = New Size(8, 8)
            Label56.Font = New Font("MS UI Gothic", 8.25, FontStyle.Regular, GraphicsUnit.Point, 128)
            Label56.Location = New Point(19, 563)
            Label56.Size = New Size(8, 8)
            Label58.Font = New Font("MS UI Gothic", 8.25, FontStyle.Regular, GraphicsUnit.Point, 128)
            Label58.Location = New Point(339, 64)
            Label58.Size = New Size(8, 8)
            Label59.Font = New Font("MS UI Gothic", 8.25, FontStyle.Regular, GraphicsUnit.Point, 128)
            Label59.Location = New Point(365, 64)
            Label59.Size = New Size(8, 8)
            ButtonPO.Location = New Point(0, 95)
            ButtonPO.Size = New Size(104, 23)
            ButtonPO.Text = "画面を印刷する"
            ' Label60 and Label61 are 6-pixel-high dash labels just above the rows of Label67
            ' (y=501) and Label68 (y=552). This branch places them at x=129 and 130, and the
            ' English branch moves both to x=166. Neither branch hides them.
            Label60.Location = New Point(129, 495)
            Label60.Size = New Size(16, 6)
            Label60.Text = "―"
            Label60.TextAlign = ContentAlignment.TopCenter
            Label61.Location = New Point(130, 546)
            Label61.Size = New Size(16, 6)
            Label61.Text = "―"
            Label61.TextAlign = ContentAlignment.TopCenter
            ' This list and the hiding list in the English branch name the same 29 labels, and the
            ' two must stay in step. Label46 and Label48 are toggled even though this handler
            ' never positions them.
            Label7.Visible = True
            Label8.Visible = True
            Label13.Visible = True
            Label14.Visible = True
            Label17.Visible = True
            Label19.Visible = True
            Label20.Visible = True
            Label22.Visible = True
            Label24.Visible = True
            Label28.Visible = True
            Label29.Visible = True
            Label31.Visible = True
            Label33.Visible = True
            Label34.Visible = True
            Label35.Visible = True
            Label36.Visible = True
            Label39.Visible = True
            Label40.Visible = True
            Label41.Visible = True
            Label46.Visible = True
            Label48.Visible = True
            Label51.Visible = True
            Label52.Visible = True
            Label54.Visible = True
            Label56.Visible = True
            Label58.Visible = True
            Label59.Visible = True
            Label73.Visible = True
            Label87.Visible = True
            ' Labelmyuumyuu is flipped opposite to the index labels: hidden in Japanese, shown in
            ' English.
            Labelmyuumyuu.Visible = False

            ' The form's title bar text is also part of the language state.
            Me.Text = "二変量正規母集団の平均ベクトルの各要素の周辺事後確率分布を推測する"

        ElseIf count = 1 Then
            ' Resetting to 0 sends the next click back to the Japanese branch.
            count = 0

            switch.Text = "JPN/EN"
            ' Label15 gets the same 11.25-point font as in Japanese. Its position and size are not
            ' touched here, so they keep the values the Japanese branch or the initial layout gave
            ' them.
            Label15.Font = New Font("MS UI Gothic", 11.25, FontStyle.Regular, GraphicsUnit.Point, 128)
            Label15.Text = "Select one of the following"
            Button5.Text = "Instructions"
            ' Button6 drops to 10 points for "Back to Menu" within the 104-pixel width.
            Button6.Font = New Font("MS UI Gothic", 10, FontStyle.Regular, GraphicsUnit.Point, 128)
            Button6.Text = "Back to Menu"
            ButtonVer.Font = New Font("MS UI Gothic", 8, FontStyle.Regular, GraphicsUnit.Point, 128)
            ButtonVer.Text = "Version information"
            Button8.Text = "Note"
            ButtonReSet.Text = "Refresh"
            ButtonPO.Text = "Print"
            ' Setting ForeColor only in this branch means Label4 and Label3 appear uncoloured
            ' until English has been applied once.
            Label4.ForeColor = Color.Red
            Label4.Text = "(Red）"
            Label3.ForeColor = Color.HotPink
            Label3.Text = "（Pink）"
            Label85.Text = "(Blue）"
            Label118.Text = "（Light blue）"
            Label26.Text = "Upper limit"
            Label27.Text = "Lower limit"
            Label5.Text = "Move axis ←→"
            ' Most English captions drop to 9 points while keeping the boxes sized by the Japanese
            ' branch; for Label21 that box is 193 by 16.
            Label21.Font = New Font("MS UI Gothic", 9, FontStyle.Regular, GraphicsUnit.Point, 128)
            Label21.Text = "Sample size of prior distribution: no"

            Label10.Font = New Font("MS UI Gothic", 9, FontStyle.Regular, GraphicsUnit.Point, 128)
            Label10.Text = "Sample size of observed values: n"

            ' The four distribution captions go to 8.75 points to fit the longer English sentence,
            ' with μ1 or μ2 inline, into the 446-pixel width.
            Label2.Font = New Font("MS UI Gothic", 8.75, FontStyle.Regular, GraphicsUnit.Point, 128)
            Label2.Text = "Posterior distribution of μ1(Mean vector element of bivariate normal population):"
            Label86.Font = New Font("MS UI Gothic", 8.75, FontStyle.Regular, GraphicsUnit.Point, 128)
            Label86.Text = "Posterior distribution of μ2(Mean vector element of bivariate normal population):"
            Label1.Font = New Font("MS UI Gothic", 8.75, FontStyle.Regular, GraphicsUnit.Point, 128)
            Label1.Text = "Prior distribution of μ1(Mean vector element of bivariate normal population):"
            Label119.Font = New Font("MS UI Gothic", 8.75, FontStyle.Regular, GraphicsUnit.Point, 128)
            Label119.Text = "Prior distribution of μ2(Mean vector element of bivariate normal population):"

            ' The English captions name the element directly (μo1, μo2, ｘ1, ｘ2, λo11, λo22), which
            ' is why the index labels are hidden further down.
            Label30.Font = New Font("MS UI Gothic", 9, FontStyle.Regular, GraphicsUnit.Point, 128)
            Label30.Text = "Element of the mean vector of natural conjugate priors:μo1"
            Label66.Font = New Font("MS UI Gothic", 9, FontStyle.Regular, GraphicsUnit.Point, 128)
            Label66.Text = "Element of the mean vector of natural conjugate priors:μo2"
            Label11.Font = New Font("MS UI Gothic", 9, FontStyle.Regular, GraphicsUnit.Point, 128)
            Label11.Text = "Sum of squared deviations of the observed values on ｘ1"
            Label57.Font = New Font("MS UI Gothic", 9, FontStyle.Regular, GraphicsUnit.Point, 128)
            Label57.Text = "Sum of squared deviations of the observed values on ｘ2"
            Label50.Font = New Font("MS UI Gothic", 9, FontStyle.Regular, GraphicsUnit.Point, 128)
            Label50.Text = "Diagonal element of scale matrix Λo of natural conjugate prior distribution: λo22"
            Label23.Font = New Font("MS UI Gothic", 9, FontStyle.Regular, GraphicsUnit.Point, 128)
            Label23.Text = "Diagonal element of scale matrix Λo of natural conjugate prior distribution: λo11"
            Label67.Font = New Font("MS UI Gothic", 9, FontStyle.Regular, GraphicsUnit.Point, 128)
            Label67.Text = "Mean of observed values of ｘ1:ｘ1"
            Label68.Font = New Font("MS UI Gothic", 9, FontStyle.Regular, GraphicsUnit.Point, 128)
            Label68.Text = "Mean of observed values of ｘ2:ｘ2"

            ' Label45 (y=412) names μ1 and Label53 (y=444) names μ2. The same pairing holds for
            ' Label127 and Label122 on the posterior rows.
            Label53.Font = New Font("MS UI Gothic", 10, FontStyle.Regular, GraphicsUnit.Point, 128)
            Label53.Text = ", the probability of μ2≒"
            Label53.TextAlign = ContentAlignment.MiddleCenter
            Label55.Font = New Font("MS UI Gothic", 9, FontStyle.Regular, GraphicsUnit.Point, 128)
            Label55.Text = "to"
            Label55.TextAlign = ContentAlignment.MiddleCenter
            Label45.Font = New Font("MS UI Gothic", 10, FontStyle.Regular, GraphicsUnit.Point, 128)
            Label45.Text = ", the probability of μ1≒"
            Label45.TextAlign = ContentAlignment.MiddleCenter
            Label25.Font = New Font("MS UI Gothic", 9, FontStyle.Regular, GraphicsUnit.Point, 128)
            Label25.Text = "to"
            Label25.TextAlign = ContentAlignment.MiddleCenter

            ' Label62 and Label9 also get location, size, Name and TabIndex again. The position
            ' and size match the Japanese branch, and the Name string equals the variable's
            ' identifier.
            Label62.Font = New Font("MS UI Gothic", 9, FontStyle.Regular, GraphicsUnit.Point, 128)
            Label62.Location = New Point(136, 56)
            Label62.Name = "Label62"
            Label62.Size = New Size(304, 48)
            Label62.TabIndex = 226
            Label62.Text = "No prior information on the bivariate normal population(Random variable:x1,x2, Mean vector(μ1,μ2),Sample size:n,Variance-covariance matrix:∑)"
            Label9.Font = New Font("MS UI Gothic", 9, FontStyle.Regular, GraphicsUnit.Point, 128)
            Label9.Location = New Point(136, 120)
            Label9.Name = "Label9"
            Label9.Size = New Size(304, 64)
            Label9.TabIndex = 227
            ' The English Label9 text also defines DOF, the abbreviation used by the ～DOF= labels
            ' set below.
            Label9.Text = "Prior information on the bivariate normal population is obtained as natural conjugate prior distribution(Mean vector(μo1,μo2),Sample size:no,Variance-covariance matrix:Λo.   DOF: degrees of freedom)"
            Label71.Font = New Font("MS UI Gothic", 9.75, FontStyle.Regular, GraphicsUnit.Point, 128)
            Label71.Text = "In the marginal prior distribution, in the range of"
            Label72.Font = New Font("MS UI Gothic", 9.75, FontStyle.Regular, GraphicsUnit.Point, 128)
            Label72.Text = "In the marginal prior distribution, in the range of"
            Label75.Text = "95％CI of prior distribution"
            Label94.Text = "95％CI of prior distribution"
            Label38.Text = "95％CI of posterior distribution"
            Label18.Text = "95％CI of posterior distribution"
            ' The four t-distribution rows share one English wording. "～DOF=" and "Standard
            ' t-distribution" fill the same two boxes whose x positions the Japanese branch set.
            Label77.Text = "Standard t-distribution"
            Label83.Text = "Standard t-distribution"
            Label96.Text = "Standard t-distribution"
            Label16.Text = "Standard t-distribution"
            Label84.Text = "～DOF="
            Label97.Text = "～DOF="
            Label78.Text = "～DOF="
            Label6.Text = "～DOF="
            ' The posterior row captions use 9.75 points in both branches. Only their text changes
            ' here.
            Label120.Font = New Font("MS UI Gothic", 9.75, FontStyle.Regular, GraphicsUnit.Point, 128)
            Label120.Text = "In the marginal posterior distribution, in the range of"
            Label121.Font = New Font("MS UI Gothic", 9.75, FontStyle.Regular, GraphicsUnit.Point, 128)
            Label121.Text = "In the marginal posterior distribution, in the range of"
            ' Label127 (row y=492) is μ1 and Label122 (row y=524) is μ2, matching the prior-row
            ' pairing of Label45 and Label53.
            Label122.Font = New Font("MS UI Gothic", 10, FontStyle.Regular, GraphicsUnit.Point, 128)
            Label122.Text = ", the probability of μ2≒"
            Label122.TextAlign = ContentAlignment.MiddleCenter
            Label127.Font = New Font("MS UI Gothic", 10, FontStyle.Regular, GraphicsUnit.Point, 128)
            Label127.Text = ", the probability of μ1≒"
            Label127.TextAlign = ContentAlignment.MiddleCenter
            Label129.Font = New Font("MS UI Gothic", 9, FontStyle.Regular, GraphicsUnit.Point, 128)
            Label129.Text = "to"
            Label129.TextAlign = ContentAlignment.MiddleCenter
            Label124.Font = New Font("MS UI Gothic", 9, FontStyle.Regular, GraphicsUnit.Point, 128)
            Label124.Text = "to"
            Label124.TextAlign = ContentAlignment.MiddleCenter
            ' The dashes move from x=129 and 130 to x=166 to suit the English wording of Label67
            ' and Label68, while keeping the y and size used in Japanese.
            Label60.Location = New Point(166, 495)
            Label60.Name = "Label60"
            Label60.Size = New Size(16, 6)
            Label60.TabIndex = 348
            Label60.Text = "―"
            Label60.TextAlign = ContentAlignment.TopCenter
            Label61.Location = New Point(166, 546)
            Label61.Name = "Label61"
            Label61.Size = New Size(16, 6)
            Label61.TabIndex = 349
            Label61.Text = "―"
            Label61.TextAlign = ContentAlignment.TopCenter
            ' Hiding these keeps stray digits off the English captions, which already carry their
            ' indices inline.
            Label7.Visible = False
            Label8.Visible = False
            Label13.Visible = False
            Label14.Visible = False
            Label17.Visible = False
            Label19.Visible = False
            Label20.Visible = False
            Label22.Visible = False
            Label24.Visible = False
            Label28.Visible = False
            Label29.Visible = False
            Label31.Visible = False
            Label33.Visible = False
            Label34.Visible = False
            Label35.Visible = False
            Label36.Visible = False
            Label39.Visible = False
            Label40.Visible = False
            Label41.Visible = False
            Label46.Visible = False
            Label48.Visible = False
            Label51.Visible = False
            Label52.Visible = False
            Label54.Visible = False
            Label56.Visible = False
            Label58.Visible = False
            Label59.Visible = False
            Label73.Visible = False
            Label87.Visible = False
            ' Labelmyuumyuu is the one label this handler shows only in English.
            Labelmyuumyuu.Visible = True

            ' The title is restored in English so it matches the captions applied above.
            Me.Text = "Inference of two elements of the mean vector of bivariate normal population"

        Else
            ' No layout is applied here; the click after this one applies the Japanese layout.
            count = 0
        End If

    End Sub


End Class
