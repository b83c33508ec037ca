''' <summary>
''' Serves as the tool-selection menu: tabbed pages of buttons, each of which opens one analysis
''' dialog modally, plus per-tab buttons that open a manual file or quit the application. Every
''' launch handler calls ShowDialog, so this menu waits until the chosen dialog closes and only one
''' dialog is open at a time. The manual buttons share one pattern: check that the file at
''' ManualPath exists, then either warn in a message box or hand the path to Process.Start. The
''' switchP handlers swap captions between Japanese and English, and they all read and write the
''' single count field. Because that state is shared, the language a click applies depends on which
''' switch, on any tab, was clicked last.
''' </summary>
Public Class Sagyo


    Public F2_form() As Sagyo

    ''' <summary>
    ''' With KeyPreview on, the form receives keyboard events before the focused control does, so
    ''' form-level key handlers can act whichever button has focus.
    ''' </summary>
    Private Sub Sagyo_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.KeyPreview = True
    End Sub

    ''以下、４つのグループに応じて分岐＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊＊
    '１．一つの正規母集団に関する推測
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' ShowDialog is modal. It returns only after F1 is closed, and the menu cannot be clicked
        ' meanwhile. The other launch buttons below follow the same pattern with their own
        ' targets.
        F1.ShowDialog()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        F2.ShowDialog()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        F3.ShowDialog()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        F4.ShowDialog()
    End Sub

    '２．二つの正規母集団に関する推測
    Private Sub Button5_Click_1(sender As Object, e As EventArgs) Handles Button5.Click
        ' The handler name carries a _1 suffix, but only its Handles clause ties it to Button5, so
        ' renaming the method does not change which button triggers it.
        F5.ShowDialog()
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        F6.ShowDialog()
    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        F7.ShowDialog()
    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        F8.ShowDialog()
    End Sub

    '３．３つの正規母集団に関する推測＊＊＊＊＊＊
    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        ' This is the first launch button on the third tab. Its caption and font are rewritten by
        ' switchP3, but the button still opens the same target in both languages.
        F9.ShowDialog()
    End Sub

    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        F10.ShowDialog()
    End Sub

    Private Sub Button11_Click(sender As Object, e As EventArgs) Handles Button11.Click
        F11.ShowDialog()
    End Sub

    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        F12.ShowDialog()
    End Sub

    '４．二変量正規分布集団に関する推測
    Private Sub Button13_Click(sender As Object, e As EventArgs) Handles Button13.Click
        ' Button13 opens F13. switchP4 changes only this button's caption and font, never what it
        ' opens.
        F13.ShowDialog()
    End Sub

    Private Sub Button14_Click(sender As Object, e As EventArgs) Handles Button14.Click
        F14.ShowDialog()
    End Sub

    Private Sub Button15_Click(sender As Object, e As EventArgs) Handles Button15.Click
        F15.ShowDialog()
    End Sub

    '５，二つの二変量正規母集団に関する推測
    Private Sub Button17_Click(sender As Object, e As EventArgs) Handles Button17.Click
        ' This is the only launch button handled on the fifth tab. switchP5 relabels it.
        F17.ShowDialog()
    End Sub

    Private Sub EndButton1_Click(sender As Object, e As EventArgs) Handles EndButton1.Click
        ' Application.Exit closes every open form and ends the message loop. Each tab has its own
        ' quit button wired to the same call, so all of them behave identically.
        Application.Exit()
    End Sub

    Private Sub EndButton2_Click(sender As Object, e As EventArgs) Handles EndButton2.Click
        Application.Exit()
    End Sub

    Private Sub EndButton3_Click(sender As Object, e As EventArgs) Handles EndButton3.Click
        Application.Exit()
    End Sub

    Private Sub EndButton4_Click(sender As Object, e As EventArgs) Handles EndButton4.Click
        Application.Exit()
    End Sub

    Private Sub EndButton5_Click(sender As Object, e As EventArgs) Handles EndButton5.Click
        Application.Exit()
    End Sub

    Private Sub EndButtonExtra_Click(sender As Object, e As EventArgs) Handles EndButtonExtra.Click
        Application.Exit()
    End Sub

    Private Sub refButton1_Click(sender As Object, e As EventArgs) Handles refButton1.Click
        ' The manual is looked up in the executable's folder, whatever the working directory.
        If System.IO.File.Exists(ManualPath) = False Then
            ' The message box stays modal until dismissed, and nothing is started on this path.
            Call MessageBox.Show("正しくインストールされてないか、または誤って削除された可能性があります", "ファイルが見つかりません")
        Else
            ' Process.Start receives the path of a document rather than a program, so what opens
            ' it depends on the file association the shell resolves for that path.
            Call Process.Start(ManualPath)

        End If
    End Sub

    Private Sub refButton2_Click(sender As Object, e As EventArgs) Handles refButton2.Click
        ' Each tab repeats the same existence check and launch, so a change to how the manual is
        ' located or opened must be made in every refButton handler and in Button25.
        If System.IO.File.Exists(ManualPath) = False Then
            Call MessageBox.Show("正しくインストールされてないか、または誤って削除された可能性があります", "ファイルが見つかりません")
        Else
            Call Process.Start(ManualPath)

        End If
    End Sub

    Private Sub refButton3_Click(sender As Object, e As EventArgs) Handles refButton3.Click
        If System.IO.File.Exists(ManualPath) = False Then
            Call MessageBox.Show("正しくインストールされてないか、または誤って削除された可能性があります", "ファイルが見つかりません")
        Else
            Call Process.Start(ManualPath)

        End If
    End Sub

    Private Sub refButton4_Click(sender As Object, e As EventArgs) Handles refButton4.Click
        If System.IO.File.Exists(ManualPath) = False Then
            Call MessageBox.Show("正しくインストールされてないか、または誤って削除された可能性があります", "ファイルが見つかりません")
        Else
            Call Process.Start(ManualPath)

        End If
    End Sub

    Private Sub ButtonExtra1_Click_1(sender As Object, e As EventArgs) Handles ButtonExtra1.Click
        ' FEX, FEX2 and FEX3 are opened modally from extra buttons that sit outside the numbered
        ' sequence, using the same pattern as the numbered ones.
        FEX.ShowDialog()
    End Sub

    Private Sub ButtonExtra2_Click(sender As Object, e As EventArgs) Handles ButtonExtra2.Click
        FEX2.ShowDialog()

    End Sub

    Private Sub ButtonExtra3_Click(sender As Object, e As EventArgs) Handles ButtonExtra3.Click
        FEX3.ShowDialog()
    End Sub

    Private Sub refButton5_Click(sender As Object, e As EventArgs) Handles refButton5.Click
        If System.IO.File.Exists(ManualPath) = False Then
            Call MessageBox.Show("正しくインストールされてないか、または誤って削除された可能性があります", "ファイルが見つかりません")
        Else
            Call Process.Start(ManualPath)

        End If
    End Sub

    Private Sub refButton6_Click(sender As Object, e As EventArgs) Handles refButton6.Click
        If System.IO.File.Exists(ManualPath) = False Then
            Call MessageBox.Show("正しくインストールされてないか、または誤って削除された可能性があります", "ファイルが見つかりません")
        Else
            Call Process.Start(ManualPath)

        End If
    End Sub

    ''' <summary>
    ''' This counter is shared by all five switchP buttons. At 1, the starting value, the next click
    ''' applies English and sets it to 0; at 0 the next click applies Japanese and sets it to 1. So a
    ''' click on one tab's switch also decides the language of the next click on the others.
    ''' </summary>
    Dim count As Integer = 1

    Private Sub switchP1_Click(sender As Object, e As EventArgs) Handles switchP1.Click
        ' The Japanese branch mostly matches the designer text, but it replaces the window title
        ' (dropping "1.6") and renames tab 1 from "正規分布" to "一つの正規分布".
        If count = 0 Then
            ' The caption "日/英" is shown while Japanese is active. Only this tab's switch gets a
            ' new caption, so the switches on the other tabs keep whatever caption they last
            ' received.
            switchP1.Text = "日/英"
            Text = "B.I.T. Menu : 正規分布のベイズ推測ツール選択画面"
            TabPage1.Text = "一つの正規分布"
            TabPage2.Text = "二つの正規分布"
            Label1.Text = "(メニュー画面)　以下からツールを選んでください"
            Button1.Text = "正規母集団の分散が既知で、平均を推測する"
            Button2.Text = "正規母集団の平均が既知で、分散を推測する"
            Button3.Text = "正規母集団の平均と分散が未知で、平均を推測する"
            Button4.Text = "正規母集団の平均と分散が未知で、分散を推測する"
            refButton1.Text = "説明書を見る"
            EndButton1.Text = "終了する"
            ' From 0 this yields 1, so the next click on any switch applies English.
            count += 1
        ElseIf count = 1 Then
            ' The English branch retitles only TabPage1, while the Japanese branch above also sets
            ' TabPage2. Tabs 3 to 5 are untouched by either branch. Example: after switchP3 has
            ' put every tab into Japanese, a click here relabels only tab 1 in English.
            switchP1.Text = "JPN/EN"
            TabPage1.Text = "1 normal population N(μ, σ^2)   (μ: mean, σ^2: variance )"
            Label1.Text = "select a tool from the following"
            Button1.Text = "Inference of μ with a known σ^2"
            Button2.Text = "Inference of σ^2 with a known μ"
            Button3.Text = "Inference of μ with unknown μ and σ^2"
            Button4.Text = "Inference of σ^2 with unknown μ and σ^2"
            Text = "B.I.T. Menu : Bayesian inference tool selection screen of normal distribution"
            refButton1.Text = "Instructions"
            EndButton1.Text = "Quit"
            count = 0
        Else
            ' Any other value lands here and leaves every label as it was.
            count = 0
        End If
    End Sub

    ''' <summary>
    ''' switchP2 mirrors switchP1 for the second tab. Both branches retitle tabs 1 and 2, plus the
    ''' window title, Label2, Button5 to Button8, refButton2 and EndButton2.
    ''' </summary>
    Private Sub switchP2_Click(sender As Object, e As EventArgs) Handles switchP2.Click
        If count = 0 Then
            switchP2.Text = "日/英"
            Text = "B.I.T. Menu : 正規分布のベイズ推測ツール選択画面"
            TabPage1.Text = "一つの正規分布"
            TabPage2.Text = "二つの正規分布"
            Label2.Text = "(メニュー画面)　以下からツールを選んでください"
            Button5.Text = "２つの正規母集団の分散が既知で等しい場合、２つの正規母集団の平均の差を推測する"
            Button6.Text = "２つの正規母集団の分散が未知で等しい場合、２つの正規母集団の平均の差を推測する"
            Button7.Text = "２つの正規母集団の分散が未知で、かつ等しくない場合、２つの正規母集団の平均の差を推測する"
            Button8.Text = "２つの正規母集団の分散の比を推測する"
            refButton2.Text = "説明書を見る"
            EndButton2.Text = "終了する"
            count += 1
        ElseIf count = 1 Then
            ' Setting count to 0 here means a following click on switchP1, switchP3, switchP4 or
            ' switchP5 takes its Japanese branch.
            switchP2.Text = "JPN/EN"
            TabPage1.Text = "1 normal population N(μ, σ^2)   (μ: mean, σ^2: variance )"
            TabPage2.Text = "2 populations, N1(μ1, σ1^2) and N2(μ2, σ2^2) (μ1, μ2: mean, σ1^2, σ2^2: variance)"
            Label2.Text = "select a tool from the following"
            Button5.Text = "Inference of μ1 - μ2 (where σ1^2 = σ2^2 = σ^2 and σ^2 is known)"
            Button6.Text = "Inference of μ1 - μ2 (where σ1^2 = σ2^2 = σ^2 and σ^2 is unknown)"
            Button7.Text = "Inference of μ1 - μ2 (where σ1^2 ≠ σ2^2 and both σ1^2 and σ2^2 are unknown)"
            Button8.Text = "Inference of variance ratio on two normal populations"
            Text = "B.I.T. Menu : Bayesian inference tool selection screen of normal distribution"
            refButton2.Text = "Instructions"
            EndButton2.Text = "Quit"
            count = 0
        Else
            count = 0
        End If
    End Sub

    ''' <summary>
    ''' switchP3 is the first switch that retitles all five tabs, and it also replaces the fonts of
    ''' Button9 to Button12 in both branches.
    ''' </summary>
    Private Sub switchP3_Click(sender As Object, e As EventArgs) Handles switchP3.Click
        If count = 0 Then
            switchP3.Text = "日/英"
            Text = "B.I.T. Menu : 正規分布のベイズ推測ツール選択画面"
            TabPage1.Text = "一つの正規分布"
            TabPage2.Text = "二つの正規分布"
            TabPage3.Text = "三つの正規分布"
            TabPage4.Text = "二変量正規分布"
            TabPage5.Text = "二つの二変量正規分布"
            Label3.Text = "(メニュー画面)　以下からツールを選んでください"
            Button9.Text = "3つの正規母集団の分散が未知で、等しい場合、3つの正規母集団の平均を推測する"
            ' A new Font object is assigned because a font's size cannot be changed in place.
            ' Restoring 11.25 pt here undoes the smaller sizes that the English branch set on an
            ' earlier click.
            Button9.Font = New Font("MS UI Gothic", 11.25, FontStyle.Regular, GraphicsUnit.Point, System.Convert.ToByte(128))
            Button10.Text = "3つの正規母集団の分散が未知で、等しい場合、3つの正規母集団の分散を推測する"
            Button10.Font = New Font("MS UI Gothic", 11.25, FontStyle.Regular, GraphicsUnit.Point, System.Convert.ToByte(128))
            Button11.Text = "各々分散が未知で等しい3つの正規母集団からなる、2つのグループの平均値を比較する"
            Button11.Font = New Font("MS UI Gothic", 11.25, FontStyle.Regular, GraphicsUnit.Point, System.Convert.ToByte(128))
            Button12.Text = "3つの正規母集団の分散の等質性を推測する"
            Button12.Font = New Font("MS UI Gothic", 11.25, FontStyle.Regular, GraphicsUnit.Point, System.Convert.ToByte(128))
            refButton3.Text = "説明書を見る"
            EndButton3.Text = "終了する"
            count += 1
        ElseIf count = 1 Then
            switchP3.Text = "JPN/EN"
            TabPage1.Text = "1 normal population N(μ, σ^2)   (μ: mean, σ^2: variance )"
            TabPage2.Text = "2 populations, N1(μ1, σ1^2) and N2(μ2, σ2^2) (μ1, μ2: mean, σ1^2, σ2^2: variance)"
            TabPage3.Text = "3 normal populations ; N1(θ1, σ1^2) , N2(θ2, σ2^2) and N3(θ3, σ3^2)"
            TabPage4.Text = "bivariate normal distributions"
            TabPage5.Text = "2 bivariate normal distributions"
            Label3.Text = "select a tool from the following"
            Button9.Text = "Inference of θ = (θ1,θ2,θ3) (where σ1^2, σ2^2, and σ3^2 are unknown, σ1^2=σ2^2=σ3^2=σ^2 can be assumed)"
            ' The English captions get smaller sizes, 8 to 9.5 pt, than the uniform 11.25 pt used
            ' in Japanese. Each button has its own size, so editing one caption may call for
            ' adjusting its size too.
            Button9.Font = New Font("MS UI Gothic", 8.5, FontStyle.Regular, GraphicsUnit.Point, System.Convert.ToByte(128))
            Button10.Text = "Inference of the variance of three normal populations (where the three groups’ variances are unknown but their equality is known)"
            Button10.Font = New Font("MS UI Gothic", 8, FontStyle.Regular, GraphicsUnit.Point, System.Convert.ToByte(128))
            Button11.Text = "Comparisons of the means of three normal populations, and of two groups with three different means"
            Button11.Font = New Font("MS UI Gothic", 9.5, FontStyle.Regular, GraphicsUnit.Point, System.Convert.ToByte(128))
            Button12.Text = "Evaluation of the equality of variances among three normal populations, σ1^2, σ2^2, and σ3^2"
            Button12.Font = New Font("MS UI Gothic", 9.5, FontStyle.Regular, GraphicsUnit.Point, System.Convert.ToByte(128))
            Text = "B.I.T. Menu : Bayesian inference tool selection screen of normal distribution"
            refButton3.Text = "Instructions"
            EndButton3.Text = "Quit"
            count = 0
        Else
            count = 0
        End If
    End Sub

    ''' <summary>
    ''' switchP4 works like switchP3 for tab 4. It retitles all five tabs and swaps the captions and
    ''' fonts of Button13 to Button15.
    ''' </summary>
    Private Sub switchP4_Click(sender As Object, e As EventArgs) Handles switchP4.Click
        If count = 0 Then
            switchP4.Text = "日/英"
            Text = "B.I.T. Menu : 正規分布のベイズ推測ツール選択画面"
            TabPage1.Text = "一つの正規分布"
            TabPage2.Text = "二つの正規分布"
            TabPage3.Text = "三つの正規分布"
            TabPage4.Text = "二変量正規分布"
            TabPage5.Text = "二つの二変量正規分布"
            Label4.Text = "(メニュー画面)　以下からツールを選んでください"
            Button13.Text = "Box and Tiaoの近似で二変量正規母集団の相関係数を推測する"
            ' Japanese mode uses 11.25 pt for Button13 to Button15. The English branch below uses
            ' 11 pt for Button13 and Button14, and 9 pt for the longer Button15 caption.
            Button13.Font = New Font("MS UI Gothic", 11.25, FontStyle.Regular, GraphicsUnit.Point, System.Convert.ToByte(128))
            Button14.Text = "二変量正規母集団の平均ベクトルの各要素の周辺事後確率分布を推測する"
            Button14.Font = New Font("MS UI Gothic", 11.25, FontStyle.Regular, GraphicsUnit.Point, System.Convert.ToByte(128))
            Button15.Text = "二変量正規母集団の分散共分散行列の対角要素の周辺事後確率分布を推測する"
            Button15.Font = New Font("MS UI Gothic", 11.25, FontStyle.Regular, GraphicsUnit.Point, System.Convert.ToByte(128))
            refButton4.Text = "説明書を見る"
            EndButton4.Text = "終了する"
            count += 1
        ElseIf count = 1 Then
            switchP4.Text = "JPN/EN"
            TabPage1.Text = "1 normal population N(μ, σ^2)   (μ: mean, σ^2: variance )"
            TabPage2.Text = "2 populations, N1(μ1, σ1^2) and N2(μ2, σ2^2) (μ1, μ2: mean, σ1^2, σ2^2: variance)"
            TabPage3.Text = "3 normal populations ; N1(θ1, σ1^2) , N2(θ2, σ2^2) and N3(θ3, σ3^2)"
            TabPage4.Text = "bivariate normal distributions"
            TabPage5.Text = "2 bivariate normal distributions"
            Label4.Text = "select a tool from the following"
            Button13.Text = "Inference on the correlation coefficient of  bivariate normal distributions"
            Button13.Font = New Font("MS UI Gothic", 11, FontStyle.Regular, GraphicsUnit.Point, System.Convert.ToByte(128))
            Button14.Text = "Inference of two random variables with bivariate normal distributions"
            Button14.Font = New Font("MS UI Gothic", 11, FontStyle.Regular, GraphicsUnit.Point, System.Convert.ToByte(128))
            Button15.Text = "Inference of variance-covariance matrix with bivariate normal distributions: σ11^2 and σ22^2"
            Button15.Font = New Font("MS UI Gothic", 9, FontStyle.Regular, GraphicsUnit.Point, System.Convert.ToByte(128))
            Text = "B.I.T. Menu : Bayesian inference tool selection screen of normal distribution"
            refButton4.Text = "Instructions"
            EndButton4.Text = "Quit"
            count = 0
        Else
            count = 0
        End If
    End Sub

    ''' <summary>
    ''' switchP5 handles the fifth tab. It relabels LabelExtra1 rather than a numbered label, and it
    ''' changes the caption and font of its one launch button, Button17.
    ''' </summary>
    Private Sub switchP5_Click(sender As Object, e As EventArgs) Handles switchP5.Click
        If count = 0 Then
            switchP5.Text = "日/英"
            Text = "B.I.T. Menu : 正規分布のベイズ推測ツール選択画面"
            TabPage1.Text = "一つの正規分布"
            TabPage2.Text = "二つの正規分布"
            TabPage3.Text = "三つの正規分布"
            TabPage4.Text = "二変量正規分布"
            TabPage5.Text = "二つの二変量正規分布"
            LabelExtra1.Text = "(メニュー画面)　以下からツールを選んでください"
            Button17.Text = "二つの二変量正規母集団の平均ベクトルの各要素の差の周辺事後確率分布を推測する"
            ' As with the other font swaps, the Japanese size of 11.25 pt is paired with 11 pt in
            ' the English branch.
            Button17.Font = New Font("MS UI Gothic", 11.25, FontStyle.Regular, GraphicsUnit.Point, System.Convert.ToByte(128))
            refButton5.Text = "説明書を見る"
            EndButton5.Text = "終了する"
            count += 1
        ElseIf count = 1 Then
            switchP5.Text = "JPN/EN"
            TabPage1.Text = "1 normal population N(μ, σ^2)   (μ: mean, σ^2: variance )"
            TabPage2.Text = "2 populations, N1(μ1, σ1^2) and N2(μ2, σ2^2) (μ1, μ2: mean, σ1^2, σ2^2: variance)"
            TabPage3.Text = "3 normal populations ; N1(θ1, σ1^2) , N2(θ2, σ2^2) and N3(θ3, σ3^2)"
            TabPage4.Text = "bivariate normal distributions"
            TabPage5.Text = "2 bivariate normal distributions"
            LabelExtra1.Text = "select a tool from the following"
            Button17.Text = "Inference of the difference in means of two bivariate normal distributions"
            Button17.Font = New Font("MS UI Gothic", 11, FontStyle.Regular, GraphicsUnit.Point, System.Convert.ToByte(128))
            Text = "B.I.T. Menu : Bayesian inference tool selection screen of normal distribution"
            refButton5.Text = "Instructions"
            EndButton5.Text = "Quit"
            count = 0
        Else
            count = 0
        End If
    End Sub

    ''' <summary>
    ''' refButton7 sits on a tab that has no language switch, so its caption never changes. Its
    ''' behaviour matches the other manual buttons.
    ''' </summary>
    Private Sub refButton7_Click(sender As Object, e As EventArgs) Handles refButton7.Click
        If System.IO.File.Exists(ManualPath) = False Then
            Call MessageBox.Show("正しくインストールされてないか、または誤って削除された可能性があります", "ファイルが見つかりません")
        Else
            Call Process.Start(ManualPath)
        End If
    End Sub

    Private Sub EndButton7_Click(sender As Object, e As EventArgs) Handles EndButton7.Click
        Application.Exit()
    End Sub

    ''' <summary>
    ''' Button21 to Button24 open F21, F22, Fln1 and Fln2 modally. No switch handler in this class
    ''' relabels these buttons.
    ''' </summary>
    Private Sub Button21_Click(sender As Object, e As EventArgs) Handles Button21.Click
        F21.ShowDialog()
    End Sub

    Private Sub Button22_Click(sender As Object, e As EventArgs) Handles Button22.Click
        F22.ShowDialog()
    End Sub

    Private Sub Button23_Click(sender As Object, e As EventArgs) Handles Button23.Click
        Fln1.ShowDialog()
    End Sub

    Private Sub Button24_Click(sender As Object, e As EventArgs) Handles Button24.Click
        Fln2.ShowDialog()
    End Sub

    ''' <summary>
    ''' Button25 repeats the manual check under a plain numbered name. It opens the same ManualPath
    ''' as every refButton.
    ''' </summary>
    Private Sub Button25_Click(sender As Object, e As EventArgs) Handles Button25.Click
        If System.IO.File.Exists(ManualPath) = False Then
            Call MessageBox.Show("正しくインストールされてないか、または誤って削除された可能性があります", "ファイルが見つかりません")
        Else
            Call Process.Start(ManualPath)
        End If
    End Sub

    ''' <summary>
    ''' Button26 quits the application in the same way as the EndButton handlers.
    ''' </summary>
    Private Sub Button26_Click(sender As Object, e As EventArgs) Handles Button26.Click
        Application.Exit()
    End Sub
End Class
