' Declares the state of a Windows Forms form. It holds numeric fields in groups of one, two or
' three, and several of them have a twin with the prefix pre. It also holds control references, a
' bitmap for a PictureBox, and a P/Invoke of the GDI BitBlt function. BitBlt with the SRCCOPY
' raster code copies a rectangle of pixels unchanged from a source device context to a destination
' one.
Imports System.ComponentModel
Imports System.Runtime.InteropServices

Partial Public Class Form9
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The array is declared without bounds, so it is Nothing until an array is assigned, and
    ''' indexing it before then throws a NullReferenceException.
    ''' </summary>
    Public F9_form() As Form9

    ''' <summary>
    ''' As a field rather than a local, it starts at 0 and keeps its value from one call to the
    ''' next.
    ''' </summary>
    Private i As Integer

    ''' <summary>
    ''' Double fields start at 0.0 and Long fields at 0, so any of them read before assignment gives
    ''' zero.
    ''' </summary>
    Private maxY1 As Double
    Private maxY2 As Double

    Private maxZ1 As Double
    Private maxZ2 As Double

    Private maxW1 As Double
    Private maxW2 As Double

    Private preheikin As Double
    Private preheikin2 As Double
    Private preheikin3 As Double

    ''' <summary>
    ''' These counts are Long rather than Integer, so they can reach 2^63 − 1 before overflowing.
    ''' </summary>
    Private presamSu As Long
    Private presamSu2 As Long
    Private presamSu3 As Long

    Private prejiyuDo As Long

    Private maeshaku As Double
    Private maeshaku2 As Double
    Private maeshaku3 As Double

    Private sampleSu As Long
    Private sampleSu2 As Long
    Private sampleSu3 As Long

    Private kansokuheikin As Double
    Private kansokuheikin2 As Double
    Private kansokuheikin3 As Double

    Private hehoWa As Double
    Private hehoWa2 As Double
    Private hehoWa3 As Double

    Private jiyuDo As Long

    Private heikin As Double
    Private heikin2 As Double
    Private heikin3 As Double

    Private Sa As Double
    Private myu As Double
    Private n As Double

    Private n1 As Double
    Private n0 As Double

    Private nn As Double

    Private n2 As Double

    Private nnn1 As Double
    Private nnn2 As Double

    Private n3 As Double

    Private n01 As Double
    Private n02 As Double
    Private n03 As Double

    Private ramuda1 As Double
    Private preramuda1 As Double

    Private ramuda11 As Double
    Private ramuda12 As Double

    Private prebunsan As Double
    Private bunsan As Double

    Private maeJ As Integer
    Private maeJ2 As Integer

    Private jigoMenseki As Double
    Private jizenMenseki As Double

    Private jigoMenseki2 As Double
    Private jizenMenseki2 As Double

    Private jigoMenseki3 As Double
    Private jizenMenseki3 As Double

    Private cos2 As Double
    Private sin2 As Double
    Private f1 As Double
    Private f2 As Double
    Private a As Double
    Private b As Double
    ''' <summary>
    ''' bb and pbb are the only Integers among these Doubles, and converting a Double into one
    ''' rounds half to even, so 2.5 becomes 2 and 3.5 becomes 4.
    ''' </summary>
    Private bb As Integer

    ''' <summary>
    ''' Each pre field shadows the same-typed field above whose name lacks the prefix, for example
    ''' precos2 for cos2, pa for a and pbb for bb.
    ''' </summary>
    Private precos2 As Double
    Private presin2 As Double
    Private pref1 As Double
    Private pref2 As Double
    Private pa As Double
    Private pb As Double
    Private pbb As Integer
    ''' <summary>
    ''' WithEvents lets methods bind to these controls' events through Handles clauses, and
    ''' assigning a new control to one of these fields moves those handlers to it.
    ''' </summary>
    Friend WithEvents Labelright As Label
    Friend WithEvents HScrollBar1 As HScrollBar
    Friend WithEvents Label39 As Label
    Friend WithEvents Label202 As Label
    Friend WithEvents Label203 As Label
    Friend WithEvents Label200 As Label
    Friend WithEvents Label201 As Label
    Friend WithEvents Label206 As Label
    Friend WithEvents Label207 As Label
    Friend WithEvents Label204 As Label
    Friend WithEvents Label205 As Label
    Friend WithEvents Label210 As Label
    Friend WithEvents Label211 As Label
    Friend WithEvents Label208 As Label
    Friend WithEvents Label209 As Label
    Friend WithEvents Label40 As Label
    Friend WithEvents Label41 As Label
    Friend WithEvents ButtonVer As Button
    Friend WithEvents ButtonPO As Button
    Friend WithEvents Label145 As Label
    Friend WithEvents Label152 As Label
    Friend WithEvents Label153 As Label
    Friend WithEvents Panelmid As Panel

    ' PictureBox.Imageに指定するBitmap
    Dim memoryImage As System.Drawing.Bitmap

    'デバイスコンテキストのコピーに使用する定数(Win32APIの定数)
    Private Const SRCCOPY As Integer = &HCC0020

#Region "API"
    'デバイスコンテキストをコピーするAPI
    <DllImport("gdi32.dll")>
    Private Shared Function BitBlt(ByVal hdcDest As IntPtr, ByVal nXDest As Integer, ByVal nYDest As Integer, ByVal nWidth As Integer, ByVal nHeight As Integer,
                               ByVal hdcSrc As IntPtr, ByVal nXSrc As Integer, ByVal nYSrc As Integer, ByVal dwRop As Integer) As Boolean
    End Function
#End Region

End Class
