' Switches the form's visible wording between Japanese and English each time the switch button is
' clicked, and uses the count field as the only record of which language is showing. A click reads
' count and flips it to the other value. It then assigns fonts, captions, positions, sizes,
' alignments and visibility control by control, so every wording lives inline in one of the two
' branches. The Japanese branch shows a block of small labels and hides LabelDOF. The English
' branch hides that same block, shows LabelDOF and moves several controls right to make room for
' longer captions. The form's look after a click therefore depends on which branch last wrote each
' property, not only on the current value of count.
Partial Public Class Form17
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each click toggles count between 1 and 0. At 0 the Japanese layout is applied, at 1 (the
    ''' starting value) the English layout; any other value is only reset. Both branches set properties one at a
    ''' time and nothing is reset between them. Any property set in one branch therefore keeps that
    ''' value after a switch until the other branch sets it again. When you add a caption, move or
    ''' resize to one branch, set its counterpart in the other.
    ''' </summary>
    Private Sub switch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles switch.Click
        ' count changes before any control is touched. If a property setter throws partway
        ' through, count already points at English, and the next click runs the English branch
        ' over a form that is only partly Japanese.
        If count = 0 Then
            count += 1
            ' Both branches give the button a caption that names both languages, "日/英" here and
            ' "JPN/EN" in the English branch, so it reads the same whichever layout is showing.
            switch.Text = "日/英"
            ' Label15 gets the same 11.25-point font in both branches. Its location, size, name
            ' and tab index are written only here, so the English branch changes nothing but its
            ' wording. The caption asks the user to pick one of the two options below it.
            Label15.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label15.Location = New System.Drawing.Point(144, 8)
            ' These Name and TabIndex assignments, and the others in this branch for Button5,
            ' Button6, Label18, Labelheihouwa2x, Label65 and Label76, have no counterpart in the
            ' English branch. Whatever they set stays in force after a switch to English.
            Label15.Name = "Label15"
            Label15.Size = New System.Drawing.Size(264, 24)
            Label15.TabIndex = 83
            Label15.Text = "以下の2つのうちいずれかを選択してください"
            Button5.Name = "Button5"
            ' Button5 and Button6 both get a 104 x 24 box here. The English branch writes only
            ' their captions, so "Instructions" and "Back to Menu" are drawn in these same boxes.
            Button5.Size = New System.Drawing.Size(104, 24)
            Button5.TabIndex = 72
            Button5.Text = "説明書を見る"
            ' Button6 uses 11.25 points in Japanese and 10 points in English. Its location (0, 24)
            ' is set only here.
            Button6.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Button6.Location = New System.Drawing.Point(0, 24)
            Button6.Name = "Button6"
            Button6.Size = New System.Drawing.Size(104, 24)
            Button6.TabIndex = 71
            Button6.Text = "Menuにもどる"
            ' ButtonVer drops from 9.75 points here to 8 points in the English branch, where the
            ' caption is the longer "Version information". No size is set in either branch.
            ButtonVer.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            ButtonVer.Text = "バージョン情報"
            ' Button8 differs between the branches only by case: "note" here, "Note" in English.
            Button8.Text = "note"
            ' Label3, Label4, Label85 and Label118 are the line-colour notes to the right of the
            ' four distribution headings, in rows y 544, 592, 632 and 672. The English branch
            ' moves all four to x 960. Label4 shifts 120 pixels (840 to 960) and Label3 shifts 128
            ' pixels (832 to 960).
            Label4.Location = New System.Drawing.Point(840, 632)
            Label4.Size = New System.Drawing.Size(40, 16)
            Label4.Text = "(赤線）"
            Label3.Location = New System.Drawing.Point(832, 544)
            Label3.Size = New System.Drawing.Size(64, 16)
            Label3.Text = "（薄赤線）"
            ' Label2 is the heading for row y 632, which the English text names the posterior of
            ' μ1x-μ2x. The Japanese caption leaves runs of full-width spaces after each μ, where
            ' the English caption spells out indices such as μ1x inline. The font is 9 points here
            ' and 8.5 points in English.
            Label2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label2.Location = New System.Drawing.Point(456, 632)
            Label2.Text = "二変量正規母集団の平均ベクトル要素μ　　-μ　　の事後分布："
            ' Label1 heads row y 544, which the English text names the prior of μo1x-μo2x. Its
            ' Japanese text differs from Label2's only in reading prior instead of posterior.
            Label1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label1.Location = New System.Drawing.Point(456, 544)
            Label1.Text = "二変量正規母集団の平均ベクトル要素μ   　-μ   　の事前分布："
            ' Row y 648 sits 16 pixels below Label2's heading. From left to right it holds Label6
            ' at x 466, Label16 at x 540 and Label18 at x 678. The English branch changes only
            ' their captions, so these positions carry over.
            Label16.Location = New System.Drawing.Point(540, 648)
            Label16.Text = "の一般化ｔ分布に従う。"
            Label6.Location = New System.Drawing.Point(466, 648)
            Label6.Text = "は自由度"
            ' Label18 is the 95% credible-interval heading for the posterior. Its Name, Size and
            ' TabIndex are written only in this branch.
            Label18.Location = New System.Drawing.Point(678, 648)
            Label18.Name = "Label18"
            Label18.Size = New System.Drawing.Size(171, 15)
            Label18.TabIndex = 177
            Label18.Text = "事後分布の95％確信区間"
            ' Label26 and Label27 read upper and lower bound. TopRight alignment is applied only
            ' here, and the English branch keeps whatever alignment they already have.
            Label26.Text = "範囲上限"
            Label26.TextAlign = System.Drawing.ContentAlignment.TopRight
            Label27.Text = "範囲下限"
            Label27.TextAlign = System.Drawing.ContentAlignment.TopRight
            ' The probability block has four rows, at y 392, 424, 472 and 504. Each row has a
            ' caption at x 456, a "と"/"to" label at x 678 and a probability caption at x 746.
            ' Label53 is the only probability caption with no size set in either branch. The
            ' English branch also moves it 6 pixels right, to x 752, while Label45, Label122 and
            ' Label127 stay at 746 with a 178 x 18 box.
            Label53.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label53.Location = New System.Drawing.Point(746, 424)
            Label53.Text = "の間で存在する確率≒"
            Label53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
            ' Label55 joins the two bounds on row y 424. Unlike Label25, Label124 and Label129 it
            ' gets no size here, so it keeps whatever size it already has.
            Label55.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label55.Location = New System.Drawing.Point(678, 424)
            Label55.Text = "と"
            Label55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
            ' In English, Label45 reads as the probability for μo1x-μo2x and Label53 for
            ' μo1y-μo2y. Both drop from 12 points here to 9 points there.
            Label45.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label45.Location = New System.Drawing.Point(746, 392)
            Label45.Size = New System.Drawing.Size(178, 18)
            Label45.Text = "の間で存在する確率≒"
            Label45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
            ' Label25's 22 x 18 box is set only here, so the English "to" at 10 points is drawn in
            ' the same narrow box.
            Label25.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label25.Location = New System.Drawing.Point(678, 392)
            Label25.Size = New System.Drawing.Size(22, 18)
            Label25.Text = "と"
            Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
            ' Label62 keeps the 304 x 72 box from this branch in both languages. The English
            ' branch fits a much longer caption into it by dropping from 11.25 to 9 points. The
            ' Japanese text describes the case with no prior information on the bivariate normal
            ' populations.
            Label62.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label62.Location = New System.Drawing.Point(136, 32)
            Label62.Size = New System.Drawing.Size(304, 72)
            Label62.Text = "二変量正規母集団(確率変数X　,X　の平均ベクトルμ　=(μ 　 、μ 　 ), μ　=(μ 　 、μ 　 ), サンプル数ｎ　,n  , 分散共分散行列Σ　=Σ　=Σ)についての事前情報が得られていない場合"
            ' Label9 follows the same pattern with a 312 x 64 box. Its text describes the case
            ' where the prior is the natural conjugate distribution with the stated means, sample
            ' sizes and scale matrices.
            Label9.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label9.Location = New System.Drawing.Point(136, 112)
            Label9.Size = New System.Drawing.Size(312, 64)
            Label9.Text = "二変量正規母集団の事後分布の自然共役事前分布の平均ベクトル、サンプル数、尺度行列がそれぞれ(μ 　=(μ    ,μ    ),μ   =(μ    , μ    ) ), ｎ   , n   , Λ   ,Λ   　である場合"
            ' Label71 and Label72 caption the two prior rows, at y 384 and 424, in 168 x 32 boxes.
            ' The two posterior captions below, Label120 and Label121, are 16 pixels wider at 184.
            Label71.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label71.Location = New System.Drawing.Point(456, 384)
            Label71.Size = New System.Drawing.Size(168, 32)
            Label71.Text = "平均ベクトルの要素μ    -μ　　が周辺事前分布で"
            Label72.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label72.Location = New System.Drawing.Point(456, 424)
            Label72.Size = New System.Drawing.Size(168, 32)
            Label72.Text = "平均ベクトルの要素μ　　-μ　　が周辺事前分布で"
            ' Row y 568, under the Label1 heading, repeats the pattern of row 648: "は自由度" at x
            ' 466, the t-distribution text at x 543, and the prior 95% credible-interval heading
            ' at x 696.
            Label75.Location = New System.Drawing.Point(696, 568)
            Label75.Size = New System.Drawing.Size(144, 15)
            Label75.Text = "事前分布の95％確信区間"
            Label77.Location = New System.Drawing.Point(543, 568)
            Label77.Size = New System.Drawing.Size(140, 16)
            Label77.Text = "の一般化ｔ分布に従う。"
            Label78.Location = New System.Drawing.Point(466, 568)
            Label78.Size = New System.Drawing.Size(52, 16)
            Label78.Text = "は自由度"
            ' Label38 carries the same posterior credible-interval heading as Label18, one row
            ' lower at y 688, under the Label86 heading.
            Label38.Location = New System.Drawing.Point(678, 688)
            Label38.Size = New System.Drawing.Size(171, 15)
            Label38.Text = "事後分布の95％確信区間"
            ' LabelatoJiyu2 sits between "は自由度" at x 466 and the t-distribution text at x 540. Its
            ' text is reset to "**" on every Japanese pass and never written by the English
            ' branch, so any text another routine put there is lost when Japanese is applied.
            LabelatoJiyu2.Location = New System.Drawing.Point(520, 688)
            LabelatoJiyu2.Size = New System.Drawing.Size(20, 15)
            LabelatoJiyu2.Text = "**"
            Label83.Location = New System.Drawing.Point(540, 688)
            Label83.Size = New System.Drawing.Size(140, 16)
            Label83.Text = "の一般化ｔ分布に従う。"
            Label84.Location = New System.Drawing.Point(466, 688)
            Label84.Size = New System.Drawing.Size(52, 16)
            Label84.Text = "は自由度"
            ' The blue ForeColor is set only here, and nothing in the English branch sets a colour
            ' back, so Label85 stays blue in both languages once this branch has run.
            Label85.ForeColor = System.Drawing.Color.Blue
            Label85.Location = New System.Drawing.Point(840, 672)
            Label85.Size = New System.Drawing.Size(40, 16)
            Label85.Text = "(青線）"
            ' The 526 x 16 boxes of Label86 and Label119 are set only here. The English captions,
            ' which are longer and use 8.5 points instead of 9, reuse that width.
            Label86.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label86.Location = New System.Drawing.Point(456, 672)
            Label86.Size = New System.Drawing.Size(526, 16)
            Label86.Text = "二変量正規母集団の平均ベクトル要素μ　　-μ　　の事後分布："
            ' Row y 608, under the Label119 heading at y 592, repeats the degrees-of-freedom and
            ' credible-interval pattern used in rows 568, 648 and 688.
            Label94.Location = New System.Drawing.Point(696, 608)
            Label94.Size = New System.Drawing.Size(144, 15)
            Label94.Text = "事前分布の95％確信区間"
            Label96.Location = New System.Drawing.Point(543, 608)
            Label96.Size = New System.Drawing.Size(140, 16)
            Label96.Text = "の一般化ｔ分布に従う。"
            Label97.Location = New System.Drawing.Point(466, 608)
            Label97.Size = New System.Drawing.Size(52, 16)
            Label97.Text = "は自由度"
            Label118.Location = New System.Drawing.Point(832, 592)
            Label118.Size = New System.Drawing.Size(96, 16)
            Label118.Text = "（薄青線）"
            Label119.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label119.Location = New System.Drawing.Point(456, 592)
            Label119.Size = New System.Drawing.Size(526, 16)
            Label119.Text = "二変量正規母集団の平均ベクトル要素μ     -μ　 　の事前分布："
            ' Label120 and Label121 caption the posterior probability rows. Label121 sits at y
            ' 464, eight pixels above its bound labels at y 472, while Label120 shares y 504 with
            ' Label122 and Label124.
            Label120.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label120.Location = New System.Drawing.Point(456, 504)
            Label120.Size = New System.Drawing.Size(184, 32)
            Label120.Text = "平均ベクトルの要素μ　　-μ　　が周辺事後分布で"
            Label121.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label121.Location = New System.Drawing.Point(456, 464)
            Label121.Size = New System.Drawing.Size(184, 32)
            Label121.Text = "平均ベクトルの要素μ　　-μ　　が周辺事後分布で"
            ' Label122 and Label124 fill row y 504, and Label127 and Label129 fill row y 472. In
            ' English these become the probabilities for μ1y-μ2y and μ1x-μ2x.
            Label122.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label122.Location = New System.Drawing.Point(746, 504)
            Label122.Size = New System.Drawing.Size(178, 18)
            Label122.Text = "の間で存在する確率≒"
            Label122.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
            Label124.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label124.Location = New System.Drawing.Point(678, 504)
            Label124.Size = New System.Drawing.Size(22, 18)
            Label124.Text = "と"
            Label124.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
            Label127.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label127.Location = New System.Drawing.Point(746, 472)
            Label127.Size = New System.Drawing.Size(178, 18)
            Label127.Text = "の間で存在する確率≒"
            Label127.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
            Label129.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label129.Location = New System.Drawing.Point(678, 472)
            Label129.Size = New System.Drawing.Size(22, 18)
            Label129.Text = "と"
            Label129.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
            ' Label5 and Label161 share the line at y 19, with Label5 at x 735 and Label161 at x
            ' 446. Only their captions change in English, so the positions and sizes written here
            ' persist.
            Label5.Location = New System.Drawing.Point(735, 19)
            Label5.Size = New System.Drawing.Size(96, 16)
            Label5.Text = "グラフ横軸をずらす"
            ' ButtonReSet's 104 x 23 size is set only here. The English branch writes only its
            ' caption.
            ButtonReSet.Size = New System.Drawing.Size(104, 23)
            ButtonReSet.Text = "初期値にもどす"
            ' Each tab page's tooltip points to the other page: the observed-value tab tells the
            ' user to switch tabs to enter prior information, and the prior tab says the reverse.
            TabPage1.Text = "観測値の入力"
            TabPage1.ToolTipText = "事前情報を入力するときはタブを切り替えてください"
            ' The observed-value tab has two stacked groups. The first runs from y 8 (Label10)
            ' through 40, 80, 136 and 184. The second repeats it 232 to 240 pixels lower, from y
            ' 240 (Label88) through 272, 320, 368 and 424. A new caption should follow the same
            ' offset.
            Label68.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label68.Location = New System.Drawing.Point(1, 80)
            Label68.Size = New System.Drawing.Size(180, 32)
            Label68.Text = "y　の観測値の平均y　"
            Label67.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label67.Location = New System.Drawing.Point(1, 40)
            Label67.Size = New System.Drawing.Size(180, 24)
            Label67.Text = "ｘ　の観測値の平均ｘ　"
            Label57.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label57.Location = New System.Drawing.Point(3, 184)
            Label57.Size = New System.Drawing.Size(170, 32)
            Label57.Text = "y  　の観測値の偏差平方和"
            Label11.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label11.Location = New System.Drawing.Point(3, 136)
            Label11.Size = New System.Drawing.Size(174, 32)
            Label11.Text = "ｘ  　の観測値の偏差平方和"
            ' Labelheihouwa2x sits right-aligned at (182, 376), beside the Label82 row at y 368.
            ' Its text is forced to "100" on every Japanese pass and left alone by the English
            ' branch, so a value written there by other code does not survive a switch to
            ' Japanese.
            Labelheihouwa2x.Location = New System.Drawing.Point(182, 376)
            Labelheihouwa2x.Name = "Labelheihouwa2x"
            Labelheihouwa2x.Size = New System.Drawing.Size(32, 16)
            Labelheihouwa2x.TabIndex = 367
            Labelheihouwa2x.Text = "100"
            Labelheihouwa2x.TextAlign = System.Drawing.ContentAlignment.MiddleRight
            ' Label65 holds a single 8.25-point "2" in an 8 x 8 box at (116, 330). It is also in
            ' the visibility list below, so it appears only while Japanese is applied.
            Label65.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label65.Location = New System.Drawing.Point(116, 330)
            Label65.Name = "Label65"
            Label65.Size = New System.Drawing.Size(8, 8)
            Label65.TabIndex = 374
            Label65.Text = "2"
            Label76.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label76.Location = New System.Drawing.Point(3, 424)
            Label76.Name = "Label76"
            Label76.Size = New System.Drawing.Size(170, 32)
            Label76.TabIndex = 369
            Label76.Text = "y  　の観測値の偏差平方和"
            Label82.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label82.Location = New System.Drawing.Point(3, 368)
            Label82.Size = New System.Drawing.Size(174, 32)
            Label82.Text = "ｘ  　の観測値の偏差平方和"
            ' Label88 and Label10 carry the same Japanese caption. Only their English captions
            ' tell the groups apart, as n2 and n1.
            Label88.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label88.Location = New System.Drawing.Point(8, 240)
            Label88.Size = New System.Drawing.Size(336, 16)
            Label88.Text = "X　=(x　,y　)の観測値の標本数　ｎ"
            Label10.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label10.Location = New System.Drawing.Point(8, 8)
            Label10.Size = New System.Drawing.Size(336, 16)
            Label10.Text = "X　=(x　,y　)の観測値の標本数　ｎ"
            Label70.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label70.Location = New System.Drawing.Point(1, 272)
            Label70.Size = New System.Drawing.Size(184, 16)
            Label70.Text = "ｘ　の観測値の平均ｘ　"
            Label69.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label69.Location = New System.Drawing.Point(1, 320)
            Label69.Size = New System.Drawing.Size(184, 15)
            Label69.Text = "y　の観測値の平均y　"
            ' The four dash labels sit 9 or 10 pixels above the mean captions of the two groups: y
            ' 30 over 40, 71 over 80, 263 over 272, and 311 over 320. The English branch moves all
            ' of them to x 164, for example 104 + 60 = 164, to match the longer English captions
            ' that end in x1, y1, x2 and y2.
            Labelbar1.Location = New System.Drawing.Point(104, 30)
            Labelbar1.Size = New System.Drawing.Size(16, 6)
            Labelbar1.Text = "―"
            Labelbar1.TextAlign = System.Drawing.ContentAlignment.TopCenter
            Labelbar2.Location = New System.Drawing.Point(103, 71)
            Labelbar2.Size = New System.Drawing.Size(16, 6)
            Labelbar2.Text = "―"
            Labelbar2.TextAlign = System.Drawing.ContentAlignment.TopCenter
            Labelbar3.Location = New System.Drawing.Point(104, 263)
            Labelbar3.Size = New System.Drawing.Size(16, 6)
            Labelbar3.Text = "―"
            Labelbar3.TextAlign = System.Drawing.ContentAlignment.TopCenter
            Labelbar4.Location = New System.Drawing.Point(102, 311)
            Labelbar4.Size = New System.Drawing.Size(16, 6)
            Labelbar4.Text = "―"
            Labelbar4.TextAlign = System.Drawing.ContentAlignment.TopCenter
            TabPage2.Text = "事前情報の入力"
            TabPage2.ToolTipText = "観測値を入力するときはタブを切り替えてください"
            ' The prior tab uses the same two-group stacking. Label115, Label30, Label66, Label23
            ' and Label50 run from y 8 to 192, and Label126, Label101, Label108, Label99 and
            ' Label102 run from y 240 to 432. Pairs such as Label99 and Label102 share one
            ' Japanese caption, and only the English captions tell them apart (λo211, λo222).
            Label99.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label99.Location = New System.Drawing.Point(1, 376)
            Label99.Size = New System.Drawing.Size(178, 36)
            Label99.Text = "X　の自然共役事前分布の尺度行列Λ の対角要素λ"
            Label101.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label101.Location = New System.Drawing.Point(1, 273)
            Label101.Size = New System.Drawing.Size(178, 36)
            Label101.Text = "X　の自然共役事前分布の平均ベクトルの要素μ"
            Label102.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label102.Location = New System.Drawing.Point(1, 432)
            Label102.Size = New System.Drawing.Size(178, 36)
            Label102.Text = "X　の自然共役事前分布の尺度行列Λ の対角要素λ"
            Label108.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label108.Location = New System.Drawing.Point(1, 320)
            Label108.Size = New System.Drawing.Size(178, 36)
            Label108.Text = "X　の自然共役事前分布の平均ベクトルの要素μ"
            Label23.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label23.Location = New System.Drawing.Point(1, 139)
            Label23.Size = New System.Drawing.Size(178, 40)
            Label23.Text = "X　の自然共役事前分布の尺度行列Λ の対角要素λ"
            Label50.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label50.Location = New System.Drawing.Point(1, 192)
            Label50.Size = New System.Drawing.Size(178, 40)
            Label50.Text = "X　の自然共役事前分布の尺度行列Λ の対角要素λ"
            ' Label126 and Label115 keep 9.75 points in both branches, unlike the neighbouring
            ' captions, which drop to 9 points in English.
            Label126.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label126.Location = New System.Drawing.Point(8, 240)
            Label126.Size = New System.Drawing.Size(308, 16)
            Label126.Text = "X　=(x　,y　)の事前分布の標本数　ｎ"
            Label115.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label115.Location = New System.Drawing.Point(8, 8)
            Label115.Size = New System.Drawing.Size(308, 16)
            Label115.Text = "X　=(x　,y　)の事前分布の標本数　ｎ"
            Label30.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label30.Location = New System.Drawing.Point(1, 40)
            Label30.Size = New System.Drawing.Size(178, 40)
            Label30.Text = "X　の自然共役事前分布の平均ベクトルの要素μ"
            Label66.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label66.Location = New System.Drawing.Point(1, 86)
            Label66.Size = New System.Drawing.Size(178, 40)
            Label66.Text = "X　の自然共役事前分布の平均ベクトルの要素μ"
            ' Label161's TopRight alignment is applied only here and persists through later
            ' English passes.
            Label161.Location = New System.Drawing.Point(446, 19)
            Label161.Size = New System.Drawing.Size(156, 16)
            Label161.Text = "平均の選択範囲をずらす"
            Label161.TextAlign = System.Drawing.ContentAlignment.TopRight
            ' ButtonPO's position (0, 95) and size are set only here. The English branch changes
            ' just its caption to "Print".
            ButtonPO.Location = New System.Drawing.Point(0, 95)
            ButtonPO.Size = New System.Drawing.Size(104, 23)
            ButtonPO.Text = "画面を印刷する"
            ' This list names exactly the same labels as the hiding list in the English branch,
            ' with the opposite value. A label added to or removed from one list has to be handled
            ' the same way in the other, or it stays stuck in one state.
            Label7.Visible = True
            Label8.Visible = True
            Label13.Visible = True
            Label14.Visible = True
            Label17.Visible = True
            Label19.Visible = True
            Label20.Visible = True
            Label21.Visible = True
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
            Label60.Visible = True
            Label61.Visible = True
            Label63.Visible = True
            Label64.Visible = True
            Label65.Visible = True
            Label73.Visible = True
            Label81.Visible = True
            Label87.Visible = True
            Label91.Visible = True
            Label92.Visible = True
            Label95.Visible = True
            Label98.Visible = True
            Label100.Visible = True
            Label103.Visible = True
            Label104.Visible = True
            Label105.Visible = True
            Label109.Visible = True
            Label110.Visible = True
            Label111.Visible = True
            Label112.Visible = True
            Label113.Visible = True
            Label114.Visible = True
            Label116.Visible = True
            Label117.Visible = True
            Label123.Visible = True
            Label125.Visible = True
            Label128.Visible = True
            Label130.Visible = True
            Label131.Visible = True
            Label132.Visible = True
            Label133.Visible = True
            Label134.Visible = True
            Label135.Visible = True
            Label136.Visible = True
            Label137.Visible = True
            Label139.Visible = True
            Label140.Visible = True
            Label141.Visible = True
            Label142.Visible = True
            Label143.Visible = True
            Label144.Visible = True
            Label145.Visible = True
            Label146.Visible = True
            Label147.Visible = True
            Label148.Visible = True
            Label149.Visible = True
            Label150.Visible = True
            Label151.Visible = True
            Label152.Visible = True
            Label153.Visible = True
            Label154.Visible = True
            Label155.Visible = True
            Label156.Visible = True
            Label157.Visible = True
            Label158.Visible = True
            Label159.Visible = True
            Label160.Visible = True
            ' LabelDOF is the one label here that runs opposite to the list above: hidden while
            ' Japanese is applied and shown by the English branch.
            LabelDOF.Visible = False
            ' The Japanese window title says the form estimates the marginal posterior
            ' distribution of the difference between corresponding mean-vector elements of
            ' bivariate normal populations.
            Me.Text = "二変量正規母集団の平均ベクトルの各要素の差の周辺事後確率分布を推測する"
        ElseIf count = 1 Then
            ' count is assigned 0 outright, not decremented, so this branch always hands the next
            ' click to the Japanese branch.
            count = 0
            switch.Text = "JPN/EN"
            ' This repeats the font the Japanese branch already gives Label15, so Label15 looks
            ' the same in both languages apart from its wording.
            Label15.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label15.Text = "Select one of the following"
            Button5.Text = "Instructions"
            Button6.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Button6.Text = "Back to Menu"
            ButtonVer.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            ButtonVer.Text = "Version information"
            Button8.Text = "Note"
            ButtonPO.Text = "Print"
            ' Label5, ButtonReSet and Label161 get only new captions here. Their positions, sizes
            ' and alignment stay as the Japanese branch left them.
            Label5.Text = "Move axis ←→"
            ButtonReSet.Text = "Refresh"
            Label161.Text = "Move the average range←→"
            ' The four distribution headings map to rows as follows: Label1 is prior x (y 544),
            ' Label119 is prior y (592), Label2 is posterior x (632) and Label86 is posterior y
            ' (672). Each drops to 8.5 points here.
            Label2.Font = New System.Drawing.Font("MS UI Gothic", 8.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label2.Text = "Posterior distribution of μ1x-μ2x(μ1x,μ2x: 2 Mean vector element of 2 bivariate normal populations):"
            Label1.Font = New System.Drawing.Font("MS UI Gothic", 8.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label1.Text = "Prior distribution of μo1x-μo2x(μo1x,μo2x: 2 Mean vector element of 2 bivariate normal populations):"
            Label119.Font = New System.Drawing.Font("MS UI Gothic", 8.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label119.Text = "Prior distribution of μo1y-μo2y(μo1y,μo2y: 2 Mean vector element of 2 bivariate normal populations):"
            Label86.Font = New System.Drawing.Font("MS UI Gothic", 8.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label86.Text = "Posterior distribution of μ1y-μ2y(μ1y,μ2y: 2 Mean vector element of 2 bivariate normal populations):"
            ' Label18 and Label38 are the posterior credible-interval headings, and Label75 and
            ' Label94 are the prior ones, matching the four degrees-of-freedom rows.
            Label18.Text = "95％CI of posterior distribution"
            Label75.Text = "95％CI of prior distribution"
            Label38.Text = "95％CI of posterior distribution"
            Label94.Text = "95％CI of prior distribution"
            Label26.Text = "Upper limit"
            Label27.Text = "Lower limit"
            Label45.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label45.Text = "the probability of μo1x-μo2x≒"
            Label53.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            ' Label53 moves from x 746 to 752. The other three probability captions keep x 746, so
            ' this row's text starts 6 pixels further right in English.
            Label53.Location = New System.Drawing.Point(752, 424)
            Label53.Text = "the probability of μo1y-μo2y≒"
            Label53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
            Label127.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label127.Text = "the probability of μ1x-μ2x≒"
            Label122.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label122.Text = "the probability of μ1y-μ2y≒"
            ' Label122 is the only probability caption whose alignment is rewritten here. Label45
            ' and Label127 keep the MiddleCenter alignment the Japanese branch gave them.
            Label122.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
            ' The four "to" labels use 10 points here. Label25 and Label124 keep the MiddleCenter
            ' alignment from the Japanese branch, because this branch does not rewrite it for
            ' them.
            Label55.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label55.Text = "to"
            Label55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
            Label25.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label25.Text = "to"
            Label62.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label62.Text = "No prior information on the 2 bivariate normal populations(Random variable:X1,X2, Mean vector:μ1(μ1x,μ1y),μ2(μ2x,μ2y), Sample size:n1,n2, Variance-covariance matrix:∑1=∑2=∑)"
            Label9.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label9.Text = "Prior information on the bivariate normal population is obtained as natural conjugate prior distribution(Mean vector:μo1(μo1x,μo1y),μo2(μo2x,μo2y), Sample size:no1,no2, Variance-covariance matrix:Λo1,Λo2)"
            Label71.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label71.Text = "In the marginal prior distribution, in the range of"
            Label72.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label72.Text = "In the marginal prior distribution, in the range of"
            Label121.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label121.Text = "In the marginal posterior distribution, in the range of"
            Label120.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label120.Text = "In the marginal posterior distribution, in the range of"
            ' The four t-distribution captions and the four "～DOF:" captions keep the positions
            ' the Japanese branch set for their rows.
            Label77.Text = "Generalized t-distribution."
            Label96.Text = "Generalized t-distribution."
            Label16.Text = "Generalized t-distribution."
            Label83.Text = "Generalized t-distribution."
            Label78.Text = "～DOF:"
            Label97.Text = "～DOF:"
            Label6.Text = "～DOF:"
            Label84.Text = "～DOF:"
            ' Label11 and Label57 caption the first group's sums of squared deviations (x1, y1),
            ' and Label82 and Label76 the second group's (x2, y2).
            Label57.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label57.Text = "Sum of squared deviations of the observed values on y1"
            Label11.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label11.Text = "Sum of squared deviations of the observed values on x1"
            Label76.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label76.Text = "Sum of squared deviations of the observed values on y2"
            Label82.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label82.Text = "Sum of squared deviations of the observed values on x2"
            Label124.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label124.Text = "to"
            Label129.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label129.Text = "to"
            Label129.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
            TabPage1.Text = "Enter the observed values"
            TabPage1.ToolTipText = "Switch the tab when enter the prior information"
            TabPage2.Text = "Enter the prior information"
            TabPage2.ToolTipText = "Switch the tab when enter the observed values"
            ' Label80, Label79, Label107 and Label106 receive Japanese text here and are hidden.
            ' The Japanese branch never writes them, so after an English pass they stay hidden
            ' through later switches unless other code shows them.
            Label80.Text = "xの差の分散="
            Label80.Visible = False
            Label79.Text = "ｙの差の分散="
            Label79.Visible = False
            ' The English mean captions end in the variable name (x1, y1 and so on). This is why
            ' the dash labels are moved to x 164 further down.
            Label68.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label68.Text = "Mean of observed values of y1: y1"
            Label67.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label67.Text = "Mean of observed values of x1: x1"
            Label88.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label88.Text = "Sample size of observed values of X2 =(x2, y2): n2"
            Label10.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label10.Text = "Sample size of observed values of X1 =(x1, y1): n1"
            Label70.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label70.Text = "Mean of observed values of x2: x2"
            Label69.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label69.Text = "Mean of observed values of y2: y2"
            ' Label99 and Label102 both belong to the second group, the diagonal elements 11 and
            ' 22 of Λo2. Label23 and Label50 hold the same pair for Λo1.
            Label99.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label99.Text = "Diagonal element of Λo2 of natural conjugate prior distribution of X: λo211"
            Label101.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label101.Text = "Element of the mean vector of the natural conjugate prior distribution of X2:μo2x"
            Label102.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label102.Text = "Diagonal element of Λo2 of natural conjugate prior distribution of X: λo222"
            Label108.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label108.Text = "Element of the mean vector of the natural conjugate prior distribution of X2:μo2y"
            Label23.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label23.Text = "Diagonal element of Λo1 of natural conjugate prior distribution of X1: λo111"
            Label50.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label50.Text = "Diagonal element of Λo1 of natural conjugate prior distribution of X1: λo122"
            Label126.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label126.Text = "Sample size of prior distribution of X2 =(x2 ,y2): no2"
            Label115.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label115.Text = "Sample size of prior distribution of X1 =(x1 ,y1): no1"
            Label107.Text = "ｙの事前差の分散="
            Label107.Visible = False
            Label106.Text = "xの事前差の分散="
            Label106.Visible = False
            Label30.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label30.Text = "Element of the mean vector of the natural conjugate prior distribution of X1:μo1x"
            Label66.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label66.Text = "Element of the mean vector of the natural conjugate prior distribution of X1:μo1y"
            ' The hiding list must stay the mirror of the Japanese showing list. Label65, which
            ' the Japanese branch also resizes and fills with "2", is hidden here along with the
            ' rest.
            Label7.Visible = False
            Label8.Visible = False
            Label13.Visible = False
            Label14.Visible = False
            Label17.Visible = False
            Label19.Visible = False
            Label20.Visible = False
            Label21.Visible = False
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
            Label60.Visible = False
            Label61.Visible = False
            Label63.Visible = False
            Label64.Visible = False
            Label65.Visible = False
            Label73.Visible = False
            Label81.Visible = False
            Label87.Visible = False
            Label91.Visible = False
            Label92.Visible = False
            Label95.Visible = False
            Label98.Visible = False
            Label100.Visible = False
            Label103.Visible = False
            Label104.Visible = False
            Label105.Visible = False
            Label109.Visible = False
            Label110.Visible = False
            Label111.Visible = False
            Label112.Visible = False
            Label113.Visible = False
            Label114.Visible = False
            Label116.Visible = False
            Label117.Visible = False
            Label123.Visible = False
            Label125.Visible = False
            Label128.Visible = False
            Label130.Visible = False
            Label131.Visible = False
            Label132.Visible = False
            Label133.Visible = False
            Label134.Visible = False
            Label135.Visible = False
            Label136.Visible = False
            Label137.Visible = False
            Label139.Visible = False
            Label140.Visible = False
            Label141.Visible = False
            Label142.Visible = False
            Label143.Visible = False
            Label144.Visible = False
            Label145.Visible = False
            Label146.Visible = False
            Label147.Visible = False
            Label148.Visible = False
            Label149.Visible = False
            Label150.Visible = False
            Label151.Visible = False
            Label152.Visible = False
            Label153.Visible = False
            Label154.Visible = False
            Label155.Visible = False
            Label156.Visible = False
            Label157.Visible = False
            Label158.Visible = False
            Label159.Visible = False
            Label160.Visible = False
            LabelDOF.Visible = True
            ' The four numeric inputs move right only in this branch: to x 290 on the
            ' observed-value tab, level with Label10 and Label88, and to x 310 on the prior tab,
            ' level with Label115 and Label126. Nothing moves them back, so after the first
            ' English pass they stay there in both languages.
            NumericUpDown1.Location = New System.Drawing.Point(290, 7)
            NumericUpDown2.Location = New System.Drawing.Point(290, 238)
            NumericUpDown01.Location = New System.Drawing.Point(310, 8)
            NumericUpDown02.Location = New System.Drawing.Point(310, 240)
            Label3.Location = New System.Drawing.Point(960, 544)
            Label3.Text = "（Pink）"
            ' Label118 changes from a 96 x 16 box to a narrower, taller 60 x 40 box for "Light
            ' blue", and starts 7 pixels higher, at y 585 instead of 592.
            Label118.Location = New System.Drawing.Point(960, 585)
            Label118.Size = New System.Drawing.Size(60, 40)
            Label118.Text = "（Light blue）"
            Label4.Location = New System.Drawing.Point(960, 632)
            Label4.Text = "(Red）"
            ' Only the position and caption of Label85 change here. The blue ForeColor it got from
            ' the Japanese branch stays.
            Label85.Location = New System.Drawing.Point(960, 672)
            Label85.Text = "(Blue）"
            ' Unlike the Japanese branch, this branch also writes Name and TabIndex for the four
            ' dash labels: tab indices 378, 379, 377 and 376 for bars 1 to 4. Because the Japanese
            ' branch never writes them, these values persist after switching back.
            Labelbar1.Location = New System.Drawing.Point(164, 30)
            Labelbar1.Name = "Labelbar1"
            Labelbar1.Size = New System.Drawing.Size(16, 6)
            Labelbar1.TabIndex = 378
            Labelbar1.Text = "―"
            Labelbar1.TextAlign = System.Drawing.ContentAlignment.TopCenter
            Labelbar2.Location = New System.Drawing.Point(164, 71)
            Labelbar2.Name = "Labelbar2"
            Labelbar2.Size = New System.Drawing.Size(16, 6)
            Labelbar2.TabIndex = 379
            Labelbar2.Text = "―"
            Labelbar2.TextAlign = System.Drawing.ContentAlignment.TopCenter
            Labelbar3.Location = New System.Drawing.Point(164, 263)
            Labelbar3.Name = "Labelbar3"
            Labelbar3.Size = New System.Drawing.Size(16, 6)
            Labelbar3.TabIndex = 377
            Labelbar3.Text = "―"
            Labelbar3.TextAlign = System.Drawing.ContentAlignment.TopCenter
            Labelbar4.Location = New System.Drawing.Point(164, 311)
            Labelbar4.Name = "Labelbar4"
            Labelbar4.Size = New System.Drawing.Size(16, 6)
            Labelbar4.TabIndex = 376
            Labelbar4.Text = "―"
            Labelbar4.TextAlign = System.Drawing.ContentAlignment.TopCenter
            ' The English title restates the Japanese one: inference on the difference between
            ' corresponding mean-vector elements of two bivariate normal populations.
            Me.Text = "Inference of difference between two elements of two mean vector of two bivariate normal populations"
        Else
            ' This click changes no property; the next click applies Japanese.
            count = 0
        End If

    End Sub

End Class
