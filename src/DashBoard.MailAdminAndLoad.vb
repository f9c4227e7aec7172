' Runs the dashboard window's own logic on top of a shared Form1 that does the server messaging,
' and the Konfig window that holds settings. Button handlers build command strings from a numeric
' code, optional zero-padded fields from text boxes and Konfig.CN.Text, and pass them to
' Form1.SendToServer. eText packs the visible figures into one '&'-separated message. DashAdapt
' and DashBoard_Load size and place the window by screen mode and role, and Dashb_chk shows or
' hides admin controls each time visibility changes. The Statistics toggle switches between the
' live tabs and the Stat panel and then triggers LoadHeute or LoadDay to fill it.
Imports System.Speech.Synthesis


Partial Public Class DashBoard
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills rows 1 to 8 of iText with caption/value pairs, then uses iText(0, 0) as the
    ''' accumulator for the outgoing text, so it must be emptied first or earlier calls would pile
    ''' up.
    ''' </summary>
    Sub eText()
        iText(0, 0) = ""
        iText(1, 0) = InnoUeberschrift.Text
        iText(1, 1) = Header.Text
        iText(2, 0) = Label49.Text
        ' Each count row reads as count, percentage in brackets, then Label50's text and a second
        ' figure.
        iText(2, 1) = PB1Gesp.Text + " (" + PB1geP.Text + ") " + Label50.Text + GespDS.Text
        iText(3, 0) = Label52.Text
        iText(3, 1) = PB1beantw.Text + " (" + PB1beP.Text + ") " + Label50.Text + GespAN.Text
        iText(4, 0) = Label51.Text
        iText(4, 1) = PB1missed.Text + " (" + PB1miP.Text + ") " + Label50.Text + GespVE.Text
        iText(5, 0) = Label50.Text + Job0.Tag
        ' "##.#" keeps at most one decimal and drops a leading zero, so 0.5 becomes ".5".
        iText(5, 1) = dsAgent.ToString("##.#")
        iText(6, 0) = Job2.Tag
        iText(6, 1) = Form1.Quarterfeld(98, 10)
        iText(7, 0) = Job5.Tag
        iText(7, 1) = Form1.Quarterfeld(98, 14)
        iText(8, 0) = Job4.Tag
        ' When PB2Job is 4 the raw dsWait goes out; otherwise it is averaged per dsWc and divided
        ' by 60.
        If PB2Job = 4 Then
            iText(8, 1) = dsWait.ToString("##.#") ' Freq Ep Time
        Else
            ' Guards the division: with no count the value is sent as "<1" instead.
            If dsWc = 0 Then
                iText(8, 1) = "<1"
            Else
                ' Example: dsWait 2700 and dsWc 10 give 2700 / 10 / 60 = 4.5, sent as "4.5 min".
                iText(8, 1) = (dsWait / dsWc / 60).ToString("##.#") + " min"
            End If
        End If
        ' Each pair becomes "caption value&", and the last pair also ends with '&'.
        For g = 1 To 8
            iText(0, 0) = iText(0, 0) + iText(g, 0) + " " + iText(g, 1) + "&"
        Next
        ' The whole packed text goes out behind the prefix "54".
        Form1.SendToServer("54" + iText(0, 0))

    End Sub

    Private Sub Konfig_Click(sender As Object, e As EventArgs)
        Form1.Show()
    End Sub


    ''' <summary>
    ''' Supervisor sessions keep the layout set in DashBoard_Load, so nothing is resized here.
    ''' </summary>
    Public Sub DashAdapt()
        If Form1.Supervisor = True Then
            Exit Sub
        End If
        ' Any failing step below, including reading the position file, is skipped and the next
        ' line still runs.
        On Error Resume Next
        Dim xvar, yvar As Integer

        ' The two branches hold matching sets of sizes: the wide one with a 1230 bar width, the
        ' narrow one with 671. The tab pages and every bar copy DCA and DCAPB, so only those two
        ' need changing.
        If Konfig.SechszehnZuNeun.Checked = True Then
            Me.Width = 1370
            Me.TabControl1.Width = 1359
            DCA.Width = 1349
            DWT.Width = DCA.Width
            DAG.Width = DCA.Width
            Me.DCAmax.Location = New Point(1276, 22)
            Me.DWTmax.Location = New Point(1276, 22)
            Me.DAGmax.Location = New Point(1276, 11)
            Me.DCAPB.Width = 1230 'Q1,2,3
            Me.DWTPB.Width = DCAPB.Width
            Me.DAGPBr.Width = DCAPB.Width
            Me.DAGPBl.Width = DCAPB.Width
            Me.DAGPBp.Width = DCAPB.Width
            Me.DAGPloi.Width = DCAPB.Width
        Else
            Me.Width = 817
            Me.TabControl1.Width = 800
            DCA.Width = 782
            DWT.Width = DCA.Width
            DAG.Width = DCA.Width
            Me.DCAmax.Location = New Point(717, 22)
            Me.DWTmax.Location = New Point(717, 22)
            Me.DAGmax.Location = New Point(717, 11)
            Me.DCAPB.Width = 671 'Q1,2,3
            Me.DWTPB.Width = DCAPB.Width
            Me.DAGPBr.Width = DCAPB.Width
            Me.DAGPBl.Width = DCAPB.Width
            Me.DAGPBp.Width = DCAPB.Width
            Me.DAGPloi.Width = DCAPB.Width

        End If

        ' Restores the saved window position if the file exists: the first line is x and the
        ' second is y. Val turns text that is not a number into 0.
        If My.Computer.FileSystem.FileExists(Form1.Pfad + "iQMDashPos.txt") Then
            ' Closes file number 88 first, so a handle left open on that number does not block the
            ' open below.
            FileClose(88)
            FileOpen(88, Form1.Pfad + "iQMDashPos.txt", OpenMode.Input)
            xvar = Val(LineInput(88))
            yvar = Val(LineInput(88))

            ' An x of -32000 is not used as a position; the window goes to 1,1 instead.
            If xvar <> -32000 Then
                Me.Location = New Point(xvar, yvar)
            Else
                Me.Location = New Point(1, 1)
            End If
            FileClose(88)
        End If
    End Sub
    Private Sub ExitBut_Click(sender As Object, e As EventArgs) Handles ExitBut.Click
        ' The Catch also ends the process, so a failure while disposing still closes the program.
        Try

            Dim rPrompt As MsgBoxResult
            rPrompt = MsgBox("EXIT?", MsgBoxStyle.YesNo, title:="pelvovo Queue Monitor Client")
            If rPrompt = MsgBoxResult.Yes Then
                Form1.Dispose()
                Me.Dispose()
                Me.Dispose()
                Application.DoEvents()
                End
            End If
        Catch
            End
        End Try
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub
    Private Sub LstHour_Click(sender As Object, e As EventArgs) Handles LstHour.Click
        Form1.SendToServer("4002" + Konfig.CN.Text) 'list1 stat total
    End Sub

    ''' <summary>
    ''' The page caption selects Form1.SelTab. Captions must match exactly, and any other caption
    ''' falls back to 0.
    ''' </summary>
    Private Sub TabControl1_Click(sender As Object, e As EventArgs) Handles TabControl1.Click
        Dim BlaB As String
        BlaB = TabControl1.SelectedTab.Text
        Select Case BlaB
            Case "GR"
                Form1.SelTab = 0
            Case "ST-CNT"
                Form1.SelTab = 1
            Case "RT-CNT"
                Form1.SelTab = 2
            Case "iQM"
                Form1.SelTab = 3
            Case Else
                Form1.SelTab = 0
        End Select
    End Sub

    Private Sub WP01BUGWR_Click(sender As Object, e As EventArgs) Handles WP01BUGWR.Click
        WP01BUGWR.Text = "--"
        ' Val(...).ToString("000") pads the setting to three digits: "7" becomes "007", and text
        ' that is not a number becomes "000".
        Form1.SendToServer("4008" + Val(WP01set.Text).ToString("000") + Konfig.CN.Text)
    End Sub

    Private Sub WP01INWRU_Click(sender As Object, e As EventArgs) Handles WP01INWRU.Click
        WP01INWRU.Text = "--"
        Form1.SendToServer("4009" + Konfig.CN.Text)
    End Sub

    Private Sub THWarm_Click(sender As Object, e As EventArgs) Handles THWarm.Click
        THWarm.Text = "wait"
        My.Computer.Audio.Stop()
        ' Both thresholds are padded to three digits before the connection name; THCarm and THAarm
        ' below pad to two, so "5" becomes "05".
        Form1.SendToServer("4003" + Val(THWWSet.Text).ToString("000") + Val(THWAset.Text).ToString("000") + Konfig.CN.Text) 'list1 stat total
    End Sub

    Private Sub THCarm_Click(sender As Object, e As EventArgs) Handles THCarm.Click
        THCarm.Text = "wait"
        My.Computer.Audio.Stop()
        Form1.SendToServer("4004" + Val(THWCSet.Text).ToString("00") + Val(THCASet.Text).ToString("00") + Konfig.CN.Text) 'list2 wait missed
    End Sub

    Private Sub THAarm_Click(sender As Object, e As EventArgs) Handles THAarm.Click
        THAarm.Text = "wait"
        My.Computer.Audio.Stop()
        Form1.SendToServer("4005" + Val(THAWSet.Text).ToString("00") + Val(THAASet.Text).ToString("00") + Konfig.CN.Text) 'list3 aln/auswgr
    End Sub
    Private Sub DumpStat_Click(sender As Object, e As EventArgs) Handles DumpStat.Click
        Form1.SendToServer("4006" + Konfig.CN.Text)
    End Sub

    Private Sub DumpWQ_Click(sender As Object, e As EventArgs) Handles DumpWQ.Click
        Form1.SendToServer("4007" + Konfig.CN.Text)
    End Sub

    ''' <summary>
    ''' Keeps LabelExAgent visible exactly when DumpStat is.
    ''' </summary>
    Private Sub DumpStat_VisibleChanged(sender As Object, e As EventArgs) Handles DumpStat.VisibleChanged
        If DumpStat.Visible = True Then
            LabelExAgent.Visible = True
        Else
            LabelExAgent.Visible = False
        End If
    End Sub

    Private Sub QMexit_Click(sender As Object, e As EventArgs) Handles QMexit.Click
        Dim rPrompt As MsgBoxResult
        ' The shutdown command is sent only after a Yes answer.
        rPrompt = MsgBox("Warning: You force the iQM Server to shut down; no more data will be monitored - Are you sure?", MsgBoxStyle.YesNo, title:="pelvovo Queue Monitor")
        If rPrompt = MsgBoxResult.Yes Then
            Form1.SendToServer("4099" + Konfig.CN.Text)
        End If
    End Sub

    Private Sub AgLog_TextChanged(sender As Object, e As EventArgs) Handles AgLog.TextChanged
        ' Puts the numeric value of the text into DAGPloi; text that is not a number gives 0.
        DAGPloi.Value = Val(AgLog.Text)
    End Sub


    Private Sub DashBoard_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' In supervisor mode the tabs and agent panel are hidden and Suppi takes their place
            ' at the top. Its six list views are set to one 105-pixel detail column with no
            ' header.
            If Form1.Supervisor Then
                Me.TabControl1.Visible = False
                Me.DAG.Visible = False
                Me.Suppi.Location = New Point(3, 28)
                With Me.SuV0ag
                    .Items.Clear()
                    .Columns.Clear()
                    .View = View.Details
                    .Columns.Add(" ", 105, HorizontalAlignment.Left)
                    .HeaderStyle = ColumnHeaderStyle.None
                End With
                With Me.SuV1ag
                    .Items.Clear()
                    .Columns.Clear()
                    .View = View.Details
                    .Columns.Add(" ", 105, HorizontalAlignment.Left)
                    .HeaderStyle = ColumnHeaderStyle.None
                End With
                With Me.SuV2ag
                    .Items.Clear()
                    .Columns.Clear()
                    .View = View.Details
                    .Columns.Add(" ", 105, HorizontalAlignment.Left)
                    .HeaderStyle = ColumnHeaderStyle.None
                End With
                With Me.SuV3ag
                    .Items.Clear()
                    .Columns.Clear()
                    .View = View.Details
                    .Columns.Add(" ", 105, HorizontalAlignment.Left)
                    .HeaderStyle = ColumnHeaderStyle.None
                End With
                With Me.SuV4ag
                    .Items.Clear()
                    .Columns.Clear()
                    .View = View.Details
                    .Columns.Add(" ", 105, HorizontalAlignment.Left)
                    .HeaderStyle = ColumnHeaderStyle.None
                End With
                With Me.SuV5ag
                    .Items.Clear()
                    .Columns.Clear()
                    .View = View.Details
                    .Columns.Add(" ", 105, HorizontalAlignment.Left)
                    .HeaderStyle = ColumnHeaderStyle.None
                End With
            End If

            ' The final size is applied in both roles; any exception in this handler is swallowed.
            Me.Suppi.Size = New Size(812, 564)
            Me.Size = New Size(814, 595)

        Catch ex As Exception

        End Try

    End Sub

    Private Sub DashBoard_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        ' Runs on both show and hide, so admin rights are checked again each time the window
        ' appears.
        Dashb_chk()
    End Sub

    Sub Dashb_chk()
        If Form1.iQM_Admin Then
            Me.Server_ResetButt2.Visible = True
            Me.LstHour.Visible = True
            Me.LabelMail.Visible = True
            ' The Server1 page is removed before it is inserted, so it is never listed twice and
            ' always ends at index 3. Insert needs at least three other pages to be present.
            Me.TabControl1.TabPages.Remove(Me.Server1)
            Me.TabControl1.TabPages.Insert(3, Me.Server1)
            Me.Mainlog.Items.Clear()
        Else
            Me.Server_ResetButt2.Visible = False
            Me.LstHour.Visible = False
            Me.LabelMail.Visible = False
            Me.TabControl1.TabPages.Remove(Me.Server1)
        End If


    End Sub

    Private Sub InnoUeberschrift_MouseDown(sender As Object, e As MouseEventArgs) Handles InnoUeberschrift.MouseDown
        ' Stores the negated click point plus the label's offset. Example: a click at X 10 on a
        ' label at Left 5 gives -15, so the mouse at screen X 400 puts the form at 385.
        mouseOffset = New Point(-e.X - InnoUeberschrift.Left, -e.Y - InnoUeberschrift.Top)
    End Sub

    Private Sub InnoUeberschrift_MouseMove(sender As Object, e As MouseEventArgs) Handles InnoUeberschrift.MouseMove
        ' Dragging only follows the left button; the form keeps the same distance from the cursor.
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Dim ms As Point = Control.MousePosition

            ms.Offset(mouseOffset.X, mouseOffset.Y)
            Location = ms
        End If


    End Sub

    Private Sub Achtung_Click(sender As Object, e As EventArgs) Handles Achtung.Click
        Form1.SendToServer("4011" + Konfig.CN.Text)
    End Sub

    Private Sub DumpCBR_Click(sender As Object, e As EventArgs) Handles DumpCBR.Click
        Form1.SendToServer("4012" + Konfig.CN.Text)
    End Sub

    Private Sub DumTHD_Click(sender As Object, e As EventArgs) Handles DumTHD.Click
        Form1.SendToServer("4013" + Konfig.CN.Text)
    End Sub

    Private Sub Server_ResetButt2_Click(sender As Object, e As EventArgs) Handles Server_ResetButt2.Click
        ' After the reset command is sent, the AH02 fields show dashes and their tags are cleared
        ' until new values arrive.
        Form1.SendToServer("4001" + Konfig.CN.Text)
        AH02TC.Text = "-------"
        AH02TWH.Text = "--"
        AH02TWS.Text = "--"
        AH02TWD.Text = "----"
        AH02TWM.Text = "--"
        AH02TA.Text = "------"
        AH02PC.Text = "---"
        AH02PWM.Text = "--"
        AH02PWS.Text = "--"
        AH02PA.Text = "---"
        AH02AC.Text = "---"
        AH02AWM.Text = "--"
        AH02AWS.Text = "--"
        AH02AA.Text = "--"
        AH02PWS.Tag = ""
        AH02PWM.Tag = ""
        AH02AAM.Text = "--"
        AH02AAS.Text = "--"
        AH02AAS.Tag = ""
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Form1.SendToServer("4014" + Konfig.CN.Text)
    End Sub

    Private Sub GoKonfig_Click(sender As Object, e As EventArgs) Handles GoKonfig.Click

        ' The same button opens and closes Konfig. Form1's two timers stop while Konfig is open
        ' and restart when it closes, and NurSetup is reset on close.
        If Konfig.Visible = False Then
            ' With a password set, the first click only shows the entry box. A later click with
            ' matching text opens Konfig and clears the box; an empty password opens it at once.
            If Konfig.Password.Text <> "" Then
                If PWTB.Text = Konfig.Password.Text Then
                    Me.PLabel1.Visible = False
                    Me.PWTB.Visible = False
                    Me.PWTB.Text = ""
                    Form1.Timer1.Enabled = False
                    Form1.AkTimer.Enabled = False
                    Konfig.Show()
                Else
                    Me.PWTB.Visible = True
                    Me.PLabel1.Visible = True
                    Me.PWTB.Focus()
                End If
            Else
                Form1.Timer1.Enabled = False
                Form1.AkTimer.Enabled = False
                Konfig.Show()
            End If

        Else

            Form1.Timer1.Enabled = True
            Form1.AkTimer.Enabled = True
            Me.PWTB.Visible = False
            Me.PLabel1.Visible = False
            Konfig.Hide()
            Form1.NurSetup = False
        End If

    End Sub

    Private Sub Statistics_Click(sender As Object, e As EventArgs) Handles Statistics.Click



        ' statsOn records which view is showing; each click flips it.
        If statsOn = False Then
            StatHelp.Visible = True

            ' Job1, Job3 and Job4 are flipped together on each switch to statistics, and hiding
            ' them also blanks the peak and unit labels.
            If Job1.Visible Then
                Job1.Visible = False
                Job3.Visible = False
                Job4.Visible = False
                SeMi.Visible = False
                PB2unit.Text = ""
                PB2_Peak.Text = ""
                StundenP.Text = ""
            Else
                Job1.Visible = True
                Job3.Visible = True
                Job4.Visible = True
            End If

            Statistics.BackgroundImage = My.Resources.rufliste_aktiv
            statsOn = True
            TabControl1.Visible = False
            DAG.Visible = False
            Stat.Visible = True
            Me.Stat.Location = New Point(3, 28)
            ' On first use the date fields default to the previous day of the current month. On
            ' the 1st, day 01 is kept instead, because there is no day 0: the 15th gives 14 and
            ' the 1st gives 01.
            If Ftag.Text = "" Then
                If Val(Now.Day) - 1 = 0 Then
                    Me.Ftag.Text = Now.Day.ToString("00")
                Else
                    Me.Ftag.Text = (Val(Now.Day) - 1).ToString("00")
                End If

                Me.Fjahr.Text = Now.Year.ToString("0000")
                Me.Fmonat.Text = Now.Month.ToString("00")
            End If

            Zeichne(False)

            ' Loads today's data when the chosen date is today; any other date goes through
            ' LoadDay.
            If StatDatum.Text = HeuteDatum.Text Then
                LoadHeute.PerformClick()
            Else
                LoadDay.PerformClick()
            End If
        Else
            Statistics.BackgroundImage = My.Resources.rufliste_inaktiv
            statsOn = False
            Stat.Visible = False
            TabControl1.Visible = True
            DAG.Visible = True
            StatHelp.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Blanks the summary labels so stale figures don't show while a new day loads.
    ''' </summary>
    Private Sub LabLoeschen()
        GespDS.Text = ""
        GespAN.Text = ""
        GespVE.Text = ""
        PB1Gesp.Text = ""
        PB1beantw.Text = ""
        PB1missed.Text = ""
        xDurchschn.Text = ""
        PB1_Peak.Text = ""
        PB2_Peak.Text = ""
    End Sub

    Private Sub LoadHeute_Click(sender As Object, e As EventArgs) Handles LoadHeute.Click
        ProgBar.Visible = False
        Monat = False
        LabLoeschen()
        LoadHeute.BackColor = Color.Orange
        LoadDay.BackColor = Color.DimGray
        ButWeek.BackColor = Color.DimGray
        ButMonth.BackColor = Color.DimGray
        Woche = False
        ' Clears all seven weekday entries, since week mode is switched off.
        For a1 = 0 To 6
            Wochentage(a1) = ""
        Next

        OUTmessage.Text = "50"
        StatDatum.Text = HeuteDatum.Text
        ' Reads StatDatum as day in characters 1 to 2, month in 4 to 5 and year in 7 to 10.
        ' Weekday and WeekdayName both count from Monday, so the full name matches the date.
        SP1Wochentag.Text = WeekdayName(Weekday(DateSerial(Mid(StatDatum.Text, 7, 4), Mid(StatDatum.Text, 4, 2), Mid(StatDatum.Text, 1, 2)), FirstDayOfWeek.Monday), False, FirstDayOfWeek.Monday)
        Header.Text = LTrim(RTrim(SP1Wochentag.Text)) + " " + StatDatum.Text
        ' Normalises the hour fields to two digits, so "8" becomes "08" and the header ends like "
        ' 08:00-17:00".
        Von.Text = Val(Von.Text).ToString("00")
        BisH.Text = Val(BisH.Text).ToString("00")
        Header.Text = Header.Text + " " + Von.Text + ":00-" + BisH.Text + ":00"
        L151.Visible = True
        L152.Visible = True
        L153.Visible = True
    End Sub

End Class
