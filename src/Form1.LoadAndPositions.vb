Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Start of the client: folders, screen limits, settings (a first start without
    ''' telbeZas_Setup.xml writes the defaults and only opens the settings), saved positions, the
    ''' optional windows, the timers and the server link.
    ''' </summary>
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Alle Dateien im Arbeitsordner; Pfad und NotePath enden mit dem Trenner
        Pfad = CurDir() & IO.Path.DirectorySeparatorChar
        NotePath = Pfad & "Notes" & IO.Path.DirectorySeparatorChar
        My.Computer.FileSystem.CreateDirectory(NotePath)
        SchirmMaxX = SystemInformation.VirtualScreen.Right
        SchirmMaxY = SystemInformation.VirtualScreen.Bottom
        MyUID = Environment.UserName
        With My.Application.Info.Version
            Edition = .Major
            Version = .Major & "." & .Minor
            Build = .Build
        End With
        If My.Computer.FileSystem.FileExists(Pfad & "telbeZas_Setup.xml") Then
            setup_lesen()
        Else
            ' Erststart: Vorgaben speichern (setup_speichern liest sie mit setup_lesen zurueck)
            NurSetup = True
            setup_speichern()
        End If
        If Konfig.SpeedPath.Text <> "" Then My.Computer.FileSystem.CreateDirectory(Konfig.SpeedPath.Text)
        sIVRlesen()
        PosLesen(Me, "telbeZaPos.txt")
        BrailleAnzeigen()
        If Konfig.DashON.Checked Then
            DashBoard.Show()
            ' setup_lesen showed it before DashAgent was read: the admin check again, the menu ticked
            DashBoard.Dashb_chk()
            Dash.Checked = True
        End If
        IPadapter()
        KebTimer.Enabled = True
        Mitternacht.Enabled = True
        If NurSetup Then
            ' Only the settings; closing them starts the timers, Timer1 then connects.
            Timer1.Enabled = False
            AkTimer.Enabled = False
            GoKonfig.BackgroundImage = My.Resources.einstellungen_aktiv
            Konfig.Show()
        Else
            ServerConnect()
        End If
    End Sub

    Private Sub Form1_GotFocus(sender As Object, e As EventArgs) Handles Me.GotFocus
        MyfGotFacus = True
        FormFollow()
    End Sub

    Private Sub InnoUeberschrift_MouseDown(sender As Object, e As MouseEventArgs) Handles InnoUeberschrift.MouseDown
        mouseOffset = New Point(-e.X - InnoUeberschrift.Left, -e.Y - InnoUeberschrift.Top)
    End Sub

    ''' <summary>
    ''' Reads X and Y (pulled inside the screen like the other position readers) and, if given,
    ''' the following lines into breite (0 becomes 2). A missing or short file keeps the rest.
    ''' </summary>
    Private Sub PosLesen(ByVal f As Form, ByVal datei As String, Optional ByVal breite() As Integer = Nothing)
        Try
            FileClose(88)
            FileOpen(88, Pfad & datei, OpenMode.Input)
            Dim tx As Integer = Val(LineInput(88))
            Dim ty As Integer = Val(LineInput(88))
            If tx > SchirmMaxX Then tx = SchirmMaxX - 100
            If ty > SchirmMaxY Then ty = SchirmMaxY - 100
            f.StartPosition = FormStartPosition.Manual
            f.Location = New Point(Math.Max(tx, 0), Math.Max(ty, 0))
            If breite IsNot Nothing Then
                For ct = 0 To breite.Length - 1
                    breite(ct) = Val(LineInput(88))
                    If breite(ct) = 0 Then breite(ct) = 2
                Next
            End If
        Catch ex As Exception
        End Try
        FileClose(88)
    End Sub

    ' Position X, Y of an open, not minimized window
    Private Sub PosSchreiben(ByVal f As Form, ByVal datei As String)
        If f.Visible And f.Location.X <> -32000 Then
            FileClose(88)
            FileOpen(88, Pfad & datei, OpenMode.Output)
            PrintLine(88, f.Location.X)
            PrintLine(88, f.Location.Y)
            FileClose(88)
        End If
    End Sub

    ''' <summary>
    ''' Pair of agenten_schreiben: telbeZaen.txt gives the agent window's position and the column
    ''' widths AgCol, which are also set on the columns already built.
    ''' </summary>
    Public Sub agenten_lesen()
        Dim Vorgabe() As Integer = {150, 60, 60, 60, 90, 60, 120}
        Dim IXA() As Integer = Vorgabe.Clone()
        PosLesen(Agenten, "telbeZaen.txt", IXA)
        For ct = 0 To 6
            ' a column saved at the 1-pixel placeholder width keeps its default
            AgCol(ct) = If(IXA(ct) = 1, Vorgabe(ct), IXA(ct))
            ' die 1-Pixel-Platzhalterspalte bleibt
            If ct < Agenten.ListView1.Columns.Count AndAlso Agenten.ListView1.Columns(ct).Width <> 1 Then Agenten.ListView1.Columns(ct).Width = AgCol(ct)
        Next
    End Sub

    ''' <summary>
    ''' On closing: saves the position (and columns) of every window that is open.
    ''' </summary>
    Private Sub WerIstOffen()
        agenten_schreiben()
        RRParameter_schreiben()
        PosSchreiben(WQview, "iQMWQview.txt")
        PosSchreiben(SWQQview, "iQMswqWQview.txt")
        PosSchreiben(IVR, "iQMIVR.txt")
        PosSchreiben(BCconf, "iQMConfview.txt")
        PosSchreiben(DashBoard, "iQMDashPos.txt")
        PosSchreiben(Braille, "Brailleview.txt")
    End Sub

    ''' <summary>
    ''' "Speed" menu: shows the speed-dial keys at their saved place, or hides them.
    ''' </summary>
    Public Sub ZielT()
        If BCconf.Visible Then
            PosSchreiben(BCconf, "iQMConfview.txt")
            BCconf.Hide()
        Else
            PosLesen(BCconf, "iQMConfview.txt")
            BCconf.LadeKeyInTab()
            BCconf.NeuAufbauen()
            BCconf.TopMost = Konfig.SDforeground.Checked
            BCconf.Show()
            BCconf.Focus()
        End If
    End Sub

End Class
