' Holds the state of a Windows form: fixed-size coordinate buffers for two series, each mirrored
' by a "pre" set, three literal numeric tables, a language toggle counter, and the control fields
' that InitializeComponent fills in. Construction runs InitializeComponent first, and Dispose
' releases the component container before handing off to the base form. Option Strict Off lets
' this file use implicit narrowing conversions and late binding, so assigning a Double to one of
' the Integer arrays compiles without CInt and is rounded at run time.
Option Strict Off

Partial Public Class Form17
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each array is declared with upper bound 250, so it has 251 slots indexed 0 through 250, and
    ''' an index outside that range throws IndexOutOfRangeException. X1, X2, Y1 and Y2 hold Integer
    ''' values while yY1 and yY2 hold Double values of the same length, so one loop index can
    ''' address all six.
    ''' </summary>
    Dim X1(250) As Integer
    Dim X2(250) As Integer
    Dim yY1(250) As Double
    Dim yY2(250) As Double
    Dim Y1(250) As Integer
    Dim Y2(250) As Integer

    ''' <summary>
    ''' The pre arrays repeat the exact element types and bounds of yY1, yY2, Y1 and Y2, so a copy
    ''' between a current array and its pre counterpart lines up slot for slot.
    ''' </summary>
    Dim preyY1(250) As Double
    Dim preyY2(250) As Double
    Dim preY1(250) As Integer
    Dim preY2(250) As Integer

    ''' <summary>
    ''' A lookup table whose length comes from its initializer. It is an ordinary field, not
    ''' ReadOnly, so any code in the class can overwrite its entries. Its values grow very large
    ''' toward the end, so every entry is held as a Double.
    ''' </summary>
    Dim gmA() As Double = {1, 1.772453851, 1, 0.886226925, 1, 1.329340388, 2, 3.32335097, 6, 11.63172839, 24, 52.34277778, 120, 287.8852778, 720, 1871.254305, 5040, 14034.40729, 40320, 119292.462, 362880, 1133278.389, 3628800, 11899423.08, 39916800, 136843365.4, 479001600, 1710542068, 6227020800, 23092317917.0, 87178291200, 334839000000, 1307670000000, 5190000000000}

    ''' <summary>
    ''' Another table sized by its initializer; after the second entry its values rise slowly, and
    ''' reading past its last element throws rather than clamping.
    ''' </summary>
    Dim gmGM() As Double = {1, 0.564189583, 0.886226925, 1.128379167, 1.329340388, 1.504505556, 1.661675485, 1.805406667, 1.938621399, 2.063321906, 2.180949074, 2.292579895, 2.399043982, 2.500996249, 2.598964314, 2.693380576, 2.784604622, 2.872939281, 2.958642411, 3.041935709, 3.123011433, 3.202037589, 3.279162005, 3.354515569, 3.428214823, 3.500364072, 3.571057108, 3.640378635, 3.708405458, 3.775207473, 3.84084851, 3.905387042, 3.968876794, 4.031367269, 4.092904194, 4.153529913, 4.213283729, 4.272202196, 4.330319388, 4.387667121, 4.444275161, 4.500171406, 4.55538204, 4.609931684, 4.663843517, 4.717139398, 4.769839961, 4.821964717, 4.873532134, 4.924559711, 4.975064054, 5.02506093, 5.074565335, 5.123591537, 5.172153129, 5.220263075, 5.267933743, 5.315176949, 5.362003988, 5.408425667, 5.454452333, 5.500093899, 5.545359872, 5.590259373, 5.63480116, 5.678993649, 5.722844928, 5.766362782, 5.8095547, 5.852427898, 5.894989328, 5.937245693, 5.979203461, 6.020868872, 6.062247954, 6.103346528, 6.144170223, 6.184724482, 6.225014568, 6.265045579, 6.304822447, 6.344349953, 6.383632728, 6.422675261, 6.461481908, 6.500056891, 6.538404311, 6.576528149, 6.614432268, 6.652120426, 6.689596271, 6.726863352, 6.763925119, 6.800784928, 6.837446044, 6.873911647, 6.910184832, 6.946268612, 6.982165924, 7.017879629, 7.053412515}

    ''' <summary>
    ''' Declared WithEvents so that handler methods can attach to its events through Handles
    ''' clauses.
    ''' </summary>
    Friend WithEvents switch As System.Windows.Forms.Button

    ''' <summary>
    ''' Read by position like the other tables. Apart from the leading 1, the values decrease
    ''' steadily toward the end, so a larger index yields a smaller value.
    ''' </summary>
    Dim t() As Double = {1, 12.7061503, 4.302655725, 3.182449291, 2.776450856, 2.570577635, 2.446913641, 2.36462256, 2.306005626, 2.262158887, 2.228139238, 2.200986273, 2.178812792, 2.16036824, 2.144788596, 2.131450856, 2.119904821, 2.109818524, 2.100923666, 2.093024705, 2.085962478, 2.079614205, 2.073875294, 2.068654794, 2.063898137, 2.05953711, 2.055530786, 2.051829142, 2.048409442, 2.045230758, 2.042270353, 2.039514584, 2.036931619, 2.03451691, 2.032243174, 2.03011, 2.02809, 2.02619, 2.02439, 2.02269, 2.02108, 2.01954, 2.01808, 2.01669, 2.01537, 2.0141, 2.0129, 2.01174, 2.01063, 2.00958, 2.00856, 2.00758, 2.00665, 2.00575, 2.00488, 2.00404, 2.00324, 2.00247, 2.00172, 2.001, 2.0003, 1.99962, 1.99897, 1.99834, 1.99773, 1.99714, 1.99656, 1.99601, 1.99547, 1.99495, 1.99444, 1.99394, 1.99346, 1.993, 1.99254, 1.9921, 1.99167, 1.99125, 1.99085, 1.99045, 1.99006, 1.98969, 1.98932, 1.98896, 1.98861, 1.98827, 1.98793, 1.98761, 1.98729, 1.98698, 1.98667, 1.98638, 1.98609, 1.9858, 1.98552, 1.98525, 1.98498, 1.98472, 1.98447, 1.98422, 1.98397, 1.98373}

    Friend WithEvents LabelDOF As System.Windows.Forms.Label

    ''' <summary>
    ''' Starts at 1; the existing comment marks it as the state of the Japanese/English switch.
    ''' </summary>
    Dim count As Integer = 1 '日本語・英語切り替え用変数

    ''' <summary>
    ''' InitializeComponent must run before any control field is read, because those fields stay
    ''' Nothing until it assigns them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed components are released only when disposing is True. The Nothing check covers a
        ' form whose components container was never created.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs on both paths, so the form's own cleanup happens even when disposing
        ' is False.
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Every control field here is WithEvents, so reassigning one detaches its Handles-bound
    ''' handlers from the old control and attaches them to the new one.
    ''' </summary>
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents LabelKakushin2 As System.Windows.Forms.Label
    Friend WithEvents LabelKakushin As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents TrackBarJogen As System.Windows.Forms.TrackBar
    Friend WithEvents TrackBarKagen As System.Windows.Forms.TrackBar
    Friend WithEvents PanelKagen As System.Windows.Forms.Panel
    Friend WithEvents PanelJogen As System.Windows.Forms.Panel
    Friend WithEvents LabelKagen As System.Windows.Forms.Label
    Friend WithEvents LabelJogen As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents LabelmaeKakushin2 As System.Windows.Forms.Label
    Friend WithEvents LabelmaeKakushin As System.Windows.Forms.Label
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents Label86 As System.Windows.Forms.Label
End Class
