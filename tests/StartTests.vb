' The program's start (Form1.Load), its settings, notes, speed-dial keys and windows, run through
' its own forms as a user reaches them.
Public Class StartTests

    ' A (re)start of the program: its windows are new, and the main window is shown as
    ' My.Application shows it (Load runs).
    Private Shared Function Neustart() As telbeZa.Form1
        ' Neu hides the old windows and clears the default instances, so the next read of
        ' Ui.F.Form1 builds a new form; Show then runs Load, and the pump lets its startup events
        ' and timers run before the test reads it.
        Ui.Neu()
        Ui.F.Form1.Show()
        Ui.Pump(200)
        Return Ui.F.Form1
    End Function


    <Fact>
    Public Sub Einstellungen_aus_Konfig_sind_nach_Neustart_da()
        Ui.NeuerOrdner()
        Neustart()
        ' a click on the preview's background opens the colour dialog; a base colour and OK
        Dim wahl As New Timer With {.Interval = 300}
        ' The colour dialog opened by the click below is modal and blocks that call, so this
        ' one-shot timer runs inside the dialog's message loop, takes the last open form as the
        ' dialog, clicks a swatch and presses OK.
        AddHandler wahl.Tick, Sub()
                                  wahl.Stop()
                                  Dim d = Application.OpenForms(Application.OpenForms.Count - 1)
                                  Dim farben = d.Controls.Cast(Of Control).First(Function(c) c.GetType().Name = "BaseColorControl")
                                  GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(farben.Controls(40), {EventArgs.Empty})
                                  d.Controls.OfType(Of Button).First(Function(b) b.Text = "OK").PerformClick()
                              End Sub
        wahl.Start()
        ' OnClick is protected, so it is invoked through reflection as a user's click would raise
        ' it; the call returns only after the timer has closed the dialog.
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Ui.F.Konfig.Idle_BGD, {EventArgs.Empty})
        Dim hintergrund = Ui.F.Konfig.Idle_BGD.BackColor
        ' A colour equal to the default would make the checks after the restart pass without
        ' anything having been saved.
        Assert.NotEqual(Drawing.SystemColors.Control, hintergrund)
        With Ui.F.Konfig
            .CN.Text = "Agent 7"
            .iSSPort.Text = "8123"
            .NoteLab.Checked = True
            .MSwapDD.Checked = True
            .ColorAgent.Checked = True
            .CAS.PerformClick()
        End With
        ' Saving with CAS also closes the settings window.
        Assert.False(Ui.F.Konfig.Visible)
        ' The restart gives new form instances, so every value read below must come back from the
        ' saved settings.
        Dim f = Neustart()
        Assert.Equal("Agent 7", Ui.F.Konfig.CN.Text)
        Assert.Equal("8123", Ui.F.Konfig.iSSPort.Text)
        Assert.True(Ui.F.Konfig.NoteLab.Checked And Ui.F.Konfig.MSwapDD.Checked)
        Assert.True(f.myNotesON)
        ' The chosen idle background is both read back into the settings and applied to the agent
        ' list.
        Assert.Equal({hintergrund.ToArgb(), hintergrund.ToArgb()}, {Ui.F.Konfig.Idle_BGD.BackColor.ToArgb(), Ui.F.Agenten.ListView1.BackColor.ToArgb()})
    End Sub

    <Fact>
    Public Sub Erster_Start_oeffnet_nur_Einstellungen_zweiter_Start_die_gespeicherte_Lage()
        ' The returned folder ends with a separator, so file names are appended directly and
        ' Form1.Pfad is expected to equal it.
        Dim p = Ui.NeuerOrdner()
        Dim f = Neustart()
        Assert.True(f.Visible)
        Assert.Equal(p, telbeZa.Form1.Pfad)
        Assert.True(File.Exists(p & "telbeZas_Setup.xml"))
        ' A fresh folder has no saved settings, so the first start shows only the settings window.
        Assert.True(f.NurSetup And Ui.F.Konfig.Visible)
        Ui.F.Konfig.Button1.PerformClick()
        f.Location = New Drawing.Point(123, 45)
        ' Closing the main window stores its position, which the second start restores.
        f.Close()
        f = Neustart()
        Assert.True(f.Visible)
        Assert.False(f.NurSetup Or Ui.F.Konfig.Visible)
        Assert.Equal(New Drawing.Point(123, 45), f.Location)
        Assert.Equal("8000", Ui.F.Konfig.iSSPort.Text)
    End Sub

    <Fact>
    Public Sub Notiz_wird_gespeichert_und_gelesen()
        Ui.NeuerOrdner()
        Dim f = Neustart()
        f.Shownote()
        f.MyNoteNumber.Text = "030 1234"
        f.NoteText.Text = "ruft zurueck" & vbCrLf & "ab 14 Uhr"
        f.NoteSave.PerformClick()
        ' The note file is named after the number without its space: "030 1234" gives
        ' "0301234.txt".
        Assert.True(File.Exists(f.NotePath & "0301234.txt"))
        Assert.Equal("", f.NoteText.Text)
        f.NoteBox.SelectedItem = "0301234"
        f.ReadNote()
        Assert.Equal({"ruft zurueck", "ab 14 Uhr"}, f.NoteText.Lines)
    End Sub

    <Fact>
    Public Sub Kurzwahltaste_wird_angelegt_gespeichert_und_wieder_gezeigt()
        ' the default speed-dial folder, in the application-data folder (here one of its own)
        Dim p = Ui.NeuerOrdner()
        ' On Mono the application-data folder follows XDG_CONFIG_HOME, so the speed-dial file
        ' lands inside this test's folder.
        Environment.SetEnvironmentVariable("XDG_CONFIG_HOME", p & "cfg")
        Dim f = Neustart()
        ' The speed-dial file is named after this agent name, as the path checked below shows.
        Ui.F.Konfig.CN.Text = "Agent 7"
        Ui.Menue("Speed")
        With Ui.F.BCconf
            Assert.True(.Visible)
            .GoKonfig.PerformClick()
            .Longname.Text = "Zentrale"
            .fLine.Text = "zen"
            .Number.Text = "0301234"
            .AddItemBut.PerformClick()
            .GoKonfig.PerformClick()
        End With
        Assert.Contains("1;Zentrale;zen;;0301234;;;;Agent 7", File.ReadAllText(p & "cfg/pelvovo/telbeZa/telbeZa_SD_Agent 7.txt"))
        ' A second Speed click hides the window again.
        Ui.Menue("Speed")
        Assert.False(Ui.F.BCconf.Visible)
        ' Clearing the default instance makes the next Speed click build a new window that reads
        ' the file again.
        Ui.F.m_BCconf = Nothing
        Ui.Menue("Speed")
        Dim taste = Ui.F.BCconf.Controls("ZT1")
        ' The short name "zen" is shown upper-cased and the number is kept in Tag.
        Assert.Equal("ZEN", taste.Text)
        Assert.Equal("0301234", taste.Tag)
        ' dragged partly off the one screen, the keys are built again
        Ui.F.BCconf.Location = New Drawing.Point(-40, -40)
        Ui.F.BCconf.NeuAufbauen()
        Assert.NotNull(Ui.F.BCconf.Controls("ZT1"))
    End Sub

    <Fact>
    Public Sub Fenster_oeffnen_und_schliessen_ueber_das_Menue()
        Ui.NeuerOrdner()
        Dim f = Neustart()
        ' Closing the first-start settings window lets the Setup item open it again.
        Ui.F.Konfig.Button1.PerformClick()
        Dim namen = {"WQ", "LostCalls", "Agents", "miBraille", "Dash", "miIVR", "Speed", "Setup"}
        Dim fenster As Form() = {Ui.F.WQview, Ui.F.RRliste, Ui.F.Agenten, Ui.F.Braille, Ui.F.DashBoard, Ui.F.IVR, Ui.F.BCconf, Ui.F.Konfig}
        For i = 0 To namen.Length - 1
            Ui.Menue(namen(i))
            Assert.True(fenster(i).Visible, namen(i) & " offen")
            ' Every window is closed by a second menu click except Setup, which is closed by its
            ' own button.
            If namen(i) = "Setup" Then Ui.F.Konfig.Button1.PerformClick() Else Ui.Menue(namen(i))
            Assert.False(fenster(i).Visible, namen(i) & " zu")
        Next
    End Sub
End Class
