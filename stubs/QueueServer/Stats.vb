' Stand-in queue server: quarter-hour statistics, day files dd_yyyy_MM.csv, the AH01-AH08 totals,
' thresholds and the admin commands 40xx. Protocol: see Program.vb.
Public Module Stats
    Public Heut As Date = Today, Qtr As New SortedDictionary(Of Integer, Double()), Dirty As Boolean
    Public ResetT As DateTime, ResetK As Integer, Snap(16) As Double
    Public TH() As Integer = {0, 0, 0, 0, 0, 0}, ThL(2), ThC(2), Alarm As Integer, ThLast() As String = {"none", "none", "none"}

    ' the current quarter's 17 fields (index = field number of the 50-line)
    Function Cur() As Double()
        Tageswechsel()
        Dim k = Now.Hour * 4 + Now.Minute \ 15
        If Not Qtr.ContainsKey(k) Then Qtr(k) = New Double(16) {}
        Dirty = True
        Return Qtr(k)
    End Function
    Sub Quart(i As Integer, v As Double)
        Cur()(i) += v
    End Sub
    Sub Warte(s As Integer) ' a caller left the queue (after fields 5/6 were counted): offered, wait
        Dim f = Cur()
        f(4) += 1 : f(8) += s : f(11) = Math.Max(f(11), s) : f(12) = Math.Round(f(8) / Math.Max(1, f(5) + f(6)))
    End Sub
    Sub Tageswechsel()
        If Today = Heut Then Exit Sub
        Speichern() : Qtr.Clear() : QS.Clear() : ThC = New Integer(2) {} : Heut = Today
    End Sub
    Sub Rueck()
        ResetT = Now : ResetK = Now.Hour * 4 + Now.Minute \ 15
        Snap = If(Qtr.ContainsKey(ResetK), CType(Qtr(ResetK).Clone(), Double()), New Double(16) {})
    End Sub

    Function Zeile(d As Date, k As Integer, f As Double()) As String
        Return "50" & d.ToString("yyMMdd") & ";" & CInt(d.DayOfWeek) & ";" & (k \ 4).ToString("00") & ";" & ((k Mod 4) * 15).ToString("00") & ";" &
            String.Join(";", f.Skip(4).Select(Function(x) x.ToString(Inv)))
    End Function
    Function Heute() As String
        Return J(Qtr.Select(Function(x) Zeile(Heut, x.Key, x.Value)).ToArray())
    End Function
    Function DateiName(d As Date) As String
        Return d.ToString("dd_yyyy_MM") & ".csv"
    End Function
    Sub Speichern()
        If Qtr.Count > 0 Then File.WriteAllText(Path.Combine(Dir, DateiName(Heut)), Heute() & vbCrLf)
        Dirty = False
    End Sub
    Function Tag(n As String) As String ' lines of a day file, today from memory
        n = Path.GetFileName(n)
        If n = DateiName(Heut) Then Return Heute()
        Dim f = Path.Combine(Dir, n)
        Return If(File.Exists(f), J(File.ReadAllLines(f).Where(Function(x) x.StartsWith("50")).ToArray()), "")
    End Function

    ' quarters from von (incl.) to bis (excl.), past days from the files, today from memory
    Function Saetze(von As DateTime, bis As DateTime) As List(Of Double())
        Dim r As New List(Of Double()), l As New List(Of String)
        For Each f In Directory.GetFiles(Dir, "??_????_??.csv")
            If Path.GetFileName(f) <> DateiName(Heut) Then l.AddRange(File.ReadAllLines(f))
        Next
        l.AddRange(Qtr.Select(Function(x) Zeile(Heut, x.Key, x.Value)))
        For Each z In l
            Dim p = z.Split(";"c), d As DateTime
            If p.Length < 17 OrElse Not DateTime.TryParseExact(Mid(p(0), 3, 6), "yyMMdd", Inv, DateTimeStyles.None, d) Then Continue For
            d = d.AddHours(Val(p(2))).AddMinutes(Val(p(3)))
            If d >= von AndAlso d < bis Then r.Add(p.Select(Function(x) Val(x)).ToArray())
        Next
        Return r
    End Function
    Function Gruppe(g As Integer) As String
        Dim h = Today.AddHours(Now.Hour), m = New Date(Now.Year, Now.Month, 1), z = Date.MaxValue
        Dim v() As DateTime = {h, ResetT.Date.AddMinutes(ResetK * 15 + 15), h.AddHours(-1), Today.AddDays(-1), m.AddMonths(-1), Date.MinValue, Today, m}
        Dim b() As DateTime = {z, z, h, Today, m, z, z, z}
        Dim r = Saetze(v(g - 1), b(g - 1))
        If g = 2 AndAlso ResetT.Date = Heut AndAlso Qtr.ContainsKey(ResetK) Then r.Add(Qtr(ResetK).Select(Function(x, i) x - Snap(i)).ToArray())
        Dim S = Function(i As Integer) r.Sum(Function(x) x(i)), P = Function(i As Integer) r.Select(Function(x) x(i)).DefaultIfEmpty(0).Max()
        Dim nq = Math.Max(1, r.Where(Function(x) x(4) > 0).Count()), tc = S(4), ta = S(5), n = Math.Max(1, S(5) + S(6))
        Return "86CNT_" & String.Join(";", g, tc, S(8), ta, P(4), P(11), P(5), Math.Round(tc / nq), Math.Round(S(8) / n), Math.Round(ta / nq), Math.Round(S(16) / Math.Max(1, ta)))
    End Function

    ' thresholds on the main queue: wait (longest wait), calls (waiting), agents (signed in, alarm when fewer)
    Sub Pruefen()
        If Queues.Count = 0 Then Exit Sub
        Dim q = Queues(0), v() = {MaxW(q), InQ(q).Count, Logged(q)}, neu = False, hoch = 0
        For i = 0 To 2
            Dim w = TH(2 * i), al = TH(2 * i + 1), l As Integer
            If i < 2 Then l = If(al > 0 AndAlso v(i) >= al, 2, If(w > 0 AndAlso v(i) >= w, 1, 0)) Else l = If(al > 0 AndAlso v(i) < al, 2, If(w > 0 AndAlso v(i) < w, 1, 0))
            If l > ThL(i) Then ThC(i) += 1 : ThLast(i) = Now.ToString("HH:mm") : Quart(13, 1) : neu = True
            ThL(i) = l : hoch = Math.Max(hoch, l)
        Next
        If neu Then Alle(Function(c) Schwellen())
        If neu OrElse hoch <> Alarm Then Alarm = hoch : Alle(AddressOf WQ1)
    End Sub
    Function Schwellen() As String
        Return "40THLD" & String.Join(";", TH) & ";" & String.Join(";", ThLast) & ";" & String.Join(";", ThC)
    End Function
    Function Wrap40() As String
        Return "40WRAP" & WrapTime & ";" & YN(Indiv)
    End Function
    Function Stat40() As String
        Return "40STAT" & String.Join(";", Int((Now - Started).TotalSeconds), Conns.Count, TcpErr, If(Standby, 1, 0), RepErr, Started.ToString("dd.MM.yyyy HH:mm"))
    End Function

    Sub Admin(c As Conn, s As String)
        Dim n = Mid(s, 3, 2), f = "", cn = Mid(s, If(n = "03", 11, If(n = "04" Or n = "05", 9, If(n = "08", 8, 5))))
        Select Case n
            Case "01" : Rueck() : Send(c, Gruppe(2)) : Alle(Function(x) "40LOG_statistics reset by " & cn)
            Case "02" : Send(c, J(Enumerable.Range(1, 8).Select(AddressOf Gruppe).ToArray()))
            Case "03" : TH(0) = CInt(Val(Mid(s, 5, 3))) : TH(1) = CInt(Val(Mid(s, 8, 3)))
            Case "04", "05" : TH(If(n = "04", 2, 4)) = CInt(Val(Mid(s, 5, 2))) : TH(If(n = "04", 3, 5)) = CInt(Val(Mid(s, 7, 2)))
            Case "06" : f = "dump_stat.txt" : File.WriteAllText(Path.Combine(Dir, f), Heute())
            Case "07" : f = "dump_wq.txt" : File.WriteAllLines(Path.Combine(Dir, f), Waiting.Select(Function(w) String.Join(";", w.Queue, w.Number, w.Name, Secs(w.Arr))))
            Case "12" : f = "dump_cbr.txt" : File.WriteAllLines(Path.Combine(Dir, f), Jobs.Select(Function(x) JobZ(x)))
            Case "13" : f = "dump_thd.txt" : File.WriteAllText(Path.Combine(Dir, f), Schwellen())
            Case "08" : WrapTime = CInt(Val(Mid(s, 5, 3)))
            Case "09" : Indiv = Not Indiv
            Case "10" : Send(c, J(Stat40(), Schwellen(), Wrap40()))
            Case "11" : RepErr = 0 : Alle(Function(x) Stat40())
            Case "14"
                Dim k = Jobs.RemoveAll(Function(x) x.Holder = "")
                Alle(Function(x) J(Jobs61(), "40LOG_" & k & " IVR jobs deleted by " & cn))
            Case "99"
                Alle(Function(x) "40LOG_server shut down by " & cn) : Ende()
            Case Else : Fehler(c, s)
        End Select
        If f <> "" Then Alle(Function(x) "40LOG_dump written: " & f & " (" & cn & ")")
        If n = "03" OrElse n = "04" OrElse n = "05" Then Alle(Function(x) Schwellen()) : Pruefen()
        If n = "08" OrElse n = "09" Then Alle(Function(x) Wrap40())
    End Sub
    Sub Mail(c As Conn, s As String)
        File.AppendAllText(Path.Combine(Dir, "outbox.txt"), J("From: " & If(c.Ag Is Nothing, "?", c.Ag.Name), "Date: " & Now.ToString("dd.MM.yyyy HH:mm"),
            "Subject: telbeZa statistics", "", J(Split(Mid(s, 3), "&")), "") & vbCrLf & vbCrLf)
        Send(c, "40LOG_statistics mail put into outbox.txt")
    End Sub
End Module
