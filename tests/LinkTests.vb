' The server link (Timer1 and the line handling in Form1.ServerLines.vb) against the stand-in queue server,
' with the program started as "Agent Smith" (ext 201, in Sales and Support of example-data.txt).
Public Class LinkTests
    Implements IDisposable

    Private ReadOnly s As New Server()

    ' Starts the program on a fresh folder with a settings file for the stand-in; extra attributes
    ' for the elements Comunications, Aktivity, Layout, SndWQ and Louncher.
    Private Function Start(Optional aktivity As String = "", Optional layout As String = "", Optional sndwq As String = "", Optional comm As String = "", Optional louncher As String = "") As telbeZa.Form1
        Dim p = Ui.NeuerOrdner()
        File.WriteAllText(p & "telbeZas_Setup.xml", "<Setup><Comunications CN=""Agent Smith"" ServerTCPIP=""127.0.0.1"" ServerPort=""" & s.Port &
            """ LogOther=""ON"" " & comm & " /><Aktivity " & aktivity & " /><Layout " & layout & " /><SndWQ " & sndwq & " /><Louncher " & louncher & " /></Setup>")
        Ui.Neu()
        Ui.F.Form1.Show()
        Assert.True(Ui.Warte(Function() Ui.F.Form1.ANameisInList And Ui.F.Form1.AgntStat.Text = "IN", 15000))
        Return Ui.F.Form1
    End Function

    ' A click on a label, as the mouse gives it.
    Private Shared Sub Klick(c As Control)
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
        Ui.Pump(100)
    End Sub

    ' The server goes first, so the listener thread ends while its window still lives.
    Public Sub Dispose() Implements IDisposable.Dispose
        s.Dispose()
        Ui.Warte(Function() Not Ui.F.Form1.LinkOK)
        Ui.Neu()
    End Sub

    <Fact>
    Public Sub Verbindet_und_verbindet_nach_Serverneustart_wieder()
        ' the softphone, started on connect, here a script that keeps its arguments
        Dim pbx = Ui.NeuerOrdner()
        File.WriteAllText(pbx & "mypbx.exe", "#!/bin/sh" & vbLf & "echo ""$@"" > """ & pbx & "args.txt""" & vbLf)
        Process.Start("chmod", "+x """ & pbx & "mypbx.exe""").WaitForExit()
        Dim f = Start(aktivity:="LouchemyPBX=""ON"" pmyPBX=""" & pbx.TrimEnd("/"c) & """", louncher:="PhonePW=""geheim""")
        Assert.True(Ui.Warte(Function() File.Exists(pbx & "args.txt")))
        Assert.Equal("/user Agent%20Smith /password geheim /pipe myPipeiQM", File.ReadAllText(pbx & "args.txt").Trim())
        Assert.Equal("Sales", f.MQueue)
        Assert.Equal("Support", f.SQueue)
        Assert.True(f.SWQexist)
        Assert.Equal("201", f.Agent(f.MyAgentPosition, 0))
        ' debug: a click on the missed-calls count shows the traffic list, which keeps the lines
        ' worked off and leaves the count free for the click that hides it
        Ui.F.Konfig.MyDBGon.Checked = True
        Klick(f.LCA01)
        s.Tippe("call Sales 0301234567")
        Assert.True(Ui.Warte(Function() f.LCW01.Text = "1" And f.Arbeitsbuffer.Items.Count > 0))
        Assert.Same(f.LCA01, f.GetChildAtPoint(New Drawing.Point(f.LCA01.Left + 30, f.LCA01.Top + 9), GetChildAtPointSkip.Invisible))
        Klick(f.LCA01)
        Assert.True(Ui.Warte(Function() Not f.Arbeitsbuffer.Visible And f.Arbeitsbuffer.Items.Count = 0))
        s.Stopp()
        Assert.True(Ui.Warte(Function() Not f.LinkOK))
        f.MQueue = ""
        s.Start()
        Assert.True(Ui.Warte(Function() f.LinkOK And f.MQueue = "Sales", 15000))
        Assert.True(Ui.Warte(Function() s.Ausgabe.Contains("<70SendRecallList")))
    End Sub

    <Fact>
    Public Sub Agentenliste_zeigt_Zustand_Doppelklick_waehlt_und_meldet_an()
        Dim f = Start()
        Klick(f.LAG02)
        Assert.True(f.Agents.Checked)
        Dim lv = Ui.F.Agenten.ListView1
        Assert.True(Ui.Warte(Function() lv.Items.Count = 4))
        ' Carl Dorn (203): not in Sales, in lunch since a moment
        Assert.Equal("Carl Dorn", lv.Items(2).SubItems(1).Text)
        Assert.StartsWith("N", lv.Items(2).SubItems(2).Text)
        Assert.StartsWith(telbeZa.Form1.Presence(3, f.MeineSrache) & " (", lv.Items(2).SubItems(f.sdig).Text)
        ' refused while his phone is unregistered: the refusal is his, the own agent stays out
        f.StatChange.PerformClick()
        Assert.True(Ui.Warte(Function() f.AgntStat.Text = "OUT"))
        ' (console and client lines reach the server on two threads: the double-click waits for its OK)
        s.Tippe("dereg 203")
        Assert.True(Ui.Warte(Function() s.Ausgabe.Contains("OK 203 DEREG!")))
        Doppelklick(lv, 2, 2)
        Assert.True(Ui.Warte(Function() s.Ausgabe.Contains("<10Carl Dorn&#Sales")))
        Ui.Pump(500)
        Assert.Equal("OUT", f.AgntStat.Text)
        s.Tippe("reg 203")
        Assert.True(Ui.Warte(Function() s.Ausgabe.Contains("OK 203 lunch")))
        Doppelklick(lv, 2, 2)
        Assert.True(Ui.Warte(Function() Not lv.Items(2).SubItems(2).Text.StartsWith("N")))
        Doppelklick(lv, 2, 0)
        Assert.True(Ui.Warte(Function() f.FerneRN.Text = "203" And f.Agent(f.MyAgent, 2) = "busy"))
        ' closed with the call column as placeholder, opened again with "See Calls of Agents"
        Klick(f.LAG02)
        f.SeeCallDetail = True
        Klick(f.LAG02)
        Assert.True(Ui.Warte(Function() lv.Columns(5).Text = "<-->"))
        Assert.Equal(60, lv.Columns(5).Width)
    End Sub

    ' A double-click on a cell of the list: the window is moved so the cell lies under the mouse.
    Private Shared Sub Doppelklick(lv As ListView, zeile As Integer, spalte As Integer)
        Dim x = lv.Columns(spalte).Width \ 2
        For i = 0 To spalte - 1
            x += lv.Columns(i).Width
        Next
        ' The move reaches the window system later: it is repeated until the cell is there.
        Assert.True(Ui.Warte(Function()
                                 Dim d = lv.PointToScreen(New Drawing.Point(x, lv.Items(zeile).Bounds.Top + 3))
                                 If d = Cursor.Position Then Return True
                                 lv.FindForm().Left += Cursor.Position.X - d.X
                                 lv.FindForm().Top += Cursor.Position.Y - d.Y
                                 Ui.Pump(50)
                                 Return False
                             End Function, 3000))
        lv.Items(zeile).Selected = True
        GetType(Control).GetMethod("OnMouseDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(lv, {New MouseEventArgs(MouseButtons.Left, 2, x, 0, 0)})
        Ui.Pump(100)
    End Sub

    ' In master mode the sign-in goes to the master server, whose lines don't change the own queues.
    <Fact>
    Public Sub StatChange_meldet_beim_Master_aus_und_wieder_an()
        Dim f = Start(comm:="MServerTCPIP=""127.0.0.1"" MServerPort=""" & s.MPort & """")
        Assert.True(Ui.Warte(Function() f.MLinkOK And s.Ausgabe.Contains("(master)") And f.AkTimer.Enabled))
        s.Tippe("call Sales 0301234567")
        Assert.True(Ui.Warte(Function() f.LCW01.Text = "1"))
        Ui.Pump(300)
        Assert.Equal({"Sales", "Support", "1"}, {f.MQueue, f.SQueue, f.LCW01.Text})
        f.StatChange.PerformClick()
        Assert.True(f.BusyKreis.Visible)
        Assert.True(Ui.Warte(Function() f.AgntStat.Text = "OUT" And Not f.BusyKreis.Visible))
        Assert.Contains("<13Agent Smith&#Sales", s.Ausgabe)
        f.StatChange.PerformClick()
        Assert.True(Ui.Warte(Function() f.AgntStat.Text = "IN"))
    End Sub

    <Fact>
    Public Sub Zweite_Gruppe_von_Hand_ab_und_im_Automodus_bei_Anruf_an()
        Dim f = Start(aktivity:="StartAuto=""OFF""", sndwq:="EneablE2WQ=""ON"" NrCalls2WQ=""0""")
        Assert.Equal("IN", f.LCW02.Tag)
        f.SecWQChange.PerformClick()
        Assert.True(Ui.Warte(Function() f.LCW02.Tag = "OUT" And Not f.SwqBusyKreis.Visible))
        f.AutoWQ2.PerformClick()
        s.Tippe("call Support 0305550001")
        Assert.True(Ui.Warte(Function() f.LCW02.Text = "1" And f.LCW02.Tag = "IN" And Not f.Intransit))
        Assert.Contains("<12Agent Smith&#Support", s.Ausgabe)
    End Sub

    <Fact>
    Public Sub Wartender_Anrufer_erscheint_und_wird_per_Doppelklick_genommen()
        Dim f = Start()
        Klick(f.LCW01)
        Dim wq = Ui.F.WQview.WQ1
        s.Tippe("call Sales 0301234567")
        Assert.True(Ui.Warte(Function() wq.Items.Count = 1 And f.LCW01.Text = "1"))
        Assert.Equal("0301234567", wq.Items(0).SubItems(1).Text)
        ' the designers' transparent text colour is drawn opaque in both lists
        Assert.Equal({Drawing.Color.White.ToArgb(), Drawing.Color.White.ToArgb()}, {wq.ForeColor.ToArgb(), Ui.F.SWQQview.WQ2.ForeColor.ToArgb()})
        ' docked on the one screen there is, also when dragged partly off it
        Klick(Ui.F.WQview.Minimize)
        Assert.Equal(Screen.PrimaryScreen.WorkingArea.Height, Ui.F.WQview.Height)
        Klick(Ui.F.WQview.Minimize)
        Ui.F.WQview.Location = New Drawing.Point(-40, -40)
        Klick(Ui.F.WQview.Minimize)
        Assert.Equal(Screen.PrimaryScreen.WorkingArea.Height, Ui.F.WQview.Height)
        wq.FocusedItem = wq.Items(0)
        GetType(Control).GetMethod("OnDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(wq, {EventArgs.Empty})
        Assert.True(Ui.Warte(Function() f.FerneRN.Text = "0301234567" And wq.Items.Count = 0 And f.LCW01.Text = "0"))
        ' a double-click on the empty list takes no caller
        GetType(Control).GetMethod("OnDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(wq, {EventArgs.Empty})
        Ui.Pump(500)
        Assert.Single(Split(s.Ausgabe, "<75RR").Skip(1))
    End Sub

    <Fact>
    Public Sub Aufgelegter_Anrufer_steht_sortiert_in_der_Rueckrufliste()
        Dim f = Start()
        Klick(f.AbList2)
        s.Tippe("call Sales 0309998877 Meier")
        s.Tippe("hangup 0309998877")
        Dim ml = Ui.F.RRliste.MisCal
        Assert.True(Ui.Warte(Function() ml.Items.Count = 3))
        Assert.Equal("2", f.AbList2.Text)
        Assert.Equal("Meier-0309998877", ml.Items(0).Text)
        ' 17:21 of the same day comes before 09:40
        Assert.Equal("Miller-0301234567", ml.Items(1).Text)
        Assert.EndsWith(" 17:21", ml.Items(1).SubItems(1).Text)
        ' the alarm button opens the list too
        Klick(f.AbList2)
        Assert.False(Ui.F.RRliste.Visible)
        Klick(f.SWmissCalls)
        Assert.True(Ui.F.RRliste.Visible And f.LostCalls.Checked)
    End Sub

    <Fact>
    Public Sub Anrufernummer_in_FerneRN_Braillezeile_Notiz_und_Sprache()
        Dim f = Start(layout:="Braille=""ON"" SetupT2S=""ON"" NoteLab=""ON""")
        File.WriteAllText(f.NotePath & "0301234567.txt", "Stammkunde")
        Dim alt = Console.Out, sw As New StringWriter
        Console.SetOut(sw)
        Try
            s.Tippe("call Sales 0301234567")
            s.Tippe("ring 201")
            Assert.True(Ui.Warte(Function() f.FerneRN.Visible And f.FerneRN.Text = "0301234567"))
            Assert.StartsWith("0301234567 ", Ui.F.Braille.TBRline.Text)
            Assert.True(Ui.Warte(Function() sw.ToString().Contains("0 3 0 1 2 3 4 5 6 7")))
        Finally
            Console.SetOut(alt)
        End Try
        Klick(f.FerneRN)
        Assert.Equal("Stammkunde", f.NoteText.Text.Trim())
    End Sub

    <Fact>
    Public Sub Nachbearbeitung_verlaengern_und_beenden()
        Dim f = Start(layout:="ExtWupTime=""ON""")
        s.Tippe("call Sales 0301234567")
        s.Tippe("answer 201")
        s.Tippe("end 201")
        ' the server counts the 20 s down; an extension adds the seconds left
        Assert.True(Ui.Warte(Function() f.NachbeAUS.Visible And Val(f.WrapupCNT.Text) > 10 And Val(f.WrapupCNT.Text) < 20))
        Dim rest = Val(f.WrapupCNT.Text)
        Klick(f.WrapupCNT)
        Assert.True(Ui.Warte(Function() s.Ausgabe.Contains("<14" & rest & "Agent Smith") And Val(f.WrapupCNT.Text) > rest))
        f.NachbeAUS.PerformClick()
        Assert.True(Ui.Warte(Function() f.Agent(f.MyAgent, 2) = "IDLE" And Not f.WrapupCNT.Visible))
    End Sub

    <Fact>
    Public Sub Ohne_Aktivitaet_wird_abgemeldet()
        Dim f = Start(aktivity:="Aktivity_Intervall=""2""")
        Assert.True(f.AutoPto.Visible)
        Klick(f.AutoPto)
        Assert.True(Ui.Warte(Function() f.AgntStat.Text = "OUT", 6000))
        Assert.Equal("X", f.AutoPto.Text)
    End Sub

    <Fact>
    Public Sub Geplante_Pause_meldet_ab_und_wieder_an()
        Dim f = Start()
        f.AutoPauseStop = 2
        f.AutoPauseStart = 2
        Assert.True(Ui.Warte(Function() f.AgntStat.Text = "OUT" And f.APP.Visible, 6000))
        Assert.True(Ui.Warte(Function() f.AgntStat.Text = "IN" And Not f.APP.Visible, 6000))
    End Sub

    <Fact>
    Public Sub IVR_Auftrag_nehmen_waehlen_zurueckgeben_loeschen()
        Dim f = Start(layout:="IVR=""ON""")
        Klick(f.CFCNT2)
        Dim ivr = Ui.F.IVR
        Klick(ivr.CFCNT)
        Assert.True(Ui.Warte(Function() ivr.IVRNumber.Text = "0305551234" And f.CFCNT.Text = "1"))
        Klick(ivr.IVRNumber)
        Assert.True(Ui.Warte(Function() f.FerneRN.Text = "0305551234"))
        s.Tippe("end 201")
        Klick(ivr.IVRput)
        Assert.True(Ui.Warte(Function() ivr.Ticket.Text = "" And f.CFCNT.Text = "2" And Not f.FerneRN.Visible))
        Klick(ivr.CFCNT)
        Assert.True(Ui.Warte(Function() ivr.IVRNumber.Text = "0305551234"))
        Klick(ivr.Achtung)
        Assert.True(Ui.Warte(Function() ivr.IVRNumber.Text = "0897776655" And f.CFCNT.Text = "0"))
        Assert.Equal("printer fault" & vbLf & "please call after 14:00", ivr.IVRnote.Text)
        ' a note with two lines goes to the server as a new job, in one line
        f.MyNoteNumber.Text = "0301112233"
        f.NoteText.Text = "Miller" & vbCrLf & "after 14:00"
        Klick(f.Note2IVR)
        Assert.True(Ui.Warte(Function() s.Ausgabe.Contains("<050301112233;Agent Smith;Miller%10after 14:00") And f.CFCNT.Text = "1"))
    End Sub

    <Fact>
    Public Sub Schliessen_sendet_die_Rufumleitung()
        Dim f = Start()
        Ui.F.Konfig.CFUDestination.Text = "0307777"
        f.Close()
        Assert.True(Ui.Warte(Function() s.Ausgabe.Contains("<08Agent Smith&#0307777")))
    End Sub

    <Fact>
    Public Sub Kurzwahltaste_waehlt()
        Dim f = Start()
        Ui.F.Konfig.SpeedPath.Text = telbeZa.Form1.Pfad
        File.WriteAllText(telbeZa.Form1.Pfad & "telbeZa_SD_Agent Smith.txt", "1;Zentrale;zen;;0301234;;;;Agent Smith" & vbCrLf)
        f.Speed.Available = True
        Ui.Menue("Speed")
        CType(Ui.F.BCconf.Controls("ZT1"), Button).PerformClick()
        Assert.True(Ui.Warte(Function() f.FerneRN.Text = "0301234"))
    End Sub
End Class
