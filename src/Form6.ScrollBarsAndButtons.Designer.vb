Partial Class Form6
    Inherits System.Windows.Forms.Form

    Friend WithEvents LabelmaeKakushin2 As Label
    Friend WithEvents LabelmaeKakushin As Label
    Friend WithEvents Label74 As Label
    Friend WithEvents Label75 As Label
    Friend WithEvents Label109 As Label
    Friend WithEvents Label77 As Label
    Friend WithEvents Label78 As Label
    Friend WithEvents Label59 As Label
    Friend WithEvents Label73 As Label
    Friend WithEvents Button1 As Button
    Friend WithEvents HScrollBar1 As HScrollBar
    Friend WithEvents Label76 As Label
    Friend WithEvents Labelleft As Label
    Friend WithEvents Labelmid As Label
    Friend WithEvents Labelright As Label
    Friend WithEvents Label40 As Label
    Friend WithEvents HScrollBar2 As HScrollBar
    Friend WithEvents ButtonVer As Button
    Friend WithEvents ButtonPO As Button
    Friend WithEvents Label39 As Label
    Friend WithEvents Label41 As Label
    Friend WithEvents Panelmid As Panel
    Friend WithEvents Label79 As Label
    Friend WithEvents Label80 As Label
End Class
