''' <summary>
''' Checks that the form from Module1.F9 updates its labels and boxes straight from its handlers,
''' since most assertions follow a change with no pump in between. The tests cover the third
''' observed-mean bar, the axis scroll bar, the curve check boxes, the prior choice, the reset
''' button and the print capture. Several put a moved control back before hiding the form.
''' </summary>
Public Class Form9Tests
    <Fact>
    Sub ThirdObservedMeanBarRedrawsAtOnce()
        UI.Run(Sub()
                   Dim f = Module1.F9
                   UI.Show(f)
                   UI.Pump()
                   f.RadioButton1.Checked = True
                   ' The bar counts in tenths, so 235 reads 23.5.
                   f.kansokuheikinBar3.Value = 235
                   Assert.Equal("23.5", f.Labelheikin3.Text)
                   ' Put back to 0 so the form is left at its default value.
                   f.kansokuheikinBar3.Value = 0
                   f.Hide()
               End Sub)
    End Sub

    <Fact>
    Sub HScrollBarShiftsAxisAtOnce()
        UI.Run(Sub()
                   Dim f = Module1.F9
                   UI.Show(f)
                   UI.Pump()
                   f.HScrollBar1.Value = 40
                   Assert.Equal("40", f.Labelmid.Text)
                   f.HScrollBar1.Value = 0
                   f.Hide()
               End Sub)
    End Sub

    <Fact>
    Sub UntickingCurveBoxesBlanksTheirAreas()
        UI.Run(Sub()
                   Dim f = Module1.F9
                   UI.Show(f)
                   UI.Pump()
                   ' PerformClick raises the button's Click as a user's click would, not only a
                   ' Checked change.
                   f.RadioButton2.PerformClick()
                   f.CheckBox1.Checked = True
                   f.CheckBox6.Checked = True
                   Assert.NotEqual("***", f.Labelpost.Text)
                   Assert.NotEqual("***", f.probValue3.Text)
                   ' CheckBox1 governs Labelpost and CheckBox6 governs probValue3, and unticking
                   ' either one blanks its figure to three stars.
                   f.CheckBox1.Checked = False
                   Assert.Equal("***", f.Labelpost.Text)
                   f.CheckBox6.Checked = False
                   Assert.Equal("***", f.probValue3.Text)
                   ' CheckBox1 is ticked again and the no-prior mode restored, the state the reset
                   ' test shows as the default.
                   f.CheckBox1.Checked = True
                   f.RadioButton1.PerformClick()
                   f.Hide()
               End Sub)
    End Sub

    <Fact>
    Sub ChoosingThePriorRecomputesAndNoPriorDisablesPriorBoxes()
        UI.Run(Sub()
                   Dim f = Module1.F9
                   UI.Show(f)
                   UI.Pump()
                   f.RadioButton2.PerformClick()
                   ' The prior-mean label shows the bar in tenths through Double.ToString, so 150
                   ' gives "15".
                   Assert.Equal((f.maeHeikinBar3.Value / 10).ToString(), f.LabelmaeHeikin3.Text)
                   Assert.True(f.CheckBox5.Enabled)
                   f.RadioButton1.PerformClick()
                   ' Without a prior, this label shows four stars, not three.
                   Assert.Equal("****", f.LabelmaeHeikin3.Text)
                   ' Or-ing the three flags checks that none of CheckBox4 to CheckBox6 stays
                   ' enabled.
                   Assert.False(f.CheckBox4.Enabled Or f.CheckBox5.Enabled Or f.CheckBox6.Enabled)
                   f.Hide()
               End Sub)
    End Sub

    <Fact>
    Sub ResetRestoresDefaults()
        UI.Run(Sub()
                   Dim f = Module1.F9
                   UI.Show(f)
                   UI.Pump()
                   f.RadioButton2.PerformClick()
                   f.CheckBox2.Checked = False
                   f.CheckBox4.Checked = True
                   f.HScrollBar1.Value = 200
                   f.NumericUpDown3.Value = 10
                   f.NumericUpDown02.Value = 7
                   f.kansokuheikinBar3.Value = 2300
                   f.maeHeikinBar.Value = 1500
                   f.heihouwaBar2.Value = 500
                   f.maeshakuBar.Value = 10
                   f.TrackBarJogen.Value = 100
                   f.TrackBarKagen.Value = 50
                   ' No pump follows the reset, so every value below must be set by Button1's own
                   ' handler.
                   f.Button1.PerformClick()
                   Assert.True(f.RadioButton1.Checked)
                   Assert.True(f.CheckBox1.Checked And f.CheckBox2.Checked And f.CheckBox3.Checked)
                   Assert.False(f.CheckBox4.Checked Or f.CheckBox4.Enabled Or f.CheckBox6.Enabled)
                   Assert.Equal(0, f.HScrollBar1.Value)
                   Assert.Equal(2D, f.NumericUpDown3.Value)
                   Assert.Equal(2D, f.NumericUpDown02.Value)
                   Assert.Equal(0, f.kansokuheikinBar3.Value)
                   Assert.Equal(0, f.maeHeikinBar.Value)
                   Assert.Equal(100, f.heihouwaBar2.Value)
                   Assert.Equal(100, f.maeshakuBar.Value)
                   Assert.Equal(250, f.TrackBarJogen.Value)
                   Assert.Equal(0, f.TrackBarKagen.Value)
                   Assert.Equal("0", f.Labelheikin3.Text)
                   ' With HScrollBar1 back at 0, the right axis label reads 100.
                   Assert.Equal("100", f.Labelright.Text)
                   f.Hide()
               End Sub)
    End Sub

    <Fact>
    Sub PrintCaptureGivesForm9sPixels()
        UI.Run(Sub()
                   Dim f = Module1.F9
                   UI.ShowAtOrigin(f)
                   Dim p = f.PanelJogen.Location
                   Using b = f.CaptureControl(f)
                       Assert.Equal(f.ClientSize, b.Size)
                       ' A LimeGreen pixel 10 px below PanelJogen's corner shows that the capture
                       ' is laid out in client coordinates at the client size.
                       Assert.Equal(Color.LimeGreen.ToArgb(), b.GetPixel(p.X, p.Y + 10).ToArgb())
                   End Using
                   f.Hide()
               End Sub)
    End Sub
End Class
