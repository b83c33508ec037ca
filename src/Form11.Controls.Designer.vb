Partial Class Form11
    Inherits System.Windows.Forms.Form

    Friend WithEvents HScrollBar2 As HScrollBar
    Friend WithEvents ButtonVer As Button
    Friend WithEvents NumericUpDown1 As NumericUpDown
    Friend WithEvents NumericUpDown2 As NumericUpDown
    Friend WithEvents NumericUpDown3 As NumericUpDown
    Friend WithEvents Label55 As Label
    Friend WithEvents ButtonPO As Button
    Friend WithEvents Label56 As Label
    Friend WithEvents Label58 As Label
    Friend WithEvents Label59 As Label
    Friend WithEvents Label61 As Label
    Friend WithEvents Label64 As Label
    Friend WithEvents Label66 As Label
    Friend WithEvents Panelmid As Panel
End Class
