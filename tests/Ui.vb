Imports System.Runtime.CompilerServices
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Test helper: every test works in one fresh data folder, on the program's own default forms.
Friend Module Ui
    Private ordner As String

    ' The program's default instances, as its own code reaches them (Form1., Konfig. ...).
    Public ReadOnly Property F As telbeZa.My.MyProject.MyForms
        Get
            Return telbeZa.My.MyProject.Forms
        End Get
    End Property

    ' A new, empty data folder as working folder; returns it with a trailing separator.
    Public Function NeuerOrdner() As String
        ordner = Path.Combine(Path.GetTempPath(), "telbeZa-test-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(ordner)
        Environment.CurrentDirectory = ordner
        Return ordner & Path.DirectorySeparatorChar
    End Function

    ' A restart of the program: closes the windows a test may have used (their timers reach
    ' Form1), lets the messages of the closed windows pass, then gives new default instances.
    Public Sub Neu()
        RemoveHandler Application.ThreadException, AddressOf Verworfen
        AddHandler Application.ThreadException, AddressOf Verworfen
        With F
            For Each fo As Form In { .m_Agenten, .m_WQview, .m_SWQQview, .m_IVR, .m_RRliste, .m_BCconf, .m_Braille, .m_Konfig, .m_DashBoard}
                If fo IsNot Nothing AndAlso fo.IsHandleCreated Then fo.Close()
            Next
        End With
        Pump(100)
        F.Agenten = Nothing
        F.WQview = Nothing
        F.SWQQview = Nothing
        F.IVR = Nothing
        F.RRliste = Nothing
        F.BCconf = Nothing
        F.Braille = Nothing
        F.Konfig = Nothing
        F.DashBoard = Nothing
        F.Form1 = Nothing
        Pump(200)
        F.Form1 = Nothing
    End Sub

    ' Mono still sends paint messages to the windows closed here; only those are dropped.
    Private Sub Verworfen(sender As Object, e As Threading.ThreadExceptionEventArgs)
        If TypeOf e.Exception IsNot ObjectDisposedException Then Throw e.Exception
    End Sub

    ' Lets the forms' timers and events run for the given time.
    Public Sub Pump(ms As Integer)
        Dim bis = DateTime.Now.AddMilliseconds(ms)
        Do
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop While DateTime.Now < bis
    End Sub

    ' Pumps until the condition holds or the time is up; returns the condition.
    Public Function Warte(bedingung As Func(Of Boolean), Optional ms As Integer = 5000) As Boolean
        Dim bis = DateTime.Now.AddMilliseconds(ms)
        Do
            If bedingung() Then Return True
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop While DateTime.Now < bis
        Return bedingung()
    End Function
End Module
