' Stand-in queue server: the state (agents, queues, callers, missed calls, IVR jobs), the lines
' built from it and the events of the telephone system (console). Protocol: see Program.vb.
Public Class Agt
    Public Ext, Name As String, Qs As New List(Of String), State As String = "IDLE", Partner As String = "", Typ As String = ""
    Public CallQ As String = "", Pres As String = "available", PresT As DateTime = Now, Seit As DateTime = Now, Reg As Boolean = True
    Public Active, Wrap As Integer, NoAnsw As Boolean, Cfu As String = "", AbStatus As String = "", Ring As Caller
End Class
Public Class Caller
    Public Number, Name, Queue As String, Arr As DateTime = Now, At As Agt
End Class
Public Class MCall
    Public Name, Number, Nr As String, Zeit As DateTime, Wait As Integer
End Class
Public Class Job
    Public Id As Integer, Dat As DateTime = Now, Number, Number2, Name, Note As String, Holder As String = ""
End Class

Public Module State
    Public Agents As New List(Of Agt), Queues As New List(Of String), Labels As New List(Of String)
    Public Waiting As New List(Of Caller), Missed As New List(Of MCall), Jobs As New List(Of Job), JobNr As Integer
    Public Pbx As Boolean = True, Standby As Boolean, WrapTime As Integer, Indiv As Boolean = True
    Public QS As New Dictionary(Of String, Double()) ' per queue today: 0 offered, 1 answered, 2 missed, 3 peak waiting, 4 wait sum
    Public ReadOnly Inv As CultureInfo = CultureInfo.InvariantCulture

    Sub Laden(f As String)
        For Each z In File.ReadAllLines(f)
            Dim l = z.Trim()
            If l = "" OrElse l.StartsWith("#") Then Continue For
            Dim k = l.Split(" "c)(0).ToLower(), r = Mid(l, k.Length + 2), p = r.Split(";"c)
            Select Case k
                Case "queue"
                    Dim w = r.Split(" "c)
                    Queues.Add(w(0)) : Labels.Add(If(w.Length > 1, w(1), w(0)))
                Case "agent"
                    Dim a As New Agt With {.Ext = p(0), .Name = p(1)}
                    If p.Length > 2 Then a.Qs.AddRange(p(2).Split({","c}, StringSplitOptions.RemoveEmptyEntries))
                    If p.Length > 3 AndAlso p(3) <> "" Then a.Pres = p(3)
                    Agents.Add(a)
                Case "missed"
                    Missed.Add(New MCall With {.Number = p(0), .Name = p(1), .Zeit = DateTime.Parse(p(2), Inv), .Wait = CInt(Val(p(3))), .Nr = If(p.Length > 4, p(4), "")})
                Case "job"
                    JobNr += 1
                    Jobs.Add(New Job With {.Id = JobNr, .Number = p(0), .Number2 = p(1), .Name = p(2), .Note = p(3)})
                Case "wrap"
                    WrapTime = CInt(Val(r))
                Case "thresholds"
                    For i = 0 To 5 : TH(i) = CInt(Val(p(i))) : Next
            End Select
        Next
    End Sub

    ' ---- helpers ----
    Function J(ParamArray x() As String) As String
        Return String.Join(vbCrLf, x.Where(Function(y) y <> ""))
    End Function
    Function QN(k As Integer) As String ' queue k (1|2): the first two queues of the data file
        Return If(k <= Queues.Count, Queues(k - 1), "")
    End Function
    Function Ag(n As String) As Agt
        n = n.Trim()
        Return Agents.Find(Function(a) String.Equals(a.Name, n, StringComparison.OrdinalIgnoreCase) OrElse a.Ext = n)
    End Function
    Function Queue(n As String) As String
        Return Queues.Find(Function(x) String.Equals(x, n, StringComparison.OrdinalIgnoreCase))
    End Function
    Function InQ(q As String) As List(Of Caller)
        Return Waiting.FindAll(Function(w) w.Queue = q)
    End Function
    Function Secs(d As DateTime) As Integer
        Return CInt(Int((Now - d).TotalSeconds))
    End Function
    Function MaxW(q As String) As Integer
        Return InQ(q).Select(Function(w) Secs(w.Arr)).DefaultIfEmpty(0).Max()
    End Function
    Function Logged(q As String) As Integer
        Return Agents.Where(Function(a) a.Qs.Contains(q)).Count()
    End Function
    Function Idle(q As String) As Integer
        Return Agents.Where(Function(a) a.Qs.Contains(q) AndAlso a.Reg AndAlso a.State = "IDLE").Count()
    End Function
    Function QSt(q As String) As Double()
        If Not QS.ContainsKey(q) Then QS(q) = New Double(4) {}
        Return QS(q)
    End Function
    Function MS(s As Integer) As String
        Return (s \ 60).ToString("00") & ":" & (s Mod 60).ToString("00")
    End Function
    Function YN(b As Boolean) As String
        Return If(b, "YES", "NO")
    End Function

    ' ---- lines (see the protocol) ----
    Function Init(c As Conn) As String
        Dim q1 = QN(1), q2 = QN(2)
        Return "00INIT" & If(q2 <> "", 1, 0) & ";" & q1 & ";" & q2 & ";" & Lab(q1) & ";" & Lab(q2) & ";" & If(c.Ag Is Nothing, "", c.Ag.AbStatus) & ";127.0.0.1"
    End Function
    Function Lab(q As String) As String
        Return If(q = "", "", Labels(Queues.IndexOf(q)))
    End Function
    Function AgZ(c As Conn, a As Agt) As String
        Return "21AGNT" & (Agents.IndexOf(a) + 1) & ";" & a.Ext & ";" & a.Name & ";" & YN(a.Qs.Contains(QN(1))) & ";" & YN(a.Qs.Contains(QN(2))) & ";" &
            If(a.Reg, a.State, "DEREG!") & ";" & a.Active & ";" & a.Partner & ";" & If(a.Pres = "available", a.Pres, a.Pres & " (" & a.PresT.ToString("HH:mm") & ")") & ";" &
            CInt(Int((Now - a.Seit).TotalMinutes)) & ";" & If(a.Reg, 1, 0)
    End Function
    Function AlleAg(c As Conn) As String
        Return J("20ACNT" & Agents.Count, J(Agents.Select(Function(a) AgZ(c, a)).ToArray()))
    End Function
    Function WQ1(c As Conn) As String
        Dim q = QN(1), st = QSt(q), n = st(1) + st(2)
        Return "30WQ1_" & String.Join(";", InQ(q).Count, MaxW(q), st(2), Logged(q), Idle(q), Alarm, st(0), st(1), Agents.Where(Function(a) a.Qs.Contains(q) AndAlso a.State = "wrapup").Count(), If(n > 0, Math.Round(st(4) / n), 0), st(3))
    End Function
    Function WQ2(c As Conn) As String
        Dim q = QN(2)
        Return "31WQ2_" & String.Join(";", InQ(q).Count, Logged(q), q, MaxW(q), Idle(q))
    End Function
    Function Liste(c As Conn) As String
        Dim r = ""
        For k = 1 To 2
            Dim t = If(k = 1, "32WQL1", "33WQL2"), l = InQ(QN(k))
            r = J(r, t, J(l.Select(Function(w, i) t & (i + 1) & ";" & w.Number & ";" & MS(Secs(w.Arr))).ToArray()))
        Next
        Return r
    End Function
    Function Ich(c As Conn) As String
        Dim a = c.Ag
        If a Is Nothing Then Return ""
        Return "40ME__" & If(a.Qs.Contains(QN(1)), "IN", "OUT") & ";" & If(a.Qs.Contains(QN(2)), "IN", "OUT") & ";" & a.Wrap & ";" & If(a.NoAnsw, 1, 0) & ";" & a.AbStatus
    End Function
    Function Anruf(c As Conn) As String
        Return "41CALL" & c.Ag.Partner & ";" & c.Ag.Typ
    End Function
    Function Jobs61() As String
        Return "61JOBS" & Jobs.Where(Function(x) x.Holder = "").Count() & ";" & Jobs.Where(Function(x) x.Holder <> "").Count()
    End Function
    Function JobZ(x As Job) As String
        If x Is Nothing Then Return "60JOB_"
        Return "60JOB_" & String.Join(";", x.Id, x.Id.ToString("0000"), x.Dat.ToString("dd.MM.yyyy HH:mm"), x.Number, x.Number2, x.Name, x.Note)
    End Function
    Function MList() As String
        Return J("70RCNT" & Missed.Count, J(Missed.Select(Function(m, i) "70RREC" & String.Join(";", i + 1, m.Name, m.Zeit.ToString("d/M/yy H.mm", Inv), MS(m.Wait), m.Nr, m.Number)).ToArray()), "70END_")
    End Function
    Function Supv() As String
        Dim r = ""
        For i = 0 To Math.Min(5, Queues.Count - 1)
            Dim q = Queues(i), st = QSt(q), t = Math.Max(1, st(0))
            r = J(r, "85SUPV" & String.Join(";", i, q, InQ(q).Count, st(3), MaxW(q), st(0), st(1), Math.Round(100 * st(1) / t), st(2), Math.Round(100 * st(2) / t), Idle(q), Logged(q)) &
                String.Concat(Agents.Where(Function(a) a.Qs.Contains(q)).Select(Function(a) ";" & a.Name)))
        Next
        Return r
    End Function
    Function Voll(c As Conn) As String
        Return J(Init(c), "01PBX_" & If(Pbx, 1, 0), Auffr(c), If(c.Ag IsNot Nothing AndAlso c.Ag.Partner <> "", Anruf(c), ""), MList(), Supv())
    End Function
    Function Auffr(c As Conn) As String
        Return J(AlleAg(c), WQ1(c), WQ2(c), Liste(c), Ich(c), Jobs61())
    End Function
    ' an agent and/or the queues changed: tell everybody
    Sub Push(a As Agt, Optional listen As Boolean = False)
        Alle(Function(c) J(If(a Is Nothing, "", AgZ(c, a)), WQ1(c), WQ2(c), If(listen, Liste(c), ""), Supv()))
        If Queues.Count > 0 Then Cur()(9) = Math.Max(Cur()(9), Logged(Queues(0)))
        Pruefen()
    End Sub
    Sub Setz(a As Agt, st As String, Optional p As String = "", Optional t As String = "")
        a.State = st : a.Partner = p : a.Typ = t : a.Seit = Now
        If st <> "wrapup" Then a.Wrap = 0
        If st <> "busy" Then a.CallQ = ""
    End Sub

    ' ---- events: client messages and console ----
    Function Kopf(a As Agt) As Caller ' longest-waiting free caller of the agent's queues, main queue first
        For Each q In Queues
            Dim w = Waiting.Find(Function(x) x.Queue = q AndAlso x.At Is Nothing)
            If a.Qs.Contains(q) AndAlso w IsNot Nothing Then Return w
        Next
        Return Nothing
    End Function
    Function Ankunft(q As String, num As String, name As String) As String
        If q Is Nothing OrElse num = "" Then Return "ERR call <queue> <number> [name]"
        Waiting.Add(New Caller With {.Number = num, .Name = name, .Queue = q})
        Dim st = QSt(q)
        st(0) += 1 : st(3) = Math.Max(st(3), InQ(q).Count)
        Push(Nothing, True)
        Return "OK " & num & " waits in " & q
    End Function
    Function Klingeln(a As Agt) As String
        Dim w = Kopf(a)
        If a.State <> "IDLE" OrElse w Is Nothing Then Return "ERR agent not idle or no caller"
        w.At = a : a.Ring = w : Setz(a, "ringing", w.Number, "IN")
        AnAgent(a, AddressOf Anruf) : Push(a, True)
        Return "OK " & w.Number & " rings at " & a.Ext
    End Function
    Function Abheben(a As Agt, num As String) As String
        Dim w = If(a.State = "ringing", a.Ring, If(num <> "", Waiting.Find(Function(x) x.Number = num AndAlso (x.At Is Nothing OrElse x.At Is a)), Kopf(a)))
        If w Is Nothing OrElse a.State = "busy" Then Return "ERR no call for " & a.Ext
        Waiting.Remove(w) : a.Ring = Nothing : Setz(a, "busy", w.Number, "IN") : a.CallQ = w.Queue : a.Active += 1
        Dim s = Secs(w.Arr), st = QSt(w.Queue)
        st(1) += 1 : st(4) += s : Quart(6, 1) : Warte(s)
        AnAgent(a, Function(c) J(Anruf(c), Ich(c))) : Push(a, True)
        Return "OK " & a.Ext & " talks to " & w.Number
    End Function
    Function KeinAbheben(a As Agt) As String
        If a.State <> "ringing" Then Return "ERR not ringing"
        Zurueck(a) : a.NoAnsw = True : a.Qs.Remove(Queues(0)) : Quart(7, 1)
        AnAgent(a, Function(c) J(Anruf(c), Ich(c))) : Push(a, True)
        Return "OK " & a.Ext & " signed out of " & Queues(0)
    End Function
    Sub Zurueck(a As Agt) ' the ringing caller goes back to the head of its queue
        Dim w = a.Ring
        w.At = Nothing : Waiting.Remove(w) : Waiting.Insert(0, w) : a.Ring = Nothing : Setz(a, "IDLE")
    End Sub
    Function Auflegen(a As Agt) As String
        If a.State = "ringing" Then
            Zurueck(a)
        ElseIf a.State = "busy" Then
            Dim wr = a.Typ = "IN" AndAlso a.CallQ <> "" AndAlso WrapTime > 0
            Setz(a, If(wr, "wrapup", "IDLE"))
            If wr Then a.Wrap = WrapTime
        Else
            Return "ERR no call at " & a.Ext
        End If
        AnAgent(a, Function(c) J(Anruf(c), Ich(c))) : Push(a, True)
        Return "OK " & a.Ext & " " & a.State
    End Function
    Function Umleiten(a As Agt, ziel As String) As String
        If a.State <> "busy" Then Return "ERR no call at " & a.Ext
        Dim b = Agents.Find(Function(x) x.Ext = ziel), p = a.Partner
        If b IsNot Nothing AndAlso b.State <> "IDLE" Then Return "ERR " & ziel & " not idle"
        Setz(a, "IDLE") : Quart(10, 1)
        AnAgent(a, Function(c) J(Anruf(c), Ich(c))) : Push(a)
        If b IsNot Nothing Then Setz(b, "busy", p, "IN") : b.Active += 1 : AnAgent(b, AddressOf Anruf) : Push(b)
        Return "OK " & p & " transferred to " & ziel
    End Function
    Function Verloren(num As String) As String
        Dim w = Waiting.Find(Function(x) x.Number = num), b As Agt = Nothing
        If w Is Nothing Then Return "ERR no caller " & num
        Waiting.Remove(w)
        If w.At IsNot Nothing Then b = w.At : b.Ring = Nothing : Setz(b, "IDLE") : AnAgent(b, AddressOf Anruf)
        Dim s = Secs(w.Arr), st = QSt(w.Queue)
        Missed.Insert(0, New MCall With {.Name = If(w.Name <> "", w.Name, w.Queue), .Number = w.Number, .Nr = "", .Zeit = w.Arr, .Wait = s})
        If Missed.Count > 20 Then Missed.RemoveAt(20)
        st(2) += 1 : st(4) += s : Quart(5, 1) : Quart(16, s) : Warte(s)
        Alle(Function(c) MList()) : Push(b, True)
        Return "OK missed call " & num
    End Function
    Function Waehlen(a As Agt, num As String, typ As String) As String
        If a.State = "busy" OrElse a.State = "ringing" Then Return "ERR " & a.Ext & " is in a call"
        Setz(a, "busy", num, typ) : a.Active += 1 : Quart(14, 1)
        Dim m = Missed.FindAll(Function(x) x.Number = num AndAlso x.Nr = "")
        m.ForEach(Sub(x) x.Nr = a.Ext)
        AnAgent(a, Function(c) J(Anruf(c), Ich(c))) : Push(a)
        If m.Count > 0 Then Alle(Function(c) MList())
        Return "OK " & a.Ext & " dials " & num
    End Function
    Sub Melden(c As Conn, s As String)
        Dim p = Split(Mid(s, 3), "&#"), a = Ag(p(0)), q = If(p.Length > 1, Queue(p(1)), Nothing)
        If a Is Nothing Then RepErr += 1 : Send(c, "19FAIL" & s) : Exit Sub
        If q Is Nothing OrElse Not a.Reg Then RepErr += 1 : AnAgent(a, Function(x) "19FAIL" & s) : Exit Sub
        If s.StartsWith("10") OrElse s.StartsWith("12") Then
            If Not a.Qs.Contains(q) Then a.Qs.Add(q)
            If q = Queues(0) Then a.NoAnsw = False : a.Active = 0
        Else
            a.Qs.Remove(q)
        End If
        Console.WriteLine(a.Name & If(a.Qs.Contains(q), " in ", " out of ") & q)
        AnAgent(a, AddressOf Ich) : Push(a)
    End Sub
    Sub NeuerJob(num As String, num2 As String, name As String, note As String)
        JobNr += 1
        Jobs.Add(New Job With {.Id = JobNr, .Number = num, .Number2 = num2, .Name = name, .Note = note})
        Quart(15, 1) : Alle(Function(c) Jobs61())
    End Sub
    Sub Ivr(c As Conn, s As String)
        Dim k = If(s.StartsWith("62"), "62", Left(s, 3)), r = Mid(s, k.Length + 1), x As Job = Nothing
        Dim who = If(c.Ag Is Nothing, "?", c.Ag.Name)
        If r.Length >= 4 AndAlso Left(r, 4).All(AddressOf Char.IsDigit) Then x = Jobs.Find(Function(y) y.Id = CInt(Left(r, 4))) : r = Mid(r, 5)
        If x IsNot Nothing AndAlso r.Contains(";") Then x.Name = Left(r, r.IndexOf(";")) : x.Note = Mid(r, r.IndexOf(";") + 2)
        If x IsNot Nothing Then x.Holder = ""
        If k = "611" AndAlso x IsNot Nothing Then Jobs.Remove(x)
        If k <> "62" Then
            x = Jobs.Find(Function(y) y.Holder = "")
            If x IsNot Nothing Then x.Holder = who
            Send(c, JobZ(x))
        End If
        Alle(Function(y) Jobs61())
    End Sub

    Function Befehl(s As String) As String
        Dim p = s.Split({" "c}, StringSplitOptions.RemoveEmptyEntries)
        If p.Length = 0 Then Return ""
        Dim a As Agt = If(p.Length > 1, Agents.Find(Function(x) x.Ext = p(1)), Nothing), rest = String.Join(" ", p.Skip(2))
        Dim k = p(0).ToLower()
        If a Is Nothing AndAlso {"ring", "answer", "noanswer", "end", "transfer", "presence", "reg", "dereg"}.Contains(k) Then Return "ERR no agent with this extension"
        Select Case k
            Case "call"
                If p.Length < 3 Then Return "ERR call <queue> <number> [name]"
                Dim i = CInt(Val(p(1)))
                Return Ankunft(If(i >= 1 AndAlso i <= Queues.Count, Queues(i - 1), Queue(p(1))), p(2), String.Join(" ", p.Skip(3)))
            Case "ring" : Return Klingeln(a)
            Case "answer" : Return Abheben(a, rest)
            Case "noanswer" : Return KeinAbheben(a)
            Case "end" : Return Auflegen(a)
            Case "transfer" : Return Umleiten(a, rest)
            Case "hangup" : Return Verloren(If(p.Length > 1, p(1), ""))
            Case "presence"
                a.Pres = If(rest = "", "available", rest) : a.PresT = Now
            Case "reg", "dereg"
                a.Reg = k = "reg"
            Case "job"
                If p.Length < 2 Then Return "ERR job <number> [name]"
                NeuerJob(p(1), "", String.Join(" ", p.Skip(2)), "")
                Return "OK job " & JobNr
            Case "pbx"
                Pbx = rest <> "down" AndAlso p.Last() <> "down"
                Alle(Function(c) "01PBX_" & If(Pbx, 1, 0))
                Return "OK pbx " & If(Pbx, "up", "down")
            Case "standby"
                Standby = p.Last() = "on"
                Alle(Function(c) Stat40())
                Return "OK standby " & Standby
            Case "list"
                Return J("queues: " & String.Join(", ", Queues.Select(Function(q) q & " waiting " & InQ(q).Count)),
                    J(Agents.Select(Function(x) "agent " & x.Ext & " " & x.Name & " [" & String.Join(",", x.Qs) & "] " & If(x.Reg, x.State, "DEREG!") & " " & x.Partner & " " & x.Pres & If(x.Cfu <> "", " cfu " & x.Cfu, "") & If(x.Wrap > 0, " wrap " & x.Wrap, "")).ToArray()),
                    J(Waiting.Select(Function(w) "waiting " & w.Queue & " " & w.Number & " " & w.Name & " " & MS(Secs(w.Arr))).ToArray()),
                    J(Missed.Select(Function(m) "missed " & m.Number & " " & m.Name & " " & m.Zeit.ToString("dd.MM.yyyy HH:mm") & " " & m.Nr).ToArray()),
                    J(Jobs.Select(Function(x) "job " & x.Id & " " & x.Number & " " & x.Name & " " & x.Holder).ToArray()), "OK")
            Case "quit"
                Ende()
            Case Else
                Return "ERR unknown command " & k
        End Select
        Push(a)
        Return "OK " & a.Ext & " " & If(a.Reg, a.Pres, "DEREG!")
    End Function
End Module
