Partial Class Form14
    Inherits System.Windows.Forms.Form

    Friend WithEvents postValue2 As Label
    Friend WithEvents postValue As Label
    Friend WithEvents HScrollBar1 As HScrollBar
    Friend WithEvents Labelleft As Label
    Friend WithEvents Labelmid As Label
    Friend WithEvents Labelright As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents ButtonReSet As Button
    Friend WithEvents Label35 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents Label20 As Label
    Friend WithEvents Label22 As Label
    Friend WithEvents Label24 As Label
    Friend WithEvents Label28 As Label
    Friend WithEvents Label34 As Label
    Friend WithEvents Label39 As Label
    Friend WithEvents Label40 As Label
    Friend WithEvents Label41 As Label
    Friend WithEvents Label29 As Label
    Friend WithEvents Label51 As Label
    Friend WithEvents Label52 As Label
    Friend WithEvents Label56 As Label
    Friend WithEvents ButtonVer As Button
    Friend WithEvents Label58 As Label
    Friend WithEvents Label59 As Label
    Friend WithEvents ButtonPO As Button
    Friend WithEvents Label60 As Label
    Friend WithEvents Label61 As Label
    Friend WithEvents Panelmid As Panel
End Class
