' Holds the instance state of a Windows Forms dialog. It declares Long, Double and Decimal fields
' that its members read and write between events, the many controls it shows in Friend WithEvents
' fields, and the parts for a native GDI pixel copy. Because the class is Partial, every field
' here is visible to all other parts of Form8. Each control field starts as Nothing and must be
' given a control before any code uses it. The Bitmap field, the BitBlt declaration and the
' SRCCOPY constant together let the form copy a rectangle of pixels between device contexts in one
' native call.
Imports System.Runtime.InteropServices

Partial Public Class Form8
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared without bounds, so the array is Nothing until it is assigned or given a size with
    ''' ReDim. Indexing it before then throws a NullReferenceException.
    ''' </summary>
    Public F8_form() As Form8
    ''' <summary>
    ''' In VB.NET one As clause after a comma list types every name in the list, so all three fields
    ''' are Long. The same holds for each Dim line below. Class-level Dim fields are Private and
    ''' start at 0.
    ''' </summary>
    Dim jiyuDo, jiyuDo1, jiyuDo2 As Long
    Dim hehoWa, hehoWa2 As Double
    ''' <summary>
    ''' If either count is used as a divisor while still 0, the \ operator throws
    ''' DivideByZeroException. The / operator instead converts to Double and yields Infinity or NaN
    ''' without an error.
    ''' </summary>
    Dim sampleSu, sampleSu2 As Long
    ''' <summary>
    ''' A Double division by 0 does not throw, so a field left at its default of 0 can quietly turn
    ''' a result into Infinity or NaN. That value then flows into anything formatted from it.
    ''' </summary>
    Dim bunsan, heikin, myu As Double
    Dim Fchi, maeFchi As Double
    ''' <summary>
    ''' Long is 64-bit, so these hold any Integer result without loss. Copying one into an Integer
    ''' field such as i narrows it and throws OverflowException above 2,147,483,647.
    ''' </summary>
    Dim shakudo, shakudo2, maejiyuDo, maejiyuDo1, maejiyuDo2 As Long
    ''' <summary>
    ''' A field, not a local, so its value lasts between calls and is shared by every member of the
    ''' instance that uses it as a counter.
    ''' </summary>
    Dim i As Integer
    ''' <summary>
    ''' These three are Decimal while the fields on the next line are Double. Mixing them in one
    ''' expression yields Double, so storing the result back here narrows it and needs CDec under
    ''' Option Strict. Decimal also keeps 0.1 exact, while Double does not.
    ''' </summary>
    Dim maxY1, maxY11, maxY12 As Decimal
    Dim modeY1, modeY2, maxY2, maxY As Double
    ''' <summary>
    ''' sc is Double while sci and daii are Integer. An implicit conversion to Integer rounds half
    ''' to even, so 2.5 becomes 2 and 3.5 becomes 4. Any fraction of a scale value is lost there.
    ''' </summary>
    Dim sc As Double
    Dim sci, daii As Integer
    Dim preheikin As Double
    Dim kansokuheikin As Double
    ''' <summary>
    ''' WithEvents lets methods attach to these controls with Handles clauses. Assigning a different
    ''' control to the field moves those handlers to the new object.
    ''' </summary>
    Friend WithEvents switch As System.Windows.Forms.Button
    Friend WithEvents Label117L As System.Windows.Forms.Label
    Friend WithEvents Label116L As System.Windows.Forms.Label
    Friend WithEvents LabelXin As System.Windows.Forms.Label
    Friend WithEvents LabelLumdaNyu As System.Windows.Forms.Label

    ''' <summary>
    ''' Container for components that must be disposed with the form. It stays Nothing unless
    ''' something creates it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label15 As System.Windows.Forms.Label
    ''' <summary>
    ''' NumericUpDown.Value is Decimal and must lie within Minimum..Maximum, or setting it throws
    ''' ArgumentOutOfRangeException. Reading it into the Long or Double fields above needs a
    ''' conversion.
    ''' </summary>
    Friend WithEvents NumericUpDown2 As System.Windows.Forms.NumericUpDown
    ''' <summary>
    ''' Radio buttons that share a parent container uncheck one another automatically while
    ''' AutoCheck is on, which is the default.
    ''' </summary>
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    ''' <summary>
    ''' TrackBar.Value is an Integer limited to Minimum..Maximum, and setting it outside that range
    ''' throws ArgumentOutOfRangeException. The same rule applies to maeshakuBar, yokoScaleBar,
    ''' TrackBarJogen, heihouwaBar2 and maeshakuBar2.
    ''' </summary>
    Friend WithEvents heihouwaBar As System.Windows.Forms.TrackBar
    Friend WithEvents maeshakuBar As System.Windows.Forms.TrackBar
    Friend WithEvents NumericUpDown1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents LabelMaeJiyudo As System.Windows.Forms.Label
    Friend WithEvents LabelMaeshaku As System.Windows.Forms.Label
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
    Friend WithEvents probValue As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents LabelJogen As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label203 As System.Windows.Forms.Label
    Friend WithEvents Label201 As System.Windows.Forms.Label
    Friend WithEvents TrackBarJogen As System.Windows.Forms.TrackBar
    Friend WithEvents PanelJogen As System.Windows.Forms.Panel
    Friend WithEvents LabelPost As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents heihouwaBar2 As System.Windows.Forms.TrackBar
    Friend WithEvents NumericUpDown4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents maeshakuBar2 As System.Windows.Forms.TrackBar
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents LabelmaeFchi As System.Windows.Forms.Label
    Friend WithEvents LabelFchi As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents Label98 As System.Windows.Forms.Label
    Friend WithEvents Label99 As System.Windows.Forms.Label
    Friend WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents Label101 As System.Windows.Forms.Label
    Friend WithEvents Label102 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label104 As System.Windows.Forms.Label
    Friend WithEvents Label105 As System.Windows.Forms.Label
    Friend WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents Label106 As System.Windows.Forms.Label
    Friend WithEvents Label107 As System.Windows.Forms.Label
    Friend WithEvents Label108 As System.Windows.Forms.Label
    Friend WithEvents Label109 As System.Windows.Forms.Label
    Friend WithEvents Label110 As System.Windows.Forms.Label
    Friend WithEvents Label111 As System.Windows.Forms.Label
    Friend WithEvents Label112 As System.Windows.Forms.Label
    Friend WithEvents Label113 As System.Windows.Forms.Label
    Friend WithEvents Label114 As System.Windows.Forms.Label
    Friend WithEvents Label115 As System.Windows.Forms.Label
    Friend WithEvents Label124 As System.Windows.Forms.Label
    Friend WithEvents Label125 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label126 As System.Windows.Forms.Label
    Friend WithEvents Label127 As System.Windows.Forms.Label
    Friend WithEvents Label128 As System.Windows.Forms.Label
    Friend WithEvents Label129 As System.Windows.Forms.Label
    Friend WithEvents Label130 As System.Windows.Forms.Label
    Friend WithEvents Label131 As System.Windows.Forms.Label
    Friend WithEvents Label132 As System.Windows.Forms.Label
    Friend WithEvents Label133 As System.Windows.Forms.Label
    Friend WithEvents Label134 As System.Windows.Forms.Label
    Friend WithEvents Label135 As System.Windows.Forms.Label
    Friend WithEvents Labeljigo4 As System.Windows.Forms.Label
    Friend WithEvents Labeljigo3 As System.Windows.Forms.Label
    Friend WithEvents Labeljigo2 As System.Windows.Forms.Label
    Friend WithEvents Labeljigo1 As System.Windows.Forms.Label
    Friend WithEvents Labeljigo7 As System.Windows.Forms.Label
    Friend WithEvents Labeljigo5 As System.Windows.Forms.Label
    Friend WithEvents Labeljigo6 As System.Windows.Forms.Label
    Friend WithEvents Labeljigo8 As System.Windows.Forms.Label
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Label116 As System.Windows.Forms.Label
    Friend WithEvents Label117 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents ButtonVer As System.Windows.Forms.Button
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label118 As System.Windows.Forms.Label
    Friend WithEvents Label119 As System.Windows.Forms.Label
    Friend WithEvents Label120 As System.Windows.Forms.Label
    Friend WithEvents ButtonPO As System.Windows.Forms.Button
    Friend WithEvents Panelmid As System.Windows.Forms.Panel
    Friend WithEvents Label121 As System.Windows.Forms.Label
    Friend WithEvents Label122 As System.Windows.Forms.Label
    Friend WithEvents Label123 As System.Windows.Forms.Label
    Friend WithEvents Label136 As System.Windows.Forms.Label
    ''' <summary>
    ''' Starts as Nothing. A Bitmap owns an unmanaged GDI+ image, so replacing it without calling
    ''' Dispose on the old one keeps that memory until finalization.
    ''' </summary>
    Private memoryImage As Bitmap
    ''' <summary>
    ''' Native GDI block transfer. It copies an nWidth by nHeight rectangle from (nXSrc, nYSrc) in
    ''' the source device context to (nXDest, nYDest) in the destination. For example, width 300 and
    ''' height 200 from source (10, 20) to destination (0, 0) fill destination pixels 0..299 across
    ''' and 0..199 down. Both handles must be live device contexts, such as ones from
    ''' Graphics.GetHdc, and each must be released with ReleaseHdc before that Graphics is used
    ''' again. The result is False when the copy fails.
    ''' </summary>
    Private Declare Function BitBlt Lib "gdi32.dll" _
    (ByVal hdcDest As IntPtr,
    ByVal nXDest As Integer,
    ByVal nYDest As Integer,
    ByVal nWidth As Integer,
    ByVal nHeight As Integer,
    ByVal hdcSrc As IntPtr,
    ByVal nXSrc As Integer,
    ByVal nYSrc As Integer,
    ByVal dwRop As Integer) As Boolean

    ''' <summary>
    ''' Passed as dwRop, this raster-operation code makes BitBlt write the source pixels to the
    ''' destination unchanged, with no blending against what the destination already holds.
    ''' </summary>
    Const SRCCOPY As Integer = &HCC0020

End Class
