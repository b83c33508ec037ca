' Declares the state behind a form that plots two charts, a lower and an upper one, and imports
' the GDI BitBlt function for copying pixel blocks between device contexts. Each chart keeps
' parallel arrays: yY1 and yY2 hold Double values in chart units, and Y1 and Y2 hold the matching
' Integer PictureBox coordinates. X1 is the only horizontal coordinate array, and maxY1 and maxY2
' hold the largest chart value for scaling. The pre-prefixed arrays and maxima mirror these
' shapes, so one earlier set can be kept next to the current one. Drawing goes to the memoryImage
' bitmap, and SRCCOPY makes BitBlt copy source pixels unchanged.
Imports System.Runtime.InteropServices

Partial Public Class Form15
    Inherits System.Windows.Forms.Form

#Region "変数宣言"
    ''' <summary>
    ''' Declared without bounds, so it is Nothing until it is ReDim'd or assigned, and indexing it
    ''' before then throws a NullReferenceException.
    ''' </summary>
    Public F15_form() As Form15

    ' 地合いなどを記録する変数
    Dim jiyuDo As Long
    Dim hehoWa As Double            ' 指定した時間に合わせたバーが移動する座標　下グラフ
    Dim hehoWa2 As Double           ' 指定した時間に合わせたバーが移動する座標　上グラフ
    Dim sampleSu As Long
    Dim bunsan As Double
    Dim heikin As Double
    Dim myu As Double
    ''' <summary>
    ''' Entry k holds Γ(k/2) for k up to 33, the same table as Form14. Entry 0 is a filler 1.
    ''' </summary>
    Dim gmA() As Double = {1, 1.772453851, 1, 0.886226925, 1, 1.329340388, 2, 3.32335097, 6, 11.63172839, 24, 52.34277778, 120, 287.8852778, 720, 1871.254305, 5040, 14034.40729, 40320, 119292.462, 362880, 1.133278389E+6, 3.6288E+6, 11899423.08, 39916800, 136843365.4, 479001600, 1710542068, 6227020800, 23092317917, 87178291200, 334839000000, 1307670000000, 5190000000000}             ' 入力されたデータのグラフが動く
    Dim maeshakudo As Long          ' // スクロールバーの際に使用
    Dim maeshakudo2 As Long         '
    Dim shakudo As Double
    Dim shakudo2 As Double
    Dim maejiyuDo As Long
    Dim i As Integer
    ''' <summary>
    ''' An upper bound of 250 gives 251 slots, indices 0 through 250. Every per-point array here
    ''' uses that bound, so one loop over that range reaches matching entries in all of them.
    ''' </summary>
    Dim X1(250) As Integer

    ' Y座標の変数
    ' チャート用、Pictureboxの座標に使用
    ' XGraph用
    '　　　　　ﾁｬｰﾄ用　　（使用単位)
    Dim yY1(250) As Double ' 距離に起因　　（グラフ用)
    ''' <summary>
    ''' Holds whole pixels, unlike yY1, so two close chart values can land on the same pixel row.
    ''' </summary>
    Dim Y1(250) As Integer             ' PictureBox座標に使用
    Dim maxY1 As Double             ' 最大の座標値を含む　最小はおそらく０で固定
    ' YGraph用
    Dim yY2(250) As Double
    Dim Y2(250) As Integer
    Dim maxY2 As Double
    ' 記録用データを記録
    Dim preyY1(250) As Double
    ''' <summary>
    ''' Has the same type and bounds as Y1, so a whole copy of Y1 fits here without resizing.
    ''' </summary>
    Dim preY1(250) As Integer
    Dim premaxY1 As Double
    Dim preyY2(250) As Double
    Dim preY2(250) As Integer
    Dim premaxY2 As Double
    Dim maxY As Double
    Dim sc As Double                ' 縮尺に使う(単位は1cm:50gammaなど)最終的に目盛に使う
    Dim sci As Integer
    Dim daii As Integer
    ' 前回の平均を記録する変数
    Dim preheikin As Double
    Dim preheikin2 As Double
    ' 観測平均　自然な背景を測る変数
    Dim kansokuheikin As Double
    Dim kansokuheikin2 As Double

    ''' <summary>
    ''' Declared apart from the other controls but still WithEvents, so any Handles switch.Click
    ''' method is attached when a Button is stored here and detached when it is replaced or set to
    ''' Nothing.
    ''' </summary>
    Friend WithEvents switch As Button

    Dim n As Integer
    Dim count As Integer = 1
#End Region

    ''' <summary>
    ''' Has no initializer, so it stays Nothing until something assigns it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' All control setup is left to InitializeComponent, and nothing else runs here, so every field
    ''' above starts from its declaration default.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Every control field is WithEvents, so Handles clauses follow whichever instance the field
    ''' currently holds, and storing a new control moves those handlers to it.
    ''' </summary>
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents maeshakuBar As System.Windows.Forms.TrackBar
    Friend WithEvents NumericUpDown1 As System.Windows.Forms.NumericUpDown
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
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    ''' <summary>
    ''' As a TrackBar it reports only whole-number positions between its Minimum and Maximum, so
    ''' anything read from it changes in discrete steps.
    ''' </summary>
    Friend WithEvents yokoScaleBar As System.Windows.Forms.TrackBar
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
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

    ''' <summary>
    ''' メモリ描画先
    ''' </summary>
    Private memoryImage As Bitmap

    ''' <summary>
    ''' 描画定数
    ''' </summary>
    Private Const SRCCOPY As Integer = &HCC0020

    ''' <summary>
    ''' 描画APIの宣言
    ''' </summary>
    <DllImport("gdi32.dll")>
    Private Shared Function BitBlt(
        ByVal hdcDest As IntPtr,
        ByVal nXDest As Integer,
        ByVal nYDest As Integer,
        ByVal nWidth As Integer,
        ByVal nHeight As Integer,
        ByVal hdcSrc As IntPtr,
        ByVal nXSrc As Integer,
        ByVal nYSrc As Integer,
        ByVal dwRop As Integer) As Boolean
    End Function

End Class
