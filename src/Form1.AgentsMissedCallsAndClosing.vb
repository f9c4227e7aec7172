' Form-level routines react to the agent list, fill a quarter-hour statistics table, retry failed
' requests, restart an external program, play an alarm, rebuild the missed-call list and save
' window state on closing. They share class-level fields such as InString, Quarterfeld, MisC,
' AgentCNT and several flags, which are filled elsewhere before these routines run. Most routines
' catch their own exceptions and append a timestamped line to the event log under Pfad using file
' number 99. The closing handler follows a set order: it sends the forwarding command and waits,
' records open windows, saves the position, and then disposes the form.
Partial Public Class Form1
    Inherits Form


    ''' <summary>
    ''' Sets AgenCNTchange when the number of agents that should be listed differs from the rows in
    ''' the agent list. It only ever sets the flag and never clears it. Example: AgentCNT 5 with two
    ''' agents whose column 15 is "0" and HideUR on gives 3 visible, so a list of 5 rows sets the
    ''' flag.
    ''' </summary>
    Public Sub AnzahlAgentGeaendert()
        Try
            If HideUR = False Then
                ' When all agents are shown, the flag is set when the stored count differs from the
                ' number of list rows.
                If AgentCNT <> Agenten.ListView1.Items.Count Then
                    SichtbareAgenten = AgentCNT
                    AgenCNTchange = True
                    Exit Sub
                End If
            Else
                ' The count restarts at zero on each call, and agents are indexed from 1 to
                ' AgentCNT.
                SichtbareAgenten = 0
                For i = 1 To AgentCNT
                    If Agent(i, 15) <> "0" Then SichtbareAgenten += 1
                Next
                If SichtbareAgenten <> Agenten.ListView1.Items.Count Then AgenCNTchange = True
            End If
        Catch ex As Exception
            ' Logs only the error number. If the log file cannot be opened, the exception leaves
            ' this routine.
            FileOpen(99, Pfad & "telbeZas_Event_Log.txt", OpenMode.Append)
            PrintLine(99, Now() & " Error:" & Str(Err.Number) & " <in number of Agend changed> ")
            FileClose(99)
        End Try
    End Sub

    ''' <summary>
    ''' Parses the semicolon-separated record in InString into one row of Quarterfeld. The row is
    ''' hour*4 plus the quarter, and records whose hour lies outside the Von..BisH range are
    ''' ignored. Rows 97, 98 and 99 collect the per-column maximum, total and count of non-zero
    ''' values.
    ''' </summary>
    Public Sub QuarterStringInFeld()
        Dim i As Integer
        Dim a As Long
        Try
            QuartSplitString = Split(InString, ";")
            QuartSplitString(0) = Mid((QuartSplitString(0)), 7, 2) ' datum ohne jahrhundert
            ' Both the hour field and the range bounds go through Val, so non-numeric text counts
            ' as 0.
            If Val(QuartSplitString(2)) > Val(DashBoard.BisH.Text) Or Val(QuartSplitString(2)) < Val(DashBoard.Von.Text) Then Exit Sub ' ausserhalb suchbereich
            QfeldP = Val(QuartSplitString(2)) * 4 ' quartersfeldpointer berechnen
            ' Example: hour "13" and minute "30" give 13*4+2 = 54. Any other minute value leaves
            ' the pointer on the full hour.
            Select Case Val(QuartSplitString(3))
                Case 0
                Case 15
                    QfeldP += 1
                Case 30
                    QfeldP += 2
                Case 45
                    QfeldP += 3
            End Select
            ' The guard keeps data rows from overwriting the summary rows 97 to 99. Hour 24 gives
            ' row 96, which is still accepted.
            If QfeldP < 97 Then
                ' Every field is stored as its Val, including the shortened date in column 0.
                ' Columns 17 and 18 are recomputed after this loop and replace whatever the loop
                ' stored there.
                For i = 1 To QuartSplitString.Count
                    a = Val(QuartSplitString(i - 1))
                    Quarterfeld(QfeldP, i - 1) = a
                    If a > Val(Quarterfeld(97, i - 1)) Then
                        Quarterfeld(97, i - 1) = a ' Max
                    End If
                    Quarterfeld(98, i - 1) += a ' Gesamt
                    If a > 0 Then
                        Quarterfeld(99, i - 1) += 1 ' Füllstand
                    End If

                Next i

                ' Column 17 is (column 4 minus column 5) divided by column 9. Example: 300, 120
                ' and 6 give 30. A zero divisor yields 0, and that quarter is left out of the
                ' totals in row 98.
                If Quarterfeld(QfeldP, 9) = 0 Then ' Laufzeit durch Herunterl buffer 0
                    Quarterfeld(QfeldP, 17) = 0
                Else            'Verweilen in Welle
                    Quarterfeld(QfeldP, 17) = (Quarterfeld(QfeldP, 4) - Quarterfeld(QfeldP, 5)) / Quarterfeld(QfeldP, 9)
                    If Quarterfeld(QfeldP, 17) > Val(Quarterfeld(97, 17)) Then
                        Quarterfeld(97, 17) = Quarterfeld(QfeldP, 17) ' Max 
                    End If       'max 
                    Quarterfeld(98, 17) += Quarterfeld(QfeldP, 17)    ' Tot sum
                    ' Row 98 column 19 counts the quarters included in row 98 column 17, so their
                    ' quotient is the average.
                    Quarterfeld(98, 19) += 1 ' Anzahl Nicht 0
                End If

                If Quarterfeld(QfeldP, 17) = 0 Then
                    Quarterfeld(QfeldP, 18) = 0 ' ankommende Calls/h
                ElseIf Quarterfeld(QfeldP, 17) >= 1 Then            ' Verweilen kleiner eine sek, Division durch 0
                    ' 900 is the number of seconds in a quarter hour, so 30 in column 17 gives 30.
                    ' A value between 0 and 1, or a negative one, leaves column 18 as the loop
                    ' stored it.
                    Quarterfeld(QfeldP, 18) = 15 * 60 / Quarterfeld(QfeldP, 17) ' ar/h
                    If Quarterfeld(QfeldP, 18) > Val(Quarterfeld(97, 18)) Then
                        Quarterfeld(97, 18) = Quarterfeld(QfeldP, 18) ' Max 
                    End If
                    Quarterfeld(98, 18) += Quarterfeld(QfeldP, 18)
                End If
            End If ' OB feldpointer immer noch im gueltigen bereich
        Catch ex As Exception
            FileOpen(99, Pfad & "telbeZas_Event_Log.txt", OpenMode.Append)
            PrintLine(99, Now() & " Error:" & Str(Err.Number) & " <in Quarerstringfield> insr: " & InString)
            FileClose(99)
        End Try
    End Sub

    ''' <summary>
    ''' Logs the failed record, then reads a two-character code from position 7. Codes 10 and 11
    ''' share wq1ok, and 12 and 13 share wq2ok. Each resend happens only while its flag is True and
    ''' then clears the flag, so one retry is allowed per flag until other code sets it again. Any
    ''' exception is ignored.
    ''' </summary>
    Private Sub LoginOutFail()
        Try
            Dim CN As String
            FileOpen(99, Pfad & "telbeZas_Event_Log.txt", OpenMode.Append)
            PrintLine(99, Now() & " Error in login_out :" & InString)
            FileClose(99)
            CN = Mid(InString, 7, 2)
            Select Case CN
                Case "10"
                    If wq1ok = True Then
                        SendTS10()
                        wq1ok = False
                    End If
                Case "11"
                    If wq1ok = True Then
                        SendTS11()
                        wq1ok = False
                    End If
                Case "12"
                    If wq2ok = True Then
                        SendTS12()
                        wq2ok = False
                    End If
                Case "13"
                    If wq2ok = True Then
                        SendTS13()
                        wq2ok = False
                    End If
                Case Else
                    ' nil
            End Select

        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' Runs only when the launch option is checked. It ends every running process with the checked
    ''' name, waits until none is left, then starts the executable from the configured folder with
    ''' user, password and pipe arguments. Spaces in user and password are sent as %20. Errors are
    ''' ignored.
    ''' </summary>
    Private Sub myPBXstarten()
        ' myPBX 
        If Konfig.LouchemyPBX.Checked = False Then Exit Sub      ' soll myPBX gestartet werden
        Dim myPBXstart As String
        Dim right As Boolean
        Dim AllP() As Process
        Dim iQMA As Boolean
        Dim it As Integer
        Try
            AllP = Process.GetProcesses
            ' myPBX beenden
            For Each proc In AllP
                ' The process-name comparison is exact. CloseMainWindow asks the window to close
                ' and Kill then ends the process regardless.
                If proc.ProcessName = "myPBX" Then
                    proc.CloseMainWindow()
                    proc.Kill()
                    proc.Dispose()
                End If
            Next
            iQMA = False
            If WQview.Visible Then
                WQview.Hide()
                iQMA = True
            End If
            right = False
            it = 0
            ' Polls the process list until no process with that name remains. After 10000 polls
            ' the loop gives up and the start goes ahead anyway.
            Do
                AllP = Process.GetProcesses
                right = False
                For Each proc In AllP
                    If proc.ProcessName = "myPBX" Then
                        right = True
                    End If
                Next
                If right = True Then
                    it += 1
                    If it > 10000 Then right = False
                End If
            Loop While right = True
            ' myPBX starten
            myPBXstart = Konfig.pmyPBX.Text & "\mypbx.exe  /user " & Replace(Konfig.CN.Text, " ", "%20") &
            " /password " & Replace(Konfig.PhonePW.Text, " ", "%20") & " /pipe myPipeiQM"
            ' Shell starts the program minimized with focus and does not wait for it to exit.
            Shell(myPBXstart, AppWinStyle.MinimizedFocus, False)

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' The sound loops in the background until stopped elsewhere. An empty path means no alarm, and
    ''' a failed play is logged with the full exception text.
    ''' </summary>
    Private Sub SpieleDatei()      ' Abspielen Alarmdatei
        If Konfig.WaveFile.Text = "" Then Exit Sub
        Try
            My.Computer.Audio.Play(Konfig.WaveFile.Text, AudioPlayMode.BackgroundLoop)
        Catch ex As Exception
            FileOpen(99, Pfad & "telbeZas_Event_Log.txt", OpenMode.Append) ' Logfile schreiben
            PrintLine(99, Now() & " Error:" & Err.Number.ToString & " in Playing Alarm File " & ex.ToString)
            FileClose(99)
        End Try
    End Sub


    ''' <summary>
    ''' Rebuilds the missed-call list from MisC rows 1 to 20, normalising each date in column 2 in
    ''' place. It sorts entries newest first and shows or hides the missed-call indicator. erl
    ''' records the step reached and is written to the log on error.
    ''' </summary>
    Public Sub RRtabSort()
        Dim right As Boolean
        Dim x As Integer
        Dim ia As Integer
        Dim RRx As Integer
        Dim RRanz As Integer
        Dim RRact As String
        Dim RRrest1 As String
        Dim RRrest2 As String
        Dim i As Integer
        Dim b As Integer ' MisC(0, 0)
        Try
            RRliste.MisCal.Items.Clear()        ' Liste RR löschen
            erl = 0
            ' Slots 1 to RRx hold the filled entries, and index 21 is used as the swap slot. An
            ' entry whose text is not a date keeps DateTime.MinValue and sorts last.
            Dim RR(21) As DateTime          ' array Datum
            Dim Pin(21) As Integer              ' Array pointer
            For i = 1 To 20                        ' Anzahl Listeneinträge feststellen
                erl = 1
                If MisC(i, 2) <> "" And MisC(i, 2) <> Nothing Then
                    RRx = RRx + 1                           ' RRx bleibt bei x = Anzahl RRliste
                    ' Example: "3/7/24 10:15" gives RRact "03/", RRrest1 "07/" and RRrest2 "24
                    ' 10:15". SwapDate then yields "07/03/24 10:15", otherwise "03/07/24 10:15".
                    If InStr(MisC(i, 2), "/") > 0 Then      ' aus Datum mm/dd/yy dd/mm/yy machen, abh. von swapdate
                        erl = 2
                        RRact = Mid(MisC(i, 2), 1, InStr(MisC(i, 2), "/"))
                        RRrest1 = Mid(MisC(i, 2), InStr(MisC(i, 2), "/") + 1, 50)
                        RRrest2 = Mid(RRrest1, InStr(RRrest1, "/") + 1, 50)
                        RRrest1 = Mid(RRrest1, 1, InStr(RRrest1, "/"))
                        If Len(RRrest1) = 2 Then RRrest1 = "0" & RRrest1
                        If Len(RRact) = 2 Then RRact = "0" & RRact
                        If SwapDate = True Then                     ' amerikanisches Datumsformat
                            MisC(i, 2) = RRrest1 & RRact & RRrest2
                        Else                                        ' s&w datum
                            MisC(i, 2) = RRact & RRrest1 & RRrest2
                        End If
                    End If
                    erl = 3
                    MisC(i, 2) = Replace(MisC(i, 2), "/", ".")
                    MisC(i, 2) = Replace(MisC(i, 2), "AM", "")
                    MisC(i, 2) = Replace(MisC(i, 2), "PM", "")
                    erl = 4
                    ' Keeps the first six characters, the date part "07.03.", and turns dots into
                    ' colons from position 7 on, so "10.15" becomes "10:15". This assumes the
                    ' padded two-digit day and month.
                    MisC(i, 2) = Mid(MisC(i, 2), 1, 6) & Replace(MisC(i, 2), ".", ":", 7)       ' repl time
                    ' überprüfen ob kein Fehlereinrag vorliegt
                    erl = 5
                    ' Any text from "(" onward is cut off before the date check.
                    If InStr(MisC(i, 2), "(") > 0 Then
                        If IsDate(Mid(MisC(i, 2), 1, InStr(MisC(i, 2), "(") - 1)) = True Then RR(RRx) = Mid(MisC(i, 2), 1, InStr(MisC(i, 2), "(") - 1)
                    Else
                        If IsDate(MisC(i, 2)) = True Then RR(RRx) = MisC(i, 2)
                    End If
                    erl = 6
                    Pin(RRx) = i                ' Pointer Listeneintrag
                End If
            Next
            ' Bubble sort by descending DateTime. Pin moves along with RR so each position still
            ' points to its MisC row.
            Do
                right = False
                erl = 7
                For i = 1 To RRx - 1
                    If RR(i) < RR(i + 1) Then
                        RR(21) = RR(i)
                        RR(i) = RR(i + 1)
                        RR(i + 1) = RR(21)
                        Pin(21) = Pin(i)
                        Pin(i) = Pin(i + 1)
                        Pin(i + 1) = Pin(21)
                        right = True
                    End If
                Next
            Loop While right = True
            ' nach Uhrzeit sort
            Do
                right = False
                erl = 8
                For i = 1 To RRx - 1
                    If RR(i) = RR(i + 1) Then
                        If RR(i).Hour < RR(i + 1).Hour Then
                            RR(21) = RR(i)
                            RR(i) = RR(i + 1)
                            RR(i + 1) = RR(21)
                            Pin(21) = Pin(i)
                            Pin(i) = Pin(i + 1)
                            Pin(i + 1) = Pin(21)
                            right = True
                        Else
                            If RR(i).Hour = RR(i + 1).Hour AndAlso RR(i).Minute < RR(i + 1).Minute Then
                                RR(21) = RR(i)
                                RR(i) = RR(i + 1)
                                RR(i + 1) = RR(21)
                                Pin(21) = Pin(i)
                                Pin(i) = Pin(i + 1)
                                Pin(i + 1) = Pin(21)
                                right = True
                            End If
                        End If
                    End If
                Next
            Loop While right = True
            ' MisC(0,0) is converted to an integer, and only a positive value fills the list.
            b = MisC(0, 0)
            erl = 10
            If b > 0 Then
                RRliste.MisCal.Items.Clear()        ' Liste RR löschen
                erl = 11
                RRanz = 0
                For x = 1 To RRx
                    MCIFields(0) = MisC(Pin(x), 1)                  ' name
                    If MisC(Pin(x), 5) <> "" Then MCIFields(0) = MCIFields(0) + "-" + MisC(Pin(x), 5) ' Nr
                    MCIFields(1) = MisC(Pin(x), 2)                  ' date
                    MCIFields(2) = MisC(Pin(x), 3)                  ' time
                    MCIFields(3) = MisC(Pin(x), 4)                  ' nr
                    ' The fifth column keeps the MisC row index, so a selected list item can be
                    ' traced back to its source row.
                    MCIFields(4) = Pin(x).ToString
                    If MCIFields(0) <> "" And MCIFields(3) = "" Then RRanz += 1  ' als nicht gestandener ruf zählen
                    MCI = New ListViewItem(MCIFields)
                    RRliste.MisCal.Items.Add(MCI)
                Next
                erl = 12
                AbList2.Text = RRanz.ToString
                ' Setting TopMost and then resetting it, unless the always-in-front option is
                ' checked, brings the window forward once without keeping it on top.
                If RRanz >= RRsW Then                               ' wenn Anzahl RRs >= davor
                    SWmissCalls.Visible = True
                    erl = 13
                    If Konfig.AlarmPop.Checked = True Then       'PoP up bei neuer RR 
                        Me.WindowState = FormWindowState.Normal
                        Me.TopMost = True
                        Me.Show()
                        If Konfig.AlwaysFG.Checked = False Then Me.TopMost = False
                    End If
                    erl = 14
                Else
                    SWmissCalls.Visible = False
                End If
            End If

        Catch ex As Exception
            FileOpen(99, Pfad & "telbeZas_Event_Log.txt", OpenMode.Append) ' Logfile schreiben
            PrintLine(99, Now() & " Error:" & Err.Number.ToString & " " & erl.ToString & " Invalid Time/Date Format from Server")
            ' Dumps MisC rows 0 to 10 so the server text that failed to parse can be inspected.
            For ia = 0 To 10
                PrintLine(99, ia.ToString + " " + MisC(ia, 0) + " - " + MisC(ia, 1) + " - " + MisC(ia, 2) + " - " + MisC(ia, 3) + " - " + MisC(ia, 4) + " - " + MisC(ia, 5))
            Next
            FileClose(99)
        End Try
    End Sub


    ''' <summary>
    ''' Marks that the form has received focus. The flag is not reset here.
    ''' </summary>
    Private Sub Form1_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        FocusEin = True
    End Sub

    ''' <summary>
    ''' Raises each visible secondary window in a fixed order, so the last visible one in that order
    ''' ends up on top.
    ''' </summary>
    Private Sub FormFollow()
        If Agenten.Visible = True Then Agenten.BringToFront()
        If RRliste.Visible = True Then RRliste.BringToFront()
        If WQview.Visible = True Then WQview.BringToFront()
        If SWQQview.Visible = True Then SWQQview.BringToFront()
        If IVR.Visible = True Then IVR.BringToFront()
    End Sub

    Private Sub Form1_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' When a forwarding destination is set, the command is sent and WarteCF waits for the
        ' reply before anything is saved.
        If Konfig.CFUDestination.Text <> "" Then
            SendCFUon()
            ' auf Antwort warten
            BusyKreis.Visible = True
            WarteCF()
        End If
        WerIstOffen()
        MePosSpeichern()        ' Positivion me speichern
        ' DoEvents lets pending messages be processed before the form is disposed.
        Application.DoEvents()
        Me.Dispose()                                              ' ende
    End Sub

    ''' <summary>
    ''' Overwrites telbeZaen.txt with the agent window position followed by one column width per
    ''' line. It does nothing while that window is hidden.
    ''' </summary>
    Public Sub agenten_schreiben()
        Dim x As Integer
        Try
            If Agenten.Visible = False Then Exit Sub
            Dim agpo1 As Integer
            Dim agpo2 As Integer
            ' Windows reports -32000 for a minimised window, so that value, like a non-positive Y,
            ' is stored as 1.
            If Agenten.Location.X <> -32000 Then agpo1 = Agenten.Location.X Else agpo1 = 1
            If Agenten.Location.Y > 0 Then agpo2 = Agenten.Location.Y Else agpo2 = 1
            ' Closes any earlier handle on file number 81 so the following FileOpen can use it.
            FileClose(81)
            FileOpen(81, Pfad & "telbeZaen.txt", OpenMode.Output)
            PrintLine(81, agpo1)
            PrintLine(81, agpo2)                        ' 1. und 2. Zeile = Position Agenten
            ' The array has room for seven columns. Any further column throws, and the Catch still
            ' closes the file.
            Dim breite(6) As Integer
            For x = 0 To (Agenten.ListView1.Columns.Count - 1)
                breite(x) = Agenten.ListView1.Columns(x).Width
                PrintLine(81, breite(x).ToString)
            Next x
            FileClose(81)
        Catch ex As Exception
            FileClose(81)
        End Try
    End Sub


End Class
