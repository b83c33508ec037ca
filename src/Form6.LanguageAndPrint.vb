' Toggles the captions of Form6 between Japanese and English when the switch button is clicked,
' and offers a capture-and-print path for the form. switch_Click reads the form-level count field
' to choose which language to apply, then leaves count so that the following click applies the
' other language. Besides text, it changes fonts, the positions of two labels, and which of two
' groups of labels is visible. CaptureControl copies a control's on-screen pixels into a new
' Bitmap through device contexts, and PrintDocument1_PrintPage draws the memoryImage field onto a
' page at three quarters of its size. ButtonPO_Click hands the form to PrintForm and reports any
' run-time error in a message box.
Imports System.Drawing.Printing
Imports System.Runtime.InteropServices
Imports System.Runtime.InteropServices.SafeHandle
Partial Public Class Form6
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' count 0 applies the Japanese text and moves count to 1; count 1 (the starting value) applies
    ''' the English text and moves count back to 0.
    ''' </summary>
    Private Sub switch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles switch.Click

        ' count lives on the form and persists between clicks. Only the values 0 and 1 pick a
        ' language. The final Else turns any other value into 0 without touching a caption, so
        ' that click shows no change and the next click applies Japanese.
        If count = 0 Then
            ' Incremented before any caption changes, so count already reads 1 while this branch
            ' runs, and the next click takes the English branch.
            count += 1

            switch.Text = "日/英"

            ' Fonts are replaced along with text because the two branches use different sizes for
            ' many controls. For example, Label14 is 11.25 pt here but 9 pt in the English branch,
            ' where its caption is longer. Any new font size must be set in both branches, or it
            ' will stick after the first switch.
            Label15.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label15.Text = "以下の2つのうちいずれかを選択してください"
            Label13.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label13.Text = "σ　の自由度ν   ="
            Label14.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label14.Text = "事前分布①´の標本数ｎ"

            Label11.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label11.Text = "　①の観測値の偏差平方和S"
            ' Button5, Button8 and every label that is only given a Text keep whatever font they
            ' already had. Only controls that receive a new Font in a branch change size.
            Button5.Text = "説明書を見る"
            Button6.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Button6.Text = "Menuにもどる"

            ButtonVer.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            ButtonVer.Text = "バージョン情報"
            Button8.Text = "note"


            Label4.Text = "(赤線は一般化ｔ分布で表示）"
            Label3.Text = "（青線は一般化ｔ分布で表示））"

            Label2.Text = "2つの正規母集団の平均の差δの事後分布："
            Label1.Text = "2つの正規母集団の平均の差δ　の事前分布："
            ' These labels are pieces of the displayed t-distribution formula. They receive the
            ' same strings in both branches, so an edit to one piece has to be repeated in the
            ' English branch to stay consistent.
            Label24.Text = "）"
            Label20.Text = "（δ　-"
            Label16.Text = "の標準ｔ分布に従う。"
            Label6.Text = "は自由度"
            Labela.Text = "(δ－"
            Labelb.Text = ")/（（"
            Labelc.Text = "/"
            Labeld.Text = ")/"
            Labele.Text = ")"
            ' The control name ends in a full-width letter rather than an ASCII f, so any
            ' reference must use exactly that character.
            Labelｆ.Text = "１/２"
            Label49.Text = ")"
            Label47.Text = "±"
            Label44.Text = "("
            Label18.Text = "事後分布の95％確信区間"
            Label26.Text = "範囲上限"
            Label27.Text = "範囲下限"

            ' Label53/Label55 and Label45/Label25 form the two probability-range sentences.
            ' Japanese uses 12 pt for all four, while English drops to 10 pt for the sentence
            ' labels and 9 pt for the "to" labels.
            Label53.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label53.Text = "の範囲で存在する確率≒"
            Label55.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label55.Text = "と"

            Label45.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label45.Text = "の範囲で存在する確率≒"
            Label25.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label25.Text = "と"


            Label21.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label21.Text = "事前分布②´の標本数ｎ"
            Label50.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label50.Text = "σ　の尺度母数λ"
            Label57.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label57.Text = "　②の観測値の偏差平方和S"
            Label62.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label62.Text = "2つの正規母集団①②についての事前情報が得られていない場合"
            Label9.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label9.Text = "2つの正規母集団①②についての事前情報が自然共役事前分布" &
                "(平均μ 　 ,分散σ　/ｎ 　、平均μ 　 ,分散σ　/ｎ　 の２つの正規分布(σ　は未" &
                "知で、自由度ν　,尺度母数λ　の逆χ二乗分布に従う)①´②´の差)として得られ" &
                "ている場合"
            Label23.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label23.Text = "①´の平均"
            Label30.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label30.Text = "事前正規分布　μ"
            Label65.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label65.Text = "②´の平均"
            Label66.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label66.Text = "事前正規分布　μ"
            Label10.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label10.Text = "①の観測値標本数　ｎ"
            Label51.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label51.Text = "②の観測値標本数　ｎ"
            Label67.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label67.Text = "　①の観測値の平均ｘ"
            Label68.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label68.Text = "　②の観測値の平均ｘ"


            Label71.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label71.Text = "事前分布において2つの正規母集団の平均の差が"
            Label72.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label72.Text = "事後分布において2つの正規母集団の平均の差が"

            Label5.Text = ")/（（"
            Label7.Text = "/"
            Label22.Text = ")/"
            Label58.Text = "１/２"
            Label42.Text = ")"
            Label43.Text = "±"
            Label74.Text = "("
            Label75.Text = "事前分布の95％確信区間"
            Label77.Text = "の標準ｔ分布に従う。"
            Label78.Text = "は自由度"
            Button1.Text = "初期表示"
            Label76.Text = "グラフ横軸をずらす"
            Label40.Text = "平均の選択範囲をずらす"

            ButtonPO.Text = "画面を印刷する"
            ' Label39 and Label41 are the only controls moved by a language change. X is 125 here
            ' and 160 in the English branch, while y stays at 480 and 448, so a layout change must
            ' update both branches.
            Label39.Location = New System.Drawing.Point(125, 480)
            Label39.Text = "―"
            Label41.Location = New System.Drawing.Point(125, 448)
            Label41.Text = "―"


            ' Label79 and Label80 get identical font, location, name, size, tab index, Japanese
            ' text and hidden state in both branches. A language switch therefore never shows them
            ' or changes their wording.
            Label79.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label79.Location = New System.Drawing.Point(52, 569)
            Label79.Name = "Label79"
            Label79.Size = New System.Drawing.Size(148, 16)
            Label79.TabIndex = 327
            Label79.Text = "=①の標本不偏分散×(n1-1)"
            Label79.Visible = False
            Label80.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label80.Location = New System.Drawing.Point(52, 638)
            Label80.Name = "Label80"
            Label80.Size = New System.Drawing.Size(150, 16)
            Label80.TabIndex = 328
            Label80.Text = "=②の標本不偏分散×(n2-1)"
            Label80.Visible = False


            ' This group is shown in Japanese and hidden in English, while LabelDOF, LabelLumdaNyu
            ' and LabelXin do the opposite, so after every click only one of the two groups is
            ' visible. A new language-specific label must be added to both lists with opposite
            ' values.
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
            Label60.Visible = True
            Label61.Visible = True
            Label63.Visible = True
            Label64.Visible = True
            Label69.Visible = True
            Label70.Visible = True
            Label73.Visible = True

            LabelDOF.Visible = False
            LabelLumdaNyu.Visible = False
            LabelXin.Visible = False

            ' Sets the window title. The English branch builds a longer title from three literals.
            Me.Text = "２つの正規母集団の分散が未知で等しい時、平均の差を推測する"
        ElseIf count = 1 Then
            ' There is no increment here. count returns to 0 at the end of this branch instead,
            ' after every caption has been set.
            switch.Text = "JPN/EN"

            Label15.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label15.Text = "Select one of the following"
            Label13.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label13.Text = "DOF of σ^2：νo ="
            Label14.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label14.Text = "Prior sample size of ①´：ｎo1"

            Label11.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label11.Text = "Sum of squared deviations of the observed values on ①：S1^2"
            Button5.Text = "Instructions"
            Button6.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Button6.Text = "Back to Menu"
            ButtonVer.Font = New System.Drawing.Font("MS UI Gothic", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            ButtonVer.Text = "Version information"
            Button8.Text = "Note"


            Label4.Text = "(Display in red by generalized t-distribution)"
            Label3.Text = "(Display in blue by generalized t-distribution)"

            Label2.Text = "Posterior  distribution of δ(=μ1-μ2) ："
            Label1.Text = "Prior  distribution of δo(=μo1-μo2) ："
            Label24.Text = "）"
            Label20.Text = "（δ　-"
            Label16.Text = ", Standardized t distribution"
            Label6.Text = "～DOF:"
            Labela.Text = "(δ－"
            Labelb.Text = ")/（（"
            Labelc.Text = "/"
            Labeld.Text = ")/"
            Labele.Text = ")"
            Labelｆ.Text = "１/２"
            Label49.Text = ")"
            Label47.Text = "±"
            Label44.Text = "("
            Label18.Text = "95％CI of posterior distribution："
            Label26.Text = "Upper limit"
            Label27.Text = "Lower limit"

            Label53.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label53.Text = ", the probability of μ1-μ2≒"
            Label55.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label55.Text = "to"

            Label45.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label45.Text = ", the probability of μ1-μ2≒"
            Label25.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label25.Text = "to"


            Label21.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label21.Text = "Prior sample size of ②´：ｎo2"

            Label50.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label50.Text = "Scale of σ^2：λo"

            Label57.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label57.Text = "Sum of squared deviations pf the observed values on ②：S2^2"
            Label62.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label62.Text = "No prior information on the 2 normal populations ①②"

            Label9.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            ' Label9 drops to 9 pt in English to fit a longer description. The literals are joined
            ' by & with no separator, so spaces between them must sit inside the strings.
            Label9.Text = "Prior information on two normal populations ①and② is obtained as " &
                "natural conjugate prior distribution ①´-②´.①～N(μ1,σ^2), ②～N(μ2,σ^2), ①´～" &
                "N(μo1 ,σ^2/no1), ②´～N(μo2,σ^2/no2), σ^2～X^(-2)(νo, λo). "

            Label23.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            ' Label23 and Label65 hold captions in the Japanese branch but become blank here while
            ' staying visible. The English wording of Label30 and Label66 carries the whole
            ' caption instead.
            Label23.Text = " "
            Label30.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label30.Text = "μ01(prior)：mean of ①´"
            Label65.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label65.Text = "　"
            Label66.Font = New System.Drawing.Font("MS UI Gothic", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label66.Text = "μ02(prior)：mean of ②´"

            Label10.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label10.Text = "Observed sample size of ①：ｎ1"

            Label51.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label51.Text = "Observed sample size of ②：ｎ2"
            Label67.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label67.Text = "Mean of observed values of ①：ｘ1"
            Label68.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label68.Text = "Mean of observed values of ②：ｘ2"

            Label71.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label71.Text = "In the prior distribution, in the range of"
            Label72.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label72.Text = "In the posterior distribution, in the range of"
            Label5.Text = ")/（（"
            Label7.Text = "/"
            Label22.Text = ")/"
            Label58.Text = "１/２"
            Label42.Text = ")"
            Label43.Text = "±"
            Label74.Text = "("
            Label75.Text = "95％CI of prior distribution："
            Label77.Text = ", Standardized t distribution."
            Label78.Text = "～DOF:"
            Button1.Text = "Refresh"
            Label76.Text = "Move axis ←→"
            Label40.Text = "Move the average range ←→"

            ButtonPO.Text = "Print"
            ' Mirror of the Japanese positions: only x changes, moving these two labels from 125
            ' to 160 on the same rows.
            Label39.Location = New System.Drawing.Point(160, 480)
            Label39.Text = "―"
            Label41.Location = New System.Drawing.Point(160, 448)
            Label41.Text = "―"

            Label79.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label79.Location = New System.Drawing.Point(52, 569)
            Label79.Name = "Label79"
            Label79.Size = New System.Drawing.Size(148, 16)
            Label79.TabIndex = 327
            Label79.Text = "=①の標本不偏分散×(n1-1)"
            Label79.Visible = False
            Label80.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
            Label80.Location = New System.Drawing.Point(52, 638)
            Label80.Name = "Label80"
            Label80.Size = New System.Drawing.Size(150, 16)
            Label80.TabIndex = 328
            Label80.Text = "=②の標本不偏分散×(n2-1)"
            Label80.Visible = False

            ' Exact mirror of the Japanese list with opposite values. Keeping the two lists
            ' identical in membership is what guarantees a clean toggle.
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
            Label60.Visible = False
            Label61.Visible = False
            Label63.Visible = False
            Label64.Visible = False
            Label69.Visible = False
            Label70.Visible = False
            Label73.Visible = False


            LabelDOF.Visible = True
            LabelLumdaNyu.Visible = True
            LabelXin.Visible = True
            ' The three literals are joined with no separator, so the spacing inside the title
            ' depends on the spaces written at the end of each literal.
            Me.Text = "Inference of μ1-μ2 (where σ1^2 = σ2^2 = σ^2 and σ^2 is unknown)  " &
                "N1(μ1, σ^2) and N2(μ2, σ^2) : Normal distribution, μ1, μ2: mean, σ^2: " &
                "variance)"
            ' This branch resets count after its changes, while the Japanese branch advances it
            ' first. Either way the next click applies the other language.
            count = 0
        Else : count = 0
        End If
    End Sub


    ''' <summary>
    ''' Returns a new Bitmap of the control's client area as it is currently drawn on screen, and
    ''' the caller owns and must dispose it. A client area with zero width or height makes the
    ''' Bitmap constructor throw, because GDI+ bitmaps need positive sizes.
    ''' </summary>
    Public Function CaptureControl(ByVal ctrl As Control) As Bitmap
        ' A Graphics bound to the control's window, used only as the copy source and disposed
        ' before returning.
        Dim g As Graphics = ctrl.CreateGraphics()
        ' Passing g gives the bitmap the same resolution as the screen Graphics. The size comes
        ' from ClientRectangle, so a form's title bar and borders are not captured.
        Dim b As Bitmap = New Bitmap(ctrl.ClientRectangle.Width, ctrl.ClientRectangle.Height, g)
        ' Draws into the bitmap and serves as the copy destination.
        Dim mg As Graphics = Graphics.FromImage(b)
        ' While a Graphics has an HDC checked out, its own drawing methods cannot be used, so both
        ' HDCs are taken only around the copy.
        Dim dc1 As IntPtr = g.GetHdc()
        Dim dc2 As IntPtr = mg.GetHdc()
        ' Copies b.Width × b.Height pixels from (0,0) of the control's DC to (0,0) of the bitmap
        ' with SRCCOPY. The source is the screen surface, so anything overlapping the control at
        ' that moment appears in the image.
        BitBlt(dc2, 0, 0, b.Width, b.Height, dc1, 0, 0, SRCCOPY)
        ' Each HDC must be released before its Graphics is disposed, and each goes back to the
        ' Graphics that issued it.
        g.ReleaseHdc(dc1)
        mg.ReleaseHdc(dc2)
        mg.Dispose()
        g.Dispose()
        Return b
    End Function

    ''' <summary>
    ''' Draws the memoryImage field on a single page, because HasMorePages is never set and keeps
    ''' its default of False. memoryImage must be assigned before printing starts, as this handler
    ''' only reads it.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs)

        Dim w As Int32 = memoryImage.Width
        Dim h As Int32 = memoryImage.Height
        ' Scales both sides to 75%. CInt rounds to the nearest integer with ties to even: an
        ' 800×600 image becomes 600×450, a width of 801 gives 600.75 → 601, and 2 gives 1.5 → 2.
        w = CInt(w * 0.75)
        h = CInt(h * 0.75)
        ' The offset and size are in the print Graphics' page units, which default to hundredths
        ' of an inch. A 600×450 result therefore covers about 6 × 4.5 inches, starting 0.35 inch
        ' from the Graphics origin.
        e.Graphics.DrawImage(memoryImage, 35, 35, w, h)

    End Sub


    Private Sub ButtonPO_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPO.Click
        ' Any runtime error raised during PrintForm jumps to L0, and the click ends with an error
        ' message.
        On Error GoTo L0
        ' The whole form is passed. Any run-time error raised inside PrintForm, including a
        ' printing failure, lands at L0 instead of propagating.
        PrintForm(Me)
        ' Ends the handler on success so that execution does not fall through into L0, which would
        ' show a message box even though no error occurred.
        Exit Sub

L0:
        ' Err.Description holds the text of the error that caused the jump. After the message box
        ' the procedure ends, and the On Error handler stops applying.
        MessageBox.Show(Err.Description)
    End Sub

End Class
