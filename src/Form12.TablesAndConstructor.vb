' Holds the form's shared state (a fixed decimal lookup table, paired Integer and Double arrays
' and a counter) and manages the form's lifetime by building its designer controls on construction
' and releasing its component container on disposal.
Imports System.ComponentModel

Partial Public Class Form12
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Decimal keeps each digit exactly as written in the literals, and the table is indexed from
    ''' 0.
    ''' </summary>
    Dim gmA() As Decimal = {1D, 1.772453851D, 1D, 0.886226925D, 1D, 1.329340388D, 2D, 3.32335097D, 6D, 11.63172839D, 24D, 52.34277778D,
                 120D, 287.8852778D, 720D, 1871.254305D, 5040D, 14034.40729D, 40320D, 119292.462D, 362880D, 1133278.389D, 3628800D, 11899423.08D,
                 39916800D, 136843365.4D, 479001600D, 1710542068D, 6227020800D, 23092317917D, 87178291200D, 334838609800D,
                 1307674368000D, 5189998452000D, 20922789880000D, 85634974460000D, 355687428000000D, 1498612053000000D,
                 6402373704000000D, 27724322980000000D, 121645100400000000D, 540624298100000000D, 2432902007700000000D,
                 11082798110000000000D, 51090942160000000000D, 238280159400000000000D, 1124000728000000000000D,
                 5361303586000000000000D, 25852016730000000000000D, 125990634300000000000000D, 620448401600000000000000D,
                 3086770540000000000000000D, 15511210040000000000000000D, 78712648770000000000000000D,
                 403291461050000000000000000D, 2085885192000000000000000000D, 10888869450000000000000000000D,
                 57361842790000000000000000000D}

    ''' <summary>
    ''' An upper bound of 250 gives each of these arrays 251 elements, indexes 0 through 250, all
    ''' starting at zero.
    ''' </summary>
    Dim X1(250) As Integer
    Dim yY1(250) As Double
    Dim Y1(250) As Integer
    Dim yY2(250) As Double
    Dim Y2(250) As Integer

    Dim count As Integer = 1

    ''' <summary>
    ''' InitializeComponent creates the form's controls, so it must run before any control is used.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Contained components are released only on an explicit Dispose, not from a finalizer, and
        ' before the base form disposes itself.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub



End Class
