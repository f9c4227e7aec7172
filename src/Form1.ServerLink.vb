' Keeps two TCP links open: one to the server (client, stream, streamw, streamr) and one to the
' master server (Mclient, Mstream, Mstreamw, Mstreamr). Each connect routine first looks up a
' local IP address through WMI. It then connects to the host and port typed into Konfig, sends a
' login line and starts the next unused listener thread. Listen and MListen block on ReadLine and
' pass each received line to the UI thread, which adds it to Arbeitsbuffer or MArbeitsbuffer. The
' send routines write one line each, while any failure clears the LinkOK flags, resets the retry
' counters, sets the first-start flags and appends a line to the event log.
Imports System
Imports System.IO
Imports System.Net
Imports System.Threading
Imports System.Net.Sockets
Imports System.Reflection
Imports Microsoft.Win32
Imports System.Speech.Synthesis

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' LinkOK is set to True before connecting; each failure path below sets it back to False, so
    ''' it reflects only the outcome of this attempt.
    ''' </summary>
    Private Sub ServerConnect()
        LinkOK = True
        Dim MyIP = ""
        Dim objWMIService As Object
        Dim objItems As Object
        Dim objItem As Object
        Try
            ' A late-bound WMI query lists the enabled adapters, and the first one with a
            ' non-empty first address wins; Exit Try leaves both the loop and the Try. If nothing
            ' matches or the query throws, MyIP stays empty and the login line carries no address.
            objWMIService = GetObject("winmgmts:")
            objItems = objWMIService.execquery("SELECT * FROM Win32_NetworkAdapterConfiguration WHERE IPEnabled = True")
            For Each objItem In objItems
                If objItem.IPAddress(0) <> "" Then
                    MyIP = objItem.IPAddress(0).ToString()
                    Exit Try
                End If
            Next
        Catch ex As Exception
            ' The event log is opened in append mode under file number 99 and closed straight
            ' after each line, so every log write in this file can reuse that number.
            FileOpen(99, Pfad & "telbeZas_Event_Log.txt", OpenMode.Append, OpenAccess.ReadWrite)
            PrintLine(99, Now & " Error:" & Str(Err.Number) & " Get IP-Adapter " & InString)
            FileClose(99)
        End Try
        Try
            FileOpen(99, Pfad & "telbeZas_Event_Log.txt", OpenMode.Append, OpenAccess.ReadWrite)
            PrintLine(99, Now & " TCP/IP: Try to reach Server on " & Konfig.iSSIPadr.Text & " port " & Konfig.iSSPort.Text)
            FileClose(99)
            ' The old socket is closed before a fresh TcpClient replaces it, so each attempt
            ' starts with a new connection object.
            If client IsNot Nothing Then client.Close()
            client = New TcpClient
            ' Val turns the port text into a number, and non-numeric text gives 0; a refused or
            ' unreachable host makes Connect throw into the Catch below.
            client.Connect(Konfig.iSSIPadr.Text, Val(Konfig.iSSPort.Text))
            If client.Connected Then
                stream = client.GetStream()
                streamw = New StreamWriter(stream)
                streamr = New StreamReader(stream)
                Warschonmal = True
                If Konfig.CFUonly.Checked Then
                    streamw.WriteLine("CFUONLY%23" & MyIP & MyUID)
                Else
                    streamw.WriteLine(Konfig.CN.Text & "%23" & MyIP & MyUID)
                End If
                ' StreamWriter buffers its output, so without Flush the server would not see the
                ' login line until more text filled the buffer.
                streamw.Flush()
                ' A Thread object can be started only once, so each successful connect starts the
                ' next of the five prepared threads t to t5, chosen by Threadcnt; the counter
                ' advances only when the chosen thread is actually started.
                Select Case Threadcnt
                    Case 0
                        If t.ThreadState <> Threading.ThreadState.Stopped Then
                            t.Start()
                            Threadcnt = 1
                        End If
                    Case 1
                        If t2.ThreadState <> Threading.ThreadState.Stopped Then
                            t2.Start()
                            Threadcnt += 1
                        End If
                    Case 2
                        If t3.ThreadState <> Threading.ThreadState.Stopped Then
                            t3.Start()
                            Threadcnt += 1
                        End If
                    Case 3
                        If t4.ThreadState <> Threading.ThreadState.Stopped Then
                            t4.Start()
                            Threadcnt += 1
                        End If
                    Case 4
                        If t5.ThreadState <> Threading.ThreadState.Stopped Then
                            t5.Start()
                            Threadcnt += 1
                        End If
                    ' Once all five listener threads have been used, the client shows a warning,
                    ' logs it and ends the whole application with End.
                    Case Else
                        InnoUeberschrift.BackColor = Color.Red
                        MsgBox("iQM Server not ready - please retry later to restart iQM client", MsgBoxStyle.OkOnly, "iQM warning")
                        FileOpen(99, Pfad & "telbeZas_Event_Log.txt", OpenMode.Append, OpenAccess.ReadWrite)
                        PrintLine(99, Now & " Warning:" & Str(Err.Number) & " <server not reached - Client stopped>")
                        FileClose(99)
                        End
                End Select
                ' The orange indicator is hidden on success. The main window hides itself when the
                ' dashboard is on and either ShowAV is unchecked or the user is a supervisor.
                ServerStat.BackColor = Color.Orange
                ServerStat.Visible = False
                If (Konfig.DashON.Checked = True) AndAlso (Konfig.ShowAV.Checked = False Or Supervisor = True) Then
                    Me.Hide()
                End If
                Warte = False
                DashBoard.MyStatus.Image = Nothing
            Else
                ' Connect returned without throwing but the socket is not connected, so the
                ' dashboard time is reset to 00 and the link is marked down with a zero retry
                ' count and FirstStart set.
                DashBoard.DBtimeH.Text = "00"
                DashBoard.DBtimeM.Text = "00"
                LinkOK = False
                LinkRetry = 0
                ServerStat.BackColor = Color.Red
                ServerStat.Visible = True
                PBXStatus.BackColor = Color.Red
                PBXStatus.Visible = True
                LinkOK = False
                FirstStart = True
                FileOpen(99, Pfad & "telbeZas_Event_Log.txt", OpenMode.Append, OpenAccess.ReadWrite)
                PrintLine(99, Now & " Warning:" & Str(Err.Number) & " <server not reached - TCPIP and Port o.k.?>")
                FileClose(99)
                DashBoard.MyStatus.Image = My.Resources.Vorsicht02
            End If
        Catch ex As Exception
            ' The client is closed only if it is not connected; in every case the flags are reset
            ' and AkTimer is stopped.
            If Not client.Connected Then
                client.Close()
                FileOpen(99, Pfad & "telbeZas_Event_Log.txt", OpenMode.Append, OpenAccess.ReadWrite)
                PrintLine(99, Now & " Warning:" & Str(Err.Number) & " <server not reached - try with new Thread" & Str(Threadcnt) & ">")
                FileClose(99)
            End If
            LinkOK = False
            LinkRetry = 0
            ServerStat.BackColor = Color.Red
            ServerStat.Visible = True
            FirstStart = True
            AkTimer.Enabled = False
            PBXStatus.BackColor = Color.Red
            PBXStatus.Visible = True
            DashBoard.MyStatus.Image = My.Resources.Vorsicht02
        End Try
    End Sub
    ''' <summary>
    ''' This mirrors ServerConnect for the master link but reuses the existing Mclient, so callers
    ''' must assign a fresh TcpClient first, as Anfrage04 does. Its login line is just the CN text
    ''' followed by the IP, with no separator or MyUID.
    ''' </summary>
    Private Sub MServerConnect()
        MLinkOK = True
        Dim MyIP = ""
        Dim objWMIService As Object
        Dim objItems As Object
        Dim objItem As Object
        Try
            objWMIService = GetObject("winmgmts:")
            objItems = objWMIService.execquery("SELECT * FROM Win32_NetworkAdapterConfiguration WHERE IPEnabled = True")
            For Each objItem In objItems
                If objItem.IPAddress(0) <> "" Then
                    MyIP = objItem.IPAddress(0).ToString()
                    Exit Try
                End If
            Next
        Catch ex As Exception
            FileOpen(99, Pfad & "telbeZas_Event_Log.txt", OpenMode.Append, OpenAccess.ReadWrite)
            PrintLine(99, Now & " Error:" & Str(Err.Number) & " Get IP Adapter for Server connection " & InString)
            FileClose(99)
        End Try
        Try
            Mclient.Connect(Konfig.MiSSIPadr.Text, Val(Konfig.MiSSPort.Text))
            If Mclient.Connected Then
                Mstream = Mclient.GetStream()
                Mstreamw = New StreamWriter(Mstream)
                Mstreamr = New StreamReader(Mstream)
                ' MWarschonmal records that the streams now exist, so the Catch below knows it may
                ' close them.
                MWarschonmal = True
                Mstreamw.WriteLine(Konfig.CN.Text & MyIP)
                Mstreamw.Flush()
                ' This is the same one-shot thread rotation as in ServerConnect, using Mt to Mt5
                ' and MThreadcnt.
                Select Case MThreadcnt
                    Case 0
                        If Mt.ThreadState <> Threading.ThreadState.Stopped Then
                            Mt.Start()
                            MThreadcnt = 1
                        End If
                    Case 1
                        If Mt2.ThreadState <> Threading.ThreadState.Stopped Then
                            Mt2.Start()
                            MThreadcnt += 1
                        End If
                    Case 2
                        If Mt3.ThreadState <> Threading.ThreadState.Stopped Then
                            Mt3.Start()
                            MThreadcnt += 1
                        End If
                    Case 3
                        If Mt4.ThreadState <> Threading.ThreadState.Stopped Then
                            Mt4.Start()
                            MThreadcnt += 1
                        End If
                    Case 4
                        If Mt5.ThreadState <> Threading.ThreadState.Stopped Then
                            Mt5.Start()
                            MThreadcnt += 1
                        End If
                    Case Else
                        MsgBox("iQM Master not ready - please retry later to restart iQM client", MsgBoxStyle.OkOnly, "iQM warning")
                        FileOpen(99, Pfad & "telbeZas_Event_Log.txt", OpenMode.Append, OpenAccess.ReadWrite)
                        PrintLine(99, Now & " Warning:" & Str(Err.Number) & " <Master server not reached - Client stopped>")
                        FileClose(99)
                        End
                End Select
                ServerStat.BackColor = Color.Orange
                ServerStat.Visible = False
                If (Konfig.DashON.Checked = True) AndAlso (Konfig.ShowAV.Checked = False Or Supervisor = True) Then
                    Me.Hide()
                End If
                ' The iQMMaster control is hidden while the master link is up and shown again in
                ' the Catch when a connect attempt fails.
                iQMMaster.Visible = False
            Else
                DashBoard.DBtimeH.Text = "00"
                DashBoard.DBtimeM.Text = "00"
                MLInkRetry = 0
                ServerStat.BackColor = Color.Red
                ServerStat.Visible = True
                PBXStatus.BackColor = Color.Red
                PBXStatus.Visible = True
                MLinkOK = False
                MFirststart = True
                FileOpen(99, Pfad & "telbeZas_Event_Log.txt", OpenMode.Append, OpenAccess.ReadWrite)
                PrintLine(99, Now & " Warning:" & Str(Err.Number) & " <Master server not reached - TCPIP and Port o.k.?>")
                FileClose(99)
            End If
        Catch ex As Exception
            ' After an earlier successful connect, everything is torn down in order: reader, then
            ' writer flushed and closed, then stream and client. Clearing MWarschonmal means a
            ' later failure closes only the client.
            If Not Mclient.Connected Then
                If MWarschonmal Then
                    Mstreamr.Close()
                    Mstreamw.Flush()
                    Mstreamw.Close()
                    Mstream.Close()
                    Mclient.Close()
                    MWarschonmal = False
                    FileOpen(99, Pfad & "telbeZas_Event_Log.txt", OpenMode.Append, OpenAccess.ReadWrite)
                    PrintLine(99, Now & " Warning:" & Str(Err.Number) & " <Master server not reached - try with new Thread" & Str(MThreadcnt) & ">")
                    FileClose(99)
                Else
                    Mclient.Close()
                End If
            End If
            MLinkOK = False
            MLInkRetry = 0
            ServerStat.BackColor = Color.Red
            ServerStat.Visible = True
            MFirststart = True
            AkTimer.Enabled = False
            PBXStatus.BackColor = Color.Red
            PBXStatus.Visible = True
            iQMMaster.Visible = True
        End Try
    End Sub
    ''' <summary>
    ''' Runs off the UI thread: each ReadLine blocks until a line arrives, and Invoke runs AddItem
    ''' on the UI thread because the list box may only be changed there.
    ''' </summary>
    Private Sub Listen()
        Do While client.Connected
            Try
                Me.Invoke(New DAddItem(AddressOf AddItem), (streamr.ReadLine))
            Catch ex As Exception
                ' On a read failure the link is marked down and ListenErr is set. The status is
                ' turned red through Invoke, and the loop exits, which ends this thread; a
                ' reconnect therefore needs the next thread object.
                LinkOK = False
                LinkRetry = 0
                ListenErr = True
                Me.Invoke(New MethodInvoker(AddressOf SetServerStatRed))
                FirstStart = True
                FileOpen(99, Pfad & "telbeZas_Event_Log.txt", OpenMode.Append, OpenAccess.ReadWrite)
                PrintLine(99, Now & " Warning:" & Str(Err.Number) & " <error in Listen Server>")
                FileClose(99)
                Exit Do
            End Try
        Loop
    End Sub
    ''' <summary>
    ''' Same loop for the master link, feeding MArbeitsbuffer; it shares the ListenErr flag with
    ''' Listen.
    ''' </summary>
    Private Sub MListen()
        Do While Mclient.Connected
            Try
                Me.Invoke(New MDAddItem(AddressOf MAddItem), (Mstreamr.ReadLine))
            Catch ex As Exception
                MLinkOK = False
                MLInkRetry = 0
                ListenErr = True
                Me.Invoke(New MethodInvoker(AddressOf SetServerStatRed))
                MFirststart = True
                FileOpen(99, Pfad & "telbeZas_Event_Log.txt", OpenMode.Append, OpenAccess.ReadWrite)
                PrintLine(99, Now & " Warning:" & Str(Err.Number) & " <error in Listen Master Server>")
                FileClose(99)
                Exit Do
            End Try
        Loop
    End Sub
    Private Sub SetText(ByVal [text] As String)
        ' InvokeRequired required compares the thread ID of the
        ' calling thread to the thread ID of the creating thread.
        ' If these threads are different, it returns true.
        If Me.ServerStat.InvokeRequired Then
            ' Invoke re-enters SetText on the UI thread, where InvokeRequired is False, so the
            ' second pass sets the text directly.
            Dim d As New SetTextCallback(AddressOf SetText)
            Me.Invoke(d, New Object() {[text]})
        Else
            Me.ServerStat.Text = [text]
        End If
    End Sub
    Private Sub AddItem(ByVal s As String)
        ' Target of Invoke from Listen; the list box collects the received server lines in arrival
        ' order.
        Arbeitsbuffer.Items.Add(s)
    End Sub
    Private Sub MAddItem(ByVal m As String)
        MArbeitsbuffer.Items.Add(m)
    End Sub
    ''' <summary>
    ''' Called through Invoke from the listener threads, because ServerStat belongs to the UI
    ''' thread.
    ''' </summary>
    Private Sub SetServerStatRed()
        ServerStat.BackColor = Color.Red
    End Sub
    ''' <summary>
    ''' One line is written and flushed per call. A failure only resets the flags and logs the
    ''' error, leaving the streams untouched for other code that checks LinkOK.
    ''' </summary>
    Public Sub SendToServer(ByVal SendMess As String)
        Try
            streamw.WriteLine(SendMess)
            streamw.Flush()
            ServerStat.BackColor = Color.Orange
            ServerStat.Visible = False
        Catch ex As Exception
            LinkOK = False
            LinkRetry = 0
            FirstStart = True
            FileOpen(99, Pfad & "telbeZas_Event_Log.txt", OpenMode.Append, OpenAccess.ReadWrite)
            PrintLine(99, Now & " Warning:" & Str(Err.Number) & " <error in Sending Message to Server>")
            FileClose(99)
        End Try
    End Sub

    ''' <summary>
    ''' Master-link counterpart of SendToServer, with the same success display and failure handling.
    ''' </summary>
    Public Sub MSendToServer(ByVal MSendMess As String)
        Try
            Mstreamw.WriteLine(MSendMess)
            Mstreamw.Flush()
            ServerStat.BackColor = Color.Orange
            ServerStat.Visible = False
        Catch ex As Exception
            MLinkOK = False
            MLInkRetry = 0
            MFirststart = True
            FileOpen(99, Pfad & "telbeZas_Event_Log.txt", OpenMode.Append, OpenAccess.ReadWrite)
            PrintLine(99, Now & " Warning:" & Str(Err.Number) & " <error in Sending Message to Master Server>")
            FileClose(99)
        End Try
    End Sub
    ''' <summary>
    ''' Sends "02" with AbStatus to the server first, then a "04" request with an empty type through
    ''' Anfrage04.
    ''' </summary>
    Private Sub SystemEvents_UserChanging()
        SendToServer("02" & AbStatus)
        Anfrage04("")
    End Sub
    ''' <summary>
    ''' Outside master mode the request goes to the server as "04" plus typ. In master mode with the
    ''' link down, calls 1 to 50 only count up; the 51st pings the master for up to 500 ms. On a
    ''' reply it resets the counter and reconnects with a new TcpClient; if the ping fails, the
    ''' counter stays above 50 and every later call pings again.
    ''' </summary>
    Public Sub Anfrage04(ByVal typ As String)
        If MasterBetrieb = False Then
            SendToServer("04" & typ)
        Else
            Try
                If MLinkOK = False Then
                    MLInkRetry += 1
                    If MLInkRetry > 50 Then
                        If My.Computer.Network.Ping(Konfig.MiSSIPadr.Text, 500) Then
                            MLInkRetry = 0
                            Mclient = New TcpClient
                            MServerConnect()
                        End If
                        ' The triggering request is never sent, even after a successful reconnect;
                        ' only later calls reach MSendToServer.
                        Exit Sub
                    End If
                Else
                    MSendToServer("04" & typ)
                End If
            Catch ex As Exception
                FileOpen(99, Pfad & "telbeZas_Event_Log.txt", OpenMode.Append, OpenAccess.ReadWrite)
                PrintLine(99, Now & " Error:" & Str(Err.Number) & " <in Master connect module>")
                FileClose(99)
            End Try
        End If

    End Sub

End Class
