Public Class FormExtra1Tests
    ' Earlier counts 2 and 1 give the prior Be(3, 2); 2 successes and 1 failure more give Be(5, 3):
    ' mean 5/8, variance 15/(8*8*9), mode 4/6, and P(0.5 < π < 0.8) = F(0.8) - F(0.5) with
    ' F(π) = 21π^5 - 35π^6 + 15π^7, i.e. 0.851968 - 0.2265625 = 0.6254055.
    <Fact>
    Sub PosteriorFollowsTheSliders()
        UI.Run(Sub()
                   Dim f = Module1.FEX
                   UI.Show(f)
                   f.Button5.PerformClick()
                   f.RadioButton2.Checked = True
                   f.maeSeikoBar.Value = 2
                   f.maeSippaiBar.Value = 1
                   f.SeikoBar.Value = 2
                   f.SippaiBar.Value = 1
                   f.TrackBarJogen.Value = 200
                   f.TrackBarKagen.Value = 125
                   UI.Pump()
                   Assert.Equal(0.625, CDbl(f.kitaichi.Text), 8)
                   Assert.Equal(0.02604167, CDbl(f.Lbunsan.Text), 8)
                   Assert.Equal(0.66666667, CDbl(f.postmoodo.Text), 8)
                   Assert.Equal(0.6254, CDbl(f.Labelpost.Text), 4)
                   Assert.Equal(0.5, CDbl(f.Label202.Text))
                   Assert.Equal(0.8, CDbl(f.Label203.Text))
                   f.Hide()
               End Sub)
    End Sub

    ' No prior information is Be(1/2, 1/2); the Beta prior is Be(earlier successes + 1,
    ' earlier failures + 1). Both add the observed 2 successes and 1 failure.
    <Fact>
    Sub RadioButtonsChooseThePrior()
        UI.Run(Sub()
                   Dim f = Module1.FEX
                   UI.Show(f)
                   f.Button5.PerformClick()
                   f.maeSeikoBar.Value = 3
                   f.maeSippaiBar.Value = 4
                   f.SeikoBar.Value = 2
                   f.SippaiBar.Value = 1
                   UI.Pump()
                   Assert.Equal(2.5, CDbl(f.LabelAA.Text))
                   Assert.Equal(1.5, CDbl(f.LabelBB.Text))
                   Assert.Equal("***", f.maeSeikoLabel.Text)
                   f.RadioButton2.Checked = True
                   UI.Pump()
                   Assert.Equal(6.0, CDbl(f.LabelAA.Text))
                   Assert.Equal(6.0, CDbl(f.LabelBB.Text))
                   f.Hide()
               End Sub)
    End Sub

    ' Be(1/2, 1/2) has no single mode; Be(1/2, 3 + 1/2) peaks at π = 0, where (a-1)/(a+b-2) < 0.
    <Fact>
    Sub ModeAtAnEndOrNone()
        UI.Run(Sub()
                   Dim f = Module1.FEX
                   UI.Show(f)
                   f.Button5.PerformClick()
                   f.SippaiBar.Value = 3
                   UI.Pump()
                   Assert.Equal("-", f.mmoodo.Text)
                   Assert.Equal(0.0, CDbl(f.postmoodo.Text))
                   f.Hide()
               End Sub)
    End Sub
End Class
