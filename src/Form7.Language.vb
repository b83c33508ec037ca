' Switches the form's captions between Japanese and English on each click of the switch button,
' using the form field count as a two-state toggle. Each branch writes text and fonts, and for
' some controls also location, size, tab index, flat style, colour or alignment, straight onto the
' form's controls. Each branch also flips which of two label groups is visible, so one group shows
' only with Japanese and the other only with English. Between clicks, the state carried over is
' count plus any property that one branch writes and the other leaves alone. No values are
' calculated here, but some labels get fixed text on every click, which replaces whatever they
' held before.
Partial Public Class Form7
    Inherits System.Windows.Forms.Form

    '表示文字言語切換
    Private Sub switch_Click(sender As Object, e As EventArgs) Handles switch.Click
        ' Cycle on the form field count, which starts at 1. At 0 it shows Japanese and moves to 1;
        ' at 1 it shows English and moves back to 0; any other value takes the reset path below.
        ' Each branch
        ' rewrites only the properties it lists. A property set in one branch and not the other
        ' keeps its last value after switching back.
        If count = 0 Then
            count = count + 1
            ' The button text tells which mode is showing: "日/英" after the Japanese branch and
            ' "JPN/EN" after the English one.
            switch.Text = "日/英"

            'Label:日本語
            Label15.Font = New Font("MS UI Gothic", 11.25, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            ' Label15's text asks the user to pick one of two cases, and Label62 and Label9
            ' further down hold those two cases in both languages.
            Label15.Text = "以下の2つのうちいずれかを選択してください"

            Label13.Font = New Font("MS UI Gothic", 11.25, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            ' Label13 gets font and text here but no TextAlign. The English branch sets it to
            ' MiddleLeft, so that alignment stays after switching back to Japanese.
            Label13.Text = "σ　の自由度ν   ="
            Label14.Font = New Font("MS UI Gothic", 11.25, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label14.Text = "　事前分布①´の標本数ｎ"
            ' Button5 and Button8 only ever get new text from this handler. Neither branch sets
            ' their font, so they keep whatever font they were given elsewhere.
            Button5.Text = "説明書を見る"
            Button6.Font = New Font("MS UI Gothic", 11.25, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))

            ' Button6 goes from 11.25 point here to 10 point in English, and this line restores
            ' the larger size.
            Button6.Text = "Menuにもどる"
            ' ButtonVer shrinks from 9.75 point here to 8 point in English, where the longer
            ' caption "Version information" has to fit the same button.
            ButtonVer.Font = New Font("MS UI Gothic", 9.75, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            ButtonVer.Text = "バージョン情報"
            Button8.Text = "note"

            '一行上
            Label4.Text = "(赤線で表示）"
            ' Label4 and Label3 name the red and blue curves. The English branch also colours them
            ' Red and Blue. This branch sets no ForeColor, so once English has run, those colours
            ' stay on the Japanese text too.
            Label3.Text = "（青線で表示）"

            '一行下
            Label2.Text = "2つの正規母集団の平均の差δの事後分布："
            Label1.Text = "2つの正規母集団の平均の差δ　の事前分布："
            ' Label104 is written only in this branch. Its text becomes "****", aligned
            ' MiddleRight, which overwrites whatever it showed before the click. The English
            ' branch never touches it, so switching to English keeps "****".
            Label104.Text = "****"
            Label104.TextAlign = ContentAlignment.MiddleRight
            Label20.Text = "δ "

            ' Label16 and Label6 carry the same wording as Label77 and Label78 further down, in
            ' both languages. Keep the two pairs in step when changing either.
            Label16.Text = "の一般ｔ分布に近似される。"
            Label6.Text = "は自由度"
            Labela.Text = "δ"

            ' Label18 holds the heading for the posterior 95% interval and Label75 the heading for
            ' the prior one. Label26 and Label27 name its upper and lower limits.
            Label18.Text = "事後分布の95％確信区間"
            Label26.Text = "範囲上限"
            Label27.Text = "範囲下限"

            ' Label53/Label55 and Label45/Label25 are two pairs with the same text. Here they are
            ' 11 point. In English their fonts drop to 10 and 9 point and their alignment becomes
            ' MiddleCenter, and this branch does not restore that alignment.
            Label53.Font = New Font("MS UI Gothic", 11, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label53.Text = "の範囲で存在する確率≒"
            Label55.Font = New Font("MS UI Gothic", 11, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label55.Text = "と"

            Label45.Font = New Font("MS UI Gothic", 11, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label45.Text = "の範囲で存在する確率≒"
            Label25.Font = New Font("MS UI Gothic", 11, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label25.Text = "と"

            Label21.Font = New Font("MS UI Gothic", 11.25, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label21.Text = "　事前分布②´の標本数ｎ"
            Label50.Font = New Font("MS UI Gothic", 11.25, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            ' Label50 gets a fixed location, name, size and tab index here as well as text. The
            ' English branch changes only its font and text, so the position set here also holds
            ' in English. If only English has ever run, it stays wherever it started.
            Label50.Location = New Point(48, 325)
            Label50.Name = "Label50"
            Label50.Size = New Size(128, 16)
            Label50.TabIndex = 208
            Label50.Text = "σ　の尺度母数λ"
            Label62.Font = New Font("MS UI Gothic", 11.25, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            ' Label62 and Label9 get the same location, size and tab index in both branches.
            ' Label62 also keeps 11.25 point in both. Only Label9's font (11.25 here, 9 in
            ' English) and the texts differ, so the two case descriptions sit in the same place in
            ' either language.
            Label62.Location = New Point(136, 32)
            Label62.Name = "Label62"
            Label62.Size = New Size(296, 32)
            Label62.TabIndex = 226
            Label62.Text = "2つの正規母集団①②についての事前情報が得られていない場合"
            Label9.Font = New Font("MS UI Gothic", 11.25, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label9.Location = New Point(136, 72)
            Label9.Name = "Label9"
            Label9.Size = New Size(296, 112)
            Label9.TabIndex = 227
            ' The Japanese text of Label9 is two literals joined with + across a line
            ' continuation. The runs of full-width and ordinary spaces inside it are part of the
            ' string and are drawn exactly as written.
            Label9.Text = "2つの正規母集団①②についての事前情報が自然共役事前分布(平均μ 　  ,分散σ　 /ｎ 　、平均μ  　 ,分散σ 　" + _
    "/ｎ 　 の２つの正規分布(σ　　,σ　　　は未知で、それぞれ自由度ν 　,ν　  ,尺度母数λ 　,λ 　 の逆χ二乗分布に従う)①´②´の差)として得られている場合"
            ' Label23 and Label65 get their text here but no font. English sets them to 9 point
            ' and blanks them: Label23 to two ordinary spaces, Label65 to one full-width space.
            ' After a round trip they show this text at 9 point.
            Label23.Text = "①´の平均"
            Label30.Font = New Font("MS UI Gothic", 11.25, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label30.Location = New Point(8, 184)
            Label30.Name = "Label30"
            Label30.Size = New Size(136, 16)
            Label30.TabIndex = 231
            ' Label30's location, size and tab index are set only in this branch. English changes
            ' just its font and text, so it keeps this position.
            Label30.Text = "事前正規分布　μ"
            Label65.Text = "②´の平均"
            Label66.Text = "事前正規分布　μ"

            ' Label10 and Label51 are 11 point here and 9 point in English, where the captions
            ' grow to "Observed sample size of①:n1" and its ② counterpart.
            Label10.Font = New Font("MS UI Gothic", 11, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label10.Text = "　①の観測値標本数　ｎ"
            Label51.Font = New Font("MS UI Gothic", 11, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label51.Text = "　②の観測値標本数　ｎ"

            Label67.Font = New Font("MS UI Gothic", 11.25, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            ' Label67 and Label68 go from 11.25 point here to 8.75 point in English, the smallest
            ' of the English input-caption fonts.
            Label67.Text = "　①の観測値の平均ｘ"
            Label68.Font = New Font("MS UI Gothic", 11.25, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label68.Text = "　②の観測値の平均x"

            ' Label71 and Label72 get only text here. English also gives them a ControlLightLight
            ' background and 9.75 point fonts, and that background and font stay after switching
            ' back.
            Label71.Text = "事前分布において2つの正規母集団の平均の差が"
            Label72.Text = "事後分布において2つの正規母集団の平均の差が"
            Label75.Text = "事前分布の95％確信区間"
            Label77.Text = "の一般ｔ分布に近似される。"

            Label78.Text = "は自由度"

            ' Label81 gets font, location (240, 296), size, tab index, text and MiddleLeft
            ' alignment here. The English branch sets only font and text, so its position and
            ' alignment come from this branch.
            Label81.Font = New Font("MS UI Gothic", 11.25, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label81.Location = New Point(240, 296)
            Label81.Name = "Label81"
            Label81.Size = New Size(136, 16)
            Label81.TabIndex = 263
            Label81.Text = "σ　の自由度ν   ="
            Label81.TextAlign = ContentAlignment.MiddleLeft
            ' Label84 gets the same location (48, 378), size 128x16 and tab index 269 in both
            ' branches. Only its font (11.25 here, 9 in English) and its text change with the
            ' language.
            Label84.Font = New Font("MS UI Gothic", 11.25, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label84.Location = New Point(48, 378)
            Label84.Name = "Label84"
            Label84.Size = New Size(128, 16)
            Label84.TabIndex = 269
            Label84.Text = "σ　の尺度母数λ"

            ' LabelAA, LabelBB, Label300a and Label300b are placed at y 671 and hidden only in
            ' this branch. The English branch never touches them. Label300a and Label300b are
            ' given no text here at all, so they keep whatever text they already had.
            LabelAA.Location = New Point(472, 671)
            LabelAA.Name = "LabelAA"
            LabelAA.Size = New Size(20, 16)
            LabelAA.TabIndex = 283
            LabelAA.Text = "a="
            LabelAA.Visible = False

            LabelBB.Location = New Point(656, 671)
            LabelBB.Name = "LabelBB"
            LabelBB.Size = New Size(20, 16)
            LabelBB.TabIndex = 284
            LabelBB.Text = "b="
            LabelBB.Visible = False

            Label300a.Location = New Point(496, 671)
            Label300a.Name = "Label300a"
            Label300a.Size = New Size(112, 16)
            Label300a.TabIndex = 285
            Label300a.Visible = False
            Label300b.Location = New Point(688, 671)
            Label300b.Name = "Label300b"
            Label300b.Size = New Size(96, 20)
            Label300b.TabIndex = 286
            Label300b.Visible = False

            ' Label95/Label96 and Label5/Label7 are two identical pairs. In English they read ",
            ' EV=" and ", variance=", and only their text ever changes.
            Label95.Text = "、期待値"

            Label96.Text = "、分散"

            Label5.Text = "、期待値"

            Label7.Text = "、分散"

            ' Label22 and Label24 always get the same text as each other in both languages.
            Label22.Text = "パティルの近似による"
            Label24.Text = "パティルの近似による"


            ' Button1 gets only text here. English also makes it Flat and puts it at (0, 118),
            ' size 104x23, tab index 293, and all of that stays in place here.
            Button1.Text = "初期表示"

            ' Label58's tab index is set only in English (294). Here only its text changes.
            Label58.Text = "グラフ横軸をずらす"
            Label40.Text = "平均の選択範囲をずらす"

            ' Label57 and Label11 are 10 point here and 9 point in English, where each caption
            ' grows to a full sentence ending in S2^2 or S1^2.
            Label57.Font = New Font("MS UI Gothic", 10, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label57.Text = "　②の観測値の偏差平方和S"
            Label11.Font = New Font("MS UI Gothic", 10, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label11.Text = "　①の観測値の偏差平方和S"

            ' From Label39 down to Label118, every control gets the same location, size, tab
            ' index, text and Visible = False in both branches, in rows at y 692, 711, 740 and
            ' 756. Switching language therefore never changes them. Their text resets on each
            ' click to a prefix such as "f2=" or a fixed name such as "Labelpref2", which replaces
            ' any value other code may have written.
            Label39.Location = New Point(176, 692)
            Label39.Name = "Label39"
            Label39.Size = New Size(32, 16)
            Label39.TabIndex = 302
            Label39.Text = "f2="
            Label39.Visible = False
            Labelpref2.Location = New Point(208, 692)
            Labelpref2.Name = "Labelpref2"
            Labelpref2.Size = New Size(72, 16)
            Labelpref2.TabIndex = 303
            Labelpref2.Text = "Labelpref2"
            Labelpref2.Visible = False
            Labelprecos2.Location = New Point(88, 692)
            Labelprecos2.Name = "Labelprecos2"
            Labelprecos2.Size = New Size(80, 16)
            Labelprecos2.TabIndex = 304
            Labelprecos2.Text = "Labelprecos2"
            Labelprecos2.Visible = False
            Label98.Location = New Point(48, 692)
            Label98.Name = "Label98"
            Label98.Size = New Size(40, 16)
            Label98.TabIndex = 305
            Label98.Text = "cos2="
            Label98.Visible = False
            Label99.Location = New Point(296, 692)
            Label99.Name = "Label99"
            Label99.Size = New Size(40, 16)
            Label99.TabIndex = 309
            Label99.Text = "sin2="
            Label99.Visible = False
            Labelpresin2.Location = New Point(336, 692)
            Labelpresin2.Name = "Labelpresin2"
            Labelpresin2.Size = New Size(72, 16)
            Labelpresin2.TabIndex = 308
            Labelpresin2.Text = "Labelpresin2"
            Labelpresin2.Visible = False
            Labelpref1.Location = New Point(456, 692)
            Labelpref1.Name = "Labelpref1"
            Labelpref1.Size = New Size(64, 16)
            Labelpref1.TabIndex = 307
            Labelpref1.Text = "Labelpref1"
            Labelpref1.Visible = False
            Label107.Location = New Point(424, 692)
            Label107.Name = "Label107"
            Label107.Size = New Size(32, 16)
            Label107.TabIndex = 306
            Label107.Text = "f1="
            Label107.Visible = False
            Label108.Location = New Point(48, 711)
            Label108.Name = "Label108"
            Label108.Size = New Size(40, 16)
            Label108.TabIndex = 313
            Label108.Text = "a="
            Label108.Visible = False
            Labelpa.Location = New Point(88, 711)
            Labelpa.Name = "Labelpa"
            Labelpa.Size = New Size(56, 16)
            Labelpa.TabIndex = 312
            Labelpa.Text = "Labelpa"
            Labelpa.Visible = False
            Labelpb.Location = New Point(208, 711)
            Labelpb.Name = "Labelpb"
            Labelpb.Size = New Size(48, 16)
            Labelpb.TabIndex = 311
            Labelpb.Text = "Labelpb"
            Labelpb.Visible = False
            Label112.Location = New Point(176, 711)
            Label112.Name = "Label112"
            Label112.Size = New Size(32, 16)
            Label112.TabIndex = 310
            Label112.Text = "b="
            Label112.Visible = False
            Label41.Location = New Point(48, 756)
            Label41.Name = "Label41"
            Label41.Size = New Size(40, 16)
            Label41.TabIndex = 325
            Label41.Text = "a="
            Label41.Visible = False
            Labelaaa.Location = New Point(88, 756)
            Labelaaa.Name = "Labelaaa"
            Labelaaa.Size = New Size(56, 16)
            Labelaaa.TabIndex = 324
            Labelaaa.Text = "Labela"
            Labelaaa.Visible = False
            Labelbbb.Location = New Point(208, 756)
            Labelbbb.Name = "Labelbbb"
            Labelbbb.Size = New Size(48, 16)
            Labelbbb.TabIndex = 323
            Labelbbb.Text = "Labelb"
            Labelbbb.Visible = False
            Label103.Location = New Point(176, 756)
            Label103.Name = "Label103"
            Label103.Size = New Size(32, 16)
            Label103.TabIndex = 322
            Label103.Text = "b="
            Label103.Visible = False
            Label110.Location = New Point(296, 740)
            Label110.Name = "Label110"
            Label110.Size = New Size(40, 16)
            Label110.TabIndex = 321
            Label110.Text = "sin2="
            Label110.Visible = False
            Labelsin2.Location = New Point(336, 740)
            Labelsin2.Name = "Labelsin2"
            Labelsin2.Size = New Size(72, 16)
            Labelsin2.TabIndex = 320
            Labelsin2.Text = "Labelsin2"
            Labelsin2.Visible = False
            Labelf1.Location = New Point(456, 740)
            Labelf1.Name = "Labelf1"
            Labelf1.Size = New Size(64, 16)
            Labelf1.TabIndex = 319
            Labelf1.Text = "Labelf1"
            Labelf1.Visible = False
            Label114.Location = New Point(424, 740)
            Label114.Name = "Label114"
            Label114.Size = New Size(32, 16)
            Label114.TabIndex = 318
            Label114.Text = "f1="
            Label114.Visible = False
            Label115.Location = New Point(48, 740)
            Label115.Name = "Label115"
            Label115.Size = New Size(40, 16)
            Label115.TabIndex = 317
            Label115.Text = "cos2="
            Label115.Visible = False
            Labelcos2.Location = New Point(88, 740)
            Labelcos2.Name = "Labelcos2"
            Labelcos2.Size = New Size(80, 16)
            Labelcos2.TabIndex = 316
            Labelcos2.Text = "Labelcos2"
            Labelcos2.Visible = False
            Labelf2.Location = New Point(208, 740)
            Labelf2.Name = "Labelf2"
            Labelf2.Size = New Size(72, 16)
            Labelf2.TabIndex = 315
            Labelf2.Text = "Labelf2"
            Labelf2.Visible = False
            Label118.Location = New Point(176, 740)
            Label118.Name = "Label118"
            Label118.Size = New Size(32, 16)
            Label118.TabIndex = 314
            Label118.Text = "f2="
            Label118.Visible = False
            ' ButtonPO gets only text here. English also sets it Flat at (0, 95), size 104x23, so
            ' it sits directly above Button1, since 95 + 23 = 118 is Button1's top.
            ButtonPO.Text = "画面を印刷する"
            ' Label97 and Label102 are small 16x6 dash glyphs at x 126 and 127 here. English moves
            ' both to x 155, a shift of 29 and 28 pixels, and each branch writes its own x, so
            ' switching back puts them back.
            Label97.Location = New Point(126, 504)
            Label97.Name = "Label97"
            Label97.Size = New Size(16, 6)
            Label97.TabIndex = 327
            Label97.Text = "―"
            Label97.TextAlign = ContentAlignment.TopCenter
            Label102.Location = New Point(127, 473)
            Label102.Name = "Label102"
            Label102.Size = New Size(16, 6)
            Label102.TabIndex = 328
            Label102.Text = "―"
            Label102.TextAlign = ContentAlignment.TopCenter
            ' Panelmid is a 1x4 panel filled with the ControlText colour at (700, 300). Both
            ' branches give it exactly the same values.
            Panelmid.BackColor = System.Drawing.SystemColors.ControlText
            Panelmid.Location = New Point(700, 300)
            Panelmid.Name = "Panelmid"
            Panelmid.Size = New Size(1, 4)
            Panelmid.TabIndex = 329

            ' Label111, Label113, Label116 and Label117 are hidden 8.25 point labels. The English
            ' branch writes the same Japanese text to them as this one does, so their text never
            ' changes with the language.
            Label111.Font = New Font("MS UI Gothic", 8.25, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label111.Location = New Point(57, 576)
            Label111.Name = "Label111"
            Label111.Size = New Size(96, 16)
            Label111.TabIndex = 330
            Label111.Text = "①の標本不偏分散"
            Label111.Visible = False
            Label113.Font = New Font("MS UI Gothic", 8.25, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label113.Location = New Point(56, 636)
            Label113.Name = "Label113"
            Label113.Size = New Size(96, 16)
            Label113.TabIndex = 331
            Label113.Text = "②の標本不偏分散"
            Label113.Visible = False
            Label116.Font = New Font("MS UI Gothic", 8.25, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label116.Location = New Point(80, 400)
            Label116.Name = "Label116"
            Label116.Size = New Size(96, 16)
            Label116.TabIndex = 332
            Label116.Text = "②の標本不偏分散"
            Label116.Visible = False
            Label117.Font = New Font("MS UI Gothic", 8.25, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label117.Location = New Point(80, 344)
            Label117.Name = "Label117"
            Label117.Size = New Size(96, 16)
            Label117.TabIndex = 333
            Label117.Text = "②の標本不偏分散"
            Label117.Visible = False


            ' This list is shown here and hidden by the same list in the English branch. The three
            ' labels that follow go the opposite way. A label added to one list but not the other
            ' keeps whatever state the last click left it in.
            Label8.Visible = True
            Label12.Visible = True
            Label17.Visible = True
            Label19.Visible = True
            Label28.Visible = True
            Label29.Visible = True
            Label31.Visible = True
            Label32.Visible = True
            Label33.Visible = True
            Label34.Visible = True
            Label35.Visible = True
            Label36.Visible = True
            Label37.Visible = True
            Label38.Visible = True
            Label46.Visible = True
            Label48.Visible = True
            Label52.Visible = True
            Label54.Visible = True
            Label56.Visible = True
            Label59.Visible = True
            Label60.Visible = True
            Label61.Visible = True
            Label63.Visible = True
            Label64.Visible = True
            Label69.Visible = True
            Label70.Visible = True
            Label73.Visible = True
            Label76.Visible = True
            Label79.Visible = True
            Label80.Visible = True
            Label82.Visible = True
            Label83.Visible = True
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

            '上段変数誤差入力不可

            LabelLumdaNyu.Visible = False
            LabelXin.Visible = False
            LabelEV_DOF.Visible = False

            '            表示（初期表示）

            Me.Text = "２つの正規母集団の分散が未知で等しくない時、平均の差を推測する"
        ElseIf count = 1 Then
            ' The English branch tends to use smaller fonts than the Japanese one, down to 8 or 9
            ' point, and sets layout on some controls (Button1, ButtonPO, Label78) that the
            ' Japanese branch leaves alone.
            switch.Text = "JPN/EN"

            Label15.Font = New Font("MS UI Gothic", 11.25, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label15.Text = "Select one of the following"
            ' Label13 drops to 10 point and is set to MiddleLeft. Only this branch sets that
            ' alignment, so it stays after switching back to Japanese.
            Label13.Font = New Font("MS UI Gothic", 10, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label13.Text = "DOF of σo1^2：νo1 ="
            Label13.TextAlign = ContentAlignment.MiddleLeft

            ' Label14 and Label21 both drop to 9 point for the longer "Prior sample size"
            ' captions.
            Label14.Font = New Font("MS UI Gothic", 9, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label14.Text = "Prior sample size of ①´：ｎo1"

            Button5.Text = "Instructions"
            Button6.Font = New Font("MS UI Gothic", 10, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Button6.Text = "Back to Menu"
            ButtonVer.Font = New Font("MS UI Gothic", 8, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            ButtonVer.Text = "Version information"

            Button8.Text = "Note"

            '一行上
            Label4.ForeColor = Color.Red
            Label4.Text = "(Red line）"
            ' The ForeColor values set here on Label4 and Label3 are never reset by the Japanese
            ' branch.
            Label3.ForeColor = Color.Blue
            Label3.Text = "（Blue line）"

            '一行下
            Label2.Text = "Posterior distribution of δ(=μ1-μ2)："
            Label1.Text = "Prior distribution of δo(=μo1-μo2)："
            Label20.Text = "δ "

            Label16.Text = "Generalized t-distribution."
            Label6.Text = "～ DOF="
            Labela.Text = "δ"
            Label18.Text = "95％CI of posterior distribution："
            Label26.Text = "Upper limit"
            Label27.Text = "Lower limit"

            ' Label53 and Label45 drop to 10 point and Label55 and Label25 to 9 point, and all
            ' four are set to MiddleCenter, which the Japanese branch leaves as it is.
            Label53.Font = New Font("MS UI Gothic", 10, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label53.Text = ", the probability of μ1-μ2≒"
            Label53.TextAlign = ContentAlignment.MiddleCenter
            Label55.Font = New Font("MS UI Gothic", 9, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label55.Text = "to"
            Label55.TextAlign = ContentAlignment.MiddleCenter

            Label45.Font = New Font("MS UI Gothic", 10, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label45.Text = ", the probability of μ1-μ2≒"
            Label45.TextAlign = ContentAlignment.MiddleCenter
            Label25.Font = New Font("MS UI Gothic", 9, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label25.Text = "to"
            Label25.TextAlign = ContentAlignment.MiddleCenter
            Label21.Font = New Font("MS UI Gothic", 9, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label21.Text = "Prior sample size of ②´：no2"
            Label50.Font = New Font("MS UI Gothic", 9, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label50.Text = "Scale of σo1^2：λo1"
            ' Label62 keeps 11.25 point and the same geometry as in Japanese. Only its text
            ' changes.
            Label62.Font = New Font("MS UI Gothic", 11.25, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label62.Location = New Point(136, 32)
            Label62.Name = "Label62"
            Label62.Size = New Size(296, 32)
            Label62.TabIndex = 226
            Label62.Text = "No prior information on the 2 normal populations ①②"
            Label9.Font = New Font("MS UI Gothic", 9, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label9.Location = New Point(136, 72)
            Label9.Name = "Label9"
            Label9.Size = New Size(296, 112)
            Label9.TabIndex = 227
            ' The English text of Label9 is three literals joined across line continuations, and
            ' it is shown in a 296x112 box at 9 point.
            Label9.Text = "Prior information on two normal populations ①and② is obtained as natural conjugate prior distribution ①´" + _
    "-②´.①～N(μ1,σ1^2), ②～N(μ2,σ2^2), ①´～N(μo1 ,σo1^2/no1), ②´～N(μo2,σo2^2/no2), σo1^2～X^(-2)(νo1, " + _
    "λo1), σo2^2～X^(-2)(νo2, λo2)"
            ' Label23 and Label65 are blanked with space characters rather than hidden. They stay
            ' visible but show nothing readable, and they keep their new 9 point font.
            Label23.Font = New Font("MS UI Gothic", 9, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label23.Text = "  "
            Label30.Font = New Font("MS UI Gothic", 9, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label30.Text = "Prior mean of①´:μo1"
            Label65.Font = New Font("MS UI Gothic", 9, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label65.Text = "　"
            Label66.Font = New Font("MS UI Gothic", 9, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label66.Text = "Prior mean of②´:μo2"

            Label10.Font = New Font("MS UI Gothic", 9, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label10.Text = "Observed sample size of①:n1"
            Label51.Font = New Font("MS UI Gothic", 9, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label51.Text = "Observed sample size of②:n2"

            Label67.Font = New Font("MS UI Gothic", 8.75, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label67.Text = "Mean of observed values of①:x1"
            Label68.Font = New Font("MS UI Gothic", 8.75, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label68.Text = "Mean of observed values of②:x2"

            ' Only this branch sets a background colour on Label71 and Label72, so
            ' ControlLightLight stays in both languages once English has run.
            Label71.BackColor = System.Drawing.SystemColors.ControlLightLight
            Label71.Font = New Font("MS UI Gothic", 9.75, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label71.Text = "In the prior distribution, in the range of"
            Label72.BackColor = System.Drawing.SystemColors.ControlLightLight
            Label72.Font = New Font("MS UI Gothic", 9.75, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label72.Text = "In the posterior distribution,in the range of"
            Label75.Text = "95％CI of prior distribution："
            Label77.Text = "Generalized t-distribution"
            ' Label78 gets its location (504, 520), size and tab index only here. The Japanese
            ' branch changes just its text.
            Label78.Location = New Point(504, 520)
            Label78.Name = "Label78"
            Label78.Size = New Size(56, 16)
            Label78.TabIndex = 252
            Label78.Text = "～ DOF="

            ' Label81 gets only font and text here. Its position and MiddleLeft alignment come
            ' from the Japanese branch.
            Label81.Font = New Font("MS UI Gothic", 10, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label81.Text = "DOF of σo2^2：νo2"

            Label84.Font = New Font("MS UI Gothic", 9, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label84.Location = New Point(48, 378)
            Label84.Name = "Label84"
            Label84.Size = New Size(128, 16)
            Label84.TabIndex = 269
            Label84.Text = "Scale of σo2^2：λo2"

            Label95.Text = ", EV="

            Label96.Text = ", variance="

            Label5.Text = ", EV="

            Label7.Text = ", variance="

            Label22.Text = "According to Patil's approximation,"
            Label24.Text = "According to Patil's approximation,"

            ' Button1's flat style, position and size are set only in English. Later clicks that
            ' show Japanese leave it where this puts it.
            Button1.FlatStyle = FlatStyle.Flat
            Button1.Location = New Point(0, 118)
            Button1.Name = "Button1"
            Button1.Size = New Size(104, 23)
            Button1.TabIndex = 293
            Button1.Text = "Refresh"

            ' Label58's tab index is assigned only on this path, and the Japanese branch leaves it
            ' as it is.
            Label58.TabIndex = 294
            Label58.Text = "Move axis ←→"
            Label40.Text = "Move the average range ←→"

            ' Label57 and Label11 at 9 point carry the longest input captions in this branch.
            Label57.Font = New Font("MS UI Gothic", 9, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label57.Text = "Sum of squared deviations pf the observed values on②：S2^2"
            Label11.Font = New Font("MS UI Gothic", 9, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label11.Text = "Sum of squared deviations pf the observed values on①：S1^2"

            ' This block repeats the hidden diagnostic labels with the same values as the Japanese
            ' branch. A change to one copy has to be made to the other, or the two languages will
            ' differ.
            Label39.Location = New Point(176, 692)
            Label39.Name = "Label39"
            Label39.Size = New Size(32, 16)
            Label39.TabIndex = 302
            Label39.Text = "f2="
            Label39.Visible = False
            Labelpref2.Location = New Point(208, 692)
            Labelpref2.Name = "Labelpref2"
            Labelpref2.Size = New Size(72, 16)
            Labelpref2.TabIndex = 303
            Labelpref2.Text = "Labelpref2"
            Labelpref2.Visible = False
            Labelprecos2.Location = New Point(88, 692)
            Labelprecos2.Name = "Labelprecos2"
            Labelprecos2.Size = New Size(80, 16)
            Labelprecos2.TabIndex = 304
            Labelprecos2.Text = "Labelprecos2"
            Labelprecos2.Visible = False
            Label98.Location = New Point(48, 692)
            Label98.Name = "Label98"
            Label98.Size = New Size(40, 16)
            Label98.TabIndex = 305
            Label98.Text = "cos2="
            Label98.Visible = False
            Label99.Location = New Point(296, 692)
            Label99.Name = "Label99"
            Label99.Size = New Size(40, 16)
            Label99.TabIndex = 309
            Label99.Text = "sin2="
            Label99.Visible = False
            Labelpresin2.Location = New Point(336, 692)
            Labelpresin2.Name = "Labelpresin2"
            Labelpresin2.Size = New Size(72, 16)
            Labelpresin2.TabIndex = 308
            Labelpresin2.Text = "Labelpresin2"
            Labelpresin2.Visible = False
            Labelpref1.Location = New Point(456, 692)
            Labelpref1.Name = "Labelpref1"
            Labelpref1.Size = New Size(64, 16)
            Labelpref1.TabIndex = 307
            Labelpref1.Text = "Labelpref1"
            Labelpref1.Visible = False
            Label107.Location = New Point(424, 692)
            Label107.Name = "Label107"
            Label107.Size = New Size(32, 16)
            Label107.TabIndex = 306
            Label107.Text = "f1="
            Label107.Visible = False
            Label108.Location = New Point(48, 711)
            Label108.Name = "Label108"
            Label108.Size = New Size(40, 16)
            Label108.TabIndex = 313
            Label108.Text = "a="
            Label108.Visible = False
            Labelpa.Location = New Point(88, 711)
            Labelpa.Name = "Labelpa"
            Labelpa.Size = New Size(56, 16)
            Labelpa.TabIndex = 312
            Labelpa.Text = "Labelpa"
            Labelpa.Visible = False
            Labelpb.Location = New Point(208, 711)
            Labelpb.Name = "Labelpb"
            Labelpb.Size = New Size(48, 16)
            Labelpb.TabIndex = 311
            Labelpb.Text = "Labelpb"
            Labelpb.Visible = False
            Label112.Location = New Point(176, 711)
            Label112.Name = "Label112"
            Label112.Size = New Size(32, 16)
            Label112.TabIndex = 310
            Label112.Text = "b="
            Label112.Visible = False
            Label41.Location = New Point(48, 756)
            Label41.Name = "Label41"
            Label41.Size = New Size(40, 16)
            Label41.TabIndex = 325
            Label41.Text = "a="
            Label41.Visible = False
            Labelaaa.Location = New Point(88, 756)
            Labelaaa.Name = "Labelaaa"
            Labelaaa.Size = New Size(56, 16)
            Labelaaa.TabIndex = 324
            Labelaaa.Text = "Labela"
            Labelaaa.Visible = False
            Labelbbb.Location = New Point(208, 756)
            Labelbbb.Name = "Labelbbb"
            Labelbbb.Size = New Size(48, 16)
            Labelbbb.TabIndex = 323
            Labelbbb.Text = "Labelb"
            Labelbbb.Visible = False
            Label103.Location = New Point(176, 756)
            Label103.Name = "Label103"
            Label103.Size = New Size(32, 16)
            Label103.TabIndex = 322
            Label103.Text = "b="
            Label103.Visible = False
            Label110.Location = New Point(296, 740)
            Label110.Name = "Label110"
            Label110.Size = New Size(40, 16)
            Label110.TabIndex = 321
            Label110.Text = "sin2="
            Label110.Visible = False
            Labelsin2.Location = New Point(336, 740)
            Labelsin2.Name = "Labelsin2"
            Labelsin2.Size = New Size(72, 16)
            Labelsin2.TabIndex = 320
            Labelsin2.Text = "Labelsin2"
            Labelsin2.Visible = False
            Labelf1.Location = New Point(456, 740)
            Labelf1.Name = "Labelf1"
            Labelf1.Size = New Size(64, 16)
            Labelf1.TabIndex = 319
            Labelf1.Text = "Labelf1"
            Labelf1.Visible = False
            Label114.Location = New Point(424, 740)
            Label114.Name = "Label114"
            Label114.Size = New Size(32, 16)
            Label114.TabIndex = 318
            Label114.Text = "f1="
            Label114.Visible = False
            Label115.Location = New Point(48, 740)
            Label115.Name = "Label115"
            Label115.Size = New Size(40, 16)
            Label115.TabIndex = 317
            Label115.Text = "cos2="
            Label115.Visible = False
            Labelcos2.Location = New Point(88, 740)
            Labelcos2.Name = "Labelcos2"
            Labelcos2.Size = New Size(80, 16)
            Labelcos2.TabIndex = 316
            Labelcos2.Text = "Labelcos2"
            Labelcos2.Visible = False
            Labelf2.Location = New Point(208, 740)
            Labelf2.Name = "Labelf2"
            Labelf2.Size = New Size(72, 16)
            Labelf2.TabIndex = 315
            Labelf2.Text = "Labelf2"
            Labelf2.Visible = False
            Label118.Location = New Point(176, 740)
            Label118.Name = "Label118"
            Label118.Size = New Size(32, 16)
            Label118.TabIndex = 314
            Label118.Text = "f2="
            Label118.Visible = False
            ' Only the English branch gives ButtonPO a flat style and a fixed position. The
            ' Japanese branch changes only its text.
            ButtonPO.FlatStyle = FlatStyle.Flat
            ButtonPO.Location = New Point(0, 95)
            ButtonPO.Name = "ButtonPO"
            ButtonPO.Size = New Size(104, 23)
            ButtonPO.TabIndex = 326
            ButtonPO.Text = "Print"
            ' Here both dash labels go to x 155, to the right of their Japanese positions at 126
            ' and 127.
            Label97.Location = New Point(155, 504)
            Label97.Name = "Label97"
            Label97.Size = New Size(16, 6)
            Label97.TabIndex = 327
            Label97.Text = "―"
            Label97.TextAlign = ContentAlignment.TopCenter
            Label102.Location = New Point(155, 473)
            Label102.Name = "Label102"
            Label102.Size = New Size(16, 6)
            Label102.TabIndex = 328
            Label102.Text = "―"
            Label102.TextAlign = ContentAlignment.TopCenter
            Panelmid.BackColor = System.Drawing.SystemColors.ControlText
            Panelmid.Location = New Point(700, 300)
            Panelmid.Name = "Panelmid"
            Panelmid.Size = New Size(1, 4)
            Panelmid.TabIndex = 329

            ' The hidden variance labels get the same Japanese text here as in the Japanese
            ' branch.
            Label111.Font = New Font("MS UI Gothic", 8.25, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label111.Location = New Point(57, 576)
            Label111.Name = "Label111"
            Label111.Size = New Size(96, 16)
            Label111.TabIndex = 330
            Label111.Text = "①の標本不偏分散"
            Label111.Visible = False
            Label113.Font = New Font("MS UI Gothic", 8.25, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label113.Location = New Point(56, 636)
            Label113.Name = "Label113"
            Label113.Size = New Size(96, 16)
            Label113.TabIndex = 331
            Label113.Text = "②の標本不偏分散"
            Label113.Visible = False
            Label116.Font = New Font("MS UI Gothic", 8.25, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label116.Location = New Point(80, 400)
            Label116.Name = "Label116"
            Label116.Size = New Size(96, 16)
            Label116.TabIndex = 332
            Label116.Text = "②の標本不偏分散"
            Label116.Visible = False
            Label117.Font = New Font("MS UI Gothic", 8.25, FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label117.Location = New Point(80, 344)
            Label117.Name = "Label117"
            Label117.Size = New Size(96, 16)
            Label117.TabIndex = 333
            Label117.Text = "②の標本不偏分散"
            Label117.Visible = False

            ' This hides the labels that the Japanese branch shows. Together with the three labels
            ' made visible next, it completes the visibility swap.
            Label8.Visible = False
            Label12.Visible = False
            Label17.Visible = False
            Label19.Visible = False
            Label28.Visible = False
            Label29.Visible = False
            Label31.Visible = False
            Label32.Visible = False
            Label33.Visible = False
            Label34.Visible = False
            Label35.Visible = False
            Label36.Visible = False
            Label37.Visible = False
            Label38.Visible = False
            Label46.Visible = False
            Label48.Visible = False
            Label52.Visible = False
            Label54.Visible = False
            Label56.Visible = False
            Label59.Visible = False
            Label60.Visible = False
            Label61.Visible = False
            Label63.Visible = False
            Label64.Visible = False
            Label69.Visible = False
            Label70.Visible = False
            Label73.Visible = False
            Label76.Visible = False
            Label79.Visible = False
            Label80.Visible = False
            Label82.Visible = False
            Label83.Visible = False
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

            '上段変数の誤差表示
            LabelLumdaNyu.Visible = True
            ' LabelXin, LabelLumdaNyu and LabelEV_DOF are visible only while English is showing.
            LabelXin.Visible = True
            LabelEV_DOF.Visible = True
            ' This unqualified Text is the same form caption the Japanese branch sets through
            ' Me.Text. The English caption is two literals joined across a line continuation.
            Text = "Inference of μ1-μ2 (where σ1^2 ≠ σ2^2,　σ1^2 and σ2^2 are unknown).  N1(μ1, σ^2) and N2(μ2, σ^2" + _
    ") : Normal distribution, μ1 and μ2: mean, σ1^2 and σ2^2: variance)"
            ' The English branch resets count only after every assignment has run. If any
            ' assignment throws, count stays at 1 and the next click repeats the English branch.
            ' The Japanese branch advances count first, so a failure part-way through it still
            ' moves to 1.
            count = 0
        Else
            ' A click with any value other than 0 or 1 only sets count back to 0.
            count = 0
        End If
    End Sub


End Class
