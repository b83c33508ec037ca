Partial Public Class Form8
    Inherits System.Windows.Forms.Form

    'ガンマ関数の配列
    Dim gmA As Decimal() = New Decimal(57) _
        {1D, 1.772453851D, 1D, 0.886226925D, 1D, 1.329340388D, 2D, 3.32335097D,
            6D, 11.63172839D, 24D, 52.34277778D, 120D, 287.8852778D,
            720D, 1871.254305D, 5040D, 14034.40729D,
            40320D, 119292.462D, 362880D, 1133278.389D,
            3628800D, 11899423.08D, 39916800D,
            136843365.4D, 479001600D, 1710542068D,
            6227020800D, 23092317917D, 87178291200D, 334838609800D,
            1307674368000D, 5189998452000D,
            20922789888000D, 85634974460000D,
            355687428000000D, 1498612053000000D,
            6402373704000000D, 27724322980000000D,
            121645100400000000D, 540624298100000000D,
            2432902007700000000D, 11082798110000000000D,
            51090942160000000000D, 238280159400000000000D,
            1124000728000000000000D, 5361303586000000000000D,
            25852016730000000000000D, 125990634300000000000000D,
            620448401600000000000000D, 3086770540000000000000000D,
            15511210040000000000000000D, 78712648770000000000000000D,
            403291461050000000000000000D, 2085885192000000000000000000D,
            10888869450000000000000000000D, 57361842790000000000000000000D}
    '計算用配列
    Dim X1(250) As Integer
    ''' <summary>
    ''' VB takes the upper bound, not the count, so each of these arrays has 251 slots, indexed 0 to
    ''' 250. Decimal arithmetic throws OverflowException when a result passes about 7.9E+28. The
    ''' last gamma entries are already near that limit, so multiplying them can throw instead of
    ''' losing precision.
    ''' </summary>
    Dim yY1(250) As Decimal
    Dim yY11(250) As Decimal
    Dim yY12(250) As Decimal
    Dim Y1(250) As Integer
    ''' <summary>
    ''' Unlike the Decimal arrays, Double arithmetic does not throw when it overflows. A result that
    ''' is too large becomes Infinity, and a zero divided by zero becomes NaN.
    ''' </summary>
    Dim yY2(250) As Double
    Dim Y2(250) As Integer

    'テスト
    Dim count As Integer = 0

    ''' <summary>
    ''' The WithEvents control fields stay Nothing until InitializeComponent assigns them, so
    ''' nothing in the constructor may use a control before this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components is Nothing when the form has no designer-managed components. It is released
        ' only on an explicit Dispose, not when this runs from a finalizer.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call comes last, so the form's window and child controls are released after the
        ' components that may still refer to them.
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。

End Class
