' Holds the form-level state of Form12: Long and Double fields that any method of the class can
' read and write, references to its buttons, labels, panels, track bars, radio buttons and numeric
' up-down control, and a Bitmap with a GDI copy routine. The controls are declared WithEvents, so
' handlers elsewhere in the partial class can bind to them with Handles clauses. The Imports line
' brings DllImportAttribute into scope for the BitBlt declaration, which copies a pixel rectangle
' between two device contexts.
Imports System.Runtime.InteropServices

Partial Public Class Form12
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared without bounds, this array is Nothing until code sizes it with ReDim or assigns
    ''' one, so indexing it earlier throws NullReferenceException.
    ''' </summary>
    Public F12_form() As Form12

    ''' <summary>
    ''' Long is the 64-bit integer type in VB.NET, wider than the 32-bit Integer used for i, sci and
    ''' daii; these values persist across every call on the same form instance.
    ''' </summary>
    Dim jiyuDo As Long
    Dim jiyuDo2 As Long
    Dim jiyuDo3 As Long
    ''' <summary>
    ''' Double fields start at 0.0 when the form is constructed and keep whatever the last method
    ''' wrote, so a calculation that reads one before it is assigned sees zero or a stale result.
    ''' </summary>
    Dim hehoWa As Double
    Dim sampleSu As Long
    Dim bunsan As Double
    Dim heikin As Double
    Dim myu As Double
    Dim PPPPPPPP1 As Double
    Dim PPPPPPPP2 As Double
    Dim PPPPPPPP3 As Double

    Dim shakudo As Long
    Dim maejiyuDo As Long
    Dim preheikin As Double
    Dim preheikin2 As Double
    Dim preheikin3 As Double
    Dim kansokuheikin As Double
    Dim kansokuheikin2 As Double
    Dim kansokuheikin3 As Double
    ''' <summary>
    ''' Because i is a field rather than a local, every method looping on it shares one counter; a
    ''' loop that calls another method using i finds the value changed when the call returns.
    ''' </summary>
    Dim i As Integer
    Dim maxY1 As Double
    Dim maxY2 As Double
    Dim maxY As Double
    Dim sc As Double
    Dim sci As Integer
    ''' <summary>
    ''' WithEvents means assigning a different Button to this field moves Handles-bound handlers
    ''' from the old control to the new one; assigning Nothing leaves those handlers with no source.
    ''' </summary>
    Friend WithEvents switch As Button

    Dim daii As Integer

    Friend WithEvents Label63 As Label
    Friend WithEvents LabelTEIGI As Label
    Friend WithEvents Label102 As Label
    Friend WithEvents PanelBar As Panel
    Private components As System.ComponentModel.IContainer
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Panel2 As Panel
    Friend WithEvents Panel3 As Panel
    Friend WithEvents Panel4 As Panel
    Friend WithEvents Label15 As Label
    Friend WithEvents NumericUpDown1 As NumericUpDown
    ''' <summary>
    ''' Radio buttons placed in the same parent container uncheck each other automatically when one
    ''' is checked.
    ''' </summary>
    Friend WithEvents RadioButton2 As RadioButton
    Friend WithEvents RadioButton1 As RadioButton
    Friend WithEvents Label8 As Label
    Friend WithEvents Button3 As Button
    Friend WithEvents Button4 As Button
    Friend WithEvents Button1 As Button
    Friend WithEvents Labelheihouwa As Label
    Friend WithEvents heihouwaBar As TrackBar
    Friend WithEvents Label36 As Label
    Friend WithEvents yokoScaleBar As TrackBar
    Friend WithEvents Label37 As Label
    Friend WithEvents Label38 As Label
    Friend WithEvents Label39 As Label
    Friend WithEvents Label44 As Label
    Friend WithEvents LabelSaidai As Label
    Friend WithEvents LabelHanbun As Label
    Friend WithEvents Label53 As Label
    Friend WithEvents Label55 As Label
    Friend WithEvents Label58 As Label
    Friend WithEvents LabelJogen As Label
    Friend WithEvents Label49 As Label
    Friend WithEvents Label203 As Label
    Friend WithEvents Label202 As Label
    Friend WithEvents TrackBarJogen As TrackBar
    Friend WithEvents PanelJogen As Panel
    Friend WithEvents LabelPost As Label
    Friend WithEvents Labelkansokuheikin As Label
    Friend WithEvents LabelmaeHeikin As Label
    Friend WithEvents maeHeikinBar As TrackBar
    Friend WithEvents kansokuheikinBar As TrackBar
    Friend WithEvents Label93 As Label
    Friend WithEvents Label91 As Label
    Friend WithEvents Label76 As Label
    Friend WithEvents Label33 As Label
    Friend WithEvents Label45 As Label
    Friend WithEvents Label80 As Label
    Friend WithEvents Label66 As Label
    Friend WithEvents Label67 As Label
    Friend WithEvents Label68 As Label
    Friend WithEvents Label69 As Label
    Friend WithEvents Label99 As Label
    Friend WithEvents Label70 As Label
    Friend WithEvents LabelmaeHeikin3 As Label
    Friend WithEvents Label103 As Label
    Friend WithEvents Label90 As Label
    Friend WithEvents Labelkansokuheikin3 As Label
    Friend WithEvents kansokuheikinBar3 As TrackBar
    Friend WithEvents Label85 As Label
    Friend WithEvents Label82 As Label
    Friend WithEvents Label83 As Label
    Friend WithEvents Label84 As Label
    Friend WithEvents Label112 As Label
    Friend WithEvents Label104 As Label
    Friend WithEvents Label113 As Label
    Friend WithEvents Label115 As Label
    Friend WithEvents Label116 As Label
    Friend WithEvents Label118 As Label
    Friend WithEvents Label120 As Label
    Friend WithEvents Label18 As Label
    Friend WithEvents Label123 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents Label62 As Label
    Friend WithEvents Label121 As Label
    Friend WithEvents Label122 As Label
    Friend WithEvents Label125 As Label
    Friend WithEvents Label126 As Label
    Friend WithEvents Label124 As Label
    Friend WithEvents Label127 As Label
    Friend WithEvents Label129 As Label
    Friend WithEvents Label133 As Label
    Friend WithEvents Label131 As Label
    Friend WithEvents Label132 As Label
    Friend WithEvents Label134 As Label
    Friend WithEvents Label135 As Label
    Friend WithEvents Label136 As Label
    Friend WithEvents Label140 As Label
    Friend WithEvents Label141 As Label
    Friend WithEvents Label142 As Label
    Friend WithEvents Label143 As Label
    Friend WithEvents Label146 As Label
    Friend WithEvents Label151 As Label
    Friend WithEvents Label152 As Label
    Friend WithEvents Label153 As Label
    Friend WithEvents Label154 As Label
    Friend WithEvents Label157 As Label
    Friend WithEvents Label158 As Label
    Friend WithEvents Label160 As Label
    Friend WithEvents Label162 As Label
    Friend WithEvents Label163 As Label
    Friend WithEvents Label164 As Label
    Friend WithEvents Panel8 As Panel
    Friend WithEvents Label130 As Label
    Friend WithEvents Panel9 As Panel
    Friend WithEvents Label16 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Label17 As Label
    Friend WithEvents Label20 As Label
    Friend WithEvents Label21 As Label
    Friend WithEvents Label128 As Label
    Friend WithEvents LabelKie2 As Label
    Friend WithEvents LabelKie1 As Label
    Friend WithEvents LabelKie3 As Label
    Friend WithEvents LabelKie4 As Label
    Friend WithEvents LabelKie5 As Label
    Friend WithEvents LabelKie6 As Label
    Friend WithEvents LabelKie8 As Label
    Friend WithEvents LabelKie7 As Label
    Friend WithEvents LabelKie9 As Label
    Friend WithEvents LabelKie10 As Label
    Friend WithEvents LabelKie11 As Label
    Friend WithEvents LabelKie12 As Label
    Friend WithEvents LabelKie13 As Label
    Friend WithEvents LabelKie14 As Label
    Friend WithEvents LabelKie15 As Label
    Friend WithEvents LabelKie16 As Label
    Friend WithEvents LabelKie17 As Label
    Friend WithEvents LabelKie18 As Label
    Friend WithEvents LabelKie19 As Label
    Friend WithEvents Labelnyu1 As Label
    Friend WithEvents Labelnyu2 As Label
    Friend WithEvents Labelnyu3 As Label
    Friend WithEvents Labelnyunyu As Label

    ''' <summary>
    ''' Held at form level so the image outlives any single method call; it is Nothing until code
    ''' creates it.
    ''' </summary>
    Dim memoryImage As Bitmap
    ''' <summary>
    ''' The GDI raster-operation code named SRCCOPY, which makes BitBlt write source pixels to the
    ''' destination unchanged instead of combining them with what is already there.
    ''' </summary>
    Const SRCCOPY As Integer = &HCC0020
    ''' <summary>
    ''' The body is empty because the runtime binds calls to the BitBlt export of gdi32.dll; the two
    ''' handles are destination and source device contexts, each x and y pair is a top-left corner,
    ''' width and height size the copied block, and dwRop picks the raster operation. A False result
    ''' means GDI reported failure.
    ''' </summary>
    <DllImport("gdi32.dll")>
    Private Shared Function BitBlt(hdcDest As IntPtr, nXDest As Integer, nYDest As Integer, nWidth As Integer, nHeight As Integer, hdcSrc As IntPtr, nXSrc As Integer, nYSrc As Integer, dwRop As Integer) As Boolean
    End Function
End Class
