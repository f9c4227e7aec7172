Imports System.IO.Ports
Imports System.Speech
Imports System.Speech.Synthesis
Imports System.Threading

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Splits the text at the first "##" and turns up to five characters after it into a readable,
    ''' dash-separated form, then rebuilds the Braille line. Text without "##" is left unchanged and
    ''' its Tag is cleared, so FerneRN_Click falls back to the full text as the note number.
    ''' </summary>
    Private Sub FerneRN_Nachf()

        Try
            Dim gr As Integer
            gr = InStr(FerneRN.Text, "##")
            If gr > 0 Then
                ' The leading part of the original text is kept in Tag before Text is overwritten,
                ' because FerneRN_Click uses Tag as the note number for this entry.
                FerneRN.Tag = Mid(FerneRN.Text, 1, gr)
                Dim abgelehnt As String = ""
                Dim digit1 As String = ""
                Dim digit2 As String = ""
                Dim digit3 As String = ""
                Dim digit4 As String = ""
                Dim digit5 As String = ""

                ' At most ten characters after the marker are taken and trimmed. Lengths 6 to 10
                ' match no case below, so every digit stays empty and the text ends up as the
                ' prefix plus a single space.
                abgelehnt = LTrim$(RTrim$(Mid(FerneRN.Text, InStr(FerneRN.Text, "##") + 2, 10)))

                Select Case Len(abgelehnt)
                    Case 0
                        ' kein Text
                    Case 1
                        ' Each digitN holds the first N characters, not the Nth character, so the
                        ' table lookup below can match multi-character codes as well as single
                        ' keys.
                        digit1 = Mid(abgelehnt, 1, 1)
                    Case 2
                        digit1 = Mid(abgelehnt, 1, 1)
                        digit2 = Mid(abgelehnt, 1, 2)
                    Case 3
                        digit1 = Mid(abgelehnt, 1, 1)
                        digit2 = Mid(abgelehnt, 1, 2)
                        digit3 = Mid(abgelehnt, 1, 3)
                    Case 4
                        digit1 = Mid(abgelehnt, 1, 1)
                        digit2 = Mid(abgelehnt, 1, 2)
                        digit3 = Mid(abgelehnt, 1, 3)
                        digit4 = Mid(abgelehnt, 1, 4)
                    Case 5
                        digit1 = Mid(abgelehnt, 1, 1)
                        digit2 = Mid(abgelehnt, 1, 2)
                        digit3 = Mid(abgelehnt, 1, 3)
                        digit4 = Mid(abgelehnt, 1, 4)
                        digit5 = Mid(abgelehnt, 1, 5)

                End Select

                ' Any prefix that equals one of the 20 DTMFdigit entries is replaced by its
                ' DTMFtext. The lookup scans indices 1 to 20, so both tables need entries at those
                ' positions.
                For dt As Integer = 1 To 20
                    If digit1 = DTMFdigit(dt) Then
                        digit1 = DTMFtext(dt)
                    End If
                    If digit2 = DTMFdigit(dt) Then
                        digit2 = DTMFtext(dt)
                    End If
                    If digit3 = DTMFdigit(dt) Then
                        digit3 = DTMFtext(dt)
                    End If
                    If digit4 = DTMFdigit(dt) Then
                        digit4 = DTMFtext(dt)
                    End If
                    If digit5 = DTMFdigit(dt) Then
                        digit5 = DTMFtext(dt)
                    End If
                Next

                ' A prefix that found no table match is still equal to its raw slice, so it falls
                ' back to the single Nth character. Example: "12" with no match for "1" or "12"
                ' gives digit1 "1" and digit2 "2", which joins to "1-2".
                If digit2 = Mid(abgelehnt, 1, 2) Then
                    digit2 = Mid(abgelehnt, 2, 1)
                End If
                If digit3 = Mid(abgelehnt, 1, 3) Then
                    digit3 = Mid(abgelehnt, 3, 1)
                End If
                If digit4 = Mid(abgelehnt, 1, 4) Then
                    digit4 = Mid(abgelehnt, 4, 1)
                End If
                If digit5 = Mid(abgelehnt, 1, 5) Then
                    digit5 = Mid(abgelehnt, 5, 1)
                End If

                ' Only non-empty parts are joined with dashes, so a three-character input gives
                ' "a-b-c" with no trailing dashes.
                abgelehnt = "" & digit1
                If digit2 <> "" Then abgelehnt = abgelehnt & "-" & digit2
                If digit3 <> "" Then abgelehnt = abgelehnt & "-" & digit3
                If digit4 <> "" Then abgelehnt = abgelehnt & "-" & digit4
                If digit5 <> "" Then abgelehnt = abgelehnt & "-" & digit5

                ' Drops the "##" and everything after it, and puts the formatted part after the
                ' prefix with one space between them.
                FerneRN.Text = Mid(FerneRN.Text, 1, gr - 1) & " " & abgelehnt
            Else
                FerneRN.Tag = ""
            End If

            BrFormat()

        Catch ex As Exception
            ' Errors are only appended to the event log under file number 99, and the procedure
            ' then returns normally.
            FileOpen(99, Pfad & "telbeZas_Event_Log.txt", OpenMode.Append)
            PrintLine(99, Now() & " Error:" & Str(Err.Number) & " <in Ferne RN> ")
            FileClose(99)
        End Try

    End Sub

    Sub BrFormat()
        ' Pads the text with 43 spaces and cuts it to exactly 40 columns, so the count always
        ' starts at column 41.
        Braille.TBRline.Text = Mid(FerneRN.Text & Space(43), 1, 40)
        ' The queue count fills two columns: 12 gives "12" and 7 gives " 7". A count of 100 or
        ' more gives three characters and makes the line longer.
        If Val(LCW01.Text) > 9 Then
            Braille.TBRline.Text = Braille.TBRline.Text & Val(LCW01.Text).ToString("00")
        Else
            Braille.TBRline.Text = Braille.TBRline.Text & " " & Val(LCW01.Text).ToString("0")
        End If
    End Sub

    Private Sub FerneRN_VisibleChanged(sender As Object, e As EventArgs) Handles FerneRN.VisibleChanged

        ' Each time the field is shown, a "01SendData" request goes out with three two-digit
        ' values. Example: MisC(0,0)=3, LAG02=12, LAG03=0 produces "01SendData031200".
        If FerneRN.Visible = True Then
            SendToServer("01" & "SendData" & Val(MisC(0, 0)).ToString("00") & Val(LAG02.Text).ToString("00") & Val(LAG03.Text).ToString("00"))
            Anfrage04("")
        End If

    End Sub

    Private Sub InnoUeberschrift_Click_1(sender As Object, e As EventArgs) Handles InnoUeberschrift.Click

        ' The flag is set before FormFollow runs, so any code in FormFollow that reads it sees the
        ' new value.
        MyfGotFacus = True
        FormFollow()
        Myfocus.Focus()

    End Sub
    Private Sub Info()
        Dim Msg As String
        Dim Response As MsgBoxResult
        Const Style As MsgBoxStyle = vbOKOnly
        Const Title As String = "Info - pelvovo Queue Monitor"
        ' FormFollow runs first so that the form is positioned before the modal box blocks the UI
        ' thread.
        FormFollow()
        Msg = "iQM-Client" & vbCrLf & "(c) pelvovo AG Example City Germany " & vbCrLf & _
                           "Art.Nr. 02-00027-007" & vbCrLf & _
                           "Edition " & Edition & vbCrLf & _
                           "Version " & Version & vbCrLf & _
                           "Build " & Build & vbCrLf & _
                           "Assemblies " & Application.ProductVersion.ToString

        Response = MsgBox(Msg, Style, Title)

    End Sub

    Private Sub InnoUeberschrift_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles InnoUeberschrift.MouseMove

        ' Dragging the caption with the left button moves the whole form. The new location is the
        ' cursor position shifted by mouseOffset.
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Dim p As Point = Control.MousePosition
            p.Offset(mouseOffset.X, mouseOffset.Y)
            Me.Location = p
        End If

    End Sub

    Private Sub MissC_Click(sender As System.Object, e As System.EventArgs) Handles MissC.Click
        ' Clicking this control has the same effect as clicking StatChange.
        StatChange.PerformClick()
    End Sub

    ''' <summary>
    ''' Ends wrap-up early by hiding the wrap-up controls and sending "15" with the extension
    ''' number. In master mode the message goes through MSendToServer instead of SendToServer.
    ''' </summary>
    Private Sub NachbeAUS_Click(sender As System.Object, e As System.EventArgs) Handles NachbeAUS.Click

        WrapupCNT.Visible = False
        NachbeAUS.Visible = False
        WarpLabel.Visible = False

        If MasterBetrieb = False Then
            SendToServer("15" + Konfig.CN.Text)
        Else
            MSendToServer("15" + Konfig.CN.Text)
        End If
        ' After wrap-up ends, the activity countdown is stopped and automatic entry into the
        ' second queue is switched off.
        Stoppflag = True
        A2wqS(False)


    End Sub


    Private Sub LCW01_TextChanged(sender As System.Object, e As System.EventArgs) Handles LCW01.TextChanged
        ' Keeps the count at the end of the Braille line in step with the queue count label.
        BrFormat()
    End Sub

    Private Sub SecWQChange_Click(sender As System.Object, e As System.EventArgs) Handles SecWQChange.Click

        ' When manual control of the second queue is configured, this button does nothing.
        If Konfig.Manual2WQ.Checked Then Exit Sub

        ' Eintragen in WQ 2 bei manuellem eintragen
        manualIN = False
        ' LCW02.Tag holds the join state ("IN"/"OUT"), and each click flips it. Leaving sends
        ' SendTS13, and joining sends SendTS12.
        If LCW02.Tag = "IN" Then
            LCW02.Tag = "OUT"
            SendTS13()
            ' Leaving clears the AutoWQ2 marker whatever its value was.
            AutoWQ2.Tag = "" ' nur eigeninitierte Wartenlisten löschen
        Else
            LCW02.Tag = "IN"
            SendTS12()

            ' A join made by hand while automatic mode is off is marked with Tag "1" and manualIN.
            ' manualIN is reset above, so it is True only on this path.
            If Auto2WQ = False Then
                AutoWQ2.Tag = "1"
                manualIN = True
            Else
                AutoWQ2.Tag = ""
            End If

        End If

        If SQueue <> "" Then SwqBusyKreis.Visible = True

        ' After any change, a "99SendData" refresh is requested, followed by a queue request with
        ' "01".
        SendToServer("99" & "SendData")
        Anfrage04("01")

    End Sub

    ''' <summary>
    ''' Sends each context-menu item, matched by its Name, to the same toggle logic used by the
    ''' matching buttons on the form.
    ''' </summary>
    Private Sub ConMS1_ItemClicked(sender As System.Object, e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles ConMS1.ItemClicked

        Select Case e.ClickedItem.Name

            Case "WQ"
                MS1_WQ()

            Case "LostCalls"
                ' Showing the lost-calls list loads it first with RRLs. Hiding it saves its
                ' parameters before it disappears.
                If RRliste.Visible = False Then
                    RRLs()
                    RRliste.Show()
                    If Konfig.Docking.Checked Then DockMyWin()
                Else
                    RRParameter_schreiben()
                    RRliste.Visible = False
                End If

            Case "Agents"
                If Agenten.Visible = False Then
                    AgentStart()
                    If Konfig.Docking.Checked Then DockMyWin()
                Else
                    ' A minimized window reports X = -32000, so the agent window's position is
                    ' saved only when it is not minimized.
                    If Agenten.Location.X <> -32000 Then agenten_schreiben()
                    Agenten.Visible = False
                End If

            Case "miBraille"
                If Braille.Visible Then
                    Braille.Visible = False
                Else
                    Braille.Visible = True
                End If

            Case "Dash"
                ' The dashboard is hidden or shown according to the Dash item's Checked state at
                ' the moment of the click.
                If Dash.Checked Then
                    DashBoard.Hide()
                Else
                    DashBoard.Show()
                End If

            Case "miIVR"
                IVRonoff()

            Case "Speed"
                ZielT()

            Case "Setup"
                If Not Konfig.Visible Then
                    ' When a setup password is set, the password box is shown and focused instead
                    ' of the setup form.
                    If Konfig.Password.Text <> "" Then
                        PWTB.Visible = True
                        PLabel1.Visible = True
                        PWTB.Focus()
                    Else
                        ' Both timers are paused while setup is open and started again when it is
                        ' closed below.
                        Timer1.Enabled = False
                        AkTimer.Enabled = False
                        GoKonfig.BackgroundImage = My.Resources.einstellungen_aktiv
                        Konfig.Show()
                    End If
                Else
                    Timer1.Enabled = True
                    AkTimer.Enabled = True
                    PWTB.Visible = False
                    PLabel1.Visible = False
                    Konfig.Hide()
                    NurSetup = False
                End If
        End Select

    End Sub

    Private Sub WrapupCNT_Click(sender As System.Object, e As System.EventArgs) Handles WrapupCNT.Click
        ' Only sent when extended wrap-up time is enabled. The message is "14", the count as two
        ' digits and the extension number. Example: 5 with extension "123" gives "1405123". In
        ' master mode it goes to both channels.
        If Konfig.ExtWupTime.Checked Then
            If MasterBetrieb = False Then
                SendToServer("14" & Val(WrapupCNT.Text).ToString("00") & Konfig.CN.Text)
            Else
                MSendToServer("14" & Val(WrapupCNT.Text).ToString("00") & Konfig.CN.Text)
                SendToServer("14" & Val(WrapupCNT.Text).ToString("00") & Konfig.CN.Text)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Sets the Auto2WQ flag and the button image together, so they always match.
    ''' </summary>
    Private Sub A2wqS(ein As Boolean)
        If ein Then
            Auto2WQ = True
            AutoWQ2.BackgroundImage = My.Resources.rufliste_aktiv
        Else
            Auto2WQ = False
            AutoWQ2.BackgroundImage = My.Resources.rufliste_inaktiv
        End If
    End Sub

    Private Sub AutoWQ2_Click(sender As System.Object, e As System.EventArgs) Handles AutoWQ2.Click

        ' Switching automatic mode on clears the marker. Switching it off while already in the
        ' second queue sets Tag "1", the same marker used for a manual join.
        If Auto2WQ = False Then
            AutoWQ2.Tag = ""
            A2wqS(True)
        Else
            A2wqS(False)
            If LCW02.Tag = "IN" Then AutoWQ2.Tag = "1"

        End If

    End Sub

    Private Sub AutoWQ2_TextChanged(sender As System.Object, e As System.EventArgs) Handles AutoWQ2.TextChanged
        ' Rebuilds the Braille line only when Braille output is enabled in the configuration.
        If Konfig.Braille.Checked Then BrFormat()

    End Sub

    ''' <summary>
    ''' Works like the "LostCalls" menu item and also keeps the LostCalls check mark in step with
    ''' the list's visibility.
    ''' </summary>
    Private Sub AbList2_Click(sender As System.Object, e As System.EventArgs) Handles AbList2.Click

        If RRliste.Visible = False Then
            RRLs()
            RRliste.Show()
            If Konfig.Docking.Checked Then DockMyWin()
            LostCalls.Checked = True
        Else
            RRParameter_schreiben()
            RRliste.Visible = False
            LostCalls.Checked = False
        End If

    End Sub

    ''' <summary>
    ''' Same toggle as AbList2_Click, reached from a different control.
    ''' </summary>
    Private Sub SWmissCalls_Click(sender As System.Object, e As System.EventArgs) Handles SWmissCalls.Click

        If RRliste.Visible = False Then
            RRLs()
            RRliste.Show()
            If Konfig.Docking.Checked Then DockMyWin()
            LostCalls.Checked = True
        Else
            RRParameter_schreiben()
            RRliste.Visible = False
            LostCalls.Checked = False
        End If

    End Sub

    Private Sub LCW01_Click(sender As System.Object, e As System.EventArgs) Handles LCW01.Click

        MS1_WQ()
        ' MS1_WQ may show or hide the queue view, so the check mark is set from WQview's
        ' visibility afterwards.
        If WQview.Visible = False Then
            WQ.Checked = False
        Else
            WQ.Checked = True
        End If

    End Sub

    Private Sub LAG03_Click(sender As System.Object, e As System.EventArgs) Handles LAG03.Click

        ' Works like the "Agents" menu item, including the rule about the minimized position, and
        ' keeps the Agents check mark in step.
        If Agenten.Visible = False Then
            AgentStart()
            If Konfig.Docking.Checked Then DockMyWin()
            Agents.Checked = True
        Else
            If Agenten.Location.X <> -32000 Then agenten_schreiben()
            Agents.Checked = False
            Agenten.Visible = False

        End If

    End Sub

    Private Sub LAG02_Click(sender As System.Object, e As System.EventArgs) Handles LAG02.Click

        ' Same toggle as LAG03_Click.
        If Agenten.Visible = False Then
            AgentStart()
            If Konfig.Docking.Checked Then
                DockMyWin()
            End If
            Agents.Checked = True
        Else
            If Agenten.Location.X <> -32000 Then
                agenten_schreiben()
            End If
            Agents.Checked = False
            Agenten.Visible = False
        End If

    End Sub

    Private Sub ActivityC_Click(sender As System.Object, e As System.EventArgs) Handles ActivityC.Click

        ' When checked, the countdown starts again from the configured seconds (Val turns
        ' non-numeric text into 0). When unchecked, it is stopped and cntDW is set to -1.
        If ActivityC.Checked Then
            Stoppflag = False
            cntDW = Val(Konfig.SekInt.Text)
        Else
            Stoppflag = True
            cntDW = -1
        End If

    End Sub

    Private Sub AutoPto_Click(sender As System.Object, e As System.EventArgs) Handles AutoPto.Click

        ' Toggles ActivityC from a different control. The state is read before the check mark
        ' changes, so it applies the opposite of ActivityC's current setting.
        If Not ActivityC.Checked Then
            Stoppflag = False
            cntDW = Val(Konfig.SekInt.Text)
            ActivityC.Checked = True
        Else
            Stoppflag = True
            cntDW = -1
            ActivityC.Checked = False
        End If

    End Sub

    Private Sub ConHelp_ItemClicked(sender As System.Object, e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles ConHelp.ItemClicked

        Select Case e.ClickedItem.Name

            Case "Help"
                HilfeAufrufen()

            Case "About"
                Info()

        End Select

    End Sub

    Private Sub WarnNoAnsw_Click(sender As System.Object, e As System.EventArgs) Handles WarnNoAnsw.Click
        WarnNoAnsw.Visible = False

    End Sub

    Private Sub PBXStatus_BackColorChanged(sender As Object, e As EventArgs) Handles PBXStatus.BackColorChanged


        ' A red PBX indicator turns the connection error on. Otherwise the error is cleared only
        ' when the server indicator is not red either, so it stays on while either connection
        ' shows red.
        If PBXStatus.BackColor = Color.Red Then
            showConError = True
        Else
            If ServerStat.BackColor <> Color.Red Then
                showConError = False
            End If
        End If

    End Sub

    Private Sub CFCNT2_Click(sender As System.Object, e As System.EventArgs) Handles CFCNT2.Click

        IVRonoff()

        ' After the toggle, the IVR menu check mark is synchronized with the window's actual
        ' visibility, and the windows are docked again if docking is on.
        If IVR.Visible = False Then
            miIVR.Checked = False
        Else
            miIVR.Checked = True
        End If
        If Konfig.Docking.Checked Then DockMyWin()

    End Sub

    Private Sub FerneRN_Click(sender As System.Object, e As System.EventArgs) Handles FerneRN.Click

        Try
            ' The notes panel opens by itself only when notes are enabled and the panel is not
            ' already open.
            If myNotesVisible = False Then
                If myNotesON = True Then
                    Shownote()
                End If
            End If

            ' ueberschreibt Ziffern
            If FerneRN.Text <> "" Then
                ' Prefers the prefix saved by FerneRN_Nachf, so that the note number does not
                ' contain the reformatted part.
                If FerneRN.Tag <> "" Then
                    MyNoteNumber.Text = FerneRN.Tag
                Else
                    MyNoteNumber.Text = FerneRN.Text
                End If
                NoteText.Text = ""
                ' CheckAscII runs before the lookup, so the match below uses whatever it leaves in
                ' MyNoteNumber.
                CheckAscII()
                Dim l As Integer
                Dim i As Integer
                l = NoteBox.Items.Count

                ' Looks for an exact match in the list with a 1-based counter and zero-based
                ' index. Only the first match is selected and loaded.
                For i = 1 To l
                    If NoteBox.Items(i - 1) = MyNoteNumber.Text Then
                        NoteBox.SetSelected(i - 1, True)
                        ReadNote()
                        Exit For
                    End If
                Next
            End If


        Catch ex As Exception
            FileOpen(99, Pfad & "telbeZas_Event_Log.txt", OpenMode.Append)
            PrintLine(99, Now() & " Error:" & Str(Err.Number) & " <in FRN click> ")
            FileClose(99)
        End Try

    End Sub

    ''' <summary>
    ''' Switches the form between 370 pixels (notes shown) and 260 pixels (notes hidden). Closing
    ''' the notes moves focus to TextBox4 and brings back the windows recorded by Verstecken.
    ''' </summary>
    Sub Shownote()
        If myNotesVisible = False Then
            myNotesVisible = True
            Me.Height = 370
            ShowNotes()
        Else
            myNotesVisible = False
            Me.Height = 260
            TextBox4.Focus()
            TextBox4.Select()
            Darstellen()
        End If
        If Konfig.Docking.Checked Then DockMyWin()

    End Sub
    Private Sub NoteBut_Click(sender As System.Object, e As System.EventArgs)
        Shownote()
    End Sub


    Private Sub NoteSave_Click(sender As System.Object, e As System.EventArgs) Handles NoteSave.Click
        SaveNote()

    End Sub
    ''' <summary>
    ''' Both checks are needed because CheckAscII may change or empty MyNoteNumber.
    ''' </summary>
    Sub SaveNote()
        ' save Note
        If MyNoteNumber.Text = "" Then Exit Sub
        CheckAscII()
        If MyNoteNumber.Text = "" Then Exit Sub
        Try

            NoteFile = NotePath & MyNoteNumber.Text & ".txt"
            ' The existing file is deleted before it is opened in Append mode, so the save
            ' replaces the note instead of adding to it. PrintLine adds a line break at the end.
            If My.Computer.FileSystem.FileExists(NoteFile) Then My.Computer.FileSystem.DeleteFile(NoteFile)
            FileOpen(11, NoteFile, OpenMode.Append)
            PrintLine(11, NoteText.Text)
            FileClose(11)
            ShowNotes()
            NoteText.Text = ""
            MyNoteNumber.Text = ""
        Catch ex As Exception
            ' Closes file 11 first so that a failed write does not leave the handle open for the
            ' next save.
            FileClose(11)
            FileOpen(99, Pfad & "telbeZas_Event_Log.txt", OpenMode.Append)
            PrintLine(99, Now() & " Error:" & Str(Err.Number) & " <in Savenote> ")
            FileClose(99)
        End Try

    End Sub

    Private Sub Notedelete_Click(sender As System.Object, e As System.EventArgs) Handles Notedelete.Click
        DeleteNote()

        NoteText.Text = ""
        MyNoteNumber.Text = ""
    End Sub
    ''' <summary>
    ''' Deletes the file named after the selected list entry and reloads the list. It returns early
    ''' when nothing or an empty entry is selected.
    ''' </summary>
    Sub DeleteNote()
        Try

            ' kein item selektiert?
            If NoteBox.SelectedItem = Nothing Then Exit Sub

            If NoteBox.SelectedItem = "" Then Exit Sub

            Dim datei As String
            datei = NoteBox.SelectedItem
            If My.Computer.FileSystem.FileExists(NotePath & datei & ".txt") Then My.Computer.FileSystem.DeleteFile(NotePath & datei & ".txt")
            ShowNotes()
        Catch ex As Exception
            FileOpen(99, Pfad & "telbeZas_Event_Log.txt", OpenMode.Append)
            PrintLine(99, Now() & " Error:" & Str(Err.Number) & " <in delete Note> ")
            FileClose(99)
        End Try


    End Sub

    Private Sub MyNoteNumber_DoubleClick(sender As System.Object, e As System.EventArgs) Handles MyNoteNumber.DoubleClick
        ' Sends "71RR", the number's length as two digits, the number and then the extension, so
        ' that the length marks where the number ends. Example: "0815" with extension "12" gives
        ' "71RR04081512".
        SendToServer("71" & "RR" & Len(MyNoteNumber.Text).ToString("00") & MyNoteNumber.Text & Konfig.CN.Text)

    End Sub

    Private Sub MyNoteNumber_GotFocus(sender As Object, e As EventArgs) Handles MyNoteNumber.GotFocus
        ' Floating windows are hidden while the number is being edited and are brought back on
        ' LostFocus.
        Verstecken()
        FocusEin = False
    End Sub

    Private Sub MyNoteNumber_LostFocus(sender As System.Object, e As System.EventArgs) Handles MyNoteNumber.LostFocus
        TextBox4.Focus()
        TextBox4.Select()
        ' The number is cleaned by CheckAscII when editing ends, before the windows are restored.
        CheckAscII()
        Darstellen()
        FocusEin = True
    End Sub
    ''' <summary>
    ''' Saves the visibility of the five tool windows in openWin(0 to 4) and then hides them.
    ''' Darstellen uses the same order, so the two must be changed together.
    ''' </summary>
    Private Sub Verstecken()
        openWin(0) = Agenten.Visible
        openWin(1) = IVR.Visible
        openWin(2) = RRliste.Visible
        openWin(3) = WQview.Visible
        openWin(4) = SWQQview.Visible

        Agenten.Visible = False
        IVR.Visible = False
        RRliste.Visible = False
        WQview.Visible = False
        SWQQview.Visible = False
    End Sub
    ''' <summary>
    ''' Brings back whatever visibility the last Verstecken recorded. If Verstecken has not run
    ''' before, the values come from whatever openWin currently holds.
    ''' </summary>
    Private Sub Darstellen()
        Agenten.Visible = openWin(0)
        IVR.Visible = openWin(1)
        RRliste.Visible = openWin(2)
        WQview.Visible = openWin(3)
        SWQQview.Visible = openWin(4)
    End Sub

End Class
