' Handles the main window's periodic work and opens, builds and saves its auxiliary list windows.
' AkTimer_Tick advances several counters on each tick: the link-busy timeout, the busy-indicator
' timeouts, the no-answer countdown CNTDW and the auto-pause start and stop counters. When a
' counter runs out it sends a status change through SendTS10/SendTS11. Control Tags hold shared
' state between the tick and the click handlers, for example the "inPause" and "AutoHold" markers
' and the stored countdown reload values. RRLs, AgentStart and MS1_WQ set up or toggle the other
' windows and keep their positions and column widths in text files under Pfad.
Option Explicit On

Imports System.Net.Sockets
Imports System.Threading.Thread
Imports System.Math
Imports System.Speech

Partial Public Class Form1
    Inherits Form

    ''' <summary>
    ''' Walks only the direct children of the given control. Each PictureBox whose tooltip still
    ''' equals one of six fixed captions gets the text of the matching DashBoard label instead.
    ''' After replacement the tooltip no longer matches a caption, so a later call leaves it alone
    ''' unless the label text happens to equal the caption.
    ''' </summary>
    Private Sub TTbeschr(asdf As Control)
        Dim ctl As Control
        For Each ctl In asdf.Controls
            If TypeOf ctl Is PictureBox Then
                If DashBoard.ToolTip1.GetToolTip(ctl) = "WAITING TIME" Then DashBoard.ToolTip1.SetToolTip(ctl, DashBoard.Lab_W.Text)
                If DashBoard.ToolTip1.GetToolTip(ctl) = "CALLS" Then DashBoard.ToolTip1.SetToolTip(ctl, DashBoard.Lab_C.Text)
                If DashBoard.ToolTip1.GetToolTip(ctl) = "ABANDONED" Then DashBoard.ToolTip1.SetToolTip(ctl, DashBoard.Lab_A.Text)
                If DashBoard.ToolTip1.GetToolTip(ctl) = "TOTAL" Then DashBoard.ToolTip1.SetToolTip(ctl, DashBoard.Lab_T.Text)
                If DashBoard.ToolTip1.GetToolTip(ctl) = "PEAK" Then DashBoard.ToolTip1.SetToolTip(ctl, DashBoard.Lab_P.Text)
                If DashBoard.ToolTip1.GetToolTip(ctl) = "AVERAGE" Then DashBoard.ToolTip1.SetToolTip(ctl, DashBoard.Lab_V.Text)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Splits AutoPauseStart, counted in seconds, into two-digit hours, minutes and seconds.
    ''' Example: 3725 gives ter = Int(1.03) = 1, ktr = Int(125/60) = 2 and stren = 5, so 01:02:05 is
    ''' shown. On Error Resume Next lets a failing step continue with the next one.
    ''' </summary>
    Private Sub CNTdAutoPStart()
        On Error Resume Next
        Dim ter As Integer
        ter = Int(AutoPauseStart / 3600)
        APSh.Text = ter.ToString("00")
        Dim ktr As Integer
        ktr = Int((AutoPauseStart - ter * 3600) / 60)
        APSm.Text = ktr.ToString("00")
        Dim stren As Integer
        stren = AutoPauseStart - (ter * 3600 + ktr * 60)
        APSs.Text = stren.ToString("00")
    End Sub
    ''' <summary>
    ''' Same split as CNTdAutoPStart, but for the pause end counter AutoPauseStop, written to
    ''' APEh/APEm/APEs.
    ''' </summary>
    Private Sub CNTdAutoPStop()
        On Error Resume Next
        Dim ter As Integer
        ter = Int(AutoPauseStop / 3600)
        APEh.Text = ter.ToString("00")
        Dim ktr As Integer
        ktr = Int((AutoPauseStop - ter * 3600) / 60)
        APEm.Text = ktr.ToString("00")
        Dim stren As Integer
        stren = AutoPauseStop - (ter * 3600 + ktr * 60)
        APEs.Text = stren.ToString("00")
    End Sub

    Private Sub StatChange_BackgroundImageChanged(sender As Object, e As EventArgs) Handles StatChange.BackgroundImageChanged

    End Sub

    ''' <summary>
    ''' A negative MyAgentPosition means no own agent row, so nothing is sent. A "0" in column 15
    ''' only shows "!". Otherwise the label's current state picks the command: "IN" sends TS11,
    ''' anything else sends TS10. BusyKreis is then shown, and AkTimer hides it again after its tag
    ''' counter passes 5.
    ''' </summary>
    Private Sub StatChange_Click(sender As Object, e As EventArgs) Handles StatChange.Click, Ueberschrift.Click
        Try
            If MyAgentPosition < 0 Then Return
            If Agent(MyAgentPosition, 15) = "0" Then
                AgntStat.Text = "!"
            Else
                If AgntStat.Text = "IN" Then
                    SendTS11()
                    AgntStat.Text = ""
                    BusyKreis.Visible = True
                Else
                    SendTS10()
                    AgntStat.Text = ""
                    ' Clearing APSm.Tag releases the "AutoHold" that AkTimer sets when the pause
                    ' start countdown ends with no stop time, so the start countdown runs again.
                    If APSm.Tag <> "" Then APSm.Tag = ""
                    If WarnNoAnsw.Visible Then
                        WarnNoAnsw.Visible = False
                        If EFWQ Then
                            ' WarnNoAnsw.Tag is "TRUE" only when AkTimer logged the agent out for
                            ' not answering while Auto2WQ was set, so the second-queue setting is
                            ' restored as it was.
                            If WarnNoAnsw.Tag = "TRUE" Then
                                WarnNoAnsw.Tag = ""
                                A2wqS(True)
                            Else
                                A2wqS(False)
                            End If
                        End If
                    End If

                End If
                BusyKreis.Visible = True
                ' During an auto pause, setting the stop counter to 1 makes the next tick count it
                ' to 0 and leave the pause through the normal path, which reloads APEh.Tag and
                ' shrinks the window.
                If APEs.Tag <> "" Then
                    AutoPauseStop = 1
                End If

            End If
        Catch ex As Exception
            ' Failures are appended to the event log with a timestamp and the error number Err
            ' holds for the caught exception.
            FileOpen(99, Pfad + "telbeZas_Event_Log.txt", OpenMode.Append, OpenAccess.ReadWrite)
            PrintLine(99, Now & " Error:" & Str(Err.Number) & " <in StatChange> ")
            FileClose(99)
        End Try
    End Sub
    Private Sub AkTimer_Tick(sender As Object, e As EventArgs) Handles AkTimer.Tick

        If StatShow Then
            ' LinkBusy clears itself after five consecutive busy ticks, when timerLcnt passes 4.
            If LinkBusy Then
                timerLcnt += 1
                If timerLcnt > 4 Then
                    timerLcnt = 0
                    LinkBusy = False
                End If
            Else
                timerLcnt = 0
                ' In week mode at most one pending day entry is moved into OUTmessage per tick,
                ' and only if OUTmessage is empty. The moved entry is blanked so it is not sent
                ' twice. ProgBar follows the scan index.
                If DashBoard.Woche Then
                    For WTpointer = 0 To DashBoard.TageimMonat - 1
                        DashBoard.ProgBar.Value = WTpointer + 1
                        If DashBoard.Wochentage(WTpointer) <> "" Then
                            If DashBoard.OUTmessage.Text <> "" Then Exit For
                            DashBoard.OUTmessage.Text = DashBoard.Wochentage(WTpointer)
                            DashBoard.Wochentage(WTpointer) = ""
                            Exit For
                        End If
                    Next
                End If
            End If
            If eStatFinish Then
                eStatFinish = False
                DashBoard.eText()
            End If
            ' AktTag = 0 marks the first tick. On a day change both dates move to today,
            ' OUTmessage gets "50" and Jobtimer starts, provided statistics were showing today or
            ' this is the first tick. Otherwise only today's date changes, so a past statistics
            ' date stays on screen.
            If Not (AktTag = Val(Now.Day)) Then
                If (DashBoard.StatDatum.Text = DashBoard.HeuteDatum.Text) Or (AktTag = 0) Then
                    DashBoard.HeuteDatum.Text = Now.Day.ToString("00") & "/" & Now.Month.ToString("00") & "/" & Now.Year.ToString("0000")
                    DashBoard.StatDatum.Text = DashBoard.HeuteDatum.Text
                    DashBoard.OUTmessage.Text = "50"
                    DashBoard.Jobtimer.Enabled = True
                Else
                    DashBoard.HeuteDatum.Text = Now.Day.ToString("00") & "/" & Now.Month.ToString("00") & "/" & Now.Year.ToString("0000")
                End If
                AktTag = Val(Now.Day)
            End If


        End If
        ' An empty Tag reads as 0 through Val, so the indicator hides on the sixth tick after it
        ' was shown.
        If BusyKreis.Visible Then
            BusyKreis.Tag = (Val(BusyKreis.Tag) + 1).ToString
            If Val(BusyKreis.Tag) > 5 Then
                BusyKreis.Tag = ""
                BusyKreis.Visible = False
            End If
        End If
        If SwqBusyKreis.Visible Then
            SwqBusyKreis.Tag = (Val(SwqBusyKreis.Tag) + 1).ToString
            If Val(SwqBusyKreis.Tag) > 5 Then
                SwqBusyKreis.Tag = ""
                SwqBusyKreis.Visible = False
            End If
        End If

        ' The no-answer countdown only runs while Stoppflag is off, the name is listed and column
        ' 6 of the own agent row is at most 0. Example: CNTDW = 2 shows "1", then the next tick
        ' reaches 0, shows "X", parks the counter at -1 and sends TS11 if the agent is IN. A start
        ' value of 0 drops straight to -1 and shows "-" without logging out.
        If (Not Stoppflag) AndAlso ANameisInList Then
            If CNTDW >= 0 Then
                If Val(Agent(MyAgent, 6)) <= 0 Then
                    CNTDW -= 1
                    If CNTDW < 0 Then
                        AutoPto.Text = "-"
                    Else
                        AutoPto.Text = CNTDW.ToString
                    End If
                    If CNTDW = 0 Then
                        CNTDW = -1
                        AutoPto.Text = "X"
                        If StatChange.Visible And AgntStat.Text = "IN" Then
                            SendTS11()
                            BusyKreis.Visible = True
                            ' WarnNoAnsw.Tag remembers whether Auto2WQ was on, so StatChange_Click
                            ' can restore the second queue when the agent logs back in.
                            If EFWQ Then
                                If Auto2WQ Then
                                    WarnNoAnsw.Tag = "TRUE"
                                Else
                                    WarnNoAnsw.Tag = ""
                                End If
                                A2wqS(False)
                                SendTS13()
                            End If
                        End If
                    End If
                End If
            End If
        End If

        ' The DashBoard clock fields are refreshed only while ServerStat is orange, and only when
        ' the value changed.
        If ServerStat.BackColor = Color.Orange Then
            If Not Now.Hour = Val(DashBoard.DBtimeH.Text) Then DashBoard.DBtimeH.Text = Now.Hour.ToString("00")
            If Not Now.Minute = Val(DashBoard.DBtimeM.Text) Then DashBoard.DBtimeM.Text = Now.Minute.ToString("00")
        End If

        ' An empty APEs.Tag means no pause is active. The start countdown runs only while neither
        ' APSs.Tag nor APSm.Tag holds a marker. When it expires it reloads from APSh.Tag. With a
        ' stop time set it enters the pause: "inPause", APP shown, height 370. Without one it sets
        ' "AutoHold", which stops further countdown until StatChange_Click clears it.
        If ANameisInList Then
            If APEs.Tag = "" Then
                If AutoPauseStart > 0 Then
                    If APSs.Tag = "" And APSm.Tag = "" Then
                        AutoPauseStart -= 1
                        CNTdAutoPStart()
                        If AutoPauseStart <= 0 Then
                            AutoPauseStart = Val(APSh.Tag)
                            If (AutoPauseStop > 0) Then
                                APEs.Tag = "inPause"
                                APP.Visible = True
                                Height = 370
                                If Konfig.Docking.Checked Then DockMyWin()
                            Else
                                APSm.Tag = "AutoHold"
                            End If
                            If AgntStat.Text = "IN" Then
                                SendTS11()
                                AgntStat.Text = ""
                                BusyKreis.Visible = True
                            End If
                        End If
                    End If
                End If
            Else
                ' Inside a pause the stop counter runs down. At 0 it reloads from APEh.Tag, logs
                ' an OUT agent back in and restores the normal 260 height.
                AutoPauseStop -= 1
                CNTdAutoPStop()
                If AutoPauseStop <= 0 Then
                    AutoPauseStop = Val(APEh.Tag)
                    If AgntStat.Text = "OUT" Then
                        SendTS10()
                        AgntStat.Text = ""
                        BusyKreis.Visible = True
                    End If
                    APEs.Tag = ""
                    APP.Visible = False
                    Height = 260
                    If Konfig.Docking.Checked Then DockMyWin()
                End If
            End If
        End If


    End Sub
    Public Sub GoKonfig_Click(sender As Object, e As EventArgs) Handles GoKonfig.Click


        ' Opens the settings menu below the button, shifted 110 pixels left of its edge.
        ConMS1.Show(GoKonfig, New System.Drawing.Point(-110, GoKonfig.Height))
        FocusEin = False

    End Sub
    ''' <summary>
    ''' Enter hides and clears the prompt. Only a match with Konfig.Password stops both timers
    ''' before opening Konfig, so no tick runs while settings are edited. Escape only hides the
    ''' prompt.
    ''' </summary>
    Private Sub PWTB_KeyPress(sender As Object, e As KeyPressEventArgs) Handles PWTB.KeyPress
        If e.KeyChar = Chr(13) Then
            PWTB.Visible = False
            PLabel1.Visible = False
            If PWTB.Text = Konfig.Password.Text Then
                Timer1.Enabled = False
                AkTimer.Enabled = False
                GoKonfig.BackgroundImage = My.Resources.einstellungen_aktiv
                Konfig.Show()
            End If
            PWTB.Text = ""
        End If
        If e.KeyChar = Chr(27) Then
            PWTB.Visible = False
            PLabel1.Visible = False

        End If
    End Sub
    Private Sub Sconf_Click(sender As Object, e As EventArgs)
        BCconf.Show()
        BCconf.Focus()
    End Sub
    Private Sub TextBox2_Click(sender As Object, e As EventArgs)
        RRLs()
    End Sub
    ''' <summary>
    ''' Columns must exist before RRParameter_lesen, because it sets the width of columns 0 to 4 by
    ''' index. The widths read from the file are written back immediately, and only if the window is
    ''' already visible. Then the list contents are requested from the server.
    ''' </summary>
    Public Sub RRLs()

        RRliste.StartPosition = FormStartPosition.Manual
        RRliste.MisCal.Items.Clear()

        Dim iqFont As New Font("Microsoft Sans Serif", 10, FontStyle.Regular)
        RRliste.MisCal.Font = iqFont

        With RRliste.MisCal
            .Columns.Clear()
            .Items.Clear()                                                    ' clear
            .View = View.Details                                          ' set the view
            .Columns.Add(LD7.Tag, 115, HorizontalAlignment.Left)
            .Columns.Add(LD7.Text, 150, HorizontalAlignment.Left)
            .Columns.Add(LD8.Text, 100, HorizontalAlignment.Center)
            .Columns.Add(LD8.Tag, 150, HorizontalAlignment.Left)
            .Columns.Add("LN", 10, HorizontalAlignment.Left)
        End With

        RRParameter_lesen()

        RRliste.Focus()
        RRParameter_schreiben()
        SendToServer("70SendRecallList")

    End Sub
    ''' <summary>
    ''' The file holds X, Y and then five column widths, one per line. Out-of-range positions are
    ''' pulled in: X = 5000 with SchirmMaxX = 1920 becomes 1820, and negatives become 0. A width of
    ''' 0, which includes empty or non-numeric lines read through Val, becomes 2 so the column stays
    ''' reachable. A missing or short file ends in the Catch, keeping whatever was already applied.
    ''' </summary>
    Private Sub RRParameter_lesen()
        Try
            ' Releases file number 88 first, since MS1_WQ uses the same number.
            FileClose(88)
            FileOpen(88, Pfad + "iQMRRliste.txt", OpenMode.Input)
            Dim tx As Integer = Val(LineInput(88))
            Dim ty As Integer = Val(LineInput(88))
            If tx > SchirmMaxX Then tx = SchirmMaxX - 100
            If ty > SchirmMaxY Then ty = SchirmMaxY - 100
            If tx < 0 Then tx = 0
            If ty < 0 Then ty = 0
            RRliste.Location = New Point(tx, ty)
            Dim IXA(4) As Integer
            IXA(0) = 115
            IXA(1) = 150
            IXA(2) = 100
            IXA(3) = 150
            IXA(4) = 10
            For ct = 0 To 4

                IXA(ct) = Val(LineInput(88))
                If IXA(ct) = 0 Then IXA(ct) = 2
                RRliste.MisCal.Columns(ct).Width = IXA(ct)
            Next
            FileClose(88)
        Catch ex As Exception
            FileClose(88)
        End Try
    End Sub
    Private Sub RRParameter_schreiben()
        Try
            If Not RRliste.Visible Then Exit Sub
            Dim tx As Integer
            ' -32000 is the coordinate Windows reports for a minimized window, so 1 is stored
            ' instead. Y values of 0 or below are stored as 1 too.
            If Not RRliste.Location.X = -32000 Then
                tx = RRliste.Location.X
            Else
                tx = 1
            End If
            Dim ty As Integer
            If RRliste.Location.Y > 0 Then
                ty = RRliste.Location.Y
            Else
                ty = 1
            End If
            FileClose(81)
            FileOpen(81, Pfad + "iQMRRliste.txt", OpenMode.Output)
            PrintLine(81, tx)
            PrintLine(81, ty)
            Dim IXA(4) As Integer
            For ct = 0 To 4
                IXA(ct) = RRliste.MisCal.Columns(ct).Width
                PrintLine(81, IXA(ct).ToString)
            Next
            FileClose(81)


        Catch ex As Exception
            FileClose(81)
        End Try
    End Sub
    ''' <summary>
    ''' Returns at once if agents are hidden or the window is already open. The table columns are
    ''' built only on the first call, tracked by TabFirstINI. Then saved settings are applied, the
    ''' window is shown and data is requested. On Error Resume Next lets the later steps run even if
    ''' one fails.
    ''' </summary>
    Public Sub AgentStart()
        On Error Resume Next
        If HideAgents Then Exit Sub
        If Not Agenten.Visible Then
            If TabFirstINI = False Then
                TabellenInitialisierung()
            End If

            Agenten.StartPosition = FormStartPosition.Manual
            agenten_lesen()
            Agenten.Show()
            Agenten.ListView1.Focus()
            SendToServer("99SendData")
            Anfrage04("01")

        End If
    End Sub
    ''' <summary>
    ''' With MasterBetrieb or SWQexist the table has seven columns using AgCol(0..6), otherwise six
    ''' using AgCol(0..5). Without SeeCallDetail the detail column is still added at width 1, so
    ''' later column indices stay the same.
    ''' </summary>
    Private Sub TabellenInitialisierung()
        TabFirstINI = True

        Agenten.ListView1.Items.Clear()
        With Agenten.ListView1
            .Columns.Clear()
            .Items.Clear()                                                    ' clear
            .View = View.Details                                          ' set the view
            .Scrollable = True
            .Columns.Add(LD5.Text, AgCol(0), HorizontalAlignment.Left)
            .Columns.Add(LD5.Tag, AgCol(1), HorizontalAlignment.Left)
            If MasterBetrieb Or SWQexist Then
                .Columns.Add(FlLabel, AgCol(2), HorizontalAlignment.Center)
                .Columns.Add(SlLabel, AgCol(3), HorizontalAlignment.Center)
                .Columns.Add(LD6.Text, AgCol(4), HorizontalAlignment.Center)
                If SeeCallDetail Then
                    .Columns.Add("<-->", AgCol(5), HorizontalAlignment.Center)
                Else
                    .Columns.Add(" ", 1, HorizontalAlignment.Center)
                End If
                .Columns.Add(LD6.Tag, AgCol(6), HorizontalAlignment.Center)
            Else
                .Columns.Add(FlLabel, AgCol(2), HorizontalAlignment.Center)
                .Columns.Add(LD6.Text, AgCol(3), HorizontalAlignment.Center)
                If SeeCallDetail Then
                    .Columns.Add("<-->", AgCol(4), HorizontalAlignment.Center)
                Else
                    .Columns.Add(" ", 1, HorizontalAlignment.Center)
                End If
                .Columns.Add(LD6.Tag, AgCol(5), HorizontalAlignment.Center)
            End If
        End With
    End Sub
    ''' <summary>
    ''' Queued speech plays on every tick when T2S is set. Keys are polled only when PCKeyB is set
    ''' and one of the application's windows has focus. Backspace (&amp;H8) sends "74KB08" and
    ''' Escape (&amp;H1B) sends "74KB27", each followed by Konfig.CN.Text, and neither is sent while
    ''' CN is empty.
    ''' </summary>
    Private Sub KebTimer_Tick(sender As Object, e As EventArgs) Handles KebTimer.Tick
        If T2S Then PlayText3()
        ' Off Windows (Mono) user32 has no GetAsyncKeyState: the key poll is then skipped.
        Try
        If PCKeyB Then
            If Me.ContainsFocus Or RRliste.ContainsFocus Or Agenten.ContainsFocus Or WQview.ContainsFocus Or SWQQview.ContainsFocus Then
                If GetAsyncKeyState(&H8) = KeyPressed Then
                    If Not (Konfig.CN.Text = "") Then
                        SendToServer("74KB08" + Konfig.CN.Text)
                    End If
                End If
                If GetAsyncKeyState(&H1B) = KeyPressed Then
                    If Not (Konfig.CN.Text = "") Then
                        SendToServer("74KB27" + Konfig.CN.Text)
                    End If
                End If
            End If
        End If
        Catch ex As EntryPointNotFoundException
        End Try
    End Sub
    ''' <summary>
    ''' Toggles the waiting-queue views. Closing saves each position first, skipping the minimized
    ''' -32000 case. The second queue's position is saved only when it exists and Hide2WQ is
    ''' unchecked. Redocking runs on both opening and closing.
    ''' </summary>
    Public Sub MS1_WQ()

        If Not WQview.Visible Then
            WQanzeigen()
        Else

            If Not WQview.Location.X = -32000 Then
                FileClose(88)
                FileOpen(88, Pfad + "iQMWQview.txt", OpenMode.Output)
                PrintLine(88, WQview.Location.X)
                PrintLine(88, WQview.Location.Y)
                FileClose(88)
            End If

            If SWQexist Then
                If Not Konfig.Hide2WQ.Checked Then
                    SWQQview.Visible = False
                    If Not SWQQview.Location.X = -32000 Then
                        FileOpen(88, Pfad + "iQMswqWQview.txt", OpenMode.Output)
                        PrintLine(88, SWQQview.Location.X)
                        PrintLine(88, SWQQview.Location.Y)
                        FileClose(88)
                    End If
                End If
            End If
            WQview.Visible = False
            SWQQview.Visible = False


        End If
        If Konfig.Docking.Checked Then DockMyWin()
    End Sub

End Class
