Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ' Lines at the head of Arbeitsbuffer already worked off and kept for the traffic list
    Private TrafficZeilen As Integer

    ''' <summary>
    ''' Main link. While it is down, every 10th tick pings the server and connects again (the way
    ''' Anfrage04 retries the master link). Otherwise every line Listen has put into Arbeitsbuffer
    ''' is worked off, oldest first; after a (re)connect the first requests go out.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        If Loadflag Then Exit Sub
        If Not LinkOK Then
            LinkRetry += 1
            If LinkRetry > 10 Then
                LinkRetry = 0
                Try
                    If My.Computer.Network.Ping(Konfig.iSSIPadr.Text, 500) Then ServerConnect()
                Catch ex As Exception
                End Try
            End If
            Exit Sub
        End If
        ' While the traffic list is shown (debug), the lines worked off stay in it.
        If Not TrafficSchow Then
            For k As Integer = 1 To TrafficZeilen
                Arbeitsbuffer.Items.RemoveAt(0)
            Next
            TrafficZeilen = 0
        End If
        Do While Arbeitsbuffer.Items.Count > TrafficZeilen
            InString = Arbeitsbuffer.Items(TrafficZeilen)
            If TrafficSchow Then TrafficZeilen += 1 Else Arbeitsbuffer.Items.RemoveAt(0)
            Serverzeile()
        Loop
        ' The first requests after a (re)connect, after the handshake's answer that names the queues.
        If FirstStart Then
            FirstStart = False
            AkTimer.Enabled = True
            SendToServer("99SendData")
            Anfrage04("")
            SendToServer("70SendRecallList")
            If Konfig.CFUClear.Checked Then SendCFUoff()
            If Konfig.AutoStart.Checked Then SendTS10()
            If MasterBetrieb And Not MLinkOK Then
                Mclient = New Net.Sockets.TcpClient
                MServerConnect()
                Timer2.Enabled = True
            End If
            myPBXstarten()
        End If
    End Sub

    ''' <summary>
    ''' Master link: the same for MArbeitsbuffer. While the link is down, Anfrage04 counts the
    ''' retries and connects again. The master's dates are read with MSwapDate.
    ''' </summary>
    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick
        If Loadflag Or Not MasterBetrieb Then Exit Sub
        If Not MLinkOK Then
            Anfrage04("")
            Exit Sub
        End If
        If MFirststart Then
            MFirststart = False
            AkTimer.Enabled = True
            MSendToServer("99SendData")
        End If
        Dim sd As Boolean = SwapDate
        SwapDate = MSwapDate
        Do While MArbeitsbuffer.Items.Count > 0
            InString = MArbeitsbuffer.Items(0)
            MArbeitsbuffer.Items.RemoveAt(0)
            Serverzeile()
        Loop
        SwapDate = sd
    End Sub

    ''' <summary>
    ''' One server line in InString: chars 1-2 the code, 3-6 a tag, fields from char 7 split on ';'
    ''' (protocol at the top of stubs/QueueServer/Program.vb).
    ''' </summary>
    Private Sub Serverzeile()
        Dim f() As String = Split(Mid(InString, 7) & ";;;;;;;;;;;", ";")
        Dim i As Integer
        Try
            Select Case Mid(InString, 1, 2)
                Case "00"       ' queues and their labels
                    SWQexist = (f(0) = "1")
                    MQueue = f(1)
                    SQueue = f(2)
                    FlLabel = f(3)
                    SlLabel = f(4)
                    AbStatus = f(5)
                    Konfig.IPPBX.Text = f(6)
                    EFWQ = SWQexist And (Konfig.ENCmyWQ.Checked Or Konfig.ENC2WQ.Checked)
                    vdig = If(MasterBetrieb Or SWQexist, 4, 3)
                    sdig = vdig + 2
                    If TabFirstINI Then TabellenInitialisierung()
                Case "01"       ' PBX up/down
                    PBXStatus.BackColor = If(f(0) = "1", Color.Orange, Color.Red)
                    PBXStatus.Visible = (f(0) <> "1")
                Case "08"       ' call forwarding acknowledged
                    BusyKreis.Visible = False
                Case "19"       ' sign-in/out refused
                    LoginOutFail()
                Case "20"
                    AgentCNT = Val(f(0))
                    AnzahlAgentGeaendert()
                    If AgenCNTchange And TabFirstINI Then TabellenInitialisierung()
                    AgenCNTchange = False
                Case "21"
                    AgentZeile(f)
                Case "30"       ' main queue
                    LCW01.Text = f(0)
                    DisplayTime(Val(f(1)))
                    LARZ.Text = Mid(SuTime, 4)
                    LCA01.Text = f(2)
                    LAG02.Text = f(3)
                    LAG03.Text = f(4)
                    LTC01.Text = f(0)
                    DashBoard.LiveWerte(InString)
                    ' The alarm sound loops while the server reports an alarm.
                    If f(5) = "2" And LCW01.Tag <> "2" Then SpieleDatei()
                    If f(5) <> "2" And LCW01.Tag = "2" Then My.Computer.Audio.Stop()
                    LCW01.Tag = f(5)
                    ZweiteWQauto()
                Case "31"       ' second queue
                    LCW02.Text = f(0)
                    GR02.Text = f(1)
                    SWSource.Text = f(2)
                    DashBoard.LiveWerte(InString)
                    ZweiteWQauto()
                Case "32", "33"  ' waiting callers of queue 1/2
                    Dim lv As ListView = If(Mid(InString, 2, 1) = "2", WQview.WQ1, SWQQview.WQ2)
                    If Mid(InString, 7) = "" Then
                        lv.Items.Clear()
                        If lv.Columns.Count = 0 Then
                            lv.ForeColor = Color.FromArgb(255, lv.ForeColor)
                            lv.Columns.Add("", 30)
                            lv.Columns.Add("", 140)
                            lv.Columns.Add("", 60)
                        End If
                    Else
                        For i = 0 To 2
                            WQFields(i) = f(i)
                        Next
                        WQitem = New ListViewItem(WQFields)
                        lv.Items.Add(WQitem)
                    End If
                Case "40"
                    If Mid(InString, 3, 4) = "ME__" Then MeineZeile(f) Else DashBoard.Serverzeile(InString)
                Case "41"       ' own call, empty number = call ended
                    FerneRN.Text = f(0)
                    FerneRN.Visible = (f(0) <> "")
                    FerneRN_Nachf()
                    If myLounchCN <> Split(f(0), "#")(0) Then
                        myLounchCN = Split(f(0), "#")(0)
                        If myLounchCN <> "" And AutoML.Checked And (f(1) = "IN" Or (f(1) = "OUT" And OutTrig) Or (f(1) = "OUTB" And OutbTrig)) Then Louncher()
                    End If
                    If f(0) = "" And AutoCall And AutoIniDone Then IVR.NextCall()
                Case "60"       ' IVR callback job (empty = none)
                    Dim c() As Control = {IVR.Ticket, IVR.Satz, IVR.IVRDate, IVR.IVRNumber, IVR.Number2, IVR.IVRname, IVR.IVRnote}
                    For i = 0 To 6
                        c(i).Text = Replace(f(i), "%10", vbLf)
                    Next
                    If AutoNextCall Then
                        AutoNextCall = False
                        AutoIniDone = False
                        If f(0) <> "" And AutoCall Then IVR.NextCall()
                    End If
                Case "61"
                    CFCNT.Text = f(0)
                    IVR.AGcnt.Text = f(1)
                    CFCNT2.Visible = seeIVR
                    miIVR.Visible = seeIVR
                Case "70"       ' missed calls
                    Select Case Mid(InString, 3, 4)
                        Case "RCNT"
                            MisC(0, 0) = Val(f(0))
                            For i = 1 To 20
                                For k As Integer = 1 To 5
                                    MisC(i, k) = ""
                                Next
                            Next
                        Case "RREC"
                            For i = 1 To 5
                                MisC(Val(f(0)), i) = f(i)
                            Next
                        Case Else
                            RRtabSort()
                    End Select
                Case "50", "85", "86"
                    DashBoard.Serverzeile(InString)
            End Select
        Catch ex As Exception
            FileOpen(99, Pfad & "telbeZas_Event_Log.txt", OpenMode.Append)
            PrintLine(99, Now() & " Error:" & Str(Err.Number) & " <in server line> " & InString)
            FileClose(99)
        End Try
    End Sub

    ''' <summary>
    ''' 21AGNT row;ext;name;Q1;Q2;state;active;partner;presence;minInState;reg: fills Agent(row, )
    ''' and the agent's row in Agenten (found by name; hidden if unregistered under HideUR).
    ''' </summary>
    Private Sub AgentZeile(f() As String)
        Dim i As Integer = Val(f(0))
        Agent(i, 0) = f(1)
        Agent(i, 1) = f(2)
        Agent(i, 2) = f(5)
        Agent(i, 6) = f(6)
        Agent(i, 10) = f(8)
        Agent(i, 12) = f(7)
        Agent(i, 13) = f(9)
        Agent(i, 15) = f(10)
        AgFields(0) = f(1)
        AgFields(1) = f(2)
        AgFields(2) = Wort(f(3), If(f(3) = "YES", LD2.Text, LD2.Tag))
        AgFields(3) = Wort(f(4), If(f(4) = "YES", LD2.Text, LD2.Tag))
        Select Case f(5)
            Case "IDLE"
                AgFields(vdig) = Wort(f(5), LD3.Text)
            Case "ringing"
                AgFields(vdig) = Wort(f(5), LD1.Text)
            Case "busy"
                AgFields(vdig) = Wort(f(5), LD1.Tag)
            Case "wrapup"
                AgFields(vdig) = Wort(f(5), WarpLabel.Text)
            Case Else
                AgFields(vdig) = f(5)
        End Select
        AgFields(vdig + 1) = Trim(f(7) & " " & gzahler(f(9)))
        ' The presence token is shown in the own language; " (hh:mm)" behind it stays.
        Dim p() As String = Split(f(8), " (", 2)
        For k As Integer = 0 To 28
            If p(0) <> "" And p(0) = Presence(k, 0) Then p(0) = Wort(p(0), Presence(k, MeineSrache))
        Next
        AgFields(sdig) = TScheck(Join(p, " ("))
        itm = Nothing
        For Each x As ListViewItem In Agenten.ListView1.Items
            If x.SubItems(1).Text = f(2) Then itm = x
        Next
        If HideUR And f(10) = "0" Then
            If itm IsNot Nothing Then itm.Remove()
        ElseIf itm Is Nothing Then
            Agenten.ListView1.Items.Add(New ListViewItem(AgFields))
        Else
            For k As Integer = 0 To 7
                itm.SubItems(k).Text = AgFields(k)
            Next
        End If
        MaleTabelle()
        If f(2) = Konfig.CN.Text Then
            MyAgent = i
            MyAgentPosition = i
            ANameisInList = True
            StatChange.Visible = Not Konfig.Skin.Checked
            SecWQChange.Visible = SWQexist And Not Konfig.Hide2Avatar.Checked
            AutoPto.Visible = Val(Konfig.SekInt.Text) > 0
            ActivityC.Visible = AutoPto.Visible
            Label3.Visible = AutoPto.Visible
        End If
    End Sub

    ''' <summary>
    ''' 40ME__ Q1 IN|OUT;Q2 IN|OUT;wrapSec;noAnsw;AbStatus: the own agent's answer to a sign-in/out
    ''' or wrap-up request.
    ''' </summary>
    Private Sub MeineZeile(f() As String)
        ' The server signed the agent out for a call left ringing: warn, and leave auto mode as the
        ' inactivity sign-out does.
        If f(3) = "1" And AgntStat.Text <> "OUT" Then
            WarnNoAnsw.Visible = True
            If EFWQ Then
                WarnNoAnsw.Tag = If(Auto2WQ, "TRUE", "")
                A2wqS(False)
            End If
        End If
        AgntStat.Text = f(0)
        LCW02.Tag = f(1)
        AbStatus = f(4)
        BusyKreis.Visible = False
        SwqBusyKreis.Visible = False
        Intransit = False
        WrapupCNT.Text = f(2)
        WrapupCNT.Visible = Val(f(2)) > 0
        NachbeAUS.Visible = WrapupCNT.Visible
        WarpLabel.Visible = WrapupCNT.Visible
    End Sub

    ''' <summary>
    ''' Auto mode of the second queue: join it while the set limits of calls in the own and in the
    ''' second queue say so, leave it again when not (a sign-in made by hand stays).
    ''' </summary>
    Private Sub ZweiteWQauto()
        If Not (Auto2WQ And EFWQ) Or Intransit Or AgntStat.Text <> "IN" Then Exit Sub
        Dim rein As Boolean = (Not Konfig.ENCmyWQ.Checked Or Val(Konfig.NCmyWQ.Text) = 0 Or Val(LCW01.Text) < Val(Konfig.NCmyWQ.Text)) And
            (Not Konfig.ENC2WQ.Checked Or Val(LCW02.Text) > Val(Konfig.NC2WQ.Text))
        If rein And LCW02.Tag <> "IN" Then
            LCW02.Tag = "IN"
            Intransit = True
            SendTS12()
            SwqBusyKreis.Visible = True
        ElseIf Not rein And LCW02.Tag = "IN" And AutoWQ2.Tag <> "1" Then
            LCW02.Tag = "OUT"
            Intransit = True
            SendTS13()
            SwqBusyKreis.Visible = True
        End If
    End Sub

    ' The translated text, or the server's token while the translation is empty.
    Private Function Wort(token As String, text As String) As String
        If Trim(text) = "" Then Return token
        Return text
    End Function

End Class
