' Holds the state of a Windows Forms window: a fixed table of Decimal constants, seven parallel
' work arrays sharing one bound, a counter, and control fields declared WithEvents. The
' constructor runs InitializeComponent before anything else. Dispose releases the components
' container before the base form cleans itself up.
Partial Public Class Form11
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The table has 58 entries, indexed 0 through 57. Decimal literals keep their base-10 digits
    ''' exactly. The last entry, about 5.74E+28, is close to Decimal's maximum of about 7.92E+28, so
    ''' multiplying it by anything above roughly 1.38 raises OverflowException.
    ''' </summary>
    Dim gmA() As Decimal = {1D, 1.772453851D, 1D, 0.886226925D, 1D, 1.329340388D, 2D, 3.32335097D, 6D, 11.63172839D, 24D, 52.34277778D, 120D, 287.8852778D, 720D, 1871.254305D, 5040D, 14034.40729D, 40320D, 119292.462D, 362880D, 1133278.389D, 3628800D, 11899423.08D, 39916800D, 136843365.4D, 479001600D, 1710542068D, 6227020800D, 23092317917D, 87178291200D, 334838609800D, 1307674368000D, 5189998452000D, 20922789880000D, 85634974460000D, 355687428000000D, 1498612053000000D, 6402373704000000D, 27724322980000000D, 121645100400000000D, 540624298100000000D, 2432902007700000000D, 11082798110000000000D, 51090942160000000000D, 238280159400000000000D, 1124000728000000000000D, 5361303586000000000000D, 25852016730000000000000D, 125990634300000000000000D, 620448401600000000000000D, 3086770540000000000000000D, 15511210040000000000000000D, 78712648770000000000000000D, 403291461050000000000000000D, 2085885192000000000000000000D, 10888869450000000000000000000D, 57361842789000000000000000000D}
    ''' <summary>
    ''' In Visual Basic the number in parentheses is the upper bound, so each of these arrays has
    ''' 251 slots, indexed 0 through 250; index 251 throws IndexOutOfRangeException.
    ''' </summary>
    Dim X1(250) As Integer
    Dim yY1(250) As Decimal
    Dim yY11(250) As Decimal
    Dim yY12(250) As Decimal
    Dim Y1(250) As Integer
    ''' <summary>
    ''' Unlike its Decimal neighbours, this array is Double, so arithmetic mixing it with yY1, yY11
    ''' or yY12 produces Double and gives up Decimal's exact base-10 digits.
    ''' </summary>
    Dim yY2(250) As Double
    Dim Y2(250) As Integer

    ''' <summary>
    ''' Because these fields are WithEvents, any Handles clause that names them receives their
    ''' events, and assigning a new control to the field moves those handlers to it.
    ''' </summary>
    Friend WithEvents switch As System.Windows.Forms.Button
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents LabelTEIGI As System.Windows.Forms.Label
    Friend WithEvents PanelBar As System.Windows.Forms.Panel

    ''' <summary>
    ''' The counter starts at 1, not 0.
    ''' </summary>
    Dim count As Integer = 1

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The constructor does nothing besides InitializeComponent, so work that touches the controls
    ''' below must come after that call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Nothing check guards the case where the form has no components container; cleanup
        ' runs only on an explicit Dispose, not when disposing is False.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs on both paths, including disposing = False, so the form's own
        ' resources are always released after the components.
        MyBase.Dispose(disposing)
    End Sub

    ''' <summary>
    ''' These WithEvents control fields have the same event wiring as the ones declared near the
    ''' top; a control's events reach handlers only once an instance is assigned to its field.
    ''' </summary>
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents heihouwaBar As System.Windows.Forms.TrackBar
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents LabelJigojiyudo As System.Windows.Forms.Label
    Friend WithEvents LabelJigoshaku As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents yokoScaleBar As System.Windows.Forms.TrackBar
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents ChuiLabel As System.Windows.Forms.Label
    Friend WithEvents LabelSaidai As System.Windows.Forms.Label
    Friend WithEvents LabelHanbun As System.Windows.Forms.Label
    Friend WithEvents LabelJogen As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents TrackBarJogen As System.Windows.Forms.TrackBar
    Friend WithEvents PanelJogen As System.Windows.Forms.Panel
    Friend WithEvents LabelPost As System.Windows.Forms.Label
    Friend WithEvents heihouwaBar2 As System.Windows.Forms.TrackBar
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents LabelFchi As System.Windows.Forms.Label
    Friend WithEvents Label116 As System.Windows.Forms.Label
    Friend WithEvents Label117 As System.Windows.Forms.Label
    Friend WithEvents Label118 As System.Windows.Forms.Label
    Friend WithEvents Label119 As System.Windows.Forms.Label
    Friend WithEvents Label120 As System.Windows.Forms.Label
    Friend WithEvents Label121 As System.Windows.Forms.Label
    Friend WithEvents Label122 As System.Windows.Forms.Label
    Friend WithEvents Label123 As System.Windows.Forms.Label
    Friend WithEvents Label136 As System.Windows.Forms.Label
    Friend WithEvents Label137 As System.Windows.Forms.Label
    Friend WithEvents Label138 As System.Windows.Forms.Label
    Friend WithEvents Label139 As System.Windows.Forms.Label
    Friend WithEvents LabelmaeHeikin3 As System.Windows.Forms.Label
    Friend WithEvents Label147 As System.Windows.Forms.Label
    Friend WithEvents Label148 As System.Windows.Forms.Label
    Friend WithEvents Labelkansokuheikin3 As System.Windows.Forms.Label
End Class
