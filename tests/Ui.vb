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

    ' A restart of the program: hides the windows a test may have used and stops their timers,
    ' then gives new default instances. The old windows are not disposed: Mono still sends them
    ' paint messages, which a disposed window can't take.
    Public Sub Neu()
        With F
            For Each fo As Form In { .m_Form1, .m_Agenten, .m_WQview, .m_SWQQview, .m_IVR, .m_RRliste, .m_BCconf, .m_Braille, .m_Konfig, .m_DashBoard}
                If fo IsNot Nothing AndAlso Not fo.IsDisposed Then
                    fo.Hide()
                    Dim c = fo.GetType().GetField("components", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(fo)
                    If c IsNot Nothing Then c.Dispose()
                End If
            Next
            Pump(200)
            .m_Form1 = Nothing
            .m_Agenten = Nothing
            .m_WQview = Nothing
            .m_SWQQview = Nothing
            .m_IVR = Nothing
            .m_RRliste = Nothing
            .m_BCconf = Nothing
            .m_Braille = Nothing
            .m_Konfig = Nothing
            .m_DashBoard = Nothing
        End With
    End Sub

    ' A click on an item of the main window's menu, in the order a real click has: the menu's
    ' ItemClicked (Mono's PerformClick raises none), then CheckOnClick turns the item's tick.
    Public Sub Menue(name As String)
        Dim m = F.Form1.ConMS1, i As ToolStripMenuItem = m.Items(name)
        GetType(ToolStrip).GetMethod("OnItemClicked", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(m, {New ToolStripItemClickedEventArgs(i)})
        If i.CheckOnClick Then i.Checked = Not i.Checked
        Pump(100)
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
