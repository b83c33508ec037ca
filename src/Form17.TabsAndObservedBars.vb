' Keeps the form's drawing in step with its controls: every event handler here calls Refresh,
' which invalidates the form and repaints it at once, so the picture is redrawn from whatever
' values the controls hold at that moment. Radio button clicks, scroll bars, track bars, numeric
' boxes and tab changes all repaint this way. The reset button pushes the controls back to fixed
' defaults and relies on their ValueChanged handlers to repaint. Entering the first tab shows four
' bar labels, and entering the second hides them.
Partial Public Class Form17
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents is what lets the Handles clauses in this class bind to these controls; removing
    ''' it from a field breaks every handler that names that field.
    ''' </summary>
    Friend WithEvents LabelmaeKakushin22 As System.Windows.Forms.Label
    Friend WithEvents LabelmaeKakushin12 As System.Windows.Forms.Label
    Friend WithEvents HScrollBar1 As System.Windows.Forms.HScrollBar
    Friend WithEvents NumericUpDown1 As System.Windows.Forms.NumericUpDown
    ''' <summary>
    ''' The reset button gives the kansokuheikin and maeHeikin bars the range -1000 to 1000, while
    ''' the heihouwa bars are set back to 100 with no range change.
    ''' </summary>
    Friend WithEvents kansokuheikinBar1x As System.Windows.Forms.TrackBar
    Friend WithEvents kansokuheikinBar1y As System.Windows.Forms.TrackBar
    Friend WithEvents kansokuheikinBar2y As System.Windows.Forms.TrackBar
    Friend WithEvents kansokuheikinBar2x As System.Windows.Forms.TrackBar
    Friend WithEvents maeHeikinBar1x As System.Windows.Forms.TrackBar
    Friend WithEvents maeHeikinBar1y As System.Windows.Forms.TrackBar
    Friend WithEvents maeHeikinBar2x As System.Windows.Forms.TrackBar
    Friend WithEvents maeHeikinBar2y As System.Windows.Forms.TrackBar
    Friend WithEvents heihouwaBar1x As System.Windows.Forms.TrackBar
    Friend WithEvents heihouwaBar1y As System.Windows.Forms.TrackBar
    Friend WithEvents heihouwaBar2y As System.Windows.Forms.TrackBar

    Private Sub RadioButton1_Click(sender As System.Object, e As System.EventArgs) Handles RadioButton1.Click
        ' This handler listens to Click, not CheckedChanged, so setting Checked in code, as the
        ' reset does, never reaches it.
        Me.Refresh()
    End Sub

    Private Sub HScrollBar1_Scroll(sender As System.Object, e As System.Windows.Forms.ScrollEventArgs) Handles HScrollBar1.Scroll
        ' Scroll is raised only by user interaction, not when Value is assigned in code.
        Me.Refresh()
    End Sub

    Private Sub HScrollBar2_Scroll(sender As System.Object, e As System.Windows.Forms.ScrollEventArgs) Handles HScrollBar2.Scroll
        Me.Refresh()
    End Sub

    ''' <summary>
    ''' Restores every parameter to its default. The assignments below repaint through the
    ''' ValueChanged handlers they fire, but HScrollBar1 has only a Scroll handler, so the last
    ''' Refresh brings the axis and curves back to the new shift.
    ''' </summary>
    Private Sub ButtonReSet_Click(sender As System.Object, e As System.EventArgs) Handles ButtonReSet.Click
        ' Setting Checked does not raise Click, so this line on its own does not repaint.
        RadioButton1.Checked = True
        HScrollBar1.Value = 0
        HScrollBar2.Value = 0
        LabelmaeHeikin1x.Text = "***"
        LabelmaeHeikin1y.Text = "***"
        LabelmaeHeikin2x.Text = "***"
        LabelmaeHeikin2y.Text = "***"
        Labelmaeshaku1x.Text = "***"
        Labelmaeshaku1y.Text = "***"
        Labelmaeshaku2x.Text = "***"
        Labelmaeshaku2y.Text = "***"
        ' Integers assigned to Text become their string form, for example 0 becomes "0" and -100
        ' becomes "-100", which relies on implicit conversion being allowed.
        Labelkansokuheikin1x.Text = 0
        Labelkansokuheikin1y.Text = 0
        Labelkansokuheikin2x.Text = 0
        Labelkansokuheikin2y.Text = 0
        Labelheihouwa1x.Text = 100
        Labelheihouwa1y.Text = 100
        Labelheihouwa2x.Text = 100
        Labelheihouwa2y.Text = 100
        LabelKagen.Text = -100
        LabelJogen.Text = 100
        LabelmaeKakushin.Text = "***"
        LabelmaeKakushin2.Text = "***"
        LabelmaeKakushin12.Text = "***"
        LabelmaeKakushin22.Text = "***"
        ' Ranges are set before values because assigning a TrackBar Value outside Minimum..Maximum
        ' throws ArgumentOutOfRangeException; widening every bar to -1000..1000 first guarantees
        ' that the 0 assigned below is accepted.
        maeHeikinBar1x.Minimum = -1000
        maeHeikinBar1x.Maximum = 1000
        maeHeikinBar1y.Minimum = -1000
        maeHeikinBar1y.Maximum = 1000
        maeHeikinBar2x.Minimum = -1000
        maeHeikinBar2x.Maximum = 1000
        maeHeikinBar2y.Minimum = -1000
        maeHeikinBar2y.Maximum = 1000
        kansokuheikinBar1x.Minimum = -1000
        kansokuheikinBar1x.Maximum = 1000
        kansokuheikinBar1y.Minimum = -1000
        kansokuheikinBar1y.Maximum = 1000
        kansokuheikinBar2x.Minimum = -1000
        kansokuheikinBar2x.Maximum = 1000
        kansokuheikinBar2y.Minimum = -1000
        kansokuheikinBar2y.Maximum = 1000
        ' Each assignment raises ValueChanged, and so a repaint, only when the value actually
        ' differs; a bar already at its default stays silent.
        maeHeikinBar1x.Value = 0
        maeHeikinBar1y.Value = 0
        maeHeikinBar2x.Value = 0
        maeHeikinBar2y.Value = 0
        maeshakuBar0111.Value = 100
        maeshakuBar0122.Value = 100
        maeshakuBar0211.Value = 100
        maeshakuBar0222.Value = 100
        heihouwaBar1x.Value = 100
        heihouwaBar1y.Value = 100
        heihouwaBar2x.Value = 100
        heihouwaBar2y.Value = 100
        kansokuheikinBar1x.Value = 0
        kansokuheikinBar1y.Value = 0
        kansokuheikinBar2x.Value = 0
        kansokuheikinBar2y.Value = 0
        TrackBarJogen.Value = 250
        TrackBarKagen.Value = 0
        ' NumericUpDown also raises ValueChanged when its value is assigned in code, so each of
        ' these four repaints when it moves to 3.
        NumericUpDown01.Value = 3
        NumericUpDown1.Value = 3
        NumericUpDown02.Value = 3
        NumericUpDown2.Value = 3
        Me.Refresh()
    End Sub

    ''' <summary>
    ''' TabIndexChanged is raised when the control's TabIndex property changes, not when the user
    ''' picks another page; page switches arrive through SelectedIndexChanged below.
    ''' </summary>
    Private Sub TabControl1_TabIndexChanged(sender As System.Object, e As System.EventArgs) Handles TabControl1.TabIndexChanged
        Me.Refresh()
    End Sub

    Private Sub TabControl1_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        Me.Refresh()
    End Sub

    ''' <summary>
    ''' Enter fires when focus moves into the page. The refresh runs before the labels are hidden,
    ''' and hiding a control invalidates the area it covered, so that area is painted again
    ''' afterwards.
    ''' </summary>
    Private Sub TabPage2_Enter(sender As System.Object, e As System.EventArgs) Handles TabPage2.Enter
        Me.Refresh()
        Labelbar1.Visible = False
        Labelbar2.Visible = False
        Labelbar3.Visible = False
        Labelbar4.Visible = False
    End Sub

    ''' <summary>
    ''' Mirror of TabPage2_Enter: the four bar labels are visible only after the first page has been
    ''' entered.
    ''' </summary>
    Private Sub TabPage1_Enter(sender As System.Object, e As System.EventArgs) Handles TabPage1.Enter
        Me.Refresh()
        Labelbar1.Visible = True
        Labelbar2.Visible = True
        Labelbar3.Visible = True
        Labelbar4.Visible = True
    End Sub

    ''' <summary>
    ''' This handler and the kansokuheikin, heihouwa, NumericUpDown, maeHeikin and maeshaku handlers
    ''' that follow do one thing: they force a synchronous repaint, so the drawing follows the new
    ''' value while the user drags.
    ''' </summary>
    Private Sub kansokuheikinBar1x_ValueChanged(sender As System.Object, e As System.EventArgs) Handles kansokuheikinBar1x.ValueChanged
        Me.Refresh()
    End Sub

    Private Sub kansokuheikinBar1y_ValueChanged(sender As System.Object, e As System.EventArgs) Handles kansokuheikinBar1y.ValueChanged
        Me.Refresh()
    End Sub

    Private Sub kansokuheikinBar2y_ValueChanged(sender As System.Object, e As System.EventArgs) Handles kansokuheikinBar2y.ValueChanged
        Me.Refresh()
    End Sub

    Private Sub kansokuheikinBar2x_ValueChanged(sender As System.Object, e As System.EventArgs) Handles kansokuheikinBar2x.ValueChanged
        Me.Refresh()
    End Sub

    Private Sub heihouwaBar1x_ValueChanged(sender As System.Object, e As System.EventArgs) Handles heihouwaBar1x.ValueChanged
        Me.Refresh()
    End Sub

    Private Sub heihouwaBar1y_ValueChanged(sender As System.Object, e As System.EventArgs) Handles heihouwaBar1y.ValueChanged
        Me.Refresh()
    End Sub

    Private Sub heihouwaBar2y_ValueChanged(sender As System.Object, e As System.EventArgs) Handles heihouwaBar2y.ValueChanged
        Me.Refresh()
    End Sub

    Private Sub heihouwaBar2x_ValueChanged(sender As System.Object, e As System.EventArgs) Handles heihouwaBar2x.ValueChanged
        Me.Refresh()
    End Sub

    ''' <summary>
    ''' Fires for arrow clicks, typed values and code assignments, such as the reset's value of 3.
    ''' </summary>
    Private Sub NumericUpDown1_ValueChanged(sender As System.Object, e As System.EventArgs) Handles NumericUpDown1.ValueChanged
        Me.Refresh()
    End Sub

    Private Sub NumericUpDown2_ValueChanged(sender As System.Object, e As System.EventArgs) Handles NumericUpDown2.ValueChanged
        Me.Refresh()
    End Sub

    Private Sub NumericUpDown01_ValueChanged(sender As System.Object, e As System.EventArgs) Handles NumericUpDown01.ValueChanged
        Me.Refresh()
    End Sub

    Private Sub NumericUpDown02_ValueChanged(sender As System.Object, e As System.EventArgs) Handles NumericUpDown02.ValueChanged
        Me.Refresh()
    End Sub

    Private Sub maeHeikinBar1x_ValueChanged(sender As System.Object, e As System.EventArgs) Handles maeHeikinBar1x.ValueChanged
        Me.Refresh()
    End Sub

    Private Sub maeHeikinBar1y_ValueChanged(sender As System.Object, e As System.EventArgs) Handles maeHeikinBar1y.ValueChanged
        Me.Refresh()
    End Sub

    Private Sub maeHeikinBar2x_ValueChanged(sender As System.Object, e As System.EventArgs) Handles maeHeikinBar2x.ValueChanged
        Me.Refresh()
    End Sub

    Private Sub maeHeikinBar2y_ValueChanged(sender As System.Object, e As System.EventArgs) Handles maeHeikinBar2y.ValueChanged
        Me.Refresh()
    End Sub

    Private Sub maeshakuBar0111_ValueChanged(sender As System.Object, e As System.EventArgs) Handles maeshakuBar0111.ValueChanged
        Me.Refresh()
    End Sub

    Private Sub maeshakuBar0122_ValueChanged(sender As System.Object, e As System.EventArgs) Handles maeshakuBar0122.ValueChanged
        Me.Refresh()
    End Sub

    ''' <summary>
    ''' Last of the maeshaku handlers. Each bar listed in a Handles clause repaints on change, and a
    ''' new bar needs its own handler like this one to do so.
    ''' </summary>
    Private Sub maeshakuBar0222_ValueChanged(sender As System.Object, e As System.EventArgs) Handles maeshakuBar0222.ValueChanged
        Me.Refresh()
    End Sub

End Class
