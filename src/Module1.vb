''' <summary>
''' One shared instance of each form is created when the module is first used, and the instances are
''' reused afterwards.
''' </summary>
Module Module1
    Public PortalGamen As New PortalGamen
    Public Sagyo As New Sagyo
    Public versionD As New versionDA
    Public F1 As New Form1
    Public F2 As New Form2
    Public F3 As New Form3
    Public F4 As New Form4
    Public F5 As New Form5
    Public F6 As New Form6
    Public F7 As New Form7
    Public F8 As New Form8
    Public F9 As New Form9
    Public F10 As New Form10
    Public F11 As New Form11
    Public F12 As New Form12
    Public F13 As New Form13
    Public F14 As New Form14
    Public F15 As New Form15
    Public F17 As New Form17
    Public F21 As New Form21
    Public F22 As New Form22
    Public Fln1 As New Formln1
    Public Fln2 As New Formln2
    Public FEX As New FormExtra1
    Public FEX2 As New FormExtra2
    Public FEX3 As New FormExtra3

    ''' The manual, looked up in the program's folder whatever the working directory.
    Public ReadOnly ManualPath As String = IO.Path.Combine(Application.StartupPath, "BIT_manual.pdf")

    ''' <summary>
    ''' STAThread is required by Windows Forms dialogs. The splash screen runs modally first, and
    ''' Sagyo becomes the main form after it ends, unless Quit ended it.
    ''' </summary>
    <STAThread()> _
    Sub main()
        If PortalGamen.ShowDialog() <> DialogResult.Abort Then Application.Run(Sagyo)
    End Sub

End Module
