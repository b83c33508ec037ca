''' <summary>
''' Drives the form from Module1.F7 on the UI thread through UI.Run and checks that its scroll bar,
''' prior choice, reset button and print capture set its labels and controls as expected. Each test
''' shows and pumps the form before acting and hides it at the end. Several read labels straight
''' after a change with no pump, so they check that the handlers write the text themselves.
''' </summary>
Public Class Form7Tests
    <Fact>
    Sub MovingHScrollBar1MovesTheAxisLabels()
        UI.Run(Sub()
                   Dim f = Module1.F7
                   UI.Show(f)
                   UI.Pump()
                   ' Picks a value that differs from the current one, since setting a scroll bar
                   ' to the value it already holds raises no change event and the labels would go
                   ' unchecked.
                   f.HScrollBar1.Value = If(f.HScrollBar1.Value = 50, 60, 50)
                   Dim v = f.HScrollBar1.Value
                   Assert.Equal(CStr(v), f.Labelmid.Text)
                   ' The side labels sit 100 either way of the middle, so with the bar at 60 they
                   ' read -40 and 160.
                   Assert.Equal(CStr(v - 100), f.Labelleft.Text)
                   Assert.Equal(CStr(v + 100), f.Labelright.Text)
                   f.Hide()
               End Sub)
    End Sub

    <Fact>
    Sub ChoosingRadioButton2FillsThePriorFigures()
        UI.Run(Sub()
                   Dim f = Module1.F7
                   UI.Show(f)
                   UI.Pump()
                   f.RadioButton1.Checked = True
                   f.Refresh()
                   Assert.Equal("***", f.Label106.Text)
                   ' No pump follows, so the prior labels must be filled by the radio button's own
                   ' change handling.
                   f.RadioButton2.Checked = True
                   Assert.Equal("0", f.LabelmaeHeikin.Text)
                   Assert.NotEqual("***", f.Label106.Text)
                   Assert.NotEqual("***", f.LabelmaeKakushin2.Text)
                   Assert.NotEqual("***", f.probValue.Text)
                   f.Hide()
               End Sub)
    End Sub

    <Fact>
    Sub ResetPutsBackTheDefaults()
        UI.Run(Sub()
                   Dim f = Module1.F7
                   UI.Show(f)
                   UI.Pump()
                   f.RadioButton2.Checked = True
                   f.HScrollBar1.Value = 40
                   f.HScrollBar2.Value = 30
                   f.NumericUpDown1.Value = 10
                   f.NumericUpDown2.Value = 11
                   f.NumericUpDown3.Value = 12
                   f.NumericUpDown4.Value = 13
                   f.maeshakuBar.Value = 300
                   f.maeshakuBar2.Value = 400
                   f.TrackBarKagen.Value = 20
                   ' Every control above is moved off its default first, so each assertion below
                   ' shows that Button1 puts it back.
                   f.Button1.PerformClick()
                   UI.Pump()
                   Assert.True(f.RadioButton1.Checked)
                   Assert.Equal(0, f.HScrollBar1.Value)
                   Assert.Equal(-1000, f.kansokuheikinBar.Minimum)
                   Assert.Equal({5D, 5D, 5D, 5D}, {f.NumericUpDown1.Value, f.NumericUpDown2.Value, f.NumericUpDown3.Value, f.NumericUpDown4.Value})
                   Assert.Equal({100, 100}, {f.maeshakuBar.Value, f.maeshakuBar2.Value})
                   Assert.Equal(0, f.TrackBarKagen.Value)
                   Assert.Equal("0", f.Labelmid.Text)
                   Assert.Equal("***", f.Label106.Text)
                   f.Hide()
               End Sub)
    End Sub

    <Fact>
    Sub PrintCaptureGivesForm7sPixels()
        UI.Run(Sub()
                   Dim f = Module1.F7
                   UI.ShowAtOrigin(f)
                   Dim p = f.PanelJogen.Location
                   Using b = f.CaptureControl(f)
                       Assert.Equal(f.ClientSize, b.Size)
                       ' Finding LimeGreen 10 px below PanelJogen's client position shows that the
                       ' bitmap's origin is the client area's.
                       Assert.Equal(Color.LimeGreen.ToArgb(), b.GetPixel(p.X, p.Y + 10).ToArgb())
                   End Using
                   f.Hide()
               End Sub)
    End Sub
End Class
