''' <summary>
''' Captions after the language switch. Each form's switch alternates English and Japanese,
''' starting with English; every test ends in Japanese, where it began.
''' </summary>
Public Class CaptionsTests
    ' Form5, English: Label14 sits beside maeHeikinBar, which feeds μo1; Label61 beside
    ' maeHeikinBar2, which feeds μo2.
    <Fact>
    Sub Form5EnglishPriorMeanCaptions()
        UI.Run(Sub()
                   Dim f = Module1.F5
                   UI.Show(f)
                   UI.Pump()
                   f.switch.PerformClick()
                   Assert.Contains("μo1", f.Label14.Text)
                   Assert.Contains("μo2", f.Label61.Text)
                   f.switch.PerformClick()
                   f.Hide()
               End Sub)
    End Sub

    ' Form6, Japanese: Label57 is the second population's sum of squares.
    <Fact>
    Sub Form6JapaneseSecondSumOfSquaresCaption()
        UI.Run(Sub()
                   Dim f = Module1.F6
                   UI.Show(f)
                   UI.Pump()
                   f.switch.PerformClick()
                   f.switch.PerformClick()
                   Assert.Equal("　②の観測値の偏差平方和S", f.Label57.Text)
                   f.Hide()
               End Sub)
    End Sub

    ' Form10 and Form11: the scale's tick label Label42 (Form10's "100") and the origin's "0"
    ' (Label44) stay shown in English and after the switch back to Japanese. Form11's Japanese
    ' subscript Label144 shows only in Japanese, and Label3 gets its Japanese font back.
    <Fact>
    Sub Form10Form11AxisLabelsShowInBothLanguages()
        UI.Run(Sub()
                   Dim f10 = Module1.F10
                   UI.Show(f10)
                   UI.Pump()
                   f10.switch.PerformClick()
                   Assert.True(f10.Label42.Visible)
                   Assert.True(f10.Label44.Visible)
                   f10.switch.PerformClick()
                   Assert.True(f10.Label42.Visible)
                   Assert.True(f10.Label44.Visible)
                   f10.Hide()
                   Dim f11 = Module1.F11
                   UI.Show(f11)
                   UI.Pump()
                   Dim label3Size = f11.Label3.Font.Size
                   f11.switch.PerformClick()
                   Assert.True(f11.Label44.Visible)
                   Assert.False(f11.Label144.Visible)
                   f11.switch.PerformClick()
                   Assert.True(f11.Label44.Visible)
                   Assert.True(f11.Label144.Visible)
                   Assert.Equal(label3Size, f11.Label3.Font.Size)
                   f11.Hide()
               End Sub)
    End Sub

    ' Menu, English: tabs 3 to 5 each write the third tab's header; it names N1, N2 and N3.
    <Fact>
    Sub MenuEnglishThirdTabHeader()
        UI.Run(Sub()
                   Dim m = Module1.Sagyo
                   UI.Show(m)
                   UI.Pump()
                   For Each sw In {m.switchP3, m.switchP4, m.switchP5}
                       m.TabControl1.SelectedTab = CType(sw.Parent, TabPage)
                       UI.Pump()
                       sw.PerformClick()
                       Assert.Equal("3 normal populations ; N1(θ1, σ1^2) , N2(θ2, σ2^2) and N3(θ3, σ3^2)", m.TabPage3.Text)
                       sw.PerformClick()
                   Next
                   m.TabControl1.SelectedTab = m.TabPage1
                   m.Hide()
               End Sub)
    End Sub

    ' Form9: after English, the Japanese step gives the curve boxes and the note button their
    ' designer's texts back.
    <Fact>
    Sub Form9JapaneseAfterEnglishCurveBoxes()
        UI.Run(Sub()
                   Dim f = Module1.F9
                   UI.Show(f)
                   UI.Pump()
                   f.switch.PerformClick()
                   f.switch.PerformClick()
                   Assert.Equal("①の平均の周辺事後分布のグラフを表示", f.CheckBox1.Text)
                   Assert.Equal("③の平均の事前分布③´のグラフを表示", f.CheckBox6.Text)
                   Assert.Equal("note", f.Button8.Text)
                   f.Hide()
               End Sub)
    End Sub

    ' Form17, English: the prior tab's sample sizes no1 and no2 are the prior's.
    <Fact>
    Sub Form17EnglishPriorSampleSizeCaptions()
        UI.Run(Sub()
                   Dim f = Module1.F17
                   UI.Show(f)
                   UI.Pump()
                   f.switch.PerformClick()
                   Assert.Equal("Sample size of prior distribution of X1 =(x1 ,y1): no1", f.Label115.Text)
                   Assert.Equal("Sample size of prior distribution of X2 =(x2 ,y2): no2", f.Label126.Text)
                   f.switch.PerformClick()
                   f.Hide()
               End Sub)
    End Sub
End Class
