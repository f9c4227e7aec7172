' Drives the statistics part of the dashboard form. Three text boxes hold the day, month and year.
' Typing two valid digits moves focus to the next box, Enter calls StelleDatumDar, and the step
' buttons shift the date by one day before calling it. The Job buttons and the unit toggles change
' PB2Job, SekMin or St24 and then redraw through Zeichne(False). The month and week views reset
' Form1.QuarterWeek, set the Monat and Woche flags and the header, and fill the shared Wochentage
' array with one csv file name per day.
Imports System.IO
Imports System.Net.Mail
Partial Public Class DashBoard
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Clicking clears the day so new digits can be typed; Leave puts today's day back if the box
    ''' is left empty.
    ''' </summary>
    Private Sub Ftag_Click(sender As Object, e As EventArgs) Handles Ftag.Click
        Ftag.Text = ""
    End Sub
    ''' <summary>
    ''' Enter in any of the three boxes shows the date as it is typed so far.
    ''' </summary>
    Private Sub Ftag_KeyUp(sender As Object, e As KeyEventArgs) Handles Ftag.KeyUp
        If e.KeyData = Keys.Enter Then
            StelleDatumDar()
        End If
    End Sub
    Private Sub Ftag_Leave(sender As Object, e As EventArgs) Handles Ftag.Leave
        ' Today's day is padded to two digits, e.g. 5 becomes "05".
        If Ftag.Text = "" Then Ftag.Text = Now.Day.ToString("00")
    End Sub
    ''' <summary>
    ''' Acts only once the second character arrives: 01 to 31 moves focus to the month box, while
    ''' "00" or "40" empties the box; the day is not checked against the month's length here.
    ''' </summary>
    Private Sub Ftag_TextChanged(sender As Object, e As EventArgs) Handles Ftag.TextChanged
        If Len(Ftag.Text) = 2 Then
            If Val(Ftag.Text) <> 0 And Val(Ftag.Text) < 32 Then
                Fmonat.Select()
            Else
                Ftag.Text = ""
            End If
        End If
    End Sub
    Private Sub Fmonat_Click(sender As Object, e As EventArgs) Handles Fmonat.Click
        Fmonat.Text = ""
    End Sub
    Private Sub Fmonat_KeyUp(sender As Object, e As KeyEventArgs) Handles Fmonat.KeyUp
        If e.KeyData = Keys.Enter Then
            StelleDatumDar()
        End If
    End Sub
    Private Sub Fmonat_Leave(sender As Object, e As EventArgs) Handles Fmonat.Leave
        If Fmonat.Text = "" Then Fmonat.Text = Now.Month.ToString("00")
    End Sub
    ''' <summary>
    ''' Same rule as the day box, accepting 01 to 12 and then moving on to the year box.
    ''' </summary>
    Private Sub Fmonat_TextChanged(sender As Object, e As EventArgs) Handles Fmonat.TextChanged
        If Len(Fmonat.Text) = 2 Then
            If Val(Fmonat.Text) <> 0 And Val(Fmonat.Text) < 13 Then
                Fjahr.Select()
            Else
                Fmonat.Text = ""
            End If
        End If
    End Sub
    Private Sub Fjahr_Click(sender As Object, e As EventArgs) Handles Fjahr.Click
        Fjahr.Text = ""
    End Sub
    Private Sub Fjahr_KeyUp(sender As Object, e As KeyEventArgs) Handles Fjahr.KeyUp
        If e.KeyData = Keys.Enter Then
            StelleDatumDar()
        End If
    End Sub
    Private Sub Fjahr_Leave(sender As Object, e As EventArgs) Handles Fjahr.Leave
        ' Today's year is written with four digits.
        If Fjahr.Text = "" Then Fjahr.Text = Now.Year.ToString("0000")
    End Sub

    ''' <summary>
    ''' Moves one day forward and redraws. After the month's last day it goes to the 1st of the next
    ''' month, e.g. 31/01 becomes 01/02. On 31/12 the month would become 13, so nothing changes and
    ''' nothing is redrawn.
    ''' </summary>
    Private Sub VorT_Click(sender As Object, e As EventArgs) Handles VorT.Click
        ' Length of the shown month, e.g. 29 for month 02 of year 2024.
        Dim LetzerTag As Integer = DateTime.DaysInMonth(Val(Fjahr.Text), Val(Fmonat.Text))
        If Val(Ftag.Text) + 1 > LetzerTag Then
            If Val(Fmonat.Text) + 1 < 13 Then
                Ftag.Text = "01"
                ' The month goes up by one and is padded again, e.g. "01" becomes "02".
                Fmonat.Text = Val(Fmonat.Text + 1).ToString("00")
                StelleDatumDar()
            End If
        Else
            Ftag.Text = (Val(Ftag.Text) + 1).ToString("00")
            StelleDatumDar()
        End If
    End Sub

    ''' <summary>
    ''' Moves one day back. On the 1st it takes the previous month's last day, e.g. 01/03/2023
    ''' becomes 28/02/2023. In January nothing changes.
    ''' </summary>
    Private Sub ZurT_Click(sender As Object, e As EventArgs) Handles ZurD.Click
        If Val(Ftag.Text) - 1 = 0 Then
            If Val(Fmonat.Text) - 1 > 0 Then
                Dim Tag As Integer = DateTime.DaysInMonth(Val(Fjahr.Text), Val(Fmonat.Text) - 1)
                Ftag.Text = Tag.ToString("00")
                Fmonat.Text = (Val(Fmonat.Text) - 1).ToString("00")
                StelleDatumDar()
            End If
        Else
            Ftag.Text = (Val(Ftag.Text) - 1).ToString("00")
            StelleDatumDar()
        End If
    End Sub


    ''' <summary>
    ''' Each Job button stores its number (0 to 8) in PB2Job, which chooses the measure that Zeichne
    ''' draws, and then redraws without reloading.
    ''' </summary>
    Private Sub Job1_Click(sender As Object, e As EventArgs) Handles Job1.Click
        PB2Job = 1
        Zeichne(False)
    End Sub

    Private Sub Job0_Click(sender As Object, e As EventArgs) Handles Job0.Click
        PB2Job = 0
        Zeichne(False)
    End Sub

    Private Sub Job2_Click(sender As Object, e As EventArgs) Handles Job2.Click
        PB2Job = 2
        Zeichne(False)
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Job3.Click
        PB2Job = 3
        Zeichne(False)
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Job4.Click
        PB2Job = 4
        Zeichne(False)
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Job5.Click
        PB2Job = 5
        Zeichne(False)
    End Sub

    Private Sub Job6_Click(sender As Object, e As EventArgs) Handles Job6.Click
        PB2Job = 6
        Zeichne(False)
    End Sub
    Private Sub Job7_Click(sender As Object, e As EventArgs) Handles Job7.Click
        PB2Job = 7
        Zeichne(False)
    End Sub

    Private Sub Job8_Click(sender As Object, e As EventArgs) Handles Job8.Click
        PB2Job = 8
        Zeichne(False)
    End Sub
    ''' <summary>
    ''' Flips SekMin and redraws; the caption follows the flag, showing "Min." when it is True and
    ''' "Sec." when it is False.
    ''' </summary>
    Private Sub SeMi_Click(sender As Object, e As EventArgs) Handles SeMi.Click
        If SekMin = True Then
            SekMin = False
            SeMi.Text = "Sec."
        Else
            SekMin = True
            SeMi.Text = "Min."
        End If
        Zeichne(False)
    End Sub
    ''' <summary>
    ''' Flips St24 and redraws; True shows "12h" and False shows "24h".
    ''' </summary>
    Private Sub Stun24_Click(sender As Object, e As EventArgs) Handles Stun24.Click
        If St24 = True Then
            St24 = False
            Stun24.Text = "24h"
        Else
            St24 = True
            Stun24.Text = "12h"
        End If
        Zeichne(False)
    End Sub
    ''' <summary>
    ''' Language 3 sets Italian captions, tooltips and Job tags; any other value sets only English
    ''' labels and tags, so button texts and tooltips keep what they had before. StatText.txt can
    ''' then override all of these texts.
    ''' </summary>
    Sub spracheLaden()
        Select Case Form1.MeineSrache
            Case 3 'italiano
                LoadDay.Text = "Giorno"
                ButWeek.Text = "Settim."
                ButMonth.Text = "Mese"
                ToolTip1.SetToolTip(Job0, "Agenti")
                ToolTip1.SetToolTip(Job2, "Numero chiamate trasferite")
                ToolTip1.SetToolTip(Job5, "Numero chiamate in uscita")
                ToolTip1.SetToolTip(Job1, "Durata di attesa accumulata")
                ToolTip1.SetToolTip(Job3, "Duarat accumulata massima")
                ToolTip1.SetToolTip(Job4, "Durata accumulata media")
                ToolTip1.SetToolTip(LoadHeute, "Oggi (con aggiornamento automatico)")
                ToolTip1.SetToolTip(LoadDay, "Mostra data impostata")
                Label49.Text = "Chiamate"
                Label50.Text = "Media "
                Label51.Text = "Chiamate perse"
                Label52.Text = "Chiamate risposte"

                Job0.Tag = "Agenti"
                Job1.Tag = "Attesa accumulata"
                Job2.Tag = "Chiamate trasferite"
                Job3.Tag = "Attesa massima"
                Job4.Tag = "Attesa media"
                Job5.Tag = "Chiamate in uscita"
                Job6.Tag = "Soglia attesa superata"
                Job7.Tag = "Chiam.risp. x Agente"
                Job8.Tag = "Tempo medio chiamata"


            Case Else  '"English"
                Label49.Text = "Calls"
                Label50.Text = "Media "
                Label51.Text = "Missed calls"
                Label52.Text = "Answered calls"

                Job0.Tag = "Agent"
                Job1.Tag = "Waiting time "
                Job2.Tag = "Transfered calls"
                Job3.Tag = "Waiting peak"
                Job4.Tag = "Waiting average"
                Job5.Tag = "Outgoing calls"
                Job6.Tag = "Waiting thresh. exce."
                Job7.Tag = "Calls ans. by Agent"
                Job8.Tag = "Average Call Time"
        End Select

        ''Create Statistic Text file
        Try
            ' If the text file exists, its first thirteen lines replace the four labels and the
            ' nine Job tags in this order, overriding the language choice. Otherwise the current
            ' texts are written out in the same order, giving a file with the expected layout.
            If My.Computer.FileSystem.FileExists(Form1.Pfad + "\StatText.txt") Then
                ' File number 96 is used by both branches. A file shorter than thirteen lines
                ' makes LineInput throw; the Catch closes the file and keeps the lines already
                ' read.
                FileOpen(96, Form1.Pfad & "StatText.txt", OpenMode.Input)
                Label49.Text = LineInput(96)
                Label50.Text = LineInput(96)
                Label51.Text = LineInput(96)
                Label52.Text = LineInput(96)
                Job0.Tag = LineInput(96)
                Job1.Tag = LineInput(96)
                Job2.Tag = LineInput(96)
                Job3.Tag = LineInput(96)
                Job4.Tag = LineInput(96)
                Job5.Tag = LineInput(96)
                Job6.Tag = LineInput(96)
                Job7.Tag = LineInput(96)
                Job8.Tag = LineInput(96)
            Else
                FileOpen(96, Form1.Pfad & "StatText.txt", OpenMode.Output, OpenAccess.Write)
                PrintLine(96, Label49.Text)
                PrintLine(96, Label50.Text)
                PrintLine(96, Label51.Text)
                PrintLine(96, Label52.Text)
                PrintLine(96, Job0.Tag)
                PrintLine(96, Job1.Tag)
                PrintLine(96, Job2.Tag)
                PrintLine(96, Job3.Tag)
                PrintLine(96, Job4.Tag)
                PrintLine(96, Job5.Tag)
                PrintLine(96, Job6.Tag)
                PrintLine(96, Job7.Tag)
                PrintLine(96, Job8.Tag)
            End If
            FileClose(96)
        Catch ex As Exception
            FileClose(96)
        End Try
    End Sub
    Private Sub PDFerstellen()
        ' Only shows the print dialog; its result is not used here.
        PrintDialog1.ShowDialog() 'Folge drucken
    End Sub

    Private Sub PrintPDF_Click(sender As Object, e As EventArgs)
        ' Shows the same print dialog and ignores its result.
        PrintDialog1.ShowDialog()
    End Sub

    ''' <summary>
    ''' Month view: highlights its button, sets Monat before clearing and drawing, then builds the
    ''' header and the daily file list. Example header: the SP1Monat caption plus the year, " no WE"
    ''' if weekends are excluded, then " 08:00-17:00".
    ''' </summary>
    Private Sub ButMonth_Click(sender As Object, e As EventArgs) Handles ButMonth.Click
        Try
            LoadHeute.BackColor = Color.DimGray
            LoadDay.BackColor = Color.DimGray
            ButWeek.BackColor = Color.DimGray
            ButMonth.BackColor = Color.Orange

            ProgBar.Value = 0
            ProgBar.Visible = True

            Monat = True
            ' Errors anywhere in this block are appended to the event log with Err.Number, and the
            ' progress bar is hidden.
            LabLoeschen()
            Zeichne(True)
            DateCheck()
            Header.Text = SP1Monat.Text + " " + Fjahr.Text
            If NOwe.Checked = True Then Header.Text = Header.Text + " no WE"
            ' Hour fields are normalized so "8" shows as "08" in both the box and the header.
            Von.Text = Val(Von.Text).ToString("00")
            BisH.Text = Val(BisH.Text).ToString("00")
            Header.Text = Header.Text + " " + Von.Text + ":00-" + BisH.Text + ":00"

            ' Day count of the chosen month, e.g. 31 for March; it is also the progress bar
            ' maximum, one step per day.
            TageimMonat = DateTime.DaysInMonth(Val(Fjahr.Text), Val(Fmonat.Text))

            ProgBar.Maximum = TageimMonat

            Woche = True
            ' Replaced by a new zero-filled array with bounds 0..31, 0..19 and 0..1.
            Form1.QuarterWeek = New Double(31, 19, 1) {}
            For x = 1 To TageimMonat
                ' Index x-1 holds day x, e.g. day 5 of 03/2024 becomes "5105_2024_03.csv".
                Wochentage(x - 1) = "51" & x.ToString("00") & "_" & Val(Fjahr.Text).ToString("0000") & "_" & Val(Fmonat.Text).ToString("00") & ".csv"
            Next
        Catch ex As Exception
            FileOpen(99, Form1.Pfad + "telbeZas_Event_Log.txt", OpenMode.Append, OpenAccess.ReadWrite)
            PrintLine(99, Now & " Error:" & Str(Err.Number) & " <in Month calculation> ")
            FileClose(99)
            ProgBar.Visible = False
        End Try

    End Sub
    ''' <summary>
    ''' Week view for Monday to Sunday around the entered date. The weekday comes from the three
    ''' date boxes, but the start day is parsed from StatDatum.Text at positions 1-2, 4-5 and 7-10.
    ''' That text must therefore be laid out as dd?mm?yyyy and hold the same date.
    ''' </summary>
    Sub WocheDarstellen()
        Try
            ProgBar.Value = 0
            ProgBar.Visible = True
            ProgBar.Maximum = 7
            TageimMonat = 7

            Monat = False
            LabLoeschen()
            DateCheck()
            L151.Visible = False
            L152.Visible = False
            L153.Visible = False
            LoadHeute.BackColor = Color.DimGray
            LoadDay.BackColor = Color.DimGray
            ButWeek.BackColor = Color.Orange
            ButMonth.BackColor = Color.DimGray

            Woche = True
            Form1.QuarterWeek = New Double(31, 19, 1) {}

            ' With Monday first, Monday is 1 and Sunday is 7. The loop steps back weektag-1 days
            ' to Monday. Example: Wednesday 02/10/2024 gives 3, so two steps back reach
            ' 30/09/2024. Going back from 1 January wraps to 31 December of the previous year.
            Dim weektag As Integer = Weekday(DateSerial(Fjahr.Text, Fmonat.Text, Ftag.Text), FirstDayOfWeek.Monday)
            Dim Tag As Integer = Val(Mid(StatDatum.Text, 1, 2))
            Dim MonatNr As Integer = Val(Mid(StatDatum.Text, 4, 2))
            Dim Jahr As Integer = Val(Mid(StatDatum.Text, 7, 4))
            For x = 2 To weektag
                Tag = Tag - 1
                If Tag <= 0 Then
                    MonatNr = MonatNr - 1
                    If MonatNr > 0 Then
                        Tag = DateTime.DaysInMonth(Jahr, MonatNr)
                    Else
                        MonatNr = 12
                        Jahr = Jahr - 1
                        Tag = DateTime.DaysInMonth(Jahr, MonatNr)
                    End If
                End If
            Next
            ' weektag is reused to hold the starting month's length for the walk forward.
            weektag = DateTime.DaysInMonth(Jahr, MonatNr)
            ' Writes seven file names from Monday on; the header takes the first and the seventh
            ' date.
            For x = 0 To 6
                Wochentage(x) = "51" & Tag.ToString("00") & "_" & Jahr.ToString("0000") & "_" & MonatNr.ToString("00") & ".csv"
                If x = 0 Then
                    Header.Text = Tag.ToString("00") & "/" & MonatNr.ToString("00") & "/" & Jahr.ToString("0000") & " - "
                End If
                If x = 6 Then
                    Header.Text = Header.Text + Tag.ToString("00") & "/" & MonatNr.ToString("00") & "/" & Jahr.ToString("0000")
                End If

                Tag = Tag + 1
                ' The month length is not refreshed after a rollover, which is enough because
                ' seven days cross at most one month end. Example: 30/09 is followed by 01/10.
                If Tag > weektag Then
                    Tag = 1
                    MonatNr = MonatNr + 1
                    If MonatNr > 12 Then
                        MonatNr = 1
                        Jahr = Jahr + 1
                    End If
                End If
            Next
            If NOwe.Checked = True Then Header.Text = Header.Text + " no WE"
            Von.Text = Val(Von.Text).ToString("00")
            BisH.Text = Val(BisH.Text).ToString("00")
            Header.Text = Header.Text + " " + Von.Text + ":00-" + BisH.Text + ":00"
            ' Drawn only after the header and file list are set, whereas the month view draws
            ' before building them.
            Zeichne(True)

        Catch ex As Exception
            FileOpen(99, Form1.Pfad + "telbeZas_Event_Log.txt", OpenMode.Append, OpenAccess.ReadWrite)
            PrintLine(99, Now & " Error:" & Str(Err.Number) & " <in Week calculation> ")
            FileClose(99)
            ProgBar.Visible = False
        End Try
    End Sub

    Private Sub ButWeek_Click(sender As Object, e As EventArgs) Handles ButWeek.Click
        WocheDarstellen()
    End Sub

    ''' <summary>
    ''' An empty help setting opens the online help page, whose title ends with Konfig.Sprache.Text.
    ''' Any other value is started through the shell as entered.
    ''' </summary>
    Private Sub StatHelp_Click(sender As Object, e As EventArgs) Handles StatHelp.Click
        Dim sprachwahl As String = "English"
        Dim originalFile As String = LTrim(RTrim(Konfig.Help_Url.Text))
        If originalFile = "" Then
            Select Case Form1.MeineSrache
                Case 0
                    sprachwahl = Konfig.Sprache.Text
                Case 1
                    sprachwahl = Konfig.Sprache.Text
                Case 3
                    sprachwahl = Konfig.Sprache.Text
            End Select
            System.Diagnostics.Process.Start("http://wiki.pelvovo.com/index.php?title=Reference9:IQM Statistic_Help_" + Konfig.Sprache.Text)
        Else
            System.Diagnostics.Process.Start(originalFile)
        End If
    End Sub
    Private Sub myMail_Click(sender As Object, e As EventArgs) Handles myMail.Click
        eText()
    End Sub

    Private Sub ProgBar_VisibleChanged(sender As Object, e As EventArgs) Handles ProgBar.VisibleChanged
        ' The mail button is hidden while loading runs. It comes back only when mailing of
        ' statistics is enabled in Konfig.
        If ProgBar.Visible Then
            myMail.Visible = False
        Else
            If Konfig.MailStat.Checked Then myMail.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Sets the date to yesterday in the current month and year, builds that week and mails it
    ''' through eText. On the 1st the day stays 01, so the week containing today is sent.
    ''' </summary>
    Sub WochenMail()
        ' Any error while loading or mailing is written to the event log.
        Try
            If Val(Now.Day) - 1 = 0 Then
                Ftag.Text = Now.Day.ToString("00")
            Else
                Ftag.Text = (Val(Now.Day) - 1).ToString("00")
            End If
            Fjahr.Text = Now.Year.ToString("0000")
            Fmonat.Text = Now.Month.ToString("00")
            WocheDarstellen()
            eText()
        Catch ex As Exception
            FileOpen(99, Form1.Pfad + "telbeZas_Event_Log.txt", OpenMode.Append, OpenAccess.ReadWrite)
            PrintLine(99, Now & " Error:" & Str(Err.Number) & " <in Weekly mail> ")
            FileClose(99)
        End Try
    End Sub
    ''' <summary>
    ''' Resets all six extension labels to "-" and hides all six status labels before a new lookup.
    ''' </summary>
    Private Sub CHGloeschen()
        Nst0.Text = "-"
        Nst1.Text = "-"
        Nst2.Text = "-"
        Nst3.Text = "-"
        Nst4.Text = "-"
        Nst5.Text = "-"

        Pstat0.Visible = False
        Pstat1.Visible = False
        Pstat2.Visible = False
        Pstat3.Visible = False
        Pstat4.Visible = False
        Pstat5.Visible = False
    End Sub
    ''' <summary>
    ''' Works only for a single selection. The selected text, cut to Form1.SpBr characters and
    ''' trimmed, is compared with column 1 of agents 1 to AgentCNT, also cut to SpBr characters. A
    ''' match shows column 0 as the extension and column 10 as the status if it is not empty; with
    ''' several matches, the last one wins.
    ''' </summary>
    Private Sub SuV0ag_SelectedIndexChanged(sender As Object, e As EventArgs) Handles SuV0ag.SelectedIndexChanged
        CHGloeschen()
        If SuV0ag.SelectedItems.Count = 1 Then
            For x = 1 To Form1.AgentCNT
                If LTrim(RTrim(Mid(SuV0ag.SelectedItems(0).Text, 1, Form1.SpBr))) = Mid(Form1.Agent(x, 1), 1, Form1.SpBr) Then
                    Nst0.Text = Form1.Agent(x, 0)
                    If Form1.Agent(x, 10) <> "" Then
                        Pstat0.Visible = True
                        Pstat0.Text = Form1.Agent(x, 10)
                    End If
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' Same lookup for the second list, filling Nst1 and Pstat1.
    ''' </summary>
    Private Sub SuV1ag_SelectedIndexChanged(sender As Object, e As EventArgs) Handles SuV1ag.SelectedIndexChanged
        CHGloeschen()
        If SuV1ag.SelectedItems.Count = 1 Then
            For x = 1 To Form1.AgentCNT
                If LTrim(RTrim(Mid(SuV1ag.SelectedItems(0).Text, 1, Form1.SpBr))) = Mid(Form1.Agent(x, 1), 1, Form1.SpBr) Then
                    Nst1.Text = Form1.Agent(x, 0)
                    If Form1.Agent(x, 10) <> "" Then
                        Pstat1.Visible = True
                        Pstat1.Text = Form1.Agent(x, 10)
                    End If
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' Same lookup for the third list, filling Nst2 and Pstat2.
    ''' </summary>
    Private Sub SuV2ag_SelectedIndexChanged(sender As Object, e As EventArgs) Handles SuV2ag.SelectedIndexChanged
        CHGloeschen()
        If SuV2ag.SelectedItems.Count = 1 Then
            Nst0.Text = "-"
            Nst1.Text = "-"
            Nst3.Text = "-"
            Nst4.Text = "-"
            Nst5.Text = "-"
            For x = 1 To Form1.AgentCNT
                If LTrim(RTrim(Mid(SuV2ag.SelectedItems(0).Text, 1, Form1.SpBr))) = Mid(Form1.Agent(x, 1), 1, Form1.SpBr) Then
                    Nst2.Text = Form1.Agent(x, 0)
                    If Form1.Agent(x, 10) <> "" Then
                        Pstat2.Visible = True
                        Pstat2.Text = Form1.Agent(x, 10)
                    End If
                End If
            Next
        End If
    End Sub

End Class
