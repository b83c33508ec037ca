' Switches the form's visible wording between a Japanese and an English layout each time the
' language button is clicked. The form-level count field is the only record of which layout is
' showing. The Japanese branch sets position, size, font and text for the captions and for the
' Bartlett D formula, which is built from many small labels, and then shows the index labels that
' sit over those captions. The English branch changes fonts and text but moves only three
' controls. It hides the same index labels, because its strings carry the indices inline, and it
' shows a symbol legend, an English chi-square caption and PanelBar instead. No statistics are
' computed here; only control properties change.
Imports System
Imports System.Windows.Forms
Imports System.Drawing

Partial Public Class Form12
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles the language button by toggling count. At 0 it applies the Japanese layout and sets
    ''' count to 1. At 1 it applies the English layout and sets count to 0. At any other value it
    ''' only sets count back to 0. count starts at 1, so clicks alternate English and Japanese.
    ''' </summary>
    Private Sub switch_Click(ByVal sender As Object, ByVal e As EventArgs) Handles switch.Click

        ' count is raised before any control is changed. If a later statement in the branch
        ' throws, the next click still applies the other language.
        If count = 0 Then

            count = count + 1
            ' The two branches set different captions on this button, so the button text alone
            ' shows which branch ran last.
            switch.Text = "日/英"

            ' Every Font built in this file uses the same family, style, unit and character-set
            ' byte and differs only in point size. Headings and main captions use 11.25, longer
            ' labels 9.75 or 9.0, and the single digits and index pairs laid beside other text use
            ' 8.25, 6.75 or 6.0.
            Label15.Font = New Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            ' Label15, Label8 and Label148 share the left edge x=132 and stack downward. Label15
            ' covers y 4 to 28, Label8 covers y 33 to 69 (33+36) and Label148 covers y 76 to 164.
            ' Growing any of these heights makes it overlap the next one.
            Label15.Location = New System.Drawing.Point(132, 4)
            Label15.Size = New Size(268, 24)
            Label15.Text = "以下の2つのうちいずれかを選択してください"

            Label8.Font = New Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label8.Location = New System.Drawing.Point(132, 33)
            Label8.Size = New Size(352, 36)
            Label8.Text = "３つの正規母集団①②③についての事前情報が得られていない場合"

            ' Button4 and Button1 keep whatever font they already have. Only their captions
            ' change, in both branches.
            Button4.Text = "説明書を見る"

            Button3.Font = New Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Button3.Text = "Menuにもどる"

            ' ButtonVer drops from 9.75 pt here to 8.0 pt in the English branch, so the longer
            ' English caption goes into the same button size.
            ButtonVer.Font = New Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            ButtonVer.Text = "バージョン情報"

            Button1.Text = "note"

            ' TopRight alignment anchors this caption to the right edge of its box at x=759
            ' (502+257). The English branch keeps the box, so its longer text grows leftward from
            ' that same edge.
            Label36.Font = New Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label36.Location = New System.Drawing.Point(502, 373)
            Label36.Size = New System.Drawing.Size(257, 16)
            Label36.Text = "グラフ横軸のスケールを変える"
            Label36.TextAlign = System.Drawing.ContentAlignment.TopRight

            ' Label63, Label55 and Label53 form one sentence on row y=635 with two gaps left
            ' between them. Label63 ends at x=683 (542+141), Label55 spans x 709 to 725 and
            ' Label53 starts at x=771. The English branch reuses the same three boxes with "In the
            ' range of", "to" and ", the probability of D≒", so the gaps fall between the same
            ' parts of the sentence in both languages.
            Label53.Font = New Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label53.Location = New System.Drawing.Point(771, 635)
            Label53.Size = New System.Drawing.Size(144, 18)
            Label53.Text = "の範囲で存在する確率≒"
            Label53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter

            Label55.Font = New Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label55.Location = New System.Drawing.Point(709, 635)
            Label55.Size = New System.Drawing.Size(16, 18)
            Label55.Text = "と"
            Label55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter

            Label58.Font = New Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            ' Label133 covers y 564 to 596 and Label58 covers y 600 to 630, just above the range
            ' sentence at y=635. Both span almost the same width (540 and 538) from x≈478. The
            ' English branch keeps these boxes and lowers the point size to fit its longer text.
            Label58.Location = New System.Drawing.Point(480, 600)
            Label58.Size = New System.Drawing.Size(538, 30)
            Label58.Text = "バートレットの近似値Ｄで事後分布の分散の等質性を評価する。"
            Label58.TextAlign = System.Drawing.ContentAlignment.MiddleLeft

            ' Label49's font is not set in either branch. Right alignment keeps its text ending at
            ' x=560 (466+94).
            Label49.Location = New System.Drawing.Point(466, 328)
            Label49.Size = New System.Drawing.Size(94, 16)
            Label49.Text = "範囲上限"
            Label49.TextAlign = ContentAlignment.TopRight

            ' Label91 sits at (221,493), in the lower right corner of Label45's box (x 180 to 228,
            ' y 480 to 496), so the digit reads as an index after that caption. Label76 does the
            ' same just under Label33's box at y=532.
            Label91.Font = New Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label91.Location = New System.Drawing.Point(221, 493)
            Label91.Size = New System.Drawing.Size(16, 8)
            Label91.Text = "2"

            Label76.Font = New Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label76.Location = New System.Drawing.Point(220, 532)
            Label76.Size = New System.Drawing.Size(16, 8)
            Label76.Text = "3"

            ' The three mean captions for the observed groups sit at y 445, 480 and 517, in boxes
            ' 48 wide starting at x=180. Label35, Label40 and Label41 later draw an overbar 6 px
            ' above each one.
            Label33.Font = New Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label33.Location = New System.Drawing.Point(180, 517)
            Label33.Size = New System.Drawing.Size(48, 16)
            Label33.Text = "平均x"
            Label33.TextAlign = ContentAlignment.MiddleCenter


            Label45.Font = New Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label45.Location = New System.Drawing.Point(180, 480)
            Label45.Size = New System.Drawing.Size(48, 16)
            Label45.Text = "平均x"
            Label45.TextAlign = ContentAlignment.MiddleCenter


            Label80.Font = New Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label80.Location = New System.Drawing.Point(180, 445)
            Label80.Size = New System.Drawing.Size(48, 16)
            Label80.Text = "平均x"
            Label80.TextAlign = ContentAlignment.MiddleCenter


            ' Label67, Label66 and Label99 are the two-digit indices for the three mean captions
            ' Label69, Label68 and Label70. Those captions step down 40 px (y 207, 247, 287), and
            ' each index sits about 14 to 15 px below its caption's top, near the caption's right
            ' end at x≈227.
            Label66.Font = New Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label66.Location = New System.Drawing.Point(227, 261)
            Label66.Size = New System.Drawing.Size(16, 8)
            Label66.Text = "02"

            Label67.Font = New Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label67.Location = New System.Drawing.Point(228, 222)
            Label67.Size = New System.Drawing.Size(16, 8)
            Label67.Text = "01"


            Label68.Font = New Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label68.Location = New System.Drawing.Point(177, 247)
            Label68.Size = New System.Drawing.Size(66, 16)
            Label68.Text = "平均μ"
            Label68.TextAlign = ContentAlignment.MiddleCenter


            Label69.Font = New Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label69.Location = New System.Drawing.Point(177, 207)
            Label69.Size = New System.Drawing.Size(66, 16)
            Label69.Text = "平均μ"
            Label69.TextAlign = ContentAlignment.MiddleCenter

            Label99.Font = New Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label99.Location = New System.Drawing.Point(227, 301)
            Label99.Size = New System.Drawing.Size(16, 8)
            Label99.Text = "03"

            Label70.Font = New Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label70.Location = New System.Drawing.Point(177, 287)
            Label70.Size = New System.Drawing.Size(66, 16)
            Label70.Text = "平均μ"
            Label70.TextAlign = ContentAlignment.MiddleCenter


            ' The left-hand prior captions come in two-line pairs, with each second line starting
            ' where the first line ends. Label89 covers y 199 to 215 and Label107 starts at 215;
            ' Label108 and Label101 follow the same pattern at 239 and 255, and Label103 and
            ' Label78 at 279 and 295. The English branch turns each pair into "Sample size of①´"
            ' over "(prior distribution):no1", and so on.
            Label103.Font = New Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label103.Location = New System.Drawing.Point(7, 279)
            Label103.Size = New System.Drawing.Size(126, 16)
            Label103.Text = "事前正規分布　"

            ' The observed-data captions use the same two-line pattern: Label87 over Label109 (y
            ' 435, 451), Label81 over Label110 (475, 491) and Label90 over Label79 (510, 526). The
            ' index digits Label96, Label95 and Label75 sit at x 132 to 133, against the
            ' right-aligned end of each second line.
            Label90.Font = New Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label90.Location = New System.Drawing.Point(7, 510)
            Label90.Size = New System.Drawing.Size(126, 16)
            Label90.Text = "③の観測値の"

            ' Label86 ("2" at y 630) and Label85 ("3" at y 638) share x=161 and are offset by 8
            ' px. Together they stack an exponent over an index after the S that ends Label88's
            ' text. Every sum-of-squares row below repeats this upper/lower pair.
            Label85.Font = New Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label85.Location = New System.Drawing.Point(161, 638)
            Label85.Size = New System.Drawing.Size(16, 8)
            Label85.Text = "3"


            Label86.Font = New Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label86.Location = New System.Drawing.Point(161, 630)
            Label86.Size = New System.Drawing.Size(16, 8)
            Label86.Text = "2"

            ' The Japanese captions end in a bare "S" and rely on the stacked digit labels for the
            ' exponent and index. The English branch writes them inline instead, as "S3^2", "S2^2"
            ' and "S1^2".
            Label88.Font = New Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label88.Location = New System.Drawing.Point(7, 626)
            Label88.Size = New System.Drawing.Size(178, 24)
            Label88.Text = "③の観測値の偏差平方和S"
            Label88.TextAlign = System.Drawing.ContentAlignment.MiddleLeft


            Label75.Font = New Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label75.Location = New System.Drawing.Point(132, 539)
            Label75.Size = New System.Drawing.Size(12, 8)
            Label75.Text = "3"

            Label79.Font = New Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label79.Location = New System.Drawing.Point(7, 526)
            Label79.Size = New System.Drawing.Size(132, 16)
            Label79.Text = "標本数ｎ "
            Label79.TextAlign = System.Drawing.ContentAlignment.TopRight

            ' Label77 sits at (125,307), just under the right-aligned end of Label78, whose box
            ' ends at x=133. Label100 and Label106 do the same 40 px higher for the other two
            ' prior rows.
            Label77.Font = New Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label77.Location = New System.Drawing.Point(125, 307)
            Label77.Size = New System.Drawing.Size(16, 8)
            Label77.Text = "03"

            Label78.Font = New Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label78.Location = New System.Drawing.Point(7, 295)
            Label78.Size = New System.Drawing.Size(126, 16)
            Label78.Text = "③´の標本数ｎ "
            Label78.TextAlign = System.Drawing.ContentAlignment.TopRight


            Label81.Font = New Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label81.Location = New System.Drawing.Point(7, 475)
            Label81.Size = New System.Drawing.Size(126, 16)
            Label81.Text = "②の観測値の"

            Label87.Font = New Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label87.Location = New System.Drawing.Point(7, 435)
            Label87.Size = New System.Drawing.Size(126, 16)
            Label87.Text = "①の観測値の"

            Label89.Font = New Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label89.Location = New System.Drawing.Point(7, 199)
            Label89.Size = New System.Drawing.Size(126, 16)
            Label89.Text = "事前正規分布"

            ' Label97 ("2" at y 595) and Label92 ("2" at y 603) form the exponent/index stack for
            ' Label98's row at y=592. Both read "2", so only the 8 px vertical offset tells the
            ' exponent from the group index.
            Label92.Font = New Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label92.Location = New System.Drawing.Point(161, 603)
            Label92.Size = New System.Drawing.Size(16, 8)
            Label92.Text = "2"

            Label94.Font = New Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label94.Location = New System.Drawing.Point(161, 571)
            Label94.Size = New System.Drawing.Size(16, 8)
            Label94.Text = "1"

            Label95.Font = New Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label95.Location = New System.Drawing.Point(133, 501)
            Label95.Size = New System.Drawing.Size(12, 8)
            Label95.Text = "2"

            Label96.Font = New Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label96.Location = New System.Drawing.Point(133, 466)
            Label96.Size = New System.Drawing.Size(12, 8)
            Label96.Text = "1"

            Label97.Font = New Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label97.Location = New System.Drawing.Point(161, 595)
            Label97.Size = New System.Drawing.Size(16, 8)
            Label97.Text = "2"

            Label98.Font = New Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label98.Location = New System.Drawing.Point(7, 592)
            Label98.Size = New System.Drawing.Size(178, 24)
            Label98.Text = "②の観測値の偏差平方和S"
            Label98.TextAlign = System.Drawing.ContentAlignment.MiddleLeft


            Label100.Font = New Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label100.Location = New System.Drawing.Point(125, 270)
            Label100.Size = New System.Drawing.Size(16, 8)
            Label100.Text = "02"

            Label101.Font = New Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label101.Location = New System.Drawing.Point(7, 255)
            Label101.Size = New System.Drawing.Size(126, 16)
            Label101.Text = "②´の標本数ｎ "
            Label101.TextAlign = ContentAlignment.TopRight


            Label105.Font = New Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label105.Location = New System.Drawing.Point(161, 563)
            Label105.Size = New System.Drawing.Size(16, 8)
            Label105.Text = "2"

            Label106.Font = New Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label106.Location = New System.Drawing.Point(124, 228)
            Label106.Size = New System.Drawing.Size(16, 8)
            Label106.Text = "01"

            Label107.Font = New Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label107.Location = New System.Drawing.Point(7, 215)
            Label107.Size = New System.Drawing.Size(126, 16)
            Label107.Text = "①´の標本数ｎ "
            Label107.TextAlign = ContentAlignment.TopRight


            Label108.Font = New Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label108.Location = New System.Drawing.Point(7, 239)
            Label108.Size = New System.Drawing.Size(126, 16)
            Label108.Text = "事前正規分布　"

            Label109.Font = New Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label109.Location = New System.Drawing.Point(7, 451)
            Label109.Size = New System.Drawing.Size(132, 16)
            Label109.Text = "標本数ｎ "
            Label109.TextAlign = System.Drawing.ContentAlignment.TopRight

            Label110.Font = New Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label110.Location = New System.Drawing.Point(7, 491)
            Label110.Size = New System.Drawing.Size(132, 16)
            Label110.Text = "標本数ｎ "
            Label110.TextAlign = ContentAlignment.TopRight


            ' Label105 at y 563 and Label94 at y 571 stack the exponent and index for Label111's
            ' row at y=560. Label111, Label98 and Label88 step down by 32 and 34 px.
            Label111.Font = New Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label111.Location = New System.Drawing.Point(7, 560)
            Label111.Size = New System.Drawing.Size(178, 24)
            Label111.Text = "①の観測値の偏差平方和S"
            Label111.TextAlign = System.Drawing.ContentAlignment.MiddleLeft

            ' The prior sum-of-squares rows Label74, Label64 and Label50 (y 331, 365, 396) take
            ' the stacks Label65/Label60, Label61/Label56 and Label43/Label19. Each stack has its
            ' exponent 8 px above its two-digit index, at x 155 to 156. These captions use 9.0 pt
            ' in both languages.
            Label19.Font = New Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label19.Location = New System.Drawing.Point(155, 407)
            Label19.Size = New System.Drawing.Size(16, 8)
            Label19.Text = "03"

            Label43.Font = New Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label43.Location = New System.Drawing.Point(156, 399)
            Label43.Size = New System.Drawing.Size(8, 8)
            Label43.Text = "2"

            Label50.Font = New Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label50.Location = New System.Drawing.Point(7, 396)
            Label50.Size = New System.Drawing.Size(178, 22)
            Label50.Text = "③´の観測値の偏差平方和S"
            Label50.TextAlign = System.Drawing.ContentAlignment.MiddleLeft

            Label56.Font = New Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label56.Location = New System.Drawing.Point(155, 375)
            Label56.Size = New System.Drawing.Size(18, 8)
            Label56.Text = "02"

            Label60.Font = New Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label60.Location = New System.Drawing.Point(156, 343)
            Label60.Size = New System.Drawing.Size(18, 8)
            Label60.Text = "01"

            Label61.Font = New Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label61.Location = New System.Drawing.Point(155, 367)
            Label61.Size = New System.Drawing.Size(8, 8)
            Label61.Text = "2"

            Label64.Font = New Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label64.Location = New System.Drawing.Point(7, 365)
            Label64.Size = New System.Drawing.Size(178, 22)
            Label64.Text = "②´の観測値の偏差平方和S"
            Label64.TextAlign = ContentAlignment.MiddleLeft

            Label65.Font = New Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label65.Location = New System.Drawing.Point(156, 335)
            Label65.Size = New System.Drawing.Size(8, 8)
            Label65.Text = "2"

            Label74.Font = New Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label74.Location = New System.Drawing.Point(7, 331)
            Label74.Size = New System.Drawing.Size(178, 22)
            Label74.Text = "①´の観測値の偏差平方和S"
            Label74.TextAlign = ContentAlignment.MiddleLeft

            ' The D formula is drawn as a fraction. Label10 "D=" sits at the left end of Panel6's
            ' horizontal line (y=463). The numerator labels sit between y 418 and 458, and the
            ' denominator labels between y 466 and 498.
            Label10.Font = New Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label10.Location = New System.Drawing.Point(578, 457)
            Label10.Size = New System.Drawing.Size(24, 16)
            Label10.Text = "D="

            ' Label12 supplies the fixed symbols of the numerator with runs of blanks. The λ, ν
            ' and index labels placed between x 650 and 834 at y 418 to 450 fill those runs, so
            ' moving Label12 or changing its text shifts it away from them.
            Label12.Font = New Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label12.Location = New System.Drawing.Point(640, 430)
            Label12.Size = New System.Drawing.Size(144, 18)
            Label12.Text = "ν  Lｎ（ 　 　  ）－Ln"
            Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft


            ' Each Σ is built from three labels whose edges meet. Label51's box ends at y=430
            ' (418+12), where Σ Label13 starts, and Σ ends at y=446 (430+16), where Label57 "j=1"
            ' starts. Label72/Label71/Label73 and Label18/Label120/Label112 repeat the same
            ' pattern at x≈790 and at x≈740, y 466 to 494.
            Label57.Font = New Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label57.Location = New System.Drawing.Point(621, 446)
            Label57.Size = New System.Drawing.Size(20, 12)
            Label57.Text = "j=1"

            Label13.Font = New Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label13.Location = New System.Drawing.Point(617, 430)
            Label13.Size = New System.Drawing.Size(24, 16)
            Label13.Text = "∑"
            Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft


            ' The denominator reads Label47's "1＋1/(3(3-1))" followed by Label27's bracket. Σ
            ' Label120 sits just inside the opening bracket, and Label123 "1ｊ" and Label104 "1・"
            ' are the indices on the two ν terms. With three groups, 3(3−1)=6, so the displayed
            ' factor is 1+1/6 times the bracket.
            Label27.Location = New System.Drawing.Point(728, 478)
            Label27.Size = New System.Drawing.Size(132, 16)
            Label27.Text = "（　　　1/ν　－1/ν　　）"


            Label47.Location = New System.Drawing.Point(648, 478)
            Label47.Size = New System.Drawing.Size(80, 16)
            Label47.Text = "1＋1/(3(3-1))"

            ' Panel6 is the fraction bar: 1 px tall and 285 wide, running from x=597 to 882.
            ' Label54 starts at 884, just past its right end.
            Panel6.BackColor = System.Drawing.Color.Black
            Panel6.Location = New System.Drawing.Point(597, 463)
            Panel6.Size = New System.Drawing.Size(285, 1)

            ' Assigning Name changes only the control's Name property; the Label54 field keeps
            ' referring to the same control. Label14's "2" at (964,450) sits 4 px above Label54's
            ' top to form the exponent on χ. In the English branch, Label14 is hidden and Label54
            ' carries "χ^2(2)" inline.
            Label54.Location = New System.Drawing.Point(884, 454)
            Label54.Name = "Label54"
            Label54.Text = "～自由度2のχ　分布"

            Label51.Font = New Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label51.Location = New System.Drawing.Point(625, 418)
            Label51.Size = New System.Drawing.Size(8, 12)
            Label51.Text = "３"

            ' Label52 puts a minus sign in front of the first Σ at x 605, so the whole numerator
            ' starts with a negative sign.
            Label52.Location = New System.Drawing.Point(605, 434)
            Label52.Size = New System.Drawing.Size(12, 8)
            Label52.Text = "－"
            Label52.TextAlign = ContentAlignment.MiddleLeft


            Label71.Font = New Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label71.Location = New System.Drawing.Point(788, 430)
            Label71.Size = New System.Drawing.Size(24, 16)
            Label71.Text = "∑"

            Label72.Font = New Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label72.Location = New System.Drawing.Point(792, 418)
            Label72.Size = New System.Drawing.Size(8, 12)
            Label72.Text = "３"


            Label73.Font = New Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label73.Location = New System.Drawing.Point(792, 446)
            Label73.Size = New System.Drawing.Size(20, 12)
            Label73.Text = "j=1"

            ' Label82 λ and Label83 ν are stacked at y 422 and 446 inside the parentheses of
            ' Label12's Ln. Their indices Label115 and Label118 ("1ｊ") sit just to their right at
            ' x 698 to 700.
            Label82.Font = New Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label82.Location = New System.Drawing.Point(685, 422)
            Label82.Size = New System.Drawing.Size(48, 12)
            Label82.Text = "λ"
            Label82.TextAlign = ContentAlignment.MiddleLeft


            Label83.Font = New Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label83.Location = New System.Drawing.Point(687, 446)
            Label83.Size = New System.Drawing.Size(16, 8)
            Label83.Text = "ν"
            Label83.TextAlign = System.Drawing.ContentAlignment.MiddleLeft


            ' Label84 λ with index Label116 follows Σ Label71 to form the summed λ term at the
            ' right end of the numerator.
            Label84.Location = New System.Drawing.Point(810, 433)
            Label84.Size = New System.Drawing.Size(12, 12)
            Label84.Text = "λ"
            Label84.TextAlign = System.Drawing.ContentAlignment.MiddleLeft


            Label112.Font = New Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label112.Location = New System.Drawing.Point(744, 494)
            Label112.Size = New System.Drawing.Size(16, 12)
            Label112.Text = "j=1"

            Label104.Font = New Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label104.Location = New System.Drawing.Point(832, 486)
            Label104.Size = New System.Drawing.Size(16, 12)
            Label104.Text = "1・"


            Label113.Font = New Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label113.Location = New System.Drawing.Point(650, 445)
            Label113.Size = New System.Drawing.Size(12, 12)
            Label113.Text = "1ｊ"

            Label115.Font = New Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label115.Location = New System.Drawing.Point(698, 426)
            Label115.Size = New System.Drawing.Size(12, 12)
            Label115.Text = "1ｊ"

            Label116.Font = New Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label116.Location = New System.Drawing.Point(822, 437)
            Label116.Size = New System.Drawing.Size(12, 12)
            Label116.Text = "1ｊ"

            Label118.Font = New Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label118.Location = New System.Drawing.Point(700, 450)
            Label118.Size = New System.Drawing.Size(16, 12)
            Label118.Text = "1ｊ"

            Label120.Font = New Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label120.Location = New System.Drawing.Point(740, 478)
            Label120.Size = New System.Drawing.Size(16, 16)
            Label120.Text = "∑"
            Label120.TextAlign = System.Drawing.ContentAlignment.MiddleLeft

            Label18.Font = New Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label18.Location = New System.Drawing.Point(744, 466)
            Label18.Size = New System.Drawing.Size(8, 12)
            Label18.Text = "３"

            Label123.Font = New Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label123.Location = New System.Drawing.Point(784, 486)
            Label123.Size = New System.Drawing.Size(12, 12)
            Label123.Text = "1ｊ"

            Label14.Font = New Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label14.Location = New System.Drawing.Point(964, 450)
            Label14.Size = New System.Drawing.Size(8, 12)
            Label14.Text = "2"

            ' Only this branch sets Label62's BackColor. The English branch leaves it as set here.
            Label62.BackColor = System.Drawing.SystemColors.ControlLightLight
            Label62.Location = New System.Drawing.Point(572, 536)
            Label62.Size = New System.Drawing.Size(32, 16)
            Label62.Text = "λ　="

            ' Label121 writes ν = ν + ν + ν. The indices Label124 "1・" (x 724), Label6 "11" (752),
            ' Label5 "12" (784) and Label7 "13" (816) are not in either visibility list, so they
            ' stay visible in both languages.
            Label121.Location = New System.Drawing.Point(712, 508)
            Label121.Size = New System.Drawing.Size(124, 16)
            Label121.Text = "ν　=ν　＋ν　＋ν"

            ' Label122, Label125, Label127 and Label2 read ν with index 1ｊ equal to n with index
            ' ｊ. LabelKie1 and LabelKie2 carry a "＋n0ｊ" continuation at x 652 to 692 that this
            ' branch hides.
            Label122.Location = New System.Drawing.Point(572, 508)
            Label122.Size = New System.Drawing.Size(32, 16)
            Label122.Text = "ν　="

            Label125.Font = New Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label125.Location = New System.Drawing.Point(584, 516)
            Label125.Size = New System.Drawing.Size(12, 12)
            Label125.Text = "1ｊ"

            Label126.Font = New Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label126.Location = New System.Drawing.Point(584, 544)
            Label126.Size = New System.Drawing.Size(12, 12)
            Label126.Text = "1ｊ"

            Label124.Font = New Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label124.Location = New System.Drawing.Point(724, 516)
            Label124.Size = New System.Drawing.Size(16, 12)
            Label124.Text = "1・"


            Label127.Location = New System.Drawing.Point(604, 508)
            Label127.Size = New System.Drawing.Size(12, 16)
            Label127.Text = "ｎ"

            ' The λ line reads λ with index 1ｊ equal to S with exponent Label20 (y 532) over index
            ' Label21 (y 544), matching the stacked-digit pattern used in the left column.
            Label129.Location = New System.Drawing.Point(604, 536)
            Label129.Size = New System.Drawing.Size(24, 16)
            Label129.Text = "Ｓ"

            Label133.Font = New Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label133.Location = New System.Drawing.Point(478, 564)
            Label133.Size = New System.Drawing.Size(540, 32)
            Label133.Text = "（グラフ画面下のつまみを調節して、Ｄが青い下線の数値より下の値を取る確信度を算出・評価してください。)"

            Label131.Location = New System.Drawing.Point(252, 668)
            Label131.Size = New System.Drawing.Size(22, 16)
            Label131.Text = "－("

            Label152.Location = New System.Drawing.Point(668, 688)
            Label152.Size = New System.Drawing.Size(16, 16)
            Label152.Text = "－"

            Label130.Location = New System.Drawing.Point(484, 457)
            Label130.Size = New System.Drawing.Size(90, 16)
            Label130.Text = "グラフ曲線"


            Label2.Font = New Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label2.Location = New System.Drawing.Point(616, 516)
            Label2.Size = New System.Drawing.Size(8, 12)
            Label2.Text = "ｊ"

            ' In the LabelKie series, this branch sets Visible = False on every label except
            ' LabelKie4, LabelKie6, LabelKie7 and LabelKie19, and the English branch does not
            ' touch the series. Each label's visibility therefore stays as set here, or as the
            ' designer left it, across later language switches.
            LabelKie2.Font = New Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            LabelKie2.Location = New System.Drawing.Point(674, 516)
            LabelKie2.Size = New System.Drawing.Size(18, 12)
            LabelKie2.Text = "0 ｊ"
            LabelKie2.Visible = False

            LabelKie1.Location = New System.Drawing.Point(652, 508)
            LabelKie1.Name = "LabelKie1"
            LabelKie1.Size = New System.Drawing.Size(26, 16)
            LabelKie1.Text = "＋ｎ"
            LabelKie1.Visible = False

            Label5.Font = New Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label5.Location = New System.Drawing.Point(784, 516)
            Label5.Size = New System.Drawing.Size(16, 12)
            Label5.Text = "12"

            Label6.Font = New Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label6.Location = New System.Drawing.Point(752, 516)
            Label6.Size = New System.Drawing.Size(16, 12)
            Label6.Text = "11"

            Label7.Font = New Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label7.Location = New System.Drawing.Point(816, 516)
            Label7.Size = New System.Drawing.Size(16, 12)
            Label7.Text = "13"

            Label17.Font = New Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label17.Location = New System.Drawing.Point(228, 684)
            Label17.Size = New System.Drawing.Size(12, 12)
            Label17.Text = "0"

            Label20.Font = New Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label20.Location = New System.Drawing.Point(616, 532)
            Label20.Size = New System.Drawing.Size(8, 8)
            Label20.Text = "2"

            Label21.Font = New Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label21.Location = New System.Drawing.Point(616, 544)
            Label21.Size = New System.Drawing.Size(8, 12)
            Label21.Text = "ｊ"

            LabelKie3.Location = New System.Drawing.Point(628, 536)
            LabelKie3.Size = New System.Drawing.Size(26, 16)
            LabelKie3.Text = "＋Ｓ"
            LabelKie3.Visible = False

            LabelKie4.Font = New Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            LabelKie4.Location = New System.Drawing.Point(656, 532)
            LabelKie4.Size = New System.Drawing.Size(8, 8)
            LabelKie4.Text = "2"

            LabelKie5.Font = New Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            LabelKie5.Location = New System.Drawing.Point(656, 544)
            LabelKie5.Size = New System.Drawing.Size(16, 12)
            LabelKie5.Text = "0 ｊ"
            LabelKie5.Visible = False

            LabelKie6.Location = New System.Drawing.Point(672, 536)
            LabelKie6.Size = New System.Drawing.Size(34, 16)
            LabelKie6.Text = "＋(（ｎ"

            LabelKie8.Location = New System.Drawing.Point(728, 536)
            LabelKie8.Size = New System.Drawing.Size(12, 16)
            LabelKie8.Text = "ｎ"
            LabelKie8.Visible = False

            LabelKie7.Font = New Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            LabelKie7.Location = New System.Drawing.Point(708, 544)
            LabelKie7.Size = New System.Drawing.Size(16, 12)
            LabelKie7.Text = "0 ｊ"

            LabelKie9.Font = New Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            LabelKie9.Location = New System.Drawing.Point(740, 544)
            LabelKie9.Size = New System.Drawing.Size(8, 12)
            LabelKie9.Text = "ｊ"
            LabelKie9.Visible = False

            LabelKie10.Location = New System.Drawing.Point(748, 536)
            LabelKie10.Size = New System.Drawing.Size(28, 16)
            LabelKie10.Text = ")/（ｎ"
            LabelKie10.Visible = False

            LabelKie11.Font = New Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            LabelKie11.Location = New System.Drawing.Point(776, 544)
            LabelKie11.Size = New System.Drawing.Size(16, 12)
            LabelKie11.Text = "0 ｊ"
            LabelKie11.Visible = False

            LabelKie12.Location = New System.Drawing.Point(792, 536)
            LabelKie12.Size = New System.Drawing.Size(26, 16)
            LabelKie12.Text = "＋ｎ"
            LabelKie12.Visible = False

            LabelKie13.Font = New Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            LabelKie13.Location = New System.Drawing.Point(820, 544)
            LabelKie13.Size = New System.Drawing.Size(8, 12)
            LabelKie13.Text = "ｊ"
            LabelKie13.Visible = False

            LabelKie14.Location = New System.Drawing.Point(828, 536)
            LabelKie14.Size = New System.Drawing.Size(40, 16)
            LabelKie14.Text = "))×(μ"
            LabelKie14.Visible = False

            LabelKie15.Font = New Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            LabelKie15.Location = New System.Drawing.Point(868, 544)
            LabelKie15.Size = New System.Drawing.Size(16, 12)
            LabelKie15.Text = "0 ｊ"
            LabelKie15.Visible = False

            LabelKie16.Location = New System.Drawing.Point(884, 536)
            LabelKie16.Size = New System.Drawing.Size(24, 16)
            LabelKie16.Text = "－ｘ"
            LabelKie16.Visible = False

            ' LabelKie16's "－ｘ" sits at x 884 to 908, y 536. Label42's overbar at (896,529) ends
            ' at y 535, just above the x. The English branch moves neither of them.
            LabelKie17.Font = New Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            LabelKie17.Location = New System.Drawing.Point(908, 544)
            LabelKie17.Size = New System.Drawing.Size(14, 12)
            LabelKie17.Text = "ｊ"
            LabelKie17.Visible = False

            LabelKie18.Location = New System.Drawing.Point(924, 536)
            LabelKie18.Size = New System.Drawing.Size(8, 16)
            LabelKie18.Text = ")"
            LabelKie18.Visible = False

            LabelKie19.Font = New Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            LabelKie19.Location = New System.Drawing.Point(932, 528)
            LabelKie19.Size = New System.Drawing.Size(8, 12)
            LabelKie19.Text = "2"

            Label128.Font = New Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label128.Location = New System.Drawing.Point(498, 401)
            Label128.Size = New System.Drawing.Size(253, 16)
            Label128.Text = "(バートレットの近似)"


            ' The small labels from here to Label147, and Label23 to Label29 below, sit inside
            ' Label148's box (x 132 to 484, y 76 to 164). They are placed over the gaps in its
            ' Japanese text. Their positions depend on where that text wraps at this font and
            ' size, so a change to Label148 moves the gaps but not these labels.
            Label3.Font = New Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label3.Location = New System.Drawing.Point(460, 100)
            Label3.Size = New System.Drawing.Size(8, 8)
            Label3.Text = "2"
            Label3.TextAlign = ContentAlignment.MiddleCenter

            Label4.Font = New Font("MS UI Gothic", 6.0!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label4.Location = New System.Drawing.Point(460, 108)
            Label4.Size = New System.Drawing.Size(8, 8)
            Label4.Text = "0"
            Label4.TextAlign = ContentAlignment.MiddleCenter

            Label9.Font = New Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label9.Location = New System.Drawing.Point(300, 100)
            Label9.Size = New System.Drawing.Size(8, 8)
            Label9.Text = "2"
            Label9.TextAlign = ContentAlignment.MiddleCenter

            Label22.Font = New Font("MS UI Gothic", 6.0!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label22.Location = New System.Drawing.Point(300, 108)
            Label22.Size = New System.Drawing.Size(8, 8)
            Label22.Text = "0"
            Label22.TextAlign = ContentAlignment.MiddleCenter

            Label26.Font = New Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label26.Location = New System.Drawing.Point(180, 140)
            Label26.Size = New System.Drawing.Size(8, 8)
            Label26.Text = "2"
            Label26.TextAlign = ContentAlignment.MiddleCenter

            ' Exponent/index pairs over Label148 use an 8 px offset, for example Label3 at y 100
            ' over Label4 at y 108. Label145/Label32 at x 148 and Label9/Label22 at x 300 follow
            ' the same rule. Label46/Label144 at x 276 are 7 px apart (115, 122).
            Label31.Font = New Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label31.Location = New System.Drawing.Point(456, 119)
            Label31.Size = New System.Drawing.Size(16, 12)
            Label31.Text = "0 ｊ"
            Label31.TextAlign = ContentAlignment.MiddleCenter

            Label144.Font = New Font("MS UI Gothic", 6.0!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label144.Location = New System.Drawing.Point(276, 122)
            Label144.Size = New System.Drawing.Size(8, 8)
            Label144.Text = "0"
            Label144.TextAlign = ContentAlignment.MiddleCenter

            Label32.Font = New Font("MS UI Gothic", 6.0!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label32.Location = New System.Drawing.Point(148, 108)
            Label32.Size = New System.Drawing.Size(8, 8)
            Label32.Text = "0"
            Label32.TextAlign = ContentAlignment.MiddleCenter

            Label46.Font = New Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label46.Location = New System.Drawing.Point(276, 115)
            Label46.Size = New System.Drawing.Size(8, 8)
            Label46.Text = "2"
            Label46.TextAlign = ContentAlignment.MiddleCenter

            Label48.Font = New Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label48.Location = New System.Drawing.Point(140, 119)
            Label48.Size = New System.Drawing.Size(14, 8)
            Label48.Text = "03"

            Label59.Font = New Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label59.Location = New System.Drawing.Point(396, 108)
            Label59.Size = New System.Drawing.Size(14, 8)
            Label59.Text = "03"

            Label137.Font = New Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label137.Location = New System.Drawing.Point(236, 108)
            Label137.Size = New System.Drawing.Size(16, 8)
            Label137.Text = "02"

            Label138.Font = New Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label138.Location = New System.Drawing.Point(332, 108)
            Label138.Size = New System.Drawing.Size(16, 8)
            Label138.Text = "02"

            Label139.Font = New Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label139.Location = New System.Drawing.Point(420, 92)
            Label139.Size = New System.Drawing.Size(16, 8)
            Label139.Text = "01"

            Label145.Font = New Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label145.Location = New System.Drawing.Point(148, 100)
            Label145.Size = New System.Drawing.Size(8, 8)
            Label145.Text = "2"
            Label145.TextAlign = System.Drawing.ContentAlignment.MiddleCenter

            Label147.Font = New Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label147.Location = New System.Drawing.Point(176, 108)
            Label147.Size = New System.Drawing.Size(16, 8)
            Label147.Text = "01"

            Label148.Font = New Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label148.Location = New System.Drawing.Point(132, 76)
            Label148.Size = New System.Drawing.Size(352, 88)
            Label148.Text = "３つの正規母集団①②③についての事前情報が自然共役事前分布①´②´③´(①´②´③´の平均がそれぞれ平均μ 　  ,分散σ　 /ｎ 　、平均μ  　 ,分散σ 　/ｎ 　 、平均μ  　 ,分散σ 　/ｎ 　の正規分布に従い、σ　　　は未知で、それぞれ自由度ν 　,尺度母数λ 　 の逆χ二乗分布に従う)として得られている場合　λ 　=Ｓ　   , ν　　=ｎ　  - 1"


            ' ButtonPO occupies y 95 to 118 (95+23), and Button5 starts at y 118, so the two
            ' buttons touch. FlatStyle is set only in this branch.
            Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
            Button5.Location = New System.Drawing.Point(0, 118)
            Button5.Size = New System.Drawing.Size(104, 23)
            Button5.Text = "初期表示"


            ' Right alignment keeps this caption ending at x=705 (500+205). The English branch
            ' reuses the box.
            Label149.Location = New System.Drawing.Point(500, 19)
            Label149.Size = New System.Drawing.Size(205, 16)
            Label149.Text = "平均の選択範囲をずらす"
            Label149.TextAlign = System.Drawing.ContentAlignment.TopRight

            Label24.Font = New Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label24.Location = New System.Drawing.Point(251, 148)
            Label24.Size = New System.Drawing.Size(16, 12)
            Label24.Text = "0 ｊ"
            Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter

            Label25.Font = New Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label25.Location = New System.Drawing.Point(214, 148)
            Label25.Size = New System.Drawing.Size(16, 12)
            Label25.Text = "0 ｊ"
            Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter

            Label28.Font = New Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label28.Location = New System.Drawing.Point(176, 148)
            Label28.Size = New System.Drawing.Size(16, 12)
            Label28.Text = "0 ｊ"
            Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter

            Label29.Font = New Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label29.Location = New System.Drawing.Point(144, 148)
            Label29.Size = New System.Drawing.Size(16, 12)
            Label29.Text = "0 ｊ"
            Label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter

            Label23.Font = New Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label23.Location = New System.Drawing.Point(200, 132)
            Label23.Size = New System.Drawing.Size(16, 12)
            Label23.Text = "0 ｊ"
            Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter

            ' Panel10 draws a short 30 px bar at (752,438) between Label34's "1" above it (y 420
            ' to 436) and Label11's ν with index Label30 "1・" below it (y 446 to 450). Together
            ' these form a stacked 1 over ν term. Its BackColor is not set here.
            Panel10.Location = New System.Drawing.Point(752, 438)
            Panel10.Size = New System.Drawing.Size(30, 1)

            Label11.Font = New Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label11.Location = New System.Drawing.Point(757, 446)
            Label11.Size = New System.Drawing.Size(16, 8)
            Label11.Text = "ν"
            Label11.TextAlign = ContentAlignment.MiddleLeft

            Label30.Font = New Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label30.Location = New System.Drawing.Point(769, 450)
            Label30.Size = New System.Drawing.Size(16, 12)
            Label30.Text = "1・"


            Label34.Font = New Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label34.Location = New System.Drawing.Point(761, 420)
            Label34.Size = New System.Drawing.Size(16, 16)
            Label34.Text = "1"
            Label34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft

            ButtonPO.Location = New System.Drawing.Point(0, 95)
            ButtonPO.Size = New System.Drawing.Size(104, 23)
            ButtonPO.Text = "画面を印刷する"

            ' Each overbar ends exactly where its mean caption begins: 439+6=445 for Label80,
            ' 474+6=480 for Label45 and 511+6=517 for Label33. At x=211 the bar lies within the
            ' caption's x range of 180 to 228.
            Label35.Location = New System.Drawing.Point(211, 439)
            Label35.Size = New System.Drawing.Size(16, 6)
            Label35.Text = "―"
            Label35.TextAlign = System.Drawing.ContentAlignment.TopCenter

            Label40.Location = New System.Drawing.Point(211, 474)
            Label40.Size = New System.Drawing.Size(16, 6)
            Label40.Text = "―"
            Label40.TextAlign = System.Drawing.ContentAlignment.TopCenter


            Label41.Location = New System.Drawing.Point(211, 511)
            Label41.Size = New System.Drawing.Size(16, 6)
            Label41.Text = "―"
            Label41.TextAlign = System.Drawing.ContentAlignment.TopCenter

            Label42.Location = New System.Drawing.Point(896, 529)
            Label42.Size = New System.Drawing.Size(16, 6)
            Label42.Text = "―"
            Label42.TextAlign = System.Drawing.ContentAlignment.TopCenter


            ' MiddleRight alignment keeps Label63's text ending at x=683, next to the first gap in
            ' the range sentence, whichever language fills it.
            Label63.Font = New Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label63.Location = New System.Drawing.Point(542, 635)
            Label63.Size = New System.Drawing.Size(141, 18)
            Label63.Text = "Ｄが"
            Label63.TextAlign = System.Drawing.ContentAlignment.MiddleRight


            ' LabelTEIGI's top at y=164 equals Label148's bottom (76+88), so the legend appears
            ' directly under the long prior-information caption when the English branch shows it.
            LabelTEIGI.Font = New Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            LabelTEIGI.Location = New System.Drawing.Point(110, 164)
            LabelTEIGI.Size = New System.Drawing.Size(384, 26)
            LabelTEIGI.Text = "Symbols: N*(μ*,σ*^2): normal distribution, μ* : mean, σ*^2 : variance, x* : mean of observed values "
            LabelTEIGI.Visible = False

            ' Label102 sits under Label54 at y 471 to 513 and holds the English wording of the
            ' chi-square caption. It is visible only in the English layout.
            Label102.Location = New System.Drawing.Point(884, 471)
            Label102.Size = New System.Drawing.Size(134, 42)
            Label102.Text = "(Chi-square distribution with 2 degrees of freedom)"
            Label102.Visible = False

            ' The English branch hides exactly this set of 46 labels, in the same order. A label
            ' added to one list must be added to the other, or it will stay shown or hidden after
            ' switching.
            Label3.Visible = True
            Label4.Visible = True
            Label9.Visible = True
            Label14.Visible = True
            Label19.Visible = True
            Label22.Visible = True
            Label23.Visible = True
            Label24.Visible = True
            Label25.Visible = True
            Label26.Visible = True
            Label28.Visible = True
            Label29.Visible = True
            Label31.Visible = True
            Label32.Visible = True
            Label43.Visible = True
            Label46.Visible = True
            Label48.Visible = True
            Label56.Visible = True
            Label59.Visible = True
            Label60.Visible = True
            Label61.Visible = True
            Label65.Visible = True
            Label66.Visible = True
            Label67.Visible = True
            Label75.Visible = True
            Label76.Visible = True
            Label77.Visible = True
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
            Label137.Visible = True
            Label138.Visible = True
            Label139.Visible = True
            Label144.Visible = True
            Label145.Visible = True
            Label147.Visible = True

            ' These three controls end the branch hidden, which is the reverse of the English
            ' branch's final state.
            LabelTEIGI.Visible = False
            Label102.Visible = False
            PanelBar.Visible = False

            ' Text here is the form's own title bar caption. Each branch replaces it.
            Text = "3つの正規母集団の分散の等質性を推測する"


        ElseIf count = 1 Then

            count = 0

            ' Apart from Label35, Label40 and Label41, this branch sets no Location or Size. Every
            ' other control keeps the geometry from the designer or from the last Japanese pass,
            ' and the English text must fit those boxes.
            switch.Text = "JPN/EN"
            Label15.Font = New Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label15.Text = "Select one of the following"

            Label8.Font = New Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label8.Text = "No prior information on 3 normal populations ①②and③"

            Button4.Text = "Instructions"

            ' Button3 goes from 11.25 pt to 10.0 pt for the English caption. Its size is not
            ' touched in either branch.
            Button3.Font = New Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Button3.Text = "Back to Menu"


            ButtonVer.Font = New Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            ButtonVer.Text = "Version information"

            Button1.Text = "Note"
            Label36.Font = New Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label36.Text = "Change the scale on the horizontal axis ←→"


            ' TextAlign is reassigned to the same MiddleCenter value the Japanese branch uses, so
            ' the sentence piece stays centered in its 144 px box.
            Label53.Font = New Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label53.Text = ", the probability of D≒"

            Label53.TextAlign = ContentAlignment.MiddleCenter


            Label63.Font = New Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label63.Text = "In the range of"


            Label55.Font = New Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label55.Text = "to"
            Label55.TextAlign = ContentAlignment.MiddleCenter

            ' The 9.5 pt font fits a long sentence into the 538×30 box that the Japanese branch
            ' set.
            Label58.Font = New Font("MS UI Gothic", 9.5!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label58.Text = "D(=Bartlett's approximate value) evaluates the equality of variances the posterior distribution among 3 normal populations."


            Label49.Text = "Upper limit"

            ' English mean captions carry the group index inline ("x3", "x2", "x1"), because the
            ' digit labels Label76 and Label91 are hidden at the end of this branch.
            Label33.Font = New Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label33.Text = "x3 of ③"

            Label45.Font = New Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label45.Text = "x2 of ②"
            Label80.Font = New Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label80.Text = "x1 of ①"


            ' The prior mean captions write "μo1", "μo2" and "μo3" inline in their 66×16 boxes,
            ' replacing the hidden two-digit index labels.
            Label68.Font = New Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label68.Text = "μo2 of ②´"


            Label69.Font = New Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label69.Text = "μo1 of ①´"

            Label70.Font = New Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label70.Text = "μo3 of ③´"


            Label103.Font = New Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label103.Text = "Sample size of③´"


            Label90.Font = New Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label90.Text = "Sample size of"

            Label88.Font = New Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))

            ' Only this branch sets TabIndex on Label88; the Japanese branch leaves it as it is.
            Label88.TabIndex = 400
            Label88.Text = "Sum of squared deviations of the observed values on③： S3^2"

            Label79.Font = New Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label79.Text = "observed values of③:n3"


            Label78.Font = New Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label78.Text = "(prior distribution):no3"

            Label81.Font = New Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label81.Text = "Sample size of"

            Label87.Font = New Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label87.Text = "Sample size of"
            Label89.Font = New Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label89.Text = "Sample size of①´"

            Label98.Font = New Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label98.Text = "Sum of squared deviations of the observed values on②： S2^2"

            Label101.Font = New Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label101.Text = "(prior distribution):no2"

            Label107.Font = New Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label107.Text = "(prior distribution):no1"
            Label108.Font = New Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label108.Text = "Sample size of②´"
            Label109.Font = New Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label109.Text = "observed values of①:n1"
            Label110.Font = New Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label110.Text = "observed values of②:n2"
            Label111.Font = New Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label111.Text = "Sum of squared deviations of the observed values on① ： S1^2"

            Label50.Font = New Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label50.Text = "Sum of squared deviations of the observed values on③´ ： So3^2"
            Label64.Font = New Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label64.Text = "Sum of squared deviations of the observed values on②´ ： So2^2"
            Label74.Font = New Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label74.Text = "Sum of squared deviations of the observed values on①´ ： So1^2"
            ' The exponent and degrees of freedom go inline because Label14 is hidden below.
            ' Label102, shown at the end of this branch, spells the phrase out.
            Label54.Text = "～χ^2(2)"

            Label133.Font = New Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            Label133.Text = "（Slide the track bar (←→) below the graph screen to calculate and display the probability that D takes a value ≦ the blue underlined value.)"

            Label130.Text = "Graph curve"

            Label128.Text = "(According to Bartlett's approximation)"

            Label148.Font = New Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, GraphicsUnit.Point, CType(128, Byte))
            ' Every index that the hidden labels over Label148 supplied in Japanese is written
            ' inline here (μo1, σ1^2/no1, νoj, λoj). Showing those labels with this text would lay
            ' digits over unrelated English words.
            Label148.Text = "Prior information on three normal populations ①②and③ is obtained as natural conjugate prior distributions ①´②´and③´.①´:N(μo1,σ1^2/no1),②´：N(μo2,σ2^2/no2),③´:N(μo3,σ3^2/no3), μoj:mean,σj^2/noj:varience, σj^2 is unknown and ～X^(-2)(νoj, λoj): Inverse chi-squared distribution, Scale λoj=Soj^2, DOF: νoj=noj - 1. DOF=degrees of freedom"

            Button5.Text = "Refresh"

            Label149.Text = "Move the average range←→"


            ButtonPO.Text = "Print"

            ' The English branch moves the three overbars 29 px left, from x=211 to x=182, keeping
            ' their y and 6 px height. The Japanese branch moves them back to 211 on the next
            ' switch. Reassigning Name and TabIndex does not change which control these fields
            ' refer to.
            Label35.Location = New System.Drawing.Point(182, 439)
            Label35.Name = "Label35"
            Label35.Size = New System.Drawing.Size(16, 6)
            Label35.TabIndex = 825
            Label35.Text = "―"
            Label35.TextAlign = ContentAlignment.TopCenter

            Label40.Location = New System.Drawing.Point(182, 474)
            Label40.Name = "Label40"
            Label40.Size = New System.Drawing.Size(16, 6)
            Label40.TabIndex = 826
            Label40.Text = "―"
            Label40.TextAlign = ContentAlignment.TopCenter


            Label41.Location = New System.Drawing.Point(182, 511)
            Label41.Name = "Label41"
            Label41.Size = New System.Drawing.Size(16, 6)
            Label41.TabIndex = 827
            Label41.Text = "―"
            Label41.TextAlign = ContentAlignment.TopCenter


            ' Hides the same 46 labels that the Japanese branch shows, so the stacked indices do
            ' not overlap the inline English indices.
            Label3.Visible = False
            Label4.Visible = False
            Label9.Visible = False
            Label14.Visible = False
            Label19.Visible = False
            Label22.Visible = False
            Label23.Visible = False
            Label24.Visible = False
            Label25.Visible = False
            Label26.Visible = False
            Label28.Visible = False
            Label29.Visible = False
            Label31.Visible = False
            Label32.Visible = False
            Label43.Visible = False
            Label46.Visible = False
            Label48.Visible = False
            Label56.Visible = False
            Label59.Visible = False
            Label60.Visible = False
            Label61.Visible = False
            Label65.Visible = False
            Label66.Visible = False
            Label67.Visible = False
            Label75.Visible = False
            Label76.Visible = False
            Label77.Visible = False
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
            Label137.Visible = False
            Label138.Visible = False
            Label139.Visible = False
            Label144.Visible = False
            Label145.Visible = False
            Label147.Visible = False

            ' LabelTEIGI explains the symbols used inline, Label102 gives the chi-square wording,
            ' and PanelBar is shown only in this layout.
            LabelTEIGI.Visible = True
            Label102.Visible = True
            PanelBar.Visible = True

            ' The English title names all three variances inline, in the same "^2" form as the
            ' captions.
            Text = "Evaluation of the equality of variances among three normal populations, σ1^2, σ2^2, and σ3^2"

        Else


            ' Only count changes here. The next click finds count at 0 and applies the Japanese
            ' layout.
            count = 0

        End If

    End Sub


End Class
