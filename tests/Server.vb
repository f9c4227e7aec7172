' Test helper: the stand-in queue server (stubs/QueueServer, built with the tests) run with mono on a
' free 127.0.0.1 port (and a second one as master server) with stubs/QueueServer/example-data.txt.
' Tippe types a line on its console (the telephone system); Ausgabe is what it printed (it echoes
' every client line as "<line").
Public Class Server
    Implements IDisposable

    Public ReadOnly Port, MPort As Integer
    Private p As Process
    Private ReadOnly aus As New Text.StringBuilder

    Public Sub New()
        Dim l As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0), m As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        l.Start()
        m.Start()
        Port = CType(l.LocalEndpoint, Net.IPEndPoint).Port
        MPort = CType(m.LocalEndpoint, Net.IPEndPoint).Port
        l.Stop()
        m.Stop()
        Start()
    End Sub

    ' Starts the server and waits for its "READY" line.
    Public Sub Start()
        Dim ordner = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../../stubs/QueueServer")) & "/"
        Dim si As New ProcessStartInfo("mono", """" & ordner & "bin/Debug/net48/QueueServer.exe"" " & Port & " " & MPort &
            " --data """ & ordner & "example-data.txt"" --dir """ & Path.Combine(Path.GetTempPath(), "telbeZa-srv-" & Port) & """") With {
            .UseShellExecute = False, .RedirectStandardInput = True, .RedirectStandardOutput = True}
        p = Process.Start(si)
        AddHandler p.OutputDataReceived, Sub(s, e)
                                             SyncLock aus
                                                 aus.AppendLine(e.Data)
                                             End SyncLock
                                         End Sub
        p.BeginOutputReadLine()
        If Not Ui.Warte(Function() Ausgabe.Contains("READY"), 20000) Then Throw New Exception("stand-in server not ready")
    End Sub

    Public ReadOnly Property Ausgabe As String
        Get
            SyncLock aus
                Return aus.ToString()
            End SyncLock
        End Get
    End Property

    Public Sub Tippe(zeile As String)
        p.StandardInput.WriteLine(zeile)
        p.StandardInput.Flush()
    End Sub

    Public Sub Stopp()
        If p Is Nothing OrElse p.HasExited Then Exit Sub
        p.Kill()
        p.WaitForExit()
        SyncLock aus
            aus.Clear()
        End SyncLock
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Stopp()
    End Sub
End Class
