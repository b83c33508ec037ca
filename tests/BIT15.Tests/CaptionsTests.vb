''' <summary>
''' Captions after the language switch. Each form's switch runs a three-step cycle (Japanese,
''' English, no change); every test ends the cycle where it began.
''' </summary>
Public Class CaptionsTests
    ' Form5, English: Label14 sits beside maeHeikinBar, which feeds μo1; Label61 beside
    ' maeHeikinBar2, which feeds μo2.
    <Fact>
    Sub Form5EnglishPriorMeanCaptions()
        UI.Run(Sub()
                   Dim f = Module1.F5
                   f.Show()
                   UI.Pump()
                   f.switch.PerformClick()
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
                   f.Show()
                   UI.Pump()
                   f.switch.PerformClick()
                   Assert.Equal("　②の観測値の偏差平方和S", f.Label57.Text)
                   f.switch.PerformClick()
                   f.switch.PerformClick()
                   f.Hide()
               End Sub)
    End Sub
End Class
