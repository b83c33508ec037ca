Option Explicit On
Partial Public Class Form11
    Inherits System.Windows.Forms.Form

    ' Label3's font before the English layout first replaces it.
    Private label3JapaneseFont As System.Drawing.Font


    ''' <summary>
    ''' Switches the whole screen between a Japanese and an English layout. The two layouts place
    ''' several controls differently, so whatever one branch moves, the other branch has to move
    ''' back. Otherwise the control keeps the position from the last language.
    ''' </summary>
    Private Sub switch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles switch.Click
        ' count alternates. At 0 the Japanese layout is applied and count becomes 1; at 1 the
        ' English layout is applied and count goes back to 0. It starts at 1, so the first click
        ' applies English.
        If count = 0 Then
            ' The increment only runs when count is 0, so it always leaves count at 1 and the next
            ' click goes to the English branch. Nothing else in this handler reads count after
            ' this point, so the rest of the branch runs the same whatever the starting value was.
            count = count + 1
            ' The button caption is written in the current language's own script: "日/英" here and
            ' "JPN/EN" in the English branch.
            switch.Text = "日/英"
            ' Every font here passes GDI character set 128 (Shift-JIS) so MS UI Gothic draws
            ' Japanese text and symbols such as ①, ´ and full-width punctuation. The English
            ' branch keeps the same set because its captions still use those symbols.
            Label15.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            ' Only this branch gives Label15 a Location and Size. The English branch changes its
            ' font and text alone, so both captions share the box set here, and any resize has to
            ' be made on this side.
            Label15.Location = New System.Drawing.Point(144, 3)
            Label15.Size = New System.Drawing.Size(264, 20)
            Label15.Text = "以下の2つのうちいずれかを選択してください"
            ' Button4_Click_1 opens the manual at ManualPath with its registered viewer, or shows
            ' a file-not-found message when the file is absent. Changing this caption does not
            ' change what the button does.
            Button4.Text = "説明書を見る"
            ' Button3 closes the form through Me.Close. Each branch builds its own font for it,
            ' 9.75 point here and 10 point in English, so the size never carries over from the
            ' other language.
            Button3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Button3.Text = "Menuにもどる"
            ButtonVer.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            ' ButtonVer opens versionD as a modal dialog. This branch sets it back to 9.75 point
            ' after the English branch shrinks it.
            ButtonVer.Text = "バージョン情報"
            ' Button1 shows the note message box about graph scaling, rounding and the integration
            ' method. Only the first letter's case differs from the English caption.
            Button1.Text = "note"
            ' The English branch changes only Label26's text, so the box set here stays in use
            ' after switching.
            Label26.Location = New System.Drawing.Point(808, 610)
            Label26.Size = New System.Drawing.Size(209, 16)
            Label26.Text = "(F(ｍ，ｎ)は自由度ｍ、ｎのF分布)"
            ' Label36 keeps this box in both languages. The English branch changes only its text
            ' and appends arrows to it.
            Label36.Location = New System.Drawing.Point(489, 380)
            Label36.Size = New System.Drawing.Size(214, 14)
            Label36.Text = "グラフ横軸のスケールを変える"
            ' With TopRight alignment the caption ends at x 703 (489 + 214) whatever its length.
            ' The shorter Japanese text and the longer English one therefore both end at the same
            ' right edge.
            Label36.TextAlign = System.Drawing.ContentAlignment.TopRight
            ' ChuiLabel is hidden in both branches, so any language switch clears this notice.
            ' Whatever shows it again has to run after the switch.
            ChuiLabel.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            ' The 480-pixel box runs from x 514 to 994. That lies inside the span X1 gives the
            ' curve, 500 to 1000, so the notice is centred under the graph.
            ChuiLabel.Location = New System.Drawing.Point(514, 360)
            ChuiLabel.Size = New System.Drawing.Size(480, 12)
            ChuiLabel.Text = "確率計算の際はグラフ横軸のスケールの調整を願います"
            ChuiLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
            ' The Paint handler sets Visible back to True only when Y1(80) and Y1(170) are both 50
            ' or less. A flat curve therefore shows the notice again only on the first repaint
            ' after a switch.
            ChuiLabel.Visible = False
            Label49.Location = New System.Drawing.Point(477, 322)
            Label49.Size = New System.Drawing.Size(91, 16)
            ' Right alignment in the 91-pixel box ends the caption at x 568 (477 + 91). The
            ' English branch replaces only the text with "Upper limit", so that word keeps the
            ' same right edge. LabelJogen shows the value this caption names, TrackBarJogen.Value
            ' * sc.
            Label49.Text = "範囲上限"
            Label49.TextAlign = System.Drawing.ContentAlignment.TopRight
            Label9.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label9.Location = New System.Drawing.Point(128, 24)
            Label9.Size = New System.Drawing.Size(370, 31)
            ' This caption describes the mode without earlier data. In that mode the Paint handler
            ' runs the RadioButton1 block, which writes "***" into every earlier-data label and
            ' uses 3 and N - 3 degrees of freedom.
            Label9.Text = "3つの正規母集団①②③の分散 についての事前情報が得られていない場合"
            ' Together with Label6 and LabelFchi this gives the Japanese reading order "F(p)が
            ' [LabelFchi] 以下の値を取る確率≒". Label6 sits at x 679 and is 44 wide, LabelFchi at 727 and
            ' 48 wide (ending at 775), and Label80 starts at 785. The English branch moves
            ' LabelFchi and shrinks Label80, so all three positions are restored here.
            Label80.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label80.Location = New System.Drawing.Point(785, 646)
            Label80.Size = New System.Drawing.Size(160, 18)
            Label80.Text = "以下の値を取る確率≒"
            Label80.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
            ' Only LabelFchi's font, place and alignment switch with the language; its text is not
            ' set in this handler.
            LabelFchi.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            LabelFchi.Location = New System.Drawing.Point(727, 646)
            ' The 48-pixel width has to hold Round(Fchi, 4) from the Paint handler. For example,
            ' TrackBarJogen at 125 with sc 0.04 gives 125 * 0.04 = 5, and sc 0.004 gives values
            ' such as 0.5 with up to four decimals.
            LabelFchi.Size = New System.Drawing.Size(48, 20)
            ' LabelFchi's text comes only from the Paint handler, so after a switch it shows the
            ' last computed value until the next repaint rewrites it.
            LabelFchi.TextAlign = System.Drawing.ContentAlignment.TopRight
            ' The small 8.25-point labels reading "1", "2", "3", "01", "02", "03" or "0" are
            ' subscripts and superscripts laid over larger captions to build notation the caption
            ' text cannot show. For example, Label116 "1" at (224, 437) sits at the foot of
            ' Label121's "平均x" box (x 182 to 230, y 425 to 441), giving x with subscript 1. These
            ' labels are shown at the end of this branch and hidden by the English branch, whose
            ' captions spell the notation inline ("x1 of①", "S1^2").
            Label116.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label116.Location = New System.Drawing.Point(224, 437)
            Label116.Size = New System.Drawing.Size(16, 8)
            Label116.Text = "1"
            Label117.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            ' Label117 "2" at y 474 sits at the foot of Label120's box (y 462 to 478). Label118
            ' "3" at (225, 509) does the same for Label119 (y 497 to 513), one pixel right of the
            ' other two subscripts.
            Label117.Location = New System.Drawing.Point(224, 474)
            Label117.Size = New System.Drawing.Size(16, 8)
            Label117.Text = "2"
            Label118.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label118.Location = New System.Drawing.Point(225, 509)
            Label118.Size = New System.Drawing.Size(16, 8)
            Label118.Text = "3"
            Label119.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            ' Label119 to Label121 are right-aligned in 48-pixel boxes so the final x of each
            ' caption stays under its bar label (Label66, 64, 61 at x 216) and beside its
            ' subscript label at x 224.
            Label119.Location = New System.Drawing.Point(182, 497)
            Label119.Size = New System.Drawing.Size(48, 16)
            Label119.Text = "平均x"
            Label119.TextAlign = System.Drawing.ContentAlignment.MiddleRight
            Label120.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            ' The three caption rows sit at y 425, 462 and 497, about 35 to 37 pixels apart. The
            ' subscripts at 437, 474 and 509 follow each row 12 pixels down, so moving a row means
            ' moving its subscript by the same amount.
            Label120.Location = New System.Drawing.Point(182, 462)
            Label120.Size = New System.Drawing.Size(48, 16)
            Label120.Text = "平均x"
            Label120.TextAlign = System.Drawing.ContentAlignment.MiddleRight
            Label121.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label121.Location = New System.Drawing.Point(182, 425)
            Label121.Size = New System.Drawing.Size(48, 16)
            Label121.Text = "平均x"
            Label121.TextAlign = System.Drawing.ContentAlignment.MiddleRight
            Label122.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label122.Location = New System.Drawing.Point(231, 240)
            Label122.Size = New System.Drawing.Size(16, 8)
            Label122.Text = "02"
            Label123.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            ' Label123 "01" at (232, 198) sits at the lower right of Label137's "平均μ" box (x 177
            ' to 241, y 186 to 202), giving μ with subscript 01. Label122 at (231, 240) does the
            ' same for Label136 (y 227 to 243), and Label138 at (231, 278) for Label139 (y 265 to
            ' 281).
            Label123.Location = New System.Drawing.Point(232, 198)
            Label123.Size = New System.Drawing.Size(16, 8)
            Label123.Text = "01"
            Label136.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label136.Location = New System.Drawing.Point(177, 227)
            Label136.Size = New System.Drawing.Size(64, 16)
            Label136.Text = "平均μ"
            ' These μ boxes are 64 pixels wide and right-aligned, so μ ends near x 241 and the
            ' subscripts at 231 and 232 overlap its lower right corner. The English branch keeps
            ' the boxes and the alignment but spells the subscript inline as "μo2".
            Label136.TextAlign = System.Drawing.ContentAlignment.MiddleRight
            Label137.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label137.Location = New System.Drawing.Point(177, 186)
            Label137.Size = New System.Drawing.Size(64, 16)
            Label137.Text = "平均μ"
            Label137.TextAlign = System.Drawing.ContentAlignment.MiddleRight
            Label138.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label138.Location = New System.Drawing.Point(231, 278)
            Label138.Size = New System.Drawing.Size(16, 8)
            Label138.Text = "03"
            Label139.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label139.Location = New System.Drawing.Point(177, 265)
            Label139.Size = New System.Drawing.Size(64, 16)
            Label139.Text = "平均μ"
            Label139.TextAlign = System.Drawing.ContentAlignment.MiddleRight
            Label147.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            ' Label147 at y 257 and Label155 at y 273 form a two-line caption for group ③´, with
            ' Label154 "03" at (119, 286) as the subscript of the final ｎ. Label158/169 with
            ' Label168 at y 177 to 204 and Label170/166 with Label165 at y 217 to 245 repeat the
            ' pattern for ①´ and ②´.
            Label147.Location = New System.Drawing.Point(7, 257)
            Label147.Size = New System.Drawing.Size(126, 16)
            Label147.Text = "事前正規分布　"
            Label148.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            ' Label148 at y 489 and Label153 at y 505 make the two-line caption for the observed
            ' sample size of ③, and Label152 "3" at (134, 516) is its subscript. Label157/171 with
            ' Label162 at y 417 to 445 and Label156/172 with Label161 at y 457 to 484 do the same
            ' for ① and ②.
            Label148.Location = New System.Drawing.Point(7, 489)
            Label148.Size = New System.Drawing.Size(126, 16)
            Label148.Text = "③の観測値の"
            ' Label149 "3" at (169, 609) and Label150 "2" at (169, 601) are stacked 8 pixels apart
            ' right after the S that ends Label151's caption (box x 10 to 188, y 596 to 624). This
            ' gives S with superscript 2 over subscript 3. Label159/160, Label163/167 and
            ' Label54/33 do the same at x 169 or 166 for the other sums of squares.
            Label149.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label149.Location = New System.Drawing.Point(169, 609)
            Label149.Size = New System.Drawing.Size(12, 8)
            Label149.Text = "3"
            Label150.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label150.Location = New System.Drawing.Point(169, 601)
            Label150.Size = New System.Drawing.Size(12, 8)
            Label150.Text = "2"
            ' Label151 is left-aligned, so changing its font size or wording moves the closing S
            ' away from the stacked labels at x 169.
            Label151.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label151.Location = New System.Drawing.Point(10, 596)
            Label151.Size = New System.Drawing.Size(178, 28)
            Label151.Text = "③の観測値の偏差平方和S"
            Label151.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
            Label152.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label152.Location = New System.Drawing.Point(134, 516)
            Label152.Size = New System.Drawing.Size(12, 8)
            Label152.Text = "3"
            Label153.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label153.Location = New System.Drawing.Point(7, 505)
            Label153.Size = New System.Drawing.Size(132, 16)
            Label153.Text = "標本数ｎ"
            ' Right alignment in the 132-pixel box ends the ｎ near x 139, whatever text comes
            ' before it. That is where Label152 at x 134 places the subscript 3. Label171 and
            ' Label172 use the same box width for subscripts at x 133 and 134.
            Label153.TextAlign = System.Drawing.ContentAlignment.TopRight
            Label154.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label154.Location = New System.Drawing.Point(119, 286)
            Label154.Size = New System.Drawing.Size(16, 8)
            Label154.Text = "03"
            Label155.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label155.Location = New System.Drawing.Point(7, 273)
            Label155.Size = New System.Drawing.Size(120, 16)
            Label155.Text = "③´の標本数ｎ"
            ' The ③´ line is 120 pixels wide and ends at x 127, so its subscript Label154 "03"
            ' starts at x 119, further left than the observed-data subscripts at 133 and 134.
            Label155.TextAlign = System.Drawing.ContentAlignment.TopRight
            Label156.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label156.Location = New System.Drawing.Point(7, 457)
            Label156.Size = New System.Drawing.Size(126, 16)
            Label156.Text = "②の観測値の"
            Label157.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label157.Location = New System.Drawing.Point(7, 417)
            Label157.Size = New System.Drawing.Size(126, 16)
            Label157.Text = "①の観測値の"
            Label158.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label158.Location = New System.Drawing.Point(7, 177)
            Label158.Size = New System.Drawing.Size(126, 16)
            Label158.Text = "事前正規分布"
            Label159.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            ' By y position, Label163 "2" at y 569 over Label159 "2" at y 577 gives S with
            ' superscript 2 and subscript 2 after Label164 (y 563 to 591). Label167 "2" at y 537
            ' over Label160 "1" at y 545 does the same after Label173 (y 531 to 559).
            Label159.Location = New System.Drawing.Point(169, 577)
            Label159.Size = New System.Drawing.Size(12, 8)
            Label159.Text = "2"
            Label160.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label160.Location = New System.Drawing.Point(169, 545)
            Label160.Size = New System.Drawing.Size(12, 8)
            Label160.Text = "1"
            Label161.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label161.Location = New System.Drawing.Point(134, 484)
            Label161.Size = New System.Drawing.Size(12, 8)
            Label161.Text = "2"
            Label162.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label162.Location = New System.Drawing.Point(133, 445)
            Label162.Size = New System.Drawing.Size(12, 8)
            Label162.Text = "1"
            Label163.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label163.Location = New System.Drawing.Point(169, 569)
            Label163.Size = New System.Drawing.Size(12, 8)
            Label163.Text = "2"
            Label164.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label164.Location = New System.Drawing.Point(10, 563)
            Label164.Size = New System.Drawing.Size(178, 28)
            Label164.Text = "②の観測値の偏差平方和S"
            Label164.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
            Label165.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label165.Location = New System.Drawing.Point(119, 245)
            Label165.Size = New System.Drawing.Size(16, 8)
            Label165.Text = "02"
            Label166.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label166.Location = New System.Drawing.Point(7, 233)
            Label166.Size = New System.Drawing.Size(120, 16)
            Label166.Text = "②´の標本数ｎ"
            Label166.TextAlign = System.Drawing.ContentAlignment.TopRight
            Label167.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            ' Label167 is at x 168, one pixel left of the other stacked labels at x 169.
            Label167.Location = New System.Drawing.Point(168, 537)
            Label167.Size = New System.Drawing.Size(12, 8)
            Label167.Text = "2"
            Label168.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label168.Location = New System.Drawing.Point(119, 204)
            Label168.Size = New System.Drawing.Size(16, 8)
            Label168.Text = "01"
            Label169.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label169.Location = New System.Drawing.Point(7, 193)
            Label169.Size = New System.Drawing.Size(120, 16)
            Label169.Text = "①´の標本数ｎ"
            Label169.TextAlign = System.Drawing.ContentAlignment.TopRight
            Label170.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label170.Location = New System.Drawing.Point(7, 217)
            Label170.Size = New System.Drawing.Size(126, 16)
            Label170.Text = "事前正規分布　"
            Label171.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label171.Location = New System.Drawing.Point(7, 433)
            Label171.Size = New System.Drawing.Size(132, 16)
            Label171.Text = "標本数ｎ"
            Label171.TextAlign = System.Drawing.ContentAlignment.TopRight
            Label172.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label172.Location = New System.Drawing.Point(7, 473)
            Label172.Size = New System.Drawing.Size(132, 16)
            Label172.Text = "標本数ｎ"
            Label172.TextAlign = System.Drawing.ContentAlignment.TopRight
            Label173.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label173.Location = New System.Drawing.Point(10, 531)
            Label173.Size = New System.Drawing.Size(178, 28)
            Label173.Text = "①の観測値の偏差平方和S"
            Label173.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
            Label175.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            ' Label175, Label176 and Label177 at x 681 are the subscripts 1, 2 and 3 for Label180,
            ' Label179 and Label178. Those captions are right-aligned in boxes from x 591 to 687,
            ' so each x ends just before its subscript. For example, Label175 at y 474 falls
            ' inside Label180's box (y 460 to 476).
            Label175.Location = New System.Drawing.Point(681, 474)
            Label175.Size = New System.Drawing.Size(16, 8)
            Label175.Text = "1"
            Label176.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label176.Location = New System.Drawing.Point(681, 506)
            Label176.Size = New System.Drawing.Size(16, 8)
            Label176.Text = "2"
            Label177.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label177.Location = New System.Drawing.Point(681, 535)
            Label177.Size = New System.Drawing.Size(16, 8)
            Label177.Text = "3"
            Label178.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label178.Location = New System.Drawing.Point(591, 525)
            Label178.Size = New System.Drawing.Size(96, 16)
            Label178.Text = "③´´の平均x"
            ' The 96-pixel boxes run from x 591 to 687. In the English branch the leading x of "x3
            ' of ③´´" lies near the left edge, which is why the bars move to x 620 there.
            Label178.TextAlign = System.Drawing.ContentAlignment.MiddleRight
            Label179.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label179.Location = New System.Drawing.Point(591, 494)
            Label179.Size = New System.Drawing.Size(96, 16)
            Label179.Text = "②´´の平均x"
            Label179.TextAlign = System.Drawing.ContentAlignment.MiddleRight
            Label180.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label180.Location = New System.Drawing.Point(591, 460)
            Label180.Size = New System.Drawing.Size(96, 16)
            Label180.Text = "①´´の平均x"
            Label180.TextAlign = System.Drawing.ContentAlignment.MiddleRight
            ' The Paint handler overwrites Label182 with hikakuBar3.Value / 10 on every repaint,
            ' so the "0" written here lasts only until the next Paint. The box at (695, 528),
            ' right of Label178, puts the value on the ③´´ row.
            Label182.Location = New System.Drawing.Point(695, 528)
            Label182.Size = New System.Drawing.Size(44, 16)
            Label182.Text = "0"
            Label182.TextAlign = System.Drawing.ContentAlignment.MiddleRight
            ' Label54 "2" at y 377 over Label33 "3" at y 385, both at x 166, form the superscript
            ' and subscript for the S in Label65 (from (7, 377), 178 wide).
            Label33.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label33.Location = New System.Drawing.Point(166, 385)
            Label33.Size = New System.Drawing.Size(12, 8)
            Label33.Text = "3"
            Label54.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label54.Location = New System.Drawing.Point(166, 377)
            Label54.Size = New System.Drawing.Size(12, 8)
            Label54.TabIndex = 595
            Label54.Text = "2"
            ' Unlike Label151, Label164 and Label173, none of Label65, Label218 and Label220 has
            ' its TextAlign set in either branch. Each keeps whatever alignment it already has,
            ' and the stacked labels at x 166 depend on where that alignment leaves the final S.
            Label65.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label65.Location = New System.Drawing.Point(7, 377)
            Label65.Size = New System.Drawing.Size(178, 30)
            Label65.Text = "③´の観測値の偏差平方和S"
            Label69.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            ' Label79 "2" at y 345 over Label69 "2" at y 353 gives S with superscript 2 and
            ' subscript 2 at the end of Label218 (from (7, 345)). Label219 "2" at y 313 over
            ' Label78 "1" at y 321 does the same for Label220 (from (7, 313)). All of them use x
            ' 166.
            Label69.Location = New System.Drawing.Point(166, 353)
            Label69.Size = New System.Drawing.Size(12, 8)
            Label69.Text = "2"
            Label78.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label78.Location = New System.Drawing.Point(166, 321)
            Label78.Size = New System.Drawing.Size(12, 8)
            Label78.Text = "1"
            Label79.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label79.Location = New System.Drawing.Point(166, 345)
            Label79.Size = New System.Drawing.Size(12, 8)
            Label79.Text = "2"
            Label218.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label218.Location = New System.Drawing.Point(7, 345)
            Label218.Size = New System.Drawing.Size(177, 29)
            Label218.Text = "②´の観測値の偏差平方和S"
            Label219.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label219.Location = New System.Drawing.Point(166, 313)
            Label219.Size = New System.Drawing.Size(12, 8)
            Label219.Text = "2"
            Label220.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label220.Location = New System.Drawing.Point(7, 313)
            Label220.Size = New System.Drawing.Size(177, 32)
            Label220.Text = "①´の観測値の偏差平方和S"
            Label5.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label5.Location = New System.Drawing.Point(477, 440)
            ' The 540-pixel box runs from x 477 to 1017. The English branch keeps it and drops to
            ' 8.5 point so its much longer sentence stays inside it.
            Label5.Size = New System.Drawing.Size(540, 16)
            Label5.Text = "比較すべき確率変数ベクトル(①´´、②´´、③´´)の平均を入力"
            Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
            ' Label51 "3" at (494, 557) sits above and Label57 "j=1" at (492, 582) below the left
            ' end of Label60, which starts at x 524. Together they give the index range j=1 to 3
            ' of Label60's expression. Label1 "2" at x 932, just past Label60's right edge at 915,
            ' is its exponent.
            Label51.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label51.Location = New System.Drawing.Point(494, 557)
            Label51.Size = New System.Drawing.Size(8, 12)
            Label51.Text = "3"
            Label57.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label57.Location = New System.Drawing.Point(492, 582)
            Label57.Size = New System.Drawing.Size(20, 12)
            Label57.Text = "j=1"
            Label60.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label60.Location = New System.Drawing.Point(524, 565)
            Label60.Size = New System.Drawing.Size(391, 20)
            ' The expression here, with Label51 and Label57 as the sum over j = 1 to 3 and Label1
            ' as the square, has the form of the numerator of FFFF in the Paint handler: each
            ' group's count times the squared difference of two means, summed over the three
            ' groups.
            Label60.Text = "標本数×(各観測値平均－平均値の周辺事後分布の平均ベクトルの各要素)"
            Label60.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
            Label1.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label1.Location = New System.Drawing.Point(932, 559)
            Label1.Size = New System.Drawing.Size(8, 12)
            Label1.Text = "2"
            ' Only this branch positions Label2. The English branch never touches it, so the same
            ' "＝" shows in both languages on the y 650 row, together with Label55 "F(p)=".
            Label2.Location = New System.Drawing.Point(567, 650)
            Label2.Size = New System.Drawing.Size(16, 16)
            Label2.Text = "＝"
            Label3.Location = New System.Drawing.Point(460, 543)
            Label3.Size = New System.Drawing.Size(250, 16)
            Label3.Text = "グラフ曲線"
            ' label3JapaneseFont is filled only by the English branch, just before that branch
            ' replaces Label3's font. Before any English pass it is Nothing, and Label3 keeps its
            ' current font. After one, this line puts back the font captured on that first pass.
            If label3JapaneseFont IsNot Nothing Then Label3.Font = label3JapaneseFont
            Label6.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label6.Location = New System.Drawing.Point(679, 646)
            Label6.Size = New System.Drawing.Size(44, 20)
            Label6.Text = "F(p)が"
            Label8.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label8.Location = New System.Drawing.Point(258, 683)
            ' The 757-pixel box runs from x 258 to 1015 and is right-aligned, so the note ends at
            ' the form's right side in both languages. The English branch reuses the box at 9
            ' point.
            Label8.Size = New System.Drawing.Size(757, 20)
            Label8.Text = "（グラフ画面下のつまみを調節して、F(p)が青い下線の数値より下の値を取る確信度を算出・評価してください。)"
            Label8.TextAlign = System.Drawing.ContentAlignment.TopRight
            ' Label19, Label20, Label22, Label51, Label57 and Label1 are in neither visibility
            ' list, so they show in both languages.
            Label19.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label19.Location = New System.Drawing.Point(528, 629)
            Label19.Size = New System.Drawing.Size(8, 12)
            Label19.Text = "2"
            Label20.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label20.Location = New System.Drawing.Point(367, 629)
            Label20.Size = New System.Drawing.Size(8, 12)
            Label20.Text = "2"
            Label22.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label22.Location = New System.Drawing.Point(190, 629)
            Label22.Size = New System.Drawing.Size(8, 12)
            Label22.Text = "2"

            ' Label84 "2" at y 82 and Label83 "0" at y 90 share x 464, stacking superscript 2 over
            ' subscript 0 inside Label48's box. Label82/73 do the same at x 304, Label46/13 at 152
            ' and Label27/144 at 280.
            Label84.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label84.Location = New System.Drawing.Point(464, 82)
            Label84.Size = New System.Drawing.Size(8, 8)
            Label84.Text = "2"
            Label84.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
            Label83.Font = New System.Drawing.Font("MS UI Gothic", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            ' Label143 "0" at (464, 104) is a third small label in the same x 464 column, 14
            ' pixels below Label83.
            Label83.Location = New System.Drawing.Point(464, 90)
            Label83.Size = New System.Drawing.Size(8, 8)
            Label83.Text = "0"
            Label83.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
            Label82.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label82.Location = New System.Drawing.Point(304, 82)
            Label82.Size = New System.Drawing.Size(8, 8)
            Label82.Text = "2"
            Label82.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
            Label73.Font = New System.Drawing.Font("MS UI Gothic", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label73.Location = New System.Drawing.Point(304, 90)
            Label73.Size = New System.Drawing.Size(8, 8)
            Label73.Text = "0"
            Label73.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
            ' At y 130 the labels run left to right: Label72 "0" (x 152), Label12 "01" (180),
            ' Label11 "02" (216), Label10 "03" (256), Label142 "0" (296), Label114 "01" (330),
            ' Label112 "02" (360) and Label18 "03" (386). That is the same order as the subscripts
            ' λo, So1, So2, So3, νo, no1, no2 and no3 that the English caption spells inline.
            Label72.Font = New System.Drawing.Font("MS UI Gothic", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label72.Location = New System.Drawing.Point(152, 130)
            Label72.Size = New System.Drawing.Size(8, 8)
            Label72.Text = "0"
            Label72.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
            Label71.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label71.Location = New System.Drawing.Point(256, 122)
            Label71.Size = New System.Drawing.Size(8, 8)
            Label71.Text = "2"
            Label71.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
            Label63.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label63.Location = New System.Drawing.Point(224, 122)
            Label63.Size = New System.Drawing.Size(8, 8)
            Label63.Text = "2"
            Label63.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
            ' Label62 at x 184, Label63 at 224 and Label71 at 256 put "2" at y 122, 8 pixels above
            ' the 01, 02 and 03 subscripts at y 130 (Label12 at 180, Label11 at 216 and Label10 at
            ' 256). Each pair gives an S with superscript 2 over its subscript.
            Label62.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label62.Location = New System.Drawing.Point(184, 122)
            Label62.Size = New System.Drawing.Size(8, 8)
            Label62.Text = "2"
            Label62.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
            Label10.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label10.Location = New System.Drawing.Point(256, 130)
            Label10.Size = New System.Drawing.Size(14, 8)
            Label10.Text = "03"
            Label11.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label11.Location = New System.Drawing.Point(216, 130)
            Label11.Size = New System.Drawing.Size(16, 8)
            Label11.Text = "02"
            Label12.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label12.Location = New System.Drawing.Point(180, 130)
            Label12.Size = New System.Drawing.Size(16, 8)
            Label12.Text = "01"
            Label143.Font = New System.Drawing.Font("MS UI Gothic", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label143.Location = New System.Drawing.Point(464, 104)
            Label143.Size = New System.Drawing.Size(8, 8)
            Label143.Text = "0"
            Label143.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
            Label144.Font = New System.Drawing.Font("MS UI Gothic", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label144.Location = New System.Drawing.Point(280, 104)
            Label144.Size = New System.Drawing.Size(8, 8)
            Label144.Text = "0"
            Label144.TextAlign = System.Drawing.ContentAlignment.MiddleCenter

            Label13.Font = New System.Drawing.Font("MS UI Gothic", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label13.Location = New System.Drawing.Point(152, 90)
            Label13.Size = New System.Drawing.Size(8, 8)
            Label13.Text = "0"
            Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
            Label142.Font = New System.Drawing.Font("MS UI Gothic", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label142.Location = New System.Drawing.Point(296, 130)
            Label142.Size = New System.Drawing.Size(8, 8)
            Label142.Text = "0"
            Label142.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
            Label14.Font = New System.Drawing.Font("MS UI Gothic", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label14.Location = New System.Drawing.Point(208, 114)
            Label14.Size = New System.Drawing.Size(8, 8)
            Label14.Text = "0"
            Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
            Label114.Font = New System.Drawing.Font("MS UI Gothic", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label114.Location = New System.Drawing.Point(330, 130)
            Label114.Size = New System.Drawing.Size(14, 8)
            Label114.Text = "01"
            Label114.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
            Label112.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label112.Location = New System.Drawing.Point(360, 130)
            Label112.Size = New System.Drawing.Size(14, 8)
            Label112.Text = "02"
            Label112.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
            Label18.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label18.Location = New System.Drawing.Point(386, 130)
            Label18.Size = New System.Drawing.Size(14, 8)
            Label18.Text = "03"
            Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
            ' Label27 "2" at (280, 96) over Label144 "0" at (280, 104) is another
            ' squared-and-subscripted pair inside Label48. Label46 "2" over Label13 "0" at x 152
            ' (y 82 and 90) is built the same way.
            Label27.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label27.Location = New System.Drawing.Point(280, 96)
            Label27.Size = New System.Drawing.Size(8, 8)
            Label27.Text = "2"
            Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
            Label30.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label30.Location = New System.Drawing.Point(144, 104)
            Label30.Size = New System.Drawing.Size(16, 8)
            Label30.Text = "03"
            Label32.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            ' Label47 "01" (178, 90), Label34 "02" (240, 90), Label35 "02" (336, 90), Label32 "03"
            ' (400, 90) and Label43 "01" (424, 74) fill gaps in Label48's earlier sentences. There
            ' the text leaves blanks after μ, σ and ｎ for each of the three groups.
            Label32.Location = New System.Drawing.Point(400, 90)
            Label32.Size = New System.Drawing.Size(14, 8)
            Label32.Text = "03"
            Label34.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label34.Location = New System.Drawing.Point(240, 90)
            Label34.Size = New System.Drawing.Size(16, 8)
            Label34.Text = "02"
            Label35.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label35.Location = New System.Drawing.Point(336, 90)
            Label35.Size = New System.Drawing.Size(16, 8)
            Label35.Text = "02"
            Label43.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label43.Location = New System.Drawing.Point(424, 74)
            Label43.Size = New System.Drawing.Size(16, 8)
            Label43.Text = "01"
            Label46.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label46.Location = New System.Drawing.Point(152, 82)
            Label46.Size = New System.Drawing.Size(8, 8)
            Label46.Text = "2"
            Label46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
            Label47.Font = New System.Drawing.Font("MS UI Gothic", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label47.Location = New System.Drawing.Point(178, 90)
            Label47.Size = New System.Drawing.Size(16, 8)
            Label47.Text = "01"
            ' Label48, at (136, 58) and 352×108, holds the long prior-distribution caption. The
            ' runs of spaces in its text leave gaps where the tiny labels placed inside this box
            ' supply the subscripts 01 to 03, 0 and the squares. Editing this text or its font
            ' moves the gaps away from those fixed label positions.
            Label48.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label48.Location = New System.Drawing.Point(136, 58)
            Label48.Size = New System.Drawing.Size(352, 108)
            Label48.Text = "３つの正規母集団①②③についての事前情報が自然共役事前分布①´②´③´(①´②´③´の平均がそれぞれ平均μ 　  ,分散σ　 /ｎ 　、平均μ  　 ,分散σ 　/ｎ 　 、平均μ  　 ,分散σ 　/ｎ 　の正規分布に従い、σ　　　は未知で、それぞれ自由度ν 　,尺度母数λ 　 の逆χ二乗分布に従う)として得られている場合　λ 　=Ｓ　 ＋Ｓ 　＋Ｓ      , ν　　=ｎ　 +ｎ 　+ｎ   -3"
            ' Button5's caption changes with the language. Nothing in this handler changes what
            ' the button does.
            Button5.Text = "初期表示"
            Label53.Location = New System.Drawing.Point(500, 14)
            Label53.Size = New System.Drawing.Size(201, 16)
            ' The shift it describes is HScrollBar2. The Paint handler adds HScrollBar2.Value * 10
            ' tenths to every mean bar's Minimum and Maximum. The right-aligned box ends at x 701
            ' in both languages.
            Label53.Text = "平均の選択範囲をずらす"
            Label53.TextAlign = System.Drawing.ContentAlignment.MiddleRight
            Label55.Location = New System.Drawing.Point(5, 650)
            ' Label55 "F(p)=" at x 5 shares the y 650 row with Label2 at x 567. The English branch
            ' sets neither, so this row looks the same in both languages.
            Label55.Size = New System.Drawing.Size(32, 16)
            Label55.Text = "F(p)="
            ButtonPO.Text = "画面を印刷する"
            ' Label56, Label58 and Label59 are 6-pixel-high "―" marks drawn as bars over the final
            ' x of Label178 to Label180 (right-aligned, ending at x 687). Label61, Label64 and
            ' Label66 do the same for Label121, Label120 and Label119. The English captions ("x3
            ' of ③´´", "x1 of①") put the x first, so the English branch moves the bars to x 620
            ' and 185. The Japanese positions must therefore be set again here.
            Label56.Location = New System.Drawing.Point(672, 520)
            Label56.Size = New System.Drawing.Size(16, 6)
            Label56.Text = "―"
            Label56.TextAlign = System.Drawing.ContentAlignment.TopCenter
            Label58.Location = New System.Drawing.Point(671, 488)
            Label58.Size = New System.Drawing.Size(16, 6)
            Label58.Text = "―"
            Label58.TextAlign = System.Drawing.ContentAlignment.TopCenter
            Label59.Location = New System.Drawing.Point(672, 456)
            Label59.Size = New System.Drawing.Size(16, 6)
            Label59.Text = "―"
            Label59.TextAlign = System.Drawing.ContentAlignment.TopCenter
            ' Label61, Label64 and Label66 at y 420, 457 and 492 sit 5 pixels above Label121,
            ' Label120 and Label119 at 425, 462 and 497. Moving a caption row means moving its bar
            ' as well.
            Label61.Location = New System.Drawing.Point(216, 420)
            Label61.Size = New System.Drawing.Size(16, 6)
            Label61.Text = "―"
            Label61.TextAlign = System.Drawing.ContentAlignment.TopCenter
            Label64.Location = New System.Drawing.Point(216, 457)
            Label64.Size = New System.Drawing.Size(16, 6)
            Label64.Text = "―"
            Label64.TextAlign = System.Drawing.ContentAlignment.TopCenter
            Label66.Location = New System.Drawing.Point(216, 492)
            Label66.Size = New System.Drawing.Size(16, 6)
            Label66.Text = "―"
            Label66.TextAlign = System.Drawing.ContentAlignment.TopCenter

            ' This list must match the English branch's hide list label for label. A label left
            ' out of one list stays in whatever state the other language left it.
            Label10.Visible = True
            Label11.Visible = True
            Label12.Visible = True
            Label13.Visible = True
            Label14.Visible = True
            Label18.Visible = True
            Label27.Visible = True
            Label30.Visible = True
            Label32.Visible = True
            Label33.Visible = True
            Label34.Visible = True
            Label35.Visible = True
            Label43.Visible = True
            Label43.Visible = True
            Label46.Visible = True
            Label47.Visible = True
            Label54.Visible = True
            Label62.Visible = True
            Label63.Visible = True
            Label69.Visible = True
            Label71.Visible = True
            Label72.Visible = True
            Label73.Visible = True
            Label78.Visible = True
            Label79.Visible = True
            Label82.Visible = True
            Label83.Visible = True
            Label84.Visible = True
            Label112.Visible = True
            Label114.Visible = True
            Label116.Visible = True
            Label117.Visible = True
            Label118.Visible = True
            Label122.Visible = True
            Label123.Visible = True
            Label138.Visible = True
            Label142.Visible = True
            Label143.Visible = True
            Label144.Visible = True
            Label149.Visible = True
            Label150.Visible = True
            Label152.Visible = True
            Label154.Visible = True
            Label159.Visible = True
            Label160.Visible = True
            Label161.Visible = True
            Label162.Visible = True
            Label163.Visible = True
            Label165.Visible = True
            Label167.Visible = True
            Label168.Visible = True
            ' Label175 to Label177 are the subscripts beside Label180 to Label178. Showing them
            ' again only makes sense with the Japanese captions, which leave the index off the x.
            Label175.Visible = True
            Label176.Visible = True
            Label177.Visible = True
            Label219.Visible = True
            ' LabelTEIGI and PanelBar work the other way round: they are hidden in Japanese and
            ' shown in English.
            LabelTEIGI.Visible = False
            PanelBar.Visible = False
            ' Sets the window title; the English branch replaces it with its own.
            Me.Text = "各々分散が未知で等しい3つの正規母集団からなる、2つのグループの平均値を比較する"
        ElseIf count = 1 Then
            ' Reached only when count is 1. Afterwards count is 0, so the next click applies
            ' Japanese.
            count = 0
            switch.Text = "JPN/EN"
            ' This branch sets only what differs. Most controls keep the Location and Size last
            ' given to them, which after a Japanese pass are the boxes set above. The English
            ' texts therefore have to fit those boxes; for example, Label15 keeps 264×20 at (144,
            ' 3).
            Label15.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label15.TabIndex = 64
            Label15.Text = "Select one of the following"
            Button4.Text = "Instructions"
            ' Button3 becomes 10 point here. The Japanese branch builds its own 9.75-point font,
            ' so neither size carries over.
            Button3.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Button3.Text = "Back to Menu"
            ' "Version information" is much longer than the Japanese caption, and neither branch
            ' resizes ButtonVer. Dropping to 8 point is what keeps the English caption inside the
            ' same button.
            ButtonVer.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            ButtonVer.Text = "Version information"
            Button1.Text = "Note"

            ' Label21, Label23, Label25 and Label31 get full-width punctuation only here. The
            ' Japanese branch never sets them, so they keep these characters after switching back.
            Label25.Text = "）"
            Label23.Text = "，"
            Label21.Text = "（"
            Label26.Text = "(F(ｍ，ｎ)is F-distribution, DOF:m, n)"
            Label31.Text = "："
            ' The text keeps Label36's Japanese box, (489, 380) at 214 wide, and its TopRight
            ' alignment, so the arrows end at x 703.
            Label36.Text = "Change the scale on the horizontal axis ←→"
            ' ForeColor is set only in this branch and the Japanese branch never resets it, so the
            ' notice stays red after switching back.
            ChuiLabel.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            ChuiLabel.ForeColor = System.Drawing.Color.Red
            ChuiLabel.Text = "When calculating the probability, adjust the scale on the horizontal axis of the graph."

            ChuiLabel.Visible = False
            ' Label49 keeps the 91-pixel right-aligned box from the Japanese pass, so "Upper
            ' limit" ends at x 568 like the Japanese caption.
            Label49.Text = "Upper limit"
            Label9.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            ' Label9 keeps the 370×31 box from the Japanese branch. The σ^2 is spelled inline
            ' because this caption has no overlay labels in either language.
            Label9.Text = "No prior information on σ^2 of 3 normal populations ①②and③"
            ' Label80 shrinks to a 28×20 box holding only "≒" at x 904, and LabelFchi moves to
            ' 847. Combined with Label6, widened to 170 (x 679 to 849), the line reads "The
            ' probability of F(p)≦ [LabelFchi] ≒".
            Label80.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label80.Size = New System.Drawing.Size(28, 20)
            Label80.Location = New System.Drawing.Point(904, 646)
            Label80.Text = "≒"
            ' LabelFchi keeps its 48-pixel width and TopRight alignment, so its number now ends at
            ' x 895 (847 + 48), just before Label80's "≒" at 904.
            LabelFchi.Location = New System.Drawing.Point(847, 646)
            Label119.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            ' Label119 to Label121 keep their right-aligned 48-pixel boxes starting at x 182. The
            ' shorter 9-point English text pushes the leading x toward x 185, where the bars are
            ' moved below.
            Label119.Text = "x3 of③"
            Label120.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label120.Text = "x2 of②"
            Label121.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label121.Text = "x1 of①"
            Label136.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            ' The Japanese "01", "02" and "03" overlays are hidden in this branch, so the
            ' subscripts become the inline "o2", "o1" and "o3".
            Label136.Text = "μo2 of②´"
            Label137.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label137.Text = "μo1 of①´"
            Label139.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label139.Text = "μo3 of③´"
            Label147.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            ' The two-line captions keep their stacked boxes 16 pixels apart, for example Label158
            ' at y 177 over Label169 at y 193. The English lines are split the same way: "Sample
            ' size of①´" above "(prior distribution):no1".
            Label147.Text = "Sample size of③´"
            Label148.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            ' Label148, Label156 and Label157 carry the same "Sample size of" line. Only the
            ' second line, in Label153, Label172 and Label171, names the group and the n3, n2 or
            ' n1 symbol.
            Label148.Text = "Sample size of"
            Label151.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            ' The stacked S labels at x 169 are hidden here, so the square and the index are
            ' written as "S3^2" at the end of the caption.
            Label151.Text = "Sum of squared deviations of the observed values on③ ： S3^2"
            Label153.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label153.Text = "observed values of③:n3"
            Label155.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label155.Text = "(Prior disribution):no3"
            Label156.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label156.Text = "Sample size of"
            Label157.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label157.Text = "Sample size of"
            Label158.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label158.Text = "Sample size of①´"
            Label164.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label164.Text = "Sum of squared deviations of the observed values on② ： S2^2"
            Label166.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label166.Text = "(prior distribution):no2"
            Label169.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label169.Text = "(prior distribution):no1"
            Label170.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label170.Text = "Sample size of②´"
            Label171.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label171.Text = "observed values of①:n1"
            Label172.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label172.Text = "observed values of②:n2"
            Label173.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label173.Text = "Sum of squared deviations of the observed values on① ： S1^2"
            ' Label178 to Label180 keep their right-aligned 96-pixel boxes from the Japanese pass
            ' at 10 point, so each caption still ends at x 687.
            Label178.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label178.Text = "x3 of ③´´"
            Label179.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label179.Text = "x2 of ②´´"
            Label180.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label180.Text = "x1 of ①´´"
            Label65.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            ' "So3^2" spells inline what Label54 and Label33 draw as overlays in Japanese.
            ' Label218 and Label220 do the same with "So2^2" and "So1^2".
            Label65.Text = "Sum of squared deviations of the observed values on③´ ： So3^2"
            Label218.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label218.Text = "Sum of squared deviations of the observed values on②´ ： So2^2"
            Label220.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label220.Text = "Sum of squared deviations of the observed values on①´ ： So1^2"
            ' Label5 keeps the 540-pixel box from x 477. Dropping from 11.25 to 8.5 point is what
            ' lets the longer English sentence stay inside it.
            Label5.Font = New System.Drawing.Font("MS UI Gothic", 8.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label5.Text = "Set each mean values of three populations ①´´,②´´and③´´ to be compared with ①,②and ③ respectively."

            ' Label60 keeps its 391×20 box. The English expression is several times longer than
            ' the Japanese one, and the font falls to 8 point against 9 point in the Japanese
            ' branch.
            Label60.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label60.Text = "sample size×(Each mean of observed values－Each element of mean vector of marginal posterior distribution of mean)"
            ' The font is captured only while label3JapaneseFont is Nothing, so it keeps the font
            ' Label3 had before its first English pass. A later English pass would otherwise store
            ' the 8.5-point font set just below, and the Japanese branch would then restore that
            ' instead.
            If label3JapaneseFont Is Nothing Then label3JapaneseFont = Label3.Font
            Label3.Font = New System.Drawing.Font("MS UI Gothic", 8.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label3.Text = "The graph screen displays a curve of F(p)."

            ' Label6 is widened here. The Japanese branch sets its width back to 44 so it does not
            ' run under LabelFchi at 727.
            Label6.Location = New System.Drawing.Point(679, 646)
            Label6.Size = New System.Drawing.Size(170, 20)
            Label6.Text = "The probability of F(p)≦."
            Label8.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label8.Text = "（Slide the track bar (←→) below the graph screen to calculate and display the probability that F takes a value ≦ the blue underlined value.)"
            ' Label48 drops from 9.75 to 9 point and keeps its 352×108 box at (136, 58). The whole
            ' English description, the leading blank line included, has to fit that area.
            Label48.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            ' The leading vbCrLf starts the English text one line down in the same 108-pixel-high
            ' box. The overlay labels are hidden in this branch, so the notation is spelled inline
            ' (μo1, σ^2/no1, So1^2).
            Label48.Text = vbCrLf + "Prior information on three normal populations ①②and③ is obtained as natural conjugate prior distributions ①´②´and③´.①´:N(μo1,σ^2/no1),②´：N(μo2,σ^2/no2),③´:N(μo3,σ^2/no3), μo1,μo2,μo3:mean,σ^2/no1,σ^2/no2,σ^2/no3 :varience, σo^2 is unknown and ～X^(-2)(νo, λo): Inverse-chi-squared distribution, Scale λo=So1^2+So2^2+So3^2, DOF: νo=no1+no2+no3-3.  DOF=degrees of freedom "

            ' Only the caption changes. Button5 keeps its position and size from the layout.
            Button5.Text = "Refresh"
            Label53.Text = "Move the average range←→"
            ' As with Button5, only ButtonPO's caption depends on the language.
            ButtonPO.Text = "Print"
            ' Each bar moves left to sit over the leading x of the English captions in Label178 to
            ' Label180; Label61, Label64 and Label66 move the same way below.
            Label56.Location = New System.Drawing.Point(620, 523)
            ' Name and TabIndex do not change where a bar is drawn. Only Location differs from the
            ' Japanese branch, and Label56 moves from y 520 to 523 as well as from x 672 to 620.
            Label56.Name = "Label56"
            Label56.Size = New System.Drawing.Size(16, 6)
            Label56.TabIndex = 656
            Label56.Text = "―"
            Label56.TextAlign = System.Drawing.ContentAlignment.TopCenter
            Label58.Location = New System.Drawing.Point(620, 488)
            Label58.Name = "Label58"
            Label58.Size = New System.Drawing.Size(16, 6)
            Label58.TabIndex = 657
            Label58.Text = "―"
            Label58.TextAlign = System.Drawing.ContentAlignment.TopCenter
            Label59.Location = New System.Drawing.Point(620, 456)
            Label59.Name = "Label59"
            Label59.Size = New System.Drawing.Size(16, 6)
            Label59.TabIndex = 658
            Label59.Text = "―"
            Label59.TextAlign = System.Drawing.ContentAlignment.TopCenter
            ' The bars move 31 pixels left, from x 216 to 185, just inside the left edge of the
            ' 48-pixel caption boxes that start at x 182. That is where the leading x of "x1 of①"
            ' lands.
            Label61.Location = New System.Drawing.Point(185, 420)
            Label61.Name = "Label61"
            Label61.Size = New System.Drawing.Size(16, 6)
            Label61.TabIndex = 659
            Label61.Text = "―"
            Label61.TextAlign = System.Drawing.ContentAlignment.TopCenter
            Label64.Location = New System.Drawing.Point(185, 457)
            Label64.Name = "Label64"
            Label64.Size = New System.Drawing.Size(16, 6)
            Label64.TabIndex = 660
            Label64.Text = "―"
            Label64.TextAlign = System.Drawing.ContentAlignment.TopCenter
            Label66.Location = New System.Drawing.Point(185, 492)
            Label66.Name = "Label66"
            Label66.Size = New System.Drawing.Size(16, 6)
            Label66.TabIndex = 661
            Label66.Text = "―"
            Label66.TextAlign = System.Drawing.ContentAlignment.TopCenter

            ' Hides exactly the helper labels the Japanese branch shows, because the English
            ' captions already carry that notation as text.
            Label10.Visible = False
            Label11.Visible = False
            Label12.Visible = False
            Label13.Visible = False
            Label14.Visible = False
            Label18.Visible = False
            Label27.Visible = False
            Label30.Visible = False
            Label32.Visible = False
            Label33.Visible = False
            Label34.Visible = False
            Label35.Visible = False
            Label43.Visible = False
            Label43.Visible = False
            Label46.Visible = False
            Label47.Visible = False
            Label54.Visible = False
            Label62.Visible = False
            Label63.Visible = False
            Label69.Visible = False
            Label71.Visible = False
            Label72.Visible = False
            Label73.Visible = False
            Label78.Visible = False
            Label79.Visible = False
            Label82.Visible = False
            Label83.Visible = False
            Label84.Visible = False
            Label112.Visible = False
            Label114.Visible = False
            Label116.Visible = False
            Label117.Visible = False
            Label118.Visible = False
            Label122.Visible = False
            Label123.Visible = False
            Label138.Visible = False
            Label142.Visible = False
            Label143.Visible = False
            Label144.Visible = False
            Label149.Visible = False
            Label150.Visible = False
            Label152.Visible = False
            Label154.Visible = False
            Label159.Visible = False
            Label160.Visible = False
            Label161.Visible = False
            Label162.Visible = False
            Label163.Visible = False
            Label165.Visible = False
            Label167.Visible = False
            Label168.Visible = False
            Label175.Visible = False
            Label176.Visible = False
            Label177.Visible = False
            Label219.Visible = False
            LabelTEIGI.Visible = True
            PanelBar.Visible = True
            ' The English title replaces the one set by the Japanese branch. Each branch sets its
            ' own, so switching always updates the title bar.
            Me.Text = "Comparisons of the means of two groups with three normal populations respectively. Three normal populations' variances are unknown and equal."
        Else
            ' Any count other than 0 or 1 lands here. Only the counter is reset.
            count = 0
        End If

    End Sub



End Class
