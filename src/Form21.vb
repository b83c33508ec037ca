' Holds the state for a statistics form that plots two background asymptotic-variance curves, m1
' and m2, and keeps the smaller, earlier curve for each. Each curve is stored twice, as Double
' values and as Integer drawing coordinates, with per-curve maxima used to scale one into the
' other. Prior-side fields (pre and jizen) sit beside sample-side fields such as the sample count,
' observed means, sums of squares and degrees of freedom, so the form's calculations can read both
' sets. Fixed lookup tables support the gamma and t calculations. A GDI BitBlt import and a Bitmap
' field support copying the form's pixels into an image.
Imports System.Runtime.InteropServices

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form21
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handler methods bind to these controls' events through Handles clauses;
    ''' assigning a different control to one of these fields at run time moves those handlers to the
    ''' new control.
    ''' </summary>
    Friend WithEvents RadioButton2 As RadioButton
    Friend WithEvents RadioButton3 As RadioButton
    Friend WithEvents keisanBar1 As TrackBar
    Friend WithEvents Label3 As Label
    Friend WithEvents keisanLabel As Label
    Friend WithEvents LabelAt As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents Label19 As Label
    Friend WithEvents Label20 As Label
    Friend WithEvents Label21 As Label
    Friend WithEvents ButtonPO As Button
    Friend WithEvents Label22 As Label
    Friend WithEvents LabelABX1 As Label
    Friend WithEvents LabelABX2 As Label

    ''' <summary>
    ''' The bound of 3 gives four slots, indices 0 through 3, and each starts as Nothing until a
    ''' form is assigned to it.
    ''' </summary>
    Public F21_form(3) As Form21
    Dim i As Integer
    Dim ii As Integer

    ''' <summary>
    ''' Every curve array has upper bound 250, so it holds 251 points, indices 0 through 250, and a
    ''' loop over one must include 250.
    ''' </summary>
    Dim X1(250) As Integer    '背景漸近分散曲線分m1描画用
    Dim X2(250) As Integer    '背景漸近分散曲線分m2描画用
    ''' <summary>
    ''' The Integer arrays Y1 and Y2 are built from these Double values, so a changed value only
    ''' appears on screen once its Integer counterpart is recomputed.
    ''' </summary>
    Dim yY1(250) As Double    '背景漸近分散曲線分m1
    Dim yY2(250) As Double    '背景漸近分散曲線分m2
    Dim Y1(250) As Integer    '背景漸近分散曲線分m1（描画用）
    Dim Y2(250) As Integer    '背景漸近分散曲線分m2（描画用）
    Dim maxY1 As Double = 1    ' Paint's starting value; the handlers divide by it before the first paint
    Dim maxY2 As Double
    ''' <summary>
    ''' These pre arrays follow the same 0 to 250 layout as the current curves, so the same index
    ''' refers to the same horizontal position in both.
    ''' </summary>
    Dim preyY1(250) As Double   '背景漸近分散曲線分m1小さい方
    Dim preyY2(250) As Double   '背景漸近分散曲線分m2小さい方
    Dim preY1(250) As Integer    '背景漸近分散曲線分m1小さい方（描画用）
    Dim preY2(250) As Integer    '背景漸近分散曲線分m2小さい方（描画用）
    Dim premaxY1 As Double        '大域局面の漸近分散最大値の記録（描画用）
    Dim premaxY2 As Double        '大域局面の漸近分散最大値の記録（描画用）

    ''' <summary>
    ''' gmA has 34 entries, indices 0 to 33, and gmGM has 101, indices 0 to 100; an index outside
    ''' those ranges raises IndexOutOfRangeException. They are Double because several later entries
    ''' are larger than Integer can hold.
    ''' </summary>
    Dim gmA() As Double = {1, 1.772453851, 1, 0.886226925, 1, 1.329340388, 2, 3.32335097, 6, 11.63172839, 24, 52.34277778, 120, 287.8852778, 720, 1871.254305, 5040, 14034.40729, 40320, 119292.462, 362880, 1133278.389, 3628800, 11899423.08, 39916800, 136843365.4, 479001600, 1710542068.0, 6227020800.0, 23092317917.0, 87178291200.0, 334839000000.0, 1307670000000.0, 5190000000000.0}  'ガンマ関数の計算に必要な定数A
    Dim gmGM() As Double = {1, 0.564189583, 0.886226925, 1.128379167, 1.329340388, 1.504505556, 1.661675485, 1.805406667, 1.938621399, 2.063321906, 2.180949074, 2.292579895, 2.399043982, 2.500996249, 2.598964314, 2.693380576, 2.784604622, 2.872939281, 2.958642411, 3.041935709, 3.123011433, 3.202037589, 3.279162005, 3.354515569, 3.428214823, 3.500364072, 3.571057108, 3.640378635, 3.708405458, 3.775207473, 3.84084851, 3.905387042, 3.968876794, 4.031367269, 4.092904194, 4.153529913, 4.213283729, 4.272202196, 4.330319388, 4.387667121, 4.444275161, 4.500171406, 4.55538204, 4.609931684, 4.663843517, 4.717139398, 4.769839961, 4.821964717, 4.873532134, 4.924559711, 4.975064054, 5.02506093, 5.074565335, 5.123591537, 5.172153129, 5.220263075, 5.267933743, 5.315176949, 5.362003988, 5.408425667, 5.454452333, 5.500093899, 5.545359872, 5.590259373, 5.63480116, 5.678993649, 5.722844928, 5.766362782, 5.8095547, 5.852427898, 5.894989328, 5.937245693, 5.979203461, 6.020868872, 6.062247954, 6.103346528, 6.144170223, 6.184724482, 6.225014568, 6.265045579, 6.304822447, 6.344349953, 6.383632728, 6.422675261, 6.461481908, 6.500056891, 6.538404311, 6.576528149, 6.614432268, 6.652120426, 6.689596271, 6.726863352, 6.763925119, 6.800784928, 6.837446044, 6.873911647, 6.910184832, 6.946268612, 6.982165924, 7.017879629, 7.053412515}     'ガンマ関数の計算に必要な定数GM
    ''' <summary>
    ''' There are 102 entries, indices 0 to 101. From index 1 onward the values fall steadily, and
    ''' index 0 holds 1.
    ''' </summary>
    Dim t() As Double = {1, 12.7061503, 4.302655725, 3.182449291, 2.776450856, 2.570577635, 2.446913641, 2.36462256, 2.306005626, 2.262158887, 2.228139238, 2.200986273, 2.178812792, 2.16036824, 2.144788596, 2.131450856, 2.119904821, 2.109818524, 2.100923666, 2.093024705, 2.085962478, 2.079614205, 2.073875294, 2.068654794, 2.063898137, 2.05953711, 2.055530786, 2.051829142, 2.048409442, 2.045230758, 2.042270353, 2.039514584, 2.036931619, 2.03451691, 2.032243174, 2.03011, 2.02809, 2.02619, 2.02439, 2.02269, 2.02108, 2.01954, 2.01808, 2.01669, 2.01537, 2.0141, 2.0129, 2.01174, 2.01063, 2.00958, 2.00856, 2.00758, 2.00665, 2.00575, 2.00488, 2.00404, 2.00324, 2.00247, 2.00172, 2.001, 2.0003, 1.99962, 1.99897, 1.99834, 1.99773, 1.99714, 1.99656, 1.99601, 1.99547, 1.99495, 1.99444, 1.99394, 1.99346, 1.993, 1.99254, 1.9921, 1.99167, 1.99125, 1.99085, 1.99045, 1.99006, 1.98969, 1.98932, 1.98896, 1.98861, 1.98827, 1.98793, 1.98761, 1.98729, 1.98698, 1.98667, 1.98638, 1.98609, 1.9858, 1.98552, 1.98525, 1.98498, 1.98472, 1.98447, 1.98422, 1.98397, 1.98373}


    ''' <summary>
    ''' Most prior-side quantities come as a pair, a plain field and a 2-suffixed field, in the same
    ''' way the curve arrays pair m1 and m2.
    ''' </summary>
    Dim preheikin As Double
    Dim preheikin2 As Double
    Dim presamSu As Long
    Dim prejiyuDo As Long
    Dim maeshaku As Double      '事前尺度母数初期値
    Dim maeshaku2 As Double      '事前尺度母数初期値
    Dim jizenmaeshaku As Double      '事前尺度母数初期値
    Dim jizenmaeshaku2 As Double      '事前尺度母数初期値

    Dim sampleSu As Long
    Dim kansokuheikin As Double
    Dim kansokuheikin2 As Double
    Dim hehoWa As Double
    Dim hehoWa2 As Double
    Dim jiyuDo As Long
    Dim heikin As Double
    Dim heikin2 As Double
    Dim Sa As Double        'ガンマ関数
    Dim HS As Integer       'ガンマ関数
    Dim myu As Double
    Dim n As Double         '標本数
    Dim n1 As Double
    Dim n0 As Double
    Dim nn As Double
    Dim n2 As Double
    Dim nnn1 As Double
    Dim nnn2 As Double
    Dim ramuda1 As Double
    Dim ramuda2 As Double
    Dim prebunsan As Double
    Dim bunsan As Double

    Dim maeJ As Integer
    Dim menseki As Integer
    Dim jigoMenseki As Double
    Dim jizenMenseki As Double
    Dim jigoMenseki2 As Double
    Dim jizenMenseki2 As Double
    '######################## 20190718 追加
    Private memoryImage As Bitmap
    ''' <summary>
    ''' Binds the Win32 GDI BitBlt function, which copies a rectangle of pixels between two device
    ''' contexts and returns False on failure; the caller must obtain and release both handles.
    ''' </summary>
    Private Declare Function BitBlt Lib "gdi32.dll" (ByVal hdcDest As IntPtr, ByVal nXDest As Integer, ByVal nYDest As Integer, ByVal nWidth As Integer, ByVal nHeight As Integer, ByVal hdcSrc As IntPtr, ByVal nXSrc As Integer, ByVal nYSrc As Integer, ByVal dwRop As Integer) As Boolean
    ''' <summary>
    ''' The raster operation code that copies source pixels directly to the destination without
    ''' blending.
    ''' </summary>
    Const SRCCOPY As Integer = &HCC0020
    '##################################

    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes MyBase.Dispose run even if disposing the components throws. On
        ' the finalizer path, where disposing is False, only the base cleanup runs.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
