' Declares part of a Windows form that holds private Integer, Long and Double fields, a Bitmap
' buffer and a native GDI routine for copying pixels between device contexts.
Imports System.Drawing.Drawing2D
Partial Public Class Form6
    Inherits Form

    ''' <summary>
    ''' Public array of Form6 instances; it is Nothing until some code assigns it, so indexing it
    ''' before then throws.
    ''' </summary>
    Public F6_form() As Form6
    Private i As Integer
    Private maxY1 As Double
    Private maxY2 As Double
    Private preheikin As Double
    Private preheikin2 As Double
    Private presamSu As Long
    Private presamSu2 As Long
    Private prejiyuDo As Long
    Private maeshaku As Double
    Private sampleSu As Long
    Private sampleSu2 As Long
    Private kansokuheikin As Double
    Private kansokuheikin2 As Double
    Private hehoWa As Double
    Private hehoWa2 As Double
    Private jiyuDo As Long
    Private heikin As Double
    Private heikin2 As Double
    Private Sa As Double
    Private myu As Double
    Private n As Double
    Private n1 As Double
    Private n0 As Double
    Private nn As Double
    Private n2 As Double
    Private nnn1 As Double
    Private nnn2 As Double
    Private ramuda1 As Double
    Private prebunsan As Double
    Private bunsan As Double
    Private maeJ As Integer

#Region "反対側の母集団用"
    ' 変数宣言
    Private memoryImage As Bitmap   'バッファー
    ' BitBltの定数
    Private Const SRCCOPY As Integer = &HCC0020
    ''' <summary>
    ''' Imports the Win32 GDI BitBlt, which copies a width-by-height pixel block from a source
    ''' device context to a destination; with SRCCOPY as dwRop the source pixels replace the
    ''' destination ones, and the result is False when the copy fails.
    ''' </summary>
    <System.Runtime.InteropServices.DllImport("gdi32.dll")>
    Private Shared Function BitBlt(ByVal hdcDest As IntPtr, _
    ByVal nXDest As Integer, ByVal nYDest As Integer, _
    ByVal nWidth As Integer, ByVal nHeight As Integer, _
    ByVal hdcSrc As IntPtr, ByVal nXSrc As Integer, _
    ByVal nYSrc As Integer, ByVal dwRop As Integer) As Boolean
    End Function
#End Region
End Class
