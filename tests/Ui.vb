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
