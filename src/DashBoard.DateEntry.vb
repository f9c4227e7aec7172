' Validates the dashboard's day, month and year text boxes and fills the date, weekday and month
' labels from them. A LoadDay click hides the progress bar, sets Monat to False and calls
' StelleDatumDar. That routine resets the button colours, sets Woche to False and calls DateCheck,
' then builds the header and an output file name from the cleaned fields. Errors in either routine
' are appended to an event log under Form1.Pfad.
Partial Public Class DashBoard
    Inherits System.Windows.Forms.Form


    Private Sub DateCheck() 'überprüft das Eingabedatum und setzt es ind die Maske
        Try
            For anz = 0 To 6
                Wochentage(anz) = ""
            Next
            SP1Wochentag.Text = ""

            ' An out-of-range day or month falls back to 01 before the year is checked, so
            ' DaysInMonth below always gets a month from 1 to 12.
            If Val(Ftag.Text) < 1 Or Val(Ftag.Text) > 31 Then Ftag.Text = "01"
            If Val(Fmonat.Text) < 1 Or Val(Fmonat.Text) > 12 Then Fmonat.Text = "01"

            ' A year below 10 is read as an offset from 2020, e.g. 3 becomes 2023; a year still
            ' outside 2000–2100 then becomes 2022.
            If Val(Fjahr.Text) < 10 Then Fjahr.Text = (2020 + Val(Fjahr.Text)).ToString()

            If Val(Fjahr.Text) < 2000 Or Val(Fjahr.Text) > 2100 Then Fjahr.Text = "2022"
            ' Clamps the day to the month length, e.g. 31/02/2023 becomes 28/02/2023.
            If Val(Ftag.Text) > DateTime.DaysInMonth(Val(Fjahr.Text), Val(Fmonat.Text)) Then Ftag.Text = DateTime.DaysInMonth(Val(Fjahr.Text), Val(Fmonat.Text)).ToString("00")

            Ftag.Text = Val(Ftag.Text).ToString("00")
            Fmonat.Text = Val(Fmonat.Text).ToString("00")
            Fjahr.Text = Val(Fjahr.Text).ToString("0000")
            StatDatum.Text = Ftag.Text & "/" & Fmonat.Text & "/" & Fjahr.Text
            ' Weekday is counted from Monday, and WeekdayName uses the same first day, so the
            ' number maps to the right name.
            SP1Wochentag.Text = WeekdayName(Weekday(DateSerial(Fjahr.Text, Fmonat.Text, Ftag.Text), FirstDayOfWeek.Monday), False, FirstDayOfWeek.Monday)

            SP1Monat.Text = MonthName(Val(Fmonat.Text))
        Catch ex As Exception
            FileOpen(99, Form1.Pfad & "telbeZas_Event_Log.txt", OpenMode.Append)
            ' Only the error number is written, not the exception text.
            PrintLine(99, Now() & " Error:" & Str(Err.Number) & " <in DateCheck> ")
            FileClose(99)
        End Try
    End Sub
    Private Sub StelleDatumDar() 'setzt die Maske in den Anfangszustand
        Try
            LabLoeschen()
            LoadHeute.BackColor = Color.DimGray
            LoadDay.BackColor = Color.Orange
            ButWeek.BackColor = Color.DimGray
            ButMonth.BackColor = Color.DimGray
            Woche = False
            DateCheck()
            Header.Text = LTrim(RTrim(SP1Wochentag.Text)) & " " & StatDatum.Text

            Von.Text = Val(Von.Text).ToString("00")
            BisH.Text = Val(BisH.Text).ToString("00")
            Header.Text = Header.Text & " " & Von.Text & ":00" & "-" & BisH.Text & ":00"

            ' The file name orders the parts as day, year, month, e.g. 5 March 2023 gives
            ' 5105_2023_03.csv.
            OUTmessage.Text = "51" & Ftag.Text & "_" & Fjahr.Text & "_" & Fmonat.Text & ".csv"
        Catch ex As Exception
            FileOpen(99, Form1.Pfad & "telbeZas_Event_Log.txt", OpenMode.Append)
            PrintLine(99, Now() & " Error:" & Str(Err.Number) & " <in display Date> ")
            FileClose(99)
        End Try
    End Sub
    Private Sub LoadDay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoadDay.Click
        ProgBar.Visible = False

        Monat = False
        StelleDatumDar()

        L151.Visible = True
        L152.Visible = True
        L153.Visible = True
    End Sub
End Class
