' Stand-in queue server for telbeZa (stub, not the real server). It keeps agents, queues, waiting
' callers, missed calls, IVR callback jobs and quarter-hour statistics in memory, changes them from
' the client's messages and from lines typed on its console (standing for the telephone system),
' and answers every request from that state. Statistics mails go to an outbox file, not to SMTP.
'
' Run:   mono QueueServer.exe [port [masterport]] [--data file] [--dir folder]
'        port default 8000 (127.0.0.1 only); masterport: the same server also listens there as
'        master server. --data: start state (see example-data.txt). --dir: folder for the day files
'        dd_yyyy_mm.csv, dumps and outbox.txt (default: current folder).
'        Prints "READY <port>" when listening. End with "quit" on the console or 4099.
'
' ======================================= PROTOCOL ==============================================
' One message per line, UTF-8, client→server lines end in CR LF or LF, server→client lines end in
' CR LF. CN = the agent name (Konfig.CN); it is the agent's "name" in the data file.
' Server→client lines: chars 1-2 code, chars 3-6 a tag, payload from char 7, fields split on ';'.
' Queue 1 / queue 2 are the first two queues of the data file (MQueue / SQueue of the client).
' The master port answers with the same lines as the main port (one state plays both servers).
' Codes 10/12 both mean sign in, 11/13 both sign out, of the queue named after "&#", on either port.
'
' --- client → server ---
' <CN>%23<IP><UID>        handshake main link   → FULL. The connection belongs to agent CN.
' CFUONLY%23<IP><UID>     handshake, no agent    → FULL (without 40ME__/41CALL)
' <CN><IP>                handshake master link (a trailing IPv4 is cut off) → FULL
' 99SendData, 99SendSetup → FULL
' 04, 0401                → REFRESH
' 01SendData<nn><nn><nn>  client's MisC(0,0), LAG02, LAG03: answers 70-list if nn1 differs from
'                           the server's count, 30WQ1_ if nn2/nn3 differ; else nothing
' 02<AbStatus>            stored for the own agent → 40ME__
' 70SendRecallList        → 70-list
' 10|12<name>&#<queue>    sign <name> (oneself or another agent) into <queue>
' 11|13<name>&#<queue>    sign <name> out of <queue>
'                           ok: 21AGNT (all), 40ME__ (to <name>'s connections), 30WQ1_, 31WQ2_,
'                               85SUPV (all)
'                           refused (unknown agent or queue, phone unregistered reg=0):
'                               19FAIL<echo of the whole line> to <name>'s connections (unknown
'                               agent: to the sender)
' 14<ss><CN>              extend CN's running wrap-up by ss seconds → 40ME__, 21AGNT
' 15<CN>                  end CN's wrap-up (state IDLE)           → 40ME__, 21AGNT
' 08<CN>&#<dest>          call forwarding of CN to dest on  → 08CFU_ to the sender
' 09<CN>&#<queue>         call forwarding of CN off         → 08CFU_ to the sender
' 71RR<nn><number><CN>    CN dials number (nn = its length): CN busy, outgoing call
'                           → 41CALL number;OUT to CN, 21AGNT; a missed call with that number gets
'                           nr = CN's extension → 70-list (all). Ignored while CN is in a call.
' 71RA<nn><number><CN>    same, dialled from an IVR job → 41CALL number;OUTB
' 75RR<nn><number><CN>    CN takes the waiting caller with that number (either queue)
'                           → 41CALL number;IN to CN, 21AGNT, 30/31, 32/33 lists (all)
' 74KB08<CN>              key Backspace: CN answers the call ringing at CN (as console "answer")
' 74KB27<CN>              key Esc: CN hangs up (as console "end"); while ringing: the caller
'                           goes back to the head of its queue
' 79<CN>                  → 21AGNT of CN
' 05<number>;<CN>;<note>  new IVR callback job (name = CN)  → 61JOBS (all)
' 610<Satz><name>;<note>  Satz = 4 digits or empty. If given: that job gets name/note and goes back
'                           to the stack. Then the oldest free job goes to the own agent → 60JOB_
'                           (empty payload "60JOB_" = none), 61JOBS (all)
' 611<Satz>[<name>;<note>] job done, deleted; then next job as 610 → 60JOB_, 61JOBS (all)
' 62<Satz><name>;<note>   job back to the stack with name/note → 61JOBS (all)
' 50                      → today's statistics: 50-lines, then 50END_
' 51dd_yyyy_mm.csv        → that day's 50-lines from <dir>/dd_yyyy_mm.csv, then 50END_
'                           (no such file: only 50END_)
' 54<label value&…>       statistics mail: appended to <dir>/outbox.txt (header "From: CN"; the
'                           text split at '&' into lines) → 40LOG_ to the sender
' 4001<CN> reset "from reset" counters            → 86CNT_2 (sender), 40LOG_ (all)
' 4002<CN> totals                                 → 86CNT_1 … 86CNT_8 (sender)
' 4003<www><aaa><CN> wait-time thresholds (warn, alarm seconds)  → 40THLD (all)
' 4004<ww><aa><CN>   calls-waiting thresholds (warn, alarm)      → 40THLD (all)
' 4005<ww><aa><CN>   logged-agents thresholds (warn if fewer than ww, alarm if fewer than aa)
'                                                                → 40THLD (all)
'                    a threshold of 0 is off
' 4006<CN> dump statistics  → <dir>/dump_stat.txt,   40LOG_ (all)
' 4007<CN> dump queues      → <dir>/dump_wq.txt,     40LOG_ (all)
' 4012<CN> dump IVR jobs    → <dir>/dump_cbr.txt,    40LOG_ (all)
' 4013<CN> dump thresholds  → <dir>/dump_thd.txt,    40LOG_ (all)
' 4008<nnn><CN> wrap-up time nnn seconds          → 40WRAP (all)
' 4009<CN> toggle individual wrap-up (14/15 allowed only when YES; refused: 40ME__ unchanged)
'                                                 → 40WRAP (all)
' 4010<CN> server status                          → 40STAT, 40THLD, 40WRAP (sender)
' 4011<CN> clear the error counter                → 40STAT (all)
' 4014<CN> delete all free IVR jobs (outbound campaign) → 61JOBS, 40LOG_ (all)
' 4099<CN> shutdown: 40LOG_ (all), connections closed, the server ends
' any other line: counted as error (40STAT repErr), "40LOG_unknown: <line>" to the sender
'
' --- server → client ---
' 00INIT<SWQ 0|1>;<MQueue>;<SQueue>;<FlLabel>;<SlLabel>;<AbStatus>;<PBX-IP>
'          SWQ 1 if a second queue exists. Labels = short queue labels (ListView captions).
'          e.g. 00INIT1;Sales;Support;SAL;SUP;;127.0.0.1
' 01PBX_<0|1>                    PBX down / up
' 08CFU_<CN>;<dest>              call forwarding of CN now to dest (empty dest = off)
' 19FAIL<echoed 10-13 line>      sign-in/out refused, e.g. 19FAIL10Agent Smith&#Sales
' 20ACNT<n>                      number of agents (rows 1..n)
' 21AGNT<row>;<ext>;<name>;<Q1 YES|NO>;<Q2 YES|NO>;<state>;<active>;<partner>;<presence>;
'        <minInState>;<reg 0|1>
'          state: IDLE | ringing | busy | wrapup | DEREG!   (DEREG! when reg=0)
'          active: calls handled (answered + dialled) since the last sign-in to queue 1
'          partner: number of the caller/called party, else empty
'          presence: token of Form1.Presence column 0 ("available", "away", "lunch", …), other
'                    than available followed by " (hh:mm)" = since when
'          minInState: whole minutes in this state
'          e.g. 21AGNT1;201;Agent Smith;YES;NO;IDLE;0;;available;12;1
' 30WQ1_<calls>;<maxWaitSec>;<abandoned>;<logged>;<idle>;<alarm>;<offered>;<answered>;<busy>;
'        <avgWaitSec>;<peakCalls>            queue 1: waiting now, longest wait now, missed today,
'          agents signed in, of those IDLE, alarm 0 none|1 warning|2 alarm (highest of the three
'          thresholds), offered today, answered today, signed-in agents in wrap-up, average wait of
'          today's answered+missed callers, most callers waiting at once today
' 31WQ2_<calls>;<logged>;<name>;<maxWaitSec>;<idle>     queue 2 (all 0 and empty name if none)
' 32WQL1                         (empty payload) clears the queue-1 waiting list; then one line
' 32WQL1<pos>;<number>;<wait mm:ss>          per waiting caller, e.g. 32WQL11;0301234567;00:35
' 33WQL2 …                       the same for queue 2
' 40ME__<Q1 IN|OUT>;<Q2 IN|OUT>;<wrapSec>;<noAnsw 0|1>;<AbStatus>
'          own agent: signed in/out, wrap-up seconds left (0 = none; sent every second while in
'          wrap-up), 1 = the last call offered rang unanswered (console "noanswer"; cleared by the
'          next sign-in to queue 1)
' 41CALL<number[##dtmf]>;<IN|OUT|OUTB>      own agent's call (ringing or talking);
' 41CALL;                                   call ended
' 40STAT<upSec>;<clients>;<tcpErr>;<standby 0|1>;<repErr>;<startup dd.MM.yyyy HH:mm>
'          → UPTd/h/m/s, TCPid, TCPerror, StandbyActive/StandbyLabel, RepFehler, Startup
' 40THLD<wWarn>;<wAlarm>;<cWarn>;<cAlarm>;<aWarn>;<aAlarm>;<wLast>;<cLast>;<aLast>;<wCnt>;<cCnt>;
'        <aCnt>  → LTHWWSet, LTHWAset, LTHWCSet, LTHCASet, LTHAWSet, LTHAASet, THWlast, THClast,
'          THAlast (hh:mm of the last warning/alarm, "none"), THWAC2, THCAC2, THAAC2 (counts today)
' 40WRAP<sec>;<indiv YES|NO>   → LWP01set (sec); WP01BUGWR / WP01INWRU get their texts back
' 40LOG_<text>                 one line for Mainlog
' 50<yymmdd>;<weekday 0=Sun>;<hh>;<mm>;<offered>;<missed>;<answered>;<noAnswer>;<waitSum>;
'        <agents>;<transferred>;<waitPeak>;<waitAvg>;<thrExceeded>;<outgoing>;<ivrJobs>;
'        <missedWaitSum>          one quarter hour (mm 0|15|30|45), 17 fields, seconds for times.
'          Field 0 is "50"+yymmdd, so Mid(field 0, 7, 2) = day. agents = most signed in to queue 1.
'          offered = answered + missed: a caller counts in the quarter it leaves the queue in
'          (answered or missed), not when it arrives; a caller still waiting is not in it.
'          waitSum/waitPeak/waitAvg over callers answered or missed in that quarter.
'          e.g. 50240307;4;10;15;12;2;10;0;420;5;1;95;35;0;3;0;60
'          (the day files hold exactly these lines)
' 50END_                         end of a 50/51 answer
' 60JOB_<Ticket>;<Satz>;<date dd.MM.yyyy HH:mm>;<number>;<number2>;<name>;<note, LF as %10>
'          (note is the last field and may itself contain ';'; Satz = Ticket as 4 digits)
' 60JOB_                         no job
' 61JOBS<stack>;<inWork>         free jobs, jobs held by agents → CFCNT, AGcnt
' 70RCNT<n>                      missed calls, rows 1..n (n ≤ 20, newest first); then
' 70RREC<i>;<name>;<d/M/yy H.mm>;<wait mm:ss>;<nr>;<number>   → MisC(i,1..5); the date day
'          first (Konfig "Swap DD/MM" off), e.g. 7/3/24 17.21
'          nr = extension of the agent who called back, empty = not yet
' 70END_                         end of the list
' 85SUPV<n>;<queue>;<waiting>;<peakWaiting>;<maxWaitSec>;<total>;<answered>;<pctAnswered>;
'        <missed>;<pctMissed>;<idle>;<logged>;<name>;<name>…     n = 0..5, one per queue
'          (supervisor SuL<n>…, SuV<n>ag = names of the agents signed in)
' 86CNT_<group>;<TC>;<TWs>;<TA>;<PC>;<PWs>;<PA>;<AC>;<AWs>;<AA>;<AAs>
'          group 1 actual hour, 2 from reset, 3 last hour, 4 last day, 5 last month, 6 total,
'          7 today, 8 actual month (AH01-AH08). T = total, P = peak per quarter, A = average per
'          quarter with calls: C calls offered, Ws wait seconds (total / peak single wait /
'          average per caller), A abandoned (missed); AAs = average wait of missed callers.
' 99PING                         keep-alive, every 10 s
'
' FULL    = 00INIT, 01PBX_, 20ACNT, 21AGNT×n, 30WQ1_, 31WQ2_, 32WQL1-list, 33WQL2-list, 40ME__,
'           41CALL (if in a call), 61JOBS, 70-list, 85SUPV×queues
' REFRESH = 20ACNT, 21AGNT×n, 30WQ1_, 31WQ2_, 32WQL1-list, 33WQL2-list, 40ME__, 61JOBS
' Changes are broadcast to all clients as they happen (21AGNT of the agent, 30/31, lists, 85SUPV,
' 61JOBS, 70-list); every 60 s all 21AGNT again (minutes in state), every 10 s 30WQ1_/31WQ2_ and
' 99PING.
'
' --- console (stdin), the telephone system; answers "OK …" or "ERR …" on stdout ---
' call <queue|1|2> <number[##dtmf]> [name]   a caller arrives in the queue
' ring <ext>            the longest-waiting caller of the agent's queues rings at the agent
' answer <ext> [number] the agent answers: the ringing call, else that waiting caller, else the
'                       longest-waiting caller of its queues
' noanswer <ext>        the ringing caller goes back to the head of the queue; the agent is
'                       signed out of queue 1 and gets noAnsw=1
' end <ext>             the agent's call ends (queue call: wrap-up of the set time follows)
' transfer <ext> <ext2|number>  the call goes to agent ext2 (or out); counts as transferred
' hangup <number>       a waiting caller hangs up unanswered → missed call
' presence <ext> <token>    e.g. presence 202 lunch
' reg <ext> / dereg <ext>   phone registered / unregistered
' job <number> [name]   the IVR leaves a callback job
' pbx up|down           PBX state
' standby on|off        server works on the standby PBX
' list                  prints the state
' quit                  ends the server
' ================================================================================================
Public Class Conn
    Public Cl As TcpClient, W As StreamWriter, Ag As Agt, Master As Boolean
End Class

Public Module Program
    Public L As New Object, Conns As New List(Of Conn), Dir As String = ".", Started As DateTime = Now, TcpErr, RepErr As Integer

    Sub Main(args As String())
        Dim ports As New List(Of Integer), data = ""
        For i = 0 To args.Length - 1
            If args(i) = "--data" Then
                i += 1 : data = args(i)
            ElseIf args(i) = "--dir" Then
                i += 1 : Dir = args(i)
            Else
                ports.Add(CInt(args(i)))
            End If
        Next
        If ports.Count = 0 Then ports.Add(8000)
        Directory.CreateDirectory(Dir)
        If data <> "" Then Laden(data)
        Rueck()
        For p = 0 To ports.Count - 1
            Dim li As New TcpListener(IPAddress.Loopback, ports(p)), m = p > 0
            li.Start()
            Starte(Sub() Annehmen(li, m))
        Next
        Starte(AddressOf Takt)
        Console.WriteLine("READY " & String.Join(" ", ports))
        Do
            Dim s = Console.ReadLine()
            If s Is Nothing Then Thread.Sleep(Timeout.Infinite) ' no console: keep serving
            SyncLock L
                Console.WriteLine(Befehl(s))
            End SyncLock
        Loop
    End Sub
    Sub Starte(t As ThreadStart)
        Dim th As New Thread(t) With {.IsBackground = True}
        th.Start()
    End Sub
    Sub Annehmen(li As TcpListener, m As Boolean)
        Do
            Dim cl = li.AcceptTcpClient()
            Starte(Sub() Bedienen(cl, m))
        Loop
    End Sub
    Sub Bedienen(cl As TcpClient, m As Boolean)
        Dim c As New Conn With {.Cl = cl, .Master = m}
        Try
            Dim r As New StreamReader(cl.GetStream(), Text.Encoding.UTF8)
            c.W = New StreamWriter(cl.GetStream(), New Text.UTF8Encoding(False))
            Dim s = r.ReadLine()
            If s IsNot Nothing Then
                SyncLock L
                    Handshake(c, s)
                End SyncLock
            End If
            Do While s IsNot Nothing
                s = r.ReadLine()
                If s Is Nothing Then Exit Do
                SyncLock L
                    Console.WriteLine("<" & s)
                    Nachricht(c, s)
                End SyncLock
            Loop
        Catch
            TcpErr += 1
        End Try
        SyncLock L
            Conns.Remove(c)
        End SyncLock
        cl.Close()
    End Sub
    Sub Handshake(c As Conn, s As String)
        Dim n = If(s.Contains("%23"), Left(s, s.IndexOf("%23")), Regex.Replace(s, "\d{1,3}(\.\d{1,3}){3}$", ""))
        c.Ag = Agents.Find(Function(a) String.Equals(a.Name, n, StringComparison.OrdinalIgnoreCase))
        Conns.Add(c)
        Console.WriteLine("client " & n & If(c.Master, " (master)", "") & If(c.Ag Is Nothing, " (no agent)", ""))
        Send(c, Voll(c))
    End Sub
    Sub Send(c As Conn, s As String)
        If s = "" Then Exit Sub
        Try
            c.W.Write(s & vbCrLf)
            c.W.Flush()
        Catch
            TcpErr += 1
        End Try
    End Sub
    Sub Alle(f As Func(Of Conn, String))
        For Each c In Conns.ToArray() : Send(c, f(c)) : Next
    End Sub
    Sub AnAgent(a As Agt, f As Func(Of Conn, String))
        For Each c In Conns.ToArray()
            If c.Ag Is a Then Send(c, f(c))
        Next
    End Sub
    Sub Fehler(c As Conn, s As String)
        RepErr += 1
        Send(c, "40LOG_unknown: " & s)
    End Sub
    Sub Ende()
        Speichern()
        For Each c In Conns.ToArray() : c.Cl.Close() : Next
        Environment.Exit(0)
    End Sub
    Sub Takt()
        Dim n = 0
        Do
            Thread.Sleep(1000) : n += 1
            SyncLock L
                Tageswechsel()
                For Each a In Agents.Where(Function(x) x.State = "wrapup")
                    a.Wrap -= 1
                    If a.Wrap <= 0 Then Setz(a, "IDLE") : Push(a)
                    AnAgent(a, AddressOf Ich)
                Next
                Pruefen()
                If n Mod 10 = 0 Then Alle(Function(c) J(WQ1(c), WQ2(c), If(Waiting.Count > 0, Liste(c), ""), "99PING"))
                If n Mod 60 = 0 Then Alle(AddressOf AlleAg)
                If n Mod 60 = 0 AndAlso Queues.Count > 0 AndAlso Logged(Queues(0)) > 0 Then Push(Nothing)
                If Dirty Then Speichern()
            End SyncLock
        Loop
    End Sub

    Sub Nachricht(c As Conn, s As String)
        Dim a = c.Ag, k = Left(s, 2)
        Select Case k
            Case "99" : Send(c, Voll(c))
            Case "04" : Send(c, Auffr(c))
            Case "01"
                Dim q = QN(1)
                Send(c, J(If(Val(Mid(s, 11, 2)) <> Missed.Count, MList(), ""), If(Val(Mid(s, 13, 2)) <> Logged(q) OrElse Val(Mid(s, 15, 2)) <> Idle(q), WQ1(c), "")))
            Case "02"
                If a IsNot Nothing Then a.AbStatus = Mid(s, 3) : Send(c, Ich(c))
            Case "70" : Send(c, MList())
            Case "10", "11", "12", "13" : Melden(c, s)
            Case "14", "15"
                a = Ag(Mid(s, If(k = "14", 5, 3)))
                If a Is Nothing Then Fehler(c, s) : Exit Sub
                If a.State = "wrapup" AndAlso Indiv Then
                    If k = "14" Then a.Wrap += CInt(Val(Mid(s, 3, 2))) Else Setz(a, "IDLE")
                End If
                AnAgent(a, AddressOf Ich) : Push(a)
            Case "08", "09"
                Dim p = Split(Mid(s, 3), "&#")
                a = Ag(p(0))
                If a IsNot Nothing Then a.Cfu = If(k = "08" AndAlso p.Length > 1, p(1), "")
                Send(c, "08CFU_" & p(0) & ";" & If(a Is Nothing, "", a.Cfu))
            Case "71", "75"
                Dim n = CInt(Val(Mid(s, 5, 2))), num = Mid(s, 7, n)
                a = Ag(Mid(s, 7 + n))
                If a Is Nothing Then Fehler(c, s) : Exit Sub
                Console.WriteLine(If(k = "71", Waehlen(a, num, If(Mid(s, 3, 2) = "RA", "OUTB", "OUT")), Abheben(a, num)))
            Case "74"
                a = Ag(Mid(s, 7))
                If a Is Nothing Then Fehler(c, s) : Exit Sub
                Console.WriteLine(If(Mid(s, 5, 2) = "08", Abheben(a, ""), Auflegen(a)))
            Case "79"
                a = Ag(Mid(s, 3))
                If a IsNot Nothing Then Send(c, AgZ(c, a))
            Case "05"
                Dim p = Split(Mid(s, 3), ";", 3)
                NeuerJob(p(0), "", If(p.Length > 1, p(1), ""), If(p.Length > 2, p(2), ""))
            Case "61", "62" : Ivr(c, s)
            Case "50" : Send(c, J(Heute(), "50END_"))
            Case "51" : Send(c, J(Tag(Mid(s, 3)), "50END_"))
            Case "54" : Mail(c, s)
            Case "40" : Admin(c, s)
            Case Else : Fehler(c, s)
        End Select
    End Sub
End Module
