''' <summary>
''' Checks Form6's printing path on the shared form: CaptureControl copies the shown client area
''' into a bitmap, and the private PrintPage handler draws that bitmap, handed over through the
''' private memoryImage field, at three quarters size from (35, 35).
''' </summary>
Public Class PrintTests
    ''' <summary>
    ''' Reaches the private memoryImage field and PrintDocument1_PrintPage handler.
    ''' </summary>
    Private Const Hidden As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Instance

    <Fact>
    Sub CaptureControlCopiesTheShownFormsPixels()
        UI.Run(Sub()
                   Dim f = Module1.F6
                   UI.ShowAtOrigin(f)
                   Dim p = f.PanelJogen.Location
                   Using b = f.CaptureControl(f)
                       Assert.Equal(f.ClientSize, b.Size)
                       Assert.Equal(Color.LimeGreen.ToArgb(), b.GetPixel(p.X, p.Y + 10).ToArgb())
                   End Using
                   f.Hide()
               End Sub)
    End Sub

    <Fact>
    Sub PrintPageDrawsTheCaptureAtThreeQuartersFrom35()
        UI.Run(Sub()
                   Dim f = Module1.F6
                   UI.ShowAtOrigin(f)
                   Using b = f.CaptureControl(f), page As New Bitmap(1000, 800), g = Graphics.FromImage(page)
                       f.Hide()
                       g.Clear(Color.Magenta)
                       ' Drives one printed page onto the magenta bitmap, with no printer
                       ' involved.
                       GetType(Form6).GetField("memoryImage", Hidden).SetValue(f, b)
                       GetType(Form6).GetMethod("PrintDocument1_PrintPage", Hidden).Invoke(f,
                           {Nothing, New PrintPageEventArgs(g, Rectangle.Empty, Rectangle.Empty, Nothing)})
                       ' 994 x 661 prints as 746 x 496 from (35, 35): the last pixel is at (780, 530).
                       Dim m = Color.Magenta.ToArgb()
                       ' Each probe sits two pixels past the drawing's left, top, right or bottom
                       ' edge, so nothing spills or shifts.
                       Assert.Equal({m, m, m, m}, {page.GetPixel(33, 36).ToArgb(), page.GetPixel(36, 33).ToArgb(),
                                                   page.GetPixel(782, 529).ToArgb(), page.GetPixel(779, 532).ToArgb()})
                       Assert.NotEqual(m, page.GetPixel(36, 36).ToArgb())
                       Assert.NotEqual(m, page.GetPixel(779, 529).ToArgb())
                       ' Capture pixel (975, 20) lands at 35 + 975·0.75 = 766.25 → 766 and 35 +
                       ' 20·0.75 = 50.
                       Assert.Equal(b.GetPixel(975, 20).ToArgb(), page.GetPixel(766, 50).ToArgb())
                   End Using
               End Sub)
    End Sub
End Class
