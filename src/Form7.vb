' Declares the form-level state of a Windows Forms window: Double and Long fields for prior and
' observed-data statistics, companion fields whose names end in 2, references to the window's
' controls, an off-screen bitmap and a GDI BitBlt import with its copy constant. Every field is
' declared without an initializer, so numbers start at 0 and references at Nothing under Visual
' Basic defaults until a member of this partial class assigns them. Because they sit at class
' level, any method of the form shares the same values, and a value written by one method stays
' visible to the next.
Imports System.Runtime.InteropServices

Partial Public Class Form7
    Inherits System.Windows.Forms.Form

#Region "大域変数"
    ''' <summary>
    ''' Array declared without a size, so it is Nothing until it is ReDim'd or assigned, and
    ''' indexing it before then throws.
    ''' </summary>
    Public F7_form() As Form7

    ''' <summary>
    ''' Class-level Integer rather than a local, so its value carries over between calls that use
    ''' it.
    ''' </summary>
    Dim i As Integer
    Dim maxY1 As Double
    Dim maxY2 As Double
    Dim preheikin As Double '事前分布の平均
    Dim preheikin2 As Double '事前分布の平均の2乗　計算しやすさを考慮
    Dim presamSu As Long '事前サンプルの数
    ''' <summary>
    ''' Long tops out near 9.2e18, so the stored square stays exact while the count is below about
    ''' 3.04e9; for example a count of 40 gives 1600.
    ''' </summary>
    Dim presamSu2 As Long '事前サンプルの数の2乗　計算しやすさのため
    Dim prejiyuDo As Long '事前分布の自由度
    ''' <summary>
    ''' The companion field on the next line is declared with the same Double type, keeping a second
    ''' copy alongside this one.
    ''' </summary>
    Dim maeshaku As Double '事前の精度τ０
    Dim maeshaku2 As Double
    Dim sampleSu As Long 'サンプルの数
    Dim sampleSu2 As Long
    Dim kansokuheikin As Double '事前分布の平均
    Dim kansokuheikin2 As Double
    Dim hehoWa As Double '観測データの偏差平方和
    Dim hehoWa2 As Double '観測の偏差平方和
    Dim jiyuDo As Long '統計量の自由度
    Dim heikin As Double '統計量の平均
    Dim heikin2 As Double
    Dim Sa As Double '統計量の標準偏差
    Dim myu As Double 'μ
    Dim n As Double 'n^
    Dim n1 As Double 'n1^
    Dim n0 As Double
    Dim nn As Double 'nN^
    Dim n2 As Double 'n2
    Dim nnn1 As Double 'n^N^_1
    Dim nnn2 As Double 'n^N^_2
    Dim ramuda1 As Double 'λ1
    Dim preramuda1 As Double 'λ^1 二群にて必要な偏差平方和を計算
    Dim ramuda11 As Double '各グループの偏差平方和を計算し、それぞれλ1,λ2に代入(用、平均×サンプル数を代入)
    Dim ramuda12 As Double '再代入する際にℓN ̈ =ℓN ^にする必要があるから
    Dim prebunsan As Double '事前分布の分散　グラフの表示、事前精度の計算に当たって必要
    Dim bunsan As Double '分散　（+グラフの表示、事後精度の計算に当たって必要）

    ''' <summary>
    ''' Integer, unlike most numeric fields here, which are Double.
    ''' </summary>
    Dim maeJ As Integer '昨日決定された任意のJ
    Dim maeJ2 As Integer

    ''' <summary>
    ''' These seven fields (cos2, sin2, f1, f2, a, b, bb) are matched one for one, in order and
    ''' type, by the seven pre-prefixed fields that follow.
    ''' </summary>
    Dim cos2 As Double
    Dim sin2 As Double
    Dim f1 As Double
    Dim f2 As Double
    Dim a As Double
    Dim b As Double
    ''' <summary>
    ''' bb is the only Integer in this group, and its partner pbb matches it.
    ''' </summary>
    Dim bb As Integer
    ''' <summary>
    ''' Mirror copies of the group above, kept as separate storage so both sets of values can exist
    ''' at once.
    ''' </summary>
    Dim precos2 As Double
    Dim presin2 As Double
    Dim pref1 As Double
    Dim pref2 As Double
    Dim pa As Double
    Dim pb As Double
    Dim pbb As Integer

    '連動スイッチ
    Friend WithEvents switch As Button

    '非心度用分布描画用　
    Friend WithEvents LabelXin As Label
    ''' <summary>
    ''' Declared WithEvents, so Handles clauses in this class can bind to these labels' events.
    ''' </summary>
    Friend WithEvents LabelLumdaNyu As Label
    Friend WithEvents LabelEV_DOF As Label

#End Region

#Region "生成コード"
    ''' <summary>
    ''' Container field of the kind the Windows Forms designer pattern uses to hold components.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents NumericUpDown1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents heihouwaBar As System.Windows.Forms.TrackBar
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Labela As System.Windows.Forms.Label
    Friend WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents maeHeikinBar As System.Windows.Forms.TrackBar
    Friend WithEvents LabelmaeHeikin As System.Windows.Forms.Label
    Friend WithEvents maeshakuBar As System.Windows.Forms.TrackBar
    Friend WithEvents kansokuheikinBar As System.Windows.Forms.TrackBar
    Friend WithEvents Labelkansokuheikin As System.Windows.Forms.Label
    Friend WithEvents Labelheihouwa As System.Windows.Forms.Label
    Friend WithEvents Labelmaeshaku As System.Windows.Forms.Label
    Friend WithEvents Label101 As System.Windows.Forms.Label
    Friend WithEvents Label104 As System.Windows.Forms.Label
    Friend WithEvents Label105 As System.Windows.Forms.Label
    Friend WithEvents Label106 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents LabelKakushin2 As System.Windows.Forms.Label
    Friend WithEvents LabelKakushin As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents TrackBarJogen As System.Windows.Forms.TrackBar


#End Region

    ''' <summary>
    ''' Nothing until assigned; a Bitmap holds a GDI+ resource and is IDisposable.
    ''' </summary>
    Private memoryImage As Bitmap
    'declare memcopy
    <DllImport("gdi32.dll")> _
    Private Shared Function BitBlt(ByVal hdcDest As IntPtr, _
                                ByVal nXDest As Integer, _
                                ByVal nYDest As Integer, _
                                ByVal nWidth As Integer, _
                                ByVal nHeight As Integer, _
                                ByVal hdcSrc As IntPtr, _
                                ByVal nXSrc As Integer, _
                                ByVal nYSrc As Integer, _
                                ByVal dwRop As Integer) As Boolean
    End Function
    ''' <summary>
    ''' GDI raster-operation code for BitBlt that copies the source rectangle straight onto the
    ''' destination.
    ''' </summary>
    Private Const SRCCOPY As Integer = &HCC0020

End Class
