' Holds the form's fixed numeric lookup tables and paired coordinate buffers, plus its constructor
' and disposal. The constructor only builds the designer controls; the tables and buffers are
' filled by their field initializers before any other member of the form can read them.
Option Explicit On
Option Strict On
Imports System.Math
Imports System.Drawing.Drawing2D

Partial Public Class Form7
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' VB bounds are inclusive, so each buffer has 251 slots, indexed 0 to 250; callers must keep
    ''' point indexes within that range.
    ''' </summary>
    Dim X1(250), X2(250) As Integer
    ''' <summary>
    ''' These Double buffers have the same 0 to 250 bounds as the Integer buffers beside them, so
    ''' one index can address all of them together.
    ''' </summary>
    Dim yY1(250), yY2(250) As Double
    Dim Y1(250), Y2(250) As Integer
    ''' <summary>
    ''' Index 0 holds 1.0, and the entries rise steadily from index 1 onward; lookups should use an
    ''' integer index inside the array's length.
    ''' </summary>
    Dim gmGM() As Double = {1.0, 0.564189583, 0.886226925, 1.128379167, 1.329340388, 1.504505556, 1.661675485, 1.805406667,
                1.938621399, 2.063321906, 2.180949074, 2.292579895, 2.399043982, 2.500996249, 2.598964314, 2.693380576,
                2.784604622, 2.872939281, 2.958642411, 3.041935709, 3.123011433, 3.202037589, 3.279162005, 3.354515569,
                3.428214823, 3.500364072, 3.571057108, 3.640378635, 3.708405458, 3.775207473, 3.84084851, 3.905387042,
                3.968876794, 4.031367269, 4.092904194, 4.153529913, 4.213283729, 4.272202196, 4.330319388, 4.387667121,
                4.444275161, 4.500171406, 4.55538204, 4.609931684, 4.663843517, 4.717139398, 4.769839961, 4.821964717,
                4.873532134, 4.924559711, 4.975064054, 5.02506093, 5.074565335, 5.123591537, 5.172153129, 5.220263075,
                5.267933743, 5.315176949, 5.362003988, 5.408425667, 5.454452333, 5.500093899, 5.545359872, 5.590259373,
                5.63480116, 5.678993649, 5.722844928, 5.766362782, 5.8095547, 5.852427898, 5.894989328, 5.937245693,
                5.979203461, 6.020868872, 6.062247954, 6.103346528, 6.144170223, 6.184724482, 6.225014568, 6.265045579,
                6.304822447, 6.344349953, 6.383632728, 6.422675261, 6.461481908, 6.500056891, 6.538404311, 6.576528149,
                6.614432268, 6.652120426, 6.689596271, 6.726863352, 6.763925119, 6.800784928, 6.837446044, 6.873911647,
                6.910184832, 6.946268612, 6.982165924, 7.017879629, 7.053412515}

    ''' <summary>
    ''' Index 0 holds 1.0, and from index 1 the values fall and level off near 1.98, so larger
    ''' indexes change the result less and less.
    ''' </summary>
    Dim t As Double() = {1.0, 12.7061503, 4.302655725, 3.182449291, 2.776450856, 2.570577635, 2.446913641, 2.36462256,
            2.306005626, 2.262158887, 2.228139238, 2.200986273, 2.178812792, 2.16036824, 2.144788596, 2.131450856,
            2.119904821, 2.109818524, 2.100923666, 2.093024705, 2.085962478, 2.079614205, 2.073875294, 2.068654794,
            2.063898137, 2.05953711, 2.055530786, 2.051829142, 2.048409442, 2.045230758, 2.042270353, 2.039514584,
            2.036931619, 2.03451691, 2.032243174, 2.03011, 2.02809, 2.02619, 2.02439, 2.02269, 2.02108, 2.01954,
            2.01808, 2.01669, 2.01537, 2.0141, 2.0129, 2.01174, 2.01063, 2.00958, 2.00856, 2.00758, 2.00665,
            2.00575, 2.00488, 2.00404, 2.00324, 2.00247, 2.00172, 2.001, 2.0003, 1.99962, 1.99897, 1.99834,
            1.99773, 1.99714, 1.99656, 1.99601, 1.99547, 1.99495, 1.99444, 1.99394, 1.99346, 1.993, 1.99254,
            1.9921, 1.99167, 1.99125, 1.99085, 1.99045, 1.99006, 1.98969, 1.98932, 1.98896, 1.98861, 1.98827,
            1.98793, 1.98761, 1.98729, 1.98698, 1.98667, 1.98638, 1.98609, 1.9858, 1.98552, 1.98525, 1.98498,
            1.98472, 1.98447, 1.98422, 1.98397, 1.98373}

    ''' <summary>
    ''' Starts at 1 rather than 0.
    ''' </summary>
    Dim count As Integer = 1

    'Windows フォーム デザイナで必要です。

    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Only an explicit Dispose call passes True, so the designer container's components are
        ' released only then, and only when a container exists.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base form releases its own resources on both paths, after the components have been
        ' released.
        MyBase.Dispose(disposing)
    End Sub

End Class
