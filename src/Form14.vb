' Holds the state of one Windows Forms window. It declares Double and Long fields for its
' calculations, on-screen controls (track bars, labels, panels, radio buttons, numeric up-downs
' and buttons), and a Bitmap with a GDI BitBlt import for copying pixels between device contexts.
' All of these are class-level, so every method of the form reads and writes the same values.
Imports System.Runtime.InteropServices

Partial Public Class Form14
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared without a size, so this array of forms is Nothing until something assigns it.
    ''' </summary>
    Public F14_form() As Form14

    ''' <summary>
    ''' These class-level fields start at zero and keep their values between calls, so any method
    ''' that uses them sees what the last method left there.
    ''' </summary>
    Private i As Integer, ii As Integer
    Private maxY1 As Double, maxY2 As Double
    Private premaxY1 As Double, premaxY2 As Double
    Private preheikin As Double, preheikin2 As Double
    ''' <summary>
    ''' These, like sampleSu and jiyuDo, are Long rather than Double, so they hold whole numbers
    ''' only.
    ''' </summary>
    Private presamSu As Long, prejiyuDo As Long
    Private maeshaku As Double, maeshaku2 As Double
    Private jizenmaeshaku As Double, jizenmaeshaku2 As Double

    Private sampleSu As Long
    Private kansokuheikin As Double, kansokuheikin2 As Double
    Private hehoWa As Double, hehoWa2 As Double
    Private jiyuDo As Long
    Private heikin As Double, heikin2 As Double
    Private Sa As Double, HS As Integer
    Private myu As Double, n As Double, n1 As Double, n0 As Double, nn As Double, n2 As Double, nnn1 As Double, nnn2 As Double
    Private ramuda1 As Double, ramuda2 As Double
    Private prebunsan As Double, bunsan As Double
    Private maeJ As Integer
    Private menseki As Integer, jigoMenseki As Double, jizenMenseki As Double, jigoMenseki2 As Double, jizenMenseki2 As Double
    ''' <summary>
    ''' WithEvents lets methods attach to this control's events with a Handles clause; reassigning
    ''' the field moves those handlers to the new control.
    ''' </summary>
    Friend WithEvents switch As Button
    Private zure As Double
    Friend WithEvents Labelmyuumyuu As Label

    ''' <summary>
    ''' This is the container that Windows Forms designer-generated code uses to own non-visual
    ''' components.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Panel2 As Panel
    Friend WithEvents Panel3 As Panel
    Friend WithEvents Panel4 As Panel
    Friend WithEvents Label15 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents RadioButton2 As RadioButton
    Friend WithEvents RadioButton1 As RadioButton
    Friend WithEvents Button5 As Button
    Friend WithEvents Button6 As Button
    Friend WithEvents Button8 As Button
    Friend WithEvents NumericUpDown1 As NumericUpDown
    Friend WithEvents heihouwaBar As TrackBar
    Friend WithEvents Label4 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents Label16 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label31 As Label
    Friend WithEvents Label36 As Label
    Friend WithEvents maeHeikinBar As TrackBar
    Friend WithEvents LabelmaeHeikin As Label
    Friend WithEvents maeshakuBar As TrackBar
    Friend WithEvents kansokuheikinBar As TrackBar
    Friend WithEvents Labelkansokuheikin As Label
    Friend WithEvents Labelheihouwa As Label
    Friend WithEvents Labelmaeshaku As Label
    Friend WithEvents Label49 As Label
    Friend WithEvents Label47 As Label
    Friend WithEvents LabelKakushin2 As Label
    Friend WithEvents LabelKakushin As Label
    Friend WithEvents Label44 As Label
    Friend WithEvents Label18 As Label
    Friend WithEvents Label26 As Label
    Friend WithEvents Label27 As Label
    Friend WithEvents TrackBarJogen As TrackBar
    Friend WithEvents TrackBarKagen As TrackBar
    Friend WithEvents PanelKagen As Panel
    Friend WithEvents PanelJogen As Panel
    Friend WithEvents LabelKagen As Label
    Friend WithEvents LabelJogen As Label
    Friend WithEvents Label53 As Label
    Friend WithEvents Label55 As Label
    Friend WithEvents Label45 As Label
    Friend WithEvents Label25 As Label
    Friend WithEvents Label46 As Label
    Friend WithEvents Label19 As Label
    Friend WithEvents NumericUpDown2 As NumericUpDown
    Friend WithEvents Label21 As Label
    Friend WithEvents Label33 As Label
    Friend WithEvents Label50 As Label
    Friend WithEvents Label57 As Label

    ''' <summary>
    ''' This is Nothing until assigned, so any code that draws or prints it needs it created first.
    ''' </summary>
    Private memoryImage As Bitmap
    ''' <summary>
    ''' The value is the Win32 SRCCOPY raster-operation code (hex 00CC0020). Passed as dwRop, it
    ''' copies source pixels straight to the destination with no blending.
    ''' </summary>
    Private Const SRCCOPY As Integer = 13369376

    ''' <summary>
    ''' This is the Win32 gdi32 BitBlt function. It copies an nWidth by nHeight block of pixels from
    ''' hdcSrc at (nXSrc, nYSrc) to hdcDest at (nXDest, nYDest), and returns False if the copy
    ''' fails.
    ''' </summary>
    <DllImport("gdi32.dll", EntryPoint:="BitBlt")>
    Private Shared Function BitBlt(ByVal hdcDest As IntPtr, ByVal nXDest As Integer, ByVal nYDest As Integer, ByVal nWidth As Integer, ByVal nHeight As Integer, ByVal hdcSrc As IntPtr, ByVal nXSrc As Integer, ByVal nYSrc As Integer, ByVal dwRop As Integer) As Boolean
    End Function
End Class
