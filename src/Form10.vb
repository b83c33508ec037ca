' Declares the fields, controls and Win32 import behind a Windows Forms window, with a constructor
' that only builds its controls. Long and Double fields hold numbers that the form's methods share
' between calls. A Decimal table grows steeply: entry 8 is 6 = 3!, and its last entry, about
' 5.74e28, sits just under Decimal's ceiling of about 7.92e28, so one more entry would not fit.
' Fixed 251-slot arrays hold integer and double series with their maxima and a scale. BitBlt and a
' Bitmap field sit beside them for pixel copies between device contexts.
Partial Public Class Form10
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared without bounds, so this array is Nothing until a ReDim or an assignment gives it
    ''' elements.
    ''' </summary>
    Public F10_form() As Form10

    ''' <summary>
    ''' These three are Long, so they hold whole numbers only; in VB, dividing them with / still
    ''' yields a Double, while \ would truncate.
    ''' </summary>
    Private jiyuDo As Long
    Private jiyuDo2 As Long
    Private jiyuDo3 As Long
    Private hehoWa As Double
    ''' <summary>
    ''' sampleSu is a Long among Double fields, so a fractional value converted into it is rounded
    ''' to a whole number.
    ''' </summary>
    Private sampleSu As Long
    Private bunsan As Double
    Private heikin As Double
    Private myu As Double
    ' gmA(k) = Γ(k/2), k = 0..57 (entry 0 is a filler 1), the same table as Form11.
    Private gmA() As Decimal = {1D, 1.772453851D, 1D, 0.886226925D, 1D, 1.329340388D, 2D, 3.32335097D, 6D, 11.63172839D, 24D, 52.34277778D, 120D, 287.8852778D, 720D, 1871.254305D, 5040D, 14034.40729D, 40320D, 119292.462D, 362880D, 1133278.389D, 3628800D, 11899423.08D, 39916800D, 136843365.4D, 479001600D, 1710542068D, 6227020800D, 23092317917D, 87178291200D, 334838609800D, 1307674368000D, 5189998452000D, 20922789880000D, 85634974460000D, 355687428000000D, 1498612053000000D, 6402373704000000D, 27724322980000000D, 121645100400000000D, 540624298100000000D, 2432902007700000000D, 11082798110000000000D, 51090942160000000000D, 238280159400000000000D, 1124000728000000000000D, 5361303586000000000000D, 25852016730000000000000D, 125990634300000000000000D, 620448401600000000000000D, 3086768540000000000000000D, 15511210040000000000000000D, 78712648770000000000000000D, 403291461050000000000000000D, 2085885192000000000000000000D, 10888869450000000000000000000D, 57361842789000000000000000000D}
    ''' <summary>
    ''' Both are Long like the jiyuDo fields, so they take whole values only.
    ''' </summary>
    Private shakudo As Long
    Private maejiyuDo As Long
    Private preheikin As Double
    Private preheikin2 As Double
    Private preheikin3 As Double
    Private kansokuheikin As Double
    Private kansokuheikin2 As Double
    Private kansokuheikin3 As Double
    ''' <summary>
    ''' As a form-level field, i keeps its value between calls and is shared by every method here
    ''' that uses it, so a loop over i that calls another method also using i sees its counter
    ''' changed.
    ''' </summary>
    Private i As Integer
    ''' <summary>
    ''' In VB the 250 is the upper bound, so each of these arrays has 251 slots, indices 0 to 250;
    ''' the Integer ones round values converted from Double to even on a tie, so 2.5 becomes 2.
    ''' </summary>
    Private X1(250) As Integer
    Private yY1(250) As Double
    Private Y1(250) As Integer
    ''' <summary>
    ''' maxY1, maxY2 and maxY start at 0 until assigned, so a maximum taken against them never falls
    ''' below 0.
    ''' </summary>
    Private maxY1 As Double
    Private yY2(250) As Double
    Private Y2(250) As Integer
    Private maxY2 As Double
    Private maxY As Double
    Private sc As Double
    Private sci As Integer

    ''' <summary>
    ''' WithEvents lets Handles clauses bind to this field; assigning a new button to it detaches
    ''' those handlers from the old one and attaches them to the new one.
    ''' </summary>
    Friend WithEvents switch As System.Windows.Forms.Button

    Private daii As Integer '//ぐるぐるデータの個数

    Friend WithEvents Panel5 As Panel

    ''' <summary>
    ''' Dim at class level is Private, and count starts at 1 rather than 0 for each new form.
    ''' </summary>
    Dim count As Integer = 1

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' InitializeComponent must run first here, since the control fields stay Nothing until it
    ''' assigns them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label15 As System.Windows.Forms.Label
    ''' <summary>
    ''' NumericUpDown.Value is Decimal and stays within Minimum to Maximum, so storing it in a Long
    ''' or Double field needs a conversion.
    ''' </summary>
    Friend WithEvents NumericUpDown1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Labelheihouwa As System.Windows.Forms.Label
    ''' <summary>
    ''' TrackBar.Value is an Integer clamped to the bar's Minimum to Maximum range.
    ''' </summary>
    Friend WithEvents heihouwaBar As System.Windows.Forms.TrackBar
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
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
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents probValue As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents LabelJogen As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label203 As System.Windows.Forms.Label
    Friend WithEvents Label202 As System.Windows.Forms.Label
    Friend WithEvents Label201 As System.Windows.Forms.Label

    Private memoryImage As System.Drawing.Bitmap
    ''' <summary>
    ''' The standard GDI SRCCOPY raster code passed as dwRop copies source pixels unchanged onto the
    ''' destination.
    ''' </summary>
    Private Const SRCCOPY As Integer = 13369376
    Private r As String
    Private s As String

    ''' <summary>
    ''' Copies a rectangle of pixels from the source device context to the destination and returns
    ''' False when the copy fails.
    ''' </summary>
    <System.Runtime.InteropServices.DllImport("gdi32.dll", EntryPoint:="BitBlt")>
    Private Shared Function BitBlt(ByVal hdcDest As IntPtr, ByVal nXDest As Integer, ByVal nYDest As Integer, ByVal nWidth As Integer, ByVal nHeight As Integer, ByVal hdcSrc As IntPtr, ByVal nXSrc As Integer, ByVal nYSrc As Integer, ByVal dwRop As Integer) As Boolean
    End Function

End Class
