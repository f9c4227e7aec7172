Partial Public Class DashBoard

    ''' <summary>
    ''' Takes one line of the server's dashboard answers (codes 40, 50, 85, 86); Form1's line handling hands them on.
    ''' </summary>
    Public Sub Serverzeile(Zeile As String)
        ' Fields start at the seventh character, after the six-character code, and are split on
        ' ";", so for "40WRAP5;YES" f(0) is "5" and f(1) is "YES".
        Dim f() As String = Split(Mid(Zeile, 7), ";")
        Try
            ' "#" matches one digit, so quarter lines take this branch, while "50END_" fails at
            ' "E" and reaches the Select below.
            If Zeile Like "50#*" Then
                ' Eine Viertelstunde: in Quarterfeld, bei Woche/Monat zusätzlich in QuarterWeek des
                ' Tages, den AkTimer gerade abfragt (WTpointer).
                Form1.InString = Zeile
                ' QfeldP starts at 99, so unless QuarterStringInFeld lowers it below 97, the line
                ' adds nothing to QuarterPointer or QuarterWeek.
                Form1.QfeldP = 99
                Form1.QuarterStringInFeld()
                If Form1.QfeldP < 97 Then
                    Form1.QuarterPointer += 1
                    If Woche Then
                        For i = 0 To 18
                            Form1.QuarterWeek(Form1.WTpointer, i, 0) += Form1.Quarterfeld(Form1.QfeldP, i)
                            ' Index 1 counts how many quarters had a nonzero value in column i,
                            ' beside the sum kept in index 0.
                            If Form1.Quarterfeld(Form1.QfeldP, i) > 0 Then Form1.QuarterWeek(Form1.WTpointer, i, 1) += 1
                        Next
                        ' Spalte 19 zählt die Viertelstunden mit Agenten, wie Quarterfeld(98, 19)
                        If Form1.Quarterfeld(Form1.QfeldP, 9) > 0 Then Form1.QuarterWeek(Form1.WTpointer, 19, 0) += 1
                    End If
                End If
                Exit Sub
            End If
            Select Case Mid(Zeile, 1, 6)
                Case "50END_"
                    ' Clearing LinkBusy releases the next request that Jobtimer_Tick holds back.
                    Form1.LinkBusy = False
                    If Woche Then
                        ' Erst wenn alle Tage da sind, wird gezeichnet (und ggf. die Wochenmail ausgelöst)
                        If OUTmessage.Text <> "" Then Exit Sub
                        For t = 0 To TageimMonat - 1
                            If Wochentage(t) <> "" Then Exit Sub
                        Next
                        ProgBar.Visible = False
                        Form1.Quarterfeld = New Double(99, 19) {}
                    End If
                    Zeichne(False)
                    ' Totals come from row 98. The "0%" format multiplies by 100, so Ges 60 and
                    ' Bea 45 give "75%". With Ges at 0, the percentages stay empty and no division
                    ' happens.
                    Dim Ges As Double = Form1.Quarterfeld(98, 4), Ver As Double = Form1.Quarterfeld(98, 5), Bea As Double = Form1.Quarterfeld(98, 6)
                    PB1Gesp.Text = Ges.ToString
                    PB1beantw.Text = Bea.ToString
                    PB1missed.Text = Ver.ToString
                    PB1geP.Text = If(Ges > 0, "100%", "")
                    PB1beP.Text = If(Ges > 0, (Bea / Ges).ToString("0%"), "")
                    PB1miP.Text = If(Ges > 0, (Ver / Ges).ToString("0%"), "")
                Case "40STAT"
                    ' Here \ binds tighter than Mod. For 90061 seconds this gives days 1 as
                    ' "0001", hours 25 Mod 24 as "01", minutes 1501 Mod 60 as "01" and seconds
                    ' "01".
                    UPTd.Text = (Val(f(0)) \ 86400).ToString("0000")
                    UPTh.Text = (Val(f(0)) \ 3600 Mod 24).ToString("00")
                    UPTm.Text = (Val(f(0)) \ 60 Mod 60).ToString("00")
                    UPTs.Text = (Val(f(0)) Mod 60).ToString("00")
                    TCPid.Text = f(1)
                    TCPerror.Text = f(2)
                    ' The error count and the Achtung button show only for counts above zero, and
                    ' the standby labels only for exactly "1".
                    TCPerror.Visible = Val(f(2)) > 0
                    StandbyActive.Visible = f(3) = "1"
                    StandbyLabel.Visible = f(3) = "1"
                    RepFehler.Text = f(4)
                    Achtung.Visible = Val(f(4)) > 0
                    Startup.Text = f(5)
                Case "40THLD"
                    LTHWWSet.Text = f(0) : LTHWAset.Text = f(1) : LTHWCSet.Text = f(2)
                    LTHCASet.Text = f(3) : LTHAWSet.Text = f(4) : LTHAASet.Text = f(5)
                    THWlast.Text = f(6) : THClast.Text = f(7) : THAlast.Text = f(8)
                    THWAC2.Text = f(9) : THCAC2.Text = f(10) : THAAC2.Text = f(11)
                    ' Restores the captions that the three threshold click handlers set to "wait"
                    ' when sending.
                    THWarm.Text = "Time" : THCarm.Text = "Calls" : THAarm.Text = "Abandon"
                Case "40WRAP"
                    LWP01set.Text = f(0)
                    ' Replaces the "--" set by the WP01 click handlers; only an exact "YES" turns
                    ' the second one ON.
                    WP01BUGWR.Text = If(Val(f(0)) > 0, "ON", "OFF")
                    WP01INWRU.Text = If(f(1) = "YES", "ON", "OFF")
                Case "40LOG_"
                    ' The rest of the line is added whole, so any ";" stays in the log text.
                    Mainlog.Items.Add(Mid(Zeile, 7))
                Case "86CNT_"
                    ' The group number picks the control prefix. "2" gives AH02, the fields that
                    ' Server_ResetButt2_Click blanks.
                    Dim g As String = "AH0" & f(0)
                    Setze(g & "TC", f(1))
                    Setze(g & "TWD", (Val(f(2)) \ 86400).ToString("0000"))
                    Setze(g & "TWH", (Val(f(2)) \ 3600 Mod 24).ToString("00"))
                    ' Only the part below an hour goes to minutes and seconds. For 3725 seconds,
                    ' TWD is "0000", TWH "01", TWM "02" and TWS "05".
                    MinSek(g & "TW", Val(f(2)) Mod 3600)
                    Setze(g & "TA", f(3))
                    Setze(g & "PC", f(4))
                    MinSek(g & "PW", Val(f(5)))
                    Setze(g & "PA", f(6))
                    Setze(g & "AC", f(7))
                    MinSek(g & "AW", Val(f(8)))
                    Setze(g & "AA", f(9))
                    ' Writes AAM and AAS, which are separate from the AA field set just above.
                    MinSek(g & "AA", Val(f(10)))
                Case "85SUPV"
                    Dim n As String = "SuL" & f(0)
                    Setze(n & "lab", f(1)) : Setze(n & "cw", f(2)) : Setze(n & "peak", f(3))
                    ' SuTime is read only after DisplayTime has been called with f(4).
                    Form1.DisplayTime(Val(f(4)))
                    Setze(n & "tcm", Form1.SuTime)
                    Setze(n & "ct", f(5)) : Setze(n & "cg", f(6)) : Setze(n & "pg", f(7) & "%")
                    Setze(n & "cm", f(8)) : Setze(n & "pm", f(9) & "%") : Setze(n & "ad", f(10)) : Setze(n & "at", f(11))
                    ' Unlike Setze, a missing bar or list makes Find(...)(0) throw. The Catch then
                    ' logs it, and the fields after it stay unset.
                    Dim Bar As ProgressBar = Controls.Find("SuP" & f(0) & "bar", True)(0)
                    Bar.Value = Math.Min(Val(f(2)), Bar.Maximum)
                    ' Die Agentenliste nur neu aufbauen, wenn sich die Namen geändert haben (Auswahl bleibt)
                    Dim Liste As ListView = Controls.Find("SuV" & f(0) & "ag", True)(0)
                    Dim Namen As String = ""
                    ' The names from field 12 onward are joined with ";" into a key, which is
                    ' compared with the one kept in Tag.
                    For i = 12 To f.Length - 1
                        Namen = Namen & f(i) & ";"
                    Next
                    If Liste.Tag <> Namen Then
                        Liste.Tag = Namen
                        Liste.Items.Clear()
                        For i = 12 To f.Length - 1
                            Liste.Items.Add(f(i))
                        Next
                    End If
            End Select
        Catch ex As Exception
            FileOpen(99, Form1.Pfad & "telbeZas_Event_Log.txt", OpenMode.Append)
            ' Each entry holds the time, the error number and the whole received line.
            PrintLine(99, Now() & " Error:" & Str(Err.Number) & " <in Dashboard line> " & Zeile)
            FileClose(99)
        End Try
    End Sub

    ''' <summary>
    ''' Live figures of the main view from the queue lines 30WQ1_ and 31WQ2_ (Form1's line handling hands them on).
    ''' </summary>
    Public Sub LiveWerte(Zeile As String)
        Dim f() As String = Split(Mid(Zeile, 7), ";")
        Try
            ' A "31" line only updates the second queue count, and its visibility follows
            ' Form1.SWQexist.
            If Mid(Zeile, 1, 2) = "31" Then
                CW02.Text = Val(f(0)).ToString("00")
                CW02.Visible = Form1.SWQexist
                Lab2WQ.Visible = Form1.SWQexist
                Exit Sub
            End If
            Dim Anrufe As Double = Val(f(0)), Warte As Double = Val(f(1)), Ang As Double = Val(f(3)), Frei As Double = Val(f(4))
            DCAca.Text = f(0)
            ' Bars are capped at Maximum, and the thov label marks the overflow. For example, 25
            ' calls on a bar of 20 shows 20 plus the label.
            DCAPB.Value = Math.Min(Anrufe, DCAPB.Maximum)
            DCAthov.Visible = Anrufe > DCAPB.Maximum
            DCAab.Visible = Val(f(2)) > 0
            AHxxxx.Text = Val(f(6)).ToString("000000")
            AH07yyyy.Text = Val(f(2)).ToString("00000")
            DWTca.Text = f(1)
            DWTPB.Value = Math.Min(Warte, DWTPB.Maximum)
            DWTthov.Visible = Warte > DWTPB.Maximum
            DWTed.Text = f(9)
            ' Agentenbalken: alle gleich skaliert auf die Zahl der Agenten
            Dim Max As Integer = Math.Max(Math.Max(Form1.AgentCNT, Ang), 1)
            DAGmax.Text = Max.ToString
            ' The maxima are set before the values below, so each capped value fits its bar.
            For Each B As ProgressBar In {DAGPBr, DAGPBl, DAGPBp, DAGPloi}
                B.Maximum = Max
            Next
            DAGca.Text = f(4)
            DAGPBr.Value = Math.Min(Frei, Max)
            DAGp.Text = f(8)
            DAGPBp.Value = Math.Min(Val(f(8)), Max)
            DAGl.Text = (Max - Ang).ToString
            DAGPBl.Value = Max - Ang
            ' Setting AgLog raises AgLog_TextChanged, which sets DAGPloi to Ang, already within
            ' Max.
            AgLog.Text = f(3)
            ' Shown when calls exist, no agent is free and Ang is below Max.
            DAGuc.Visible = Anrufe > 0 And Frei = 0 And Ang < Max
            InnoUeberschrift.Text = Trim("Dashboard " & Form1.MQueue)
        Catch ex As Exception
            FileOpen(99, Form1.Pfad & "telbeZas_Event_Log.txt", OpenMode.Append)
            PrintLine(99, Now() & " Error:" & Str(Err.Number) & " <in Dashboard live> " & Zeile)
            FileClose(99)
        End Try
    End Sub

    Private Sub Setze(Name As String, Wert As String)
        ' Der Admin-Reiter fehlt ohne Adminrecht im Formular; dann bleibt das Feld aus
        Dim c() As Control = Controls.Find(Name, True)
        ' Only the first matching control gets the text.
        If c.Length > 0 Then c(0).Text = Wert
    End Sub

    Private Sub MinSek(Name As String, Sek As Double)
        ' For example, 125 seconds gives "02" and "05"; minutes above 99 print with three digits.
        Setze(Name & "M", (Sek \ 60).ToString("00"))
        Setze(Name & "S", (Sek Mod 60).ToString("00"))
    End Sub

    Private Sub Jobtimer_Tick(sender As Object, e As EventArgs) Handles Jobtimer.Tick
        ' Schickt die Statistikanfrage einmal; LinkBusy hält den nächsten Tag zurück, bis 50END_ kommt
        If OUTmessage.Text = "" Then Exit Sub
        ' The reset comes before the send, so the quarter lines of the answer fill a fresh array
        ' from pointer 0.
        Form1.Quarterfeld = New Double(99, 19) {}
        Form1.QuarterPointer = 0
        Form1.LinkBusy = True
        Form1.SendToServer(OUTmessage.Text)
        ' Clearing it makes later ticks exit, and it lets 50END_ in week mode treat this request
        ' as answered.
        OUTmessage.Text = ""
    End Sub

End Class
