' Partial code of the main form that places, shows, hides and docks the form's companion windows,
' launches the external phone program, shuts the client down and converts text to and from an
' encrypted Base64 form. Window positions are kept in small text files under Pfad, two lines each
' (X then Y), which are read back and clamped to the SchirmMaxX and SchirmMaxY limits before use.
' DockMyWin lines the companion windows up along the main form's right and bottom edges and runs
' whenever the main form moves. Form1_SizeChanged saves the windows' visibility in the Stat flags
' when minimizing, then restores from those flags.
Imports System.IO
Imports System.Security.Cryptography

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Switches the queue view between a wide layout (breit True: larger font, buttons moved right,
    ''' wide icon) and a narrow one. Does nothing for supervisors, so their layout never changes
    ''' here.
    ''' </summary>
    Public Sub WQBreit(ByVal breit As Boolean)

        If Supervisor = True Then

            Exit Sub

        End If

        If breit = True Then

            WQview.Width = 536
            WQview.WQ1.Width = 496
            WQview.WQ1.Font = New Font("Microsoft Sans Serif", 14)
            WQview.ExitBut.Location = New Point(510, 3)
            WQview.SLswitch.Location = New Point(483, 3)
            WQview.LQueue.Width = 540
            WQview.SLswitch.BackgroundImage = My.Resources.Resources.LSList2KL
            WQview.Minimize.Location = New Point(459, 3)

        Else

            WQview.Width = 268
            WQview.WQ1.Width = 248
            WQview.WQ1.Font = New Font("Microsoft Sans Serif", 9.75)
            WQview.ExitBut.Location = New Point(241, 3)
            WQview.SLswitch.Location = New Point(214, 3)
            WQview.LQueue.Width = 270
            WQview.Minimize.Location = New Point(190, 3)
            WQview.SLswitch.BackgroundImage = My.Resources.Resources.LSList2

        End If

    End Sub

    Private Sub BrailleAnzeigen()

        ' Any file or form error skips the failing line, so a short or unreadable position file
        ' leaves the coordinates at 0.
        On Error Resume Next

        Braille.StartPosition = FormStartPosition.Manual

        ' The saved position is applied even when the Braille window will not be shown, so it is
        ' ready the next time it opens.
        If My.Computer.FileSystem.FileExists(Pfad & "Brailleview.txt") Then

            Dim SeiteX, SeiteY As Integer
            FileClose(88)

            FileOpen(88, Pfad & "Brailleview.txt", OpenMode.Input, OpenAccess.Read)
            SeiteX = Val(LineInput(88))
            SeiteY = Val(LineInput(88))
            FileClose(88)

            ' Clamp example: with SchirmMaxX 1920, a saved X of 2000 becomes 1820. A value equal
            ' to the limit passes unchanged, and negative values move to 0.
            If SeiteX > SchirmMaxX Then
                SeiteX = SchirmMaxX - 100
            End If
            If SeiteY > SchirmMaxY Then
                SeiteY = SchirmMaxY - 100
            End If

            If SeiteX < 0 Then
                SeiteX = 0
            End If
            If SeiteY < 0 Then
                SeiteY = 0
            End If

            Braille.Location = New Point(SeiteX, SeiteY)

        End If

        ' The window is shown only when the Braille option is on in the configuration.
        If Konfig.Braille.Checked = False Then
            Exit Sub
        End If
        Braille.Show()

    End Sub

    ''' <summary>
    ''' Shows the second queue window when one exists and is not hidden, then the main queue view,
    ''' both at their saved positions. It then sends two requests to the server and docks again.
    ''' </summary>
    Private Sub WQanzeigen()

        On Error Resume Next

        If SWQexist = True Then ' Is 2 WQ activ

            If Konfig.Hide2WQ.Checked = False Then

                SWQQview.StartPosition = FormStartPosition.Manual

                Dim XWQ, YWQ As Integer
                ' Channel 88 is closed first in case an earlier read left it open, since FileOpen
                ' fails on a channel that is already in use.
                FileClose(88)

                FileOpen(88, Pfad & "iQMswqWQview.txt", OpenMode.Input, OpenAccess.Read)
                XWQ = Val(LineInput(88))
                YWQ = Val(LineInput(88))
                FileClose(88)

                If XWQ > SchirmMaxX Then
                    XWQ = SchirmMaxX - 100
                End If
                If YWQ > SchirmMaxY Then
                    YWQ = SchirmMaxY - 100
                End If

                If XWQ < 0 Then
                    XWQ = 0
                End If
                If YWQ < 0 Then
                    YWQ = 0
                End If

                SWQQview.Location = New Point(XWQ, YWQ)
                SWQQview.Visible = True
                SWQQview.Show()

            End If

        End If

        WQview.StartPosition = FormStartPosition.Manual

        Dim SeiteX, SeiteY As Integer
        FileClose(88)

        FileOpen(88, Pfad & "iQMWQview.txt", OpenMode.Input, OpenAccess.Read)
        SeiteX = Val(LineInput(88))
        SeiteY = Val(LineInput(88))
        FileClose(88)

        If SeiteX > SchirmMaxX Then
            SeiteX = SchirmMaxX - 100
        End If
        If SeiteY > SchirmMaxY Then
            SeiteY = SchirmMaxY - 100
        End If

        If SeiteX < 0 Then
            SeiteX = 0
        End If
        If SeiteY < 0 Then
            SeiteY = 0
        End If

        WQview.Location = New Point(SeiteX, SeiteY)
        WQview.Show()
        ' Docking runs right after the view is shown, and again at the end after the server
        ' requests.
        DockMyWin()
        WQview.WQ1.Focus()

        SendToServer("99SendData")
        Anfrage04("01")

        DockMyWin()

    End Sub

    Private Sub Form1_LocationChanged(sender As Object, e As EventArgs) Handles Me.LocationChanged

        DockMyWin()

    End Sub

    ''' <summary>
    ''' Only acts when docking is enabled and the main form is not minimized, because Windows
    ''' reports -32000 as the location of a minimized window. Example: main form at (100,50),
    ''' 400×300, queue view 268 wide gives queue view (500,50), second queue (768,50), Agenten
    ''' (493,350), RRliste (100,350).
    ''' </summary>
    Private Sub DockMyWin()

        If (Konfig.Docking.Checked = True And Me.Location.X <> -32000) Then

            Agenten.Location = New Point(Me.Location.X - 7 + Me.Width, Me.Location.Y + Me.Height)
            RRliste.Location = New Point(Me.Location.X, Me.Location.Y + Me.Height)
            WQview.Location = New Point(Me.Location.X + Me.Width, Me.Location.Y)
            SWQQview.Location = New Point(Me.Location.X + Me.Width + WQview.Width, Me.Location.Y)
            ' StatWQ covers the case where the queue view is hidden only because the main form was
            ' minimized, so the IVR window still keeps the queue slot free.
            If WQview.Visible = True Or StatWQ = True Then
                If SWQexist = True And Not Konfig.Hide2WQ.Checked Then
                    ' When the second queue fills the slot right of the queue view, the IVR window
                    ' moves to the left of the main form.
                    IVR.Location = New Point(Me.Location.X - IVR.Width, Me.Location.Y)
                Else
                    IVR.Location = New Point(Me.Location.X + Me.Width + WQview.Width, Me.Location.Y)
                End If
            Else
                IVR.Location = New Point(Me.Location.X + Me.Width, Me.Location.Y)
            End If

        End If

    End Sub

    ''' <summary>
    ''' Waits a little over one second while still processing window messages. DateAndTime.Timer
    ''' counts seconds since midnight, so the second test ends the wait if the clock wraps past
    ''' midnight.
    ''' </summary>
    Sub WarteCF()

        Try
            Dim t As Double = DateAndTime.Timer

            Do
                Application.DoEvents()
            Loop Until Val(DateAndTime.Timer) - Val(t) > 1 Or Val(DateAndTime.Timer) < Val(t)

        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Asks for confirmation. With Autostop on, it calls SendTS11, shows the busy indicator and
    ''' waits about a second before disposing the forms and ending the process. Any exception ends
    ''' the process at once.
    ''' </summary>
    Public Sub ShutDown()
        Try
            Dim myEND As MsgBoxResult
            myEND = MsgBox("EXIT?", MsgBoxStyle.YesNo, "pelvovo Queue Monitor Client")

            If myEND = vbYes Then
                If Konfig.Autostop.Checked = True Then
                    SendTS11()
                    BusyKreis.Visible = True
                    WarteCF()

                End If
                DashBoard.Dispose()
                Me.Dispose()
                Me.Dispose()
                Application.DoEvents()
                End

            End If

        Catch ex As Exception
            End
        End Try

    End Sub

    Private Sub ExitBut_Click(sender As Object, e As EventArgs) Handles ExitBut.Click

        ShutDown()

    End Sub

    Private Sub MyPBXstart_Click(sender As Object, e As EventArgs) Handles MyPBXstart.Click

        Louncher()
    End Sub

    ''' <summary>
    ''' Starts the program whose path is set in the configuration, optionally passing myLounchCN.
    ''' Under AddCN the three options are checked independently, so each one that is on starts its
    ''' own process.
    ''' </summary>
    Public Sub Louncher()

        On Error Resume Next

        Dim LoupB As New Process
        If Konfig.PathmyPBX.Text = "" Then
            Exit Sub
        End If

        Dim LounchText As String = Konfig.PathmyPBX.Text

        If Konfig.AddCN.Checked = True Then

            If Konfig.Addinstring.Checked = True Then

                ' LounchText keeps the appended text, so the argument and file branches below
                ' start from this extended string when they are also enabled.
                LounchText = LounchText & Konfig.Instring.Text & myLounchCN

                System.Diagnostics.Process.Start(LounchText)

                If Konfig.LaunDBG.Checked = True Then
                    FileClose(99)
                    FileOpen(99, Pfad & "telbeZas_Event_Log.txt", OpenMode.Append, OpenAccess.ReadWrite)
                    PrintLine(99, Now & " Louncher DBG " & LounchText)
                    FileClose(99)
                End If

            End If

            If Konfig.AddasArgument.Checked = True Then

                System.Diagnostics.Process.Start(LounchText, myLounchCN)

                If Konfig.LaunDBG.Checked = True Then
                    FileClose(99)
                    FileOpen(99, Pfad & "telbeZas_Event_Log.txt", OpenMode.Append, OpenAccess.ReadWrite)
                    PrintLine(99, Now & " Louncher DBG " & LounchText & " Calling Number " & myLounchCN)
                    FileClose(99)
                End If

            End If

            ' MyCall.txt is overwritten with the number before the program starts.
            If Konfig.WriteLouncheFile.Checked = True Then

                FileOpen(11, Pfad & "MyCall.txt", OpenMode.Output)
                PrintLine(11, myLounchCN)
                FileClose(11)
                System.Diagnostics.Process.Start(LounchText)

            End If

        Else

            System.Diagnostics.Process.Start(LounchText)
            If Konfig.LaunDBG.Checked = True Then
                FileOpen(99, Pfad & "telbeZas_Event_Log.txt", OpenMode.Append, OpenAccess.ReadWrite)
                PrintLine(99, Now & " Louncher DBG " & LounchText)
                FileClose(99)
            End If

        End If

    End Sub

    Private Sub PictureBox5_Click(sender As Object, e As EventArgs)

        FormFollow()
        ' The info box lists edition, version, build and the assembly product version.
        Dim MsgBen As String = "iQM-Client" & vbNewLine & "(c) pelvovo AG Exampletown " & vbNewLine & "Art.Nr. 02-00027-007" & vbNewLine & "Edition " & Edition & vbNewLine & "Version " & Version & vbNewLine & "Build " & Build & vbNewLine & "Assemblies " & Application.ProductVersion.ToString

        Dim startk As MsgBoxResult
        startk = MsgBox(MsgBen, MsgBoxStyle.OkOnly, "Info - pelvovo Queue Monitor")
    End Sub


    ''' <summary>
    ''' JustMeMin suppresses this handler. On minimize, each companion window's visibility is stored
    ''' in its Stat flag and the window is hidden; on restore, only the flagged windows reappear and
    ''' FormFollow repositions them.
    ''' </summary>
    Private Sub Form1_SizeChanged(sender As Object, e As EventArgs) Handles Me.SizeChanged

        If JustMeMin = True Then
            Exit Sub
        End If

        If Me.WindowState = FormWindowState.Minimized Then

            If Agenten.Visible = True Then
                StatAG = True
            Else
                StatAG = False
            End If
            If RRliste.Visible = True Then
                StatRR = True
            Else
                StatRR = False
            End If
            If WQview.Visible = True Then
                StatWQ = True
            Else
                StatWQ = False
            End If
            If SWQQview.Visible = True Then
                Stat2WQ = True
            Else
                Stat2WQ = False
            End If

            ' When IVRmin is checked, the IVR window stays visible and StatIVR keeps its earlier
            ' value for the restore.
            If Not Konfig.IVRmin.Checked Then

                If IVR.Visible = True Then
                    StatIVR = True
                Else
                    StatIVR = False
                End If

                IVR.Visible = False
            End If

            Agenten.Visible = False
            RRliste.Visible = False
            WQview.Visible = False
            SWQQview.Visible = False
        Else
            If StatAG = True Then
                Agenten.Visible = True
            End If
            If StatRR = True Then
                RRliste.Visible = True
            End If
            If StatWQ = True Then
                WQview.Visible = True
            End If
            If Stat2WQ = True Then
                SWQQview.Visible = True
            End If
            If StatIVR = True Then
                IVR.Visible = True
            End If
            FormFollow()
        End If

    End Sub

    Private Sub CFCNT_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CFCNT.TextChanged

        DashBoard.IVRCNT.Text = CFCNT.Text
        IVR.CFCNT.Text = CFCNT.Text

        ' Val turns the text into a number, so "12abc" gives 12 and non-numeric text gives 0.
        CFCNT2.Text = Val(Me.CFCNT.Text)

    End Sub

    ''' <summary>
    ''' When miIVR is unchecked, shows the IVR window at its saved position; when checked, saves the
    ''' position and hides it.
    ''' </summary>
    Public Sub IVRonoff()
        On Error Resume Next

        Dim SeiteX, SeiteY As Integer
        Dim DA As Long

        If miIVR.Checked = False Then

            ' If the position file is missing, FileLen raises an error that On Error Resume Next
            ' skips, leaving DA at 0, so the window opens at the Windows default location.
            DA = FileLen(Pfad & "iQMIVR.txt")

            If DA <> 0 Then
                IVR.StartPosition = FormStartPosition.Manual
                FileClose(88)
                FileOpen(88, Pfad & "iQMIVR.txt", OpenMode.Input, OpenAccess.Read)
                SeiteX = Val(LineInput(88))
                SeiteY = Val(LineInput(88))
                FileClose(88)

                If SeiteX > SchirmMaxX Then
                    SeiteX = SchirmMaxX - 100
                End If
                If SeiteY > SchirmMaxY Then
                    SeiteY = SchirmMaxY - 100
                End If

                If SeiteX < 0 Then
                    SeiteX = 0
                End If
                If SeiteY < 0 Then
                    SeiteY = 0
                End If

                IVR.Location = New Point(SeiteX, SeiteY)
            Else
                IVR.StartPosition = FormStartPosition.WindowsDefaultLocation
            End If

            IVR.Show()
        Else

            ' The position is not saved while the window is minimized, so the -32000 placeholder
            ' never reaches the file.
            If IVR.Location.X <> -32000 Then
                FileClose(88)
                FileOpen(88, Pfad & "iQMIVR.txt", OpenMode.Output)
                PrintLine(88, IVR.Location.X)
                PrintLine(88, IVR.Location.Y)
                FileClose(88)
            End If

            IVR.Hide()
        End If

    End Sub

    Private Sub MyHelp_Click(sender As Object, e As EventArgs) Handles MyHelp.Click

        ' Opens the help menu under the button, shifted 80 pixels to the left.
        ConHelp.Show(MyHelp, New Point(-80, MyHelp.Height))
        FocusEin = False

    End Sub

    Private Sub HilfeAufrufen()
        ' An empty configured address falls back to the built-in help page, chosen by the language
        ' in Konfig.Sprache.
        Dim MyOwnUrl As String = LTrim(RTrim(Konfig.Help_Url.Text))

        If MyOwnUrl = "" Then

            Process.Start("http://wiki.example/index.php?title=Reference9:IQM Agent_Help_" & Konfig.Sprache.Text)
        Else
            Process.Start(MyOwnUrl)
        End If
    End Sub

    Private Sub Label3_Click(sender As Object, e As EventArgs) Handles Label3.Click

        FormFollow()

    End Sub

    Private Sub Label87_Click(sender As Object, e As EventArgs) Handles Label87.Click

        FormFollow()
    End Sub

    Private Sub Label15_Click(sender As Object, e As EventArgs) Handles Label15.Click

        FormFollow()
    End Sub

    Private Sub Label17_Click(sender As Object, e As EventArgs) Handles Label17.Click

        FormFollow()

    End Sub

    Private Sub Label19_Click(sender As Object, e As EventArgs) Handles Label19.Click

        FormFollow()

    End Sub

    Private Sub NotifyIcon1_Click2(sender As Object, e As MouseEventArgs) Handles NotifyIcon1.Click

        ' For each visible window, flips TopMost and sets it back. This leaves the setting
        ' unchanged but reapplies the z-order, bringing the window forward.
        On Error Resume Next
        Dim SA As Boolean


        If Agenten.Visible = True Then
            SA = Agenten.TopMost
            Agenten.TopMost = Not SA
            Agenten.TopMost = SA
        End If
        If RRliste.Visible = True Then
            SA = RRliste.TopMost
            RRliste.TopMost = Not SA
            RRliste.TopMost = SA
        End If
        If WQview.Visible = True Then
            SA = WQview.TopMost
            WQview.TopMost = Not SA
            WQview.TopMost = SA
        End If
        If SWQQview.Visible = True Then
            SA = SWQQview.TopMost
            SWQQview.TopMost = Not SA
            SWQQview.TopMost = SA
        End If
        If IVR.Visible = True Then
            SA = IVR.TopMost
            IVR.TopMost = Not SA
            IVR.TopMost = SA
        End If

        SA = Me.TopMost
        Me.TopMost = Not SA
        Me.TopMost = SA
        ' The IVR window ends with the main form's TopMost setting, whatever it had before.
        IVR.TopMost = SA

    End Sub

    ''' <summary>
    ''' Output is Base64 of the random IV followed by the ciphertext, with the key taken from an MD5
    ''' hash of a fixed string. If an exception occurs before the result is assigned, the input text
    ''' is returned unchanged.
    ''' </summary>
    Public Function AESver(ByVal Text As String) As Object

        Try

            Dim AesProv As New RijndaelManaged
            Dim md5 As New MD5CryptoServiceProvider
            Dim aesKeye() As Byte = md5.ComputeHash(System.Text.Encoding.UTF8.GetBytes("PLACEHOLDER_KEY"))
            md5.Clear()
            AesProv.Key = aesKeye
            AesProv.GenerateIV()

            Dim IV() As Byte = AesProv.IV
            Dim dataStreamV As New MemoryStream
            dataStreamV.Write(IV, 0, IV.Length)
            Dim csEncrypt As New CryptoStream(dataStreamV, AesProv.CreateEncryptor(), CryptoStreamMode.Write)
            Dim ddE() As Byte = System.Text.Encoding.UTF8.GetBytes(Text)
            csEncrypt.Write(ddE, 0, ddE.Length)
            csEncrypt.FlushFinalBlock()
            Dim cipherText() As Byte = dataStreamV.ToArray()
            Text = Convert.ToBase64String(cipherText)
            csEncrypt.Close()
            AesProv.Clear()
            Return Text
        Catch ex As Exception
            Return Text
        End Try

    End Function

    ''' <summary>
    ''' Reverses AESver: the first 16 bytes of the decoded data are the IV and the rest is
    ''' ciphertext. Invalid Base64 or a failed decryption returns the input as it came in.
    ''' </summary>
    Public Function AESent(ByVal Text As String) As Object

        Try

            Dim AesProv As New RijndaelManaged
            Dim ivLen As Integer = 16
            Dim md5 As New MD5CryptoServiceProvider
            Dim aesKeye() As Byte = md5.ComputeHash(System.Text.Encoding.UTF8.GetBytes("PLACEHOLDER_KEY"))
            md5.Clear()

            Dim cipherText() As Byte = Convert.FromBase64String(Text)
            Dim dataStream As New MemoryStream(cipherText)
            Dim IV(ivLen - 1) As Byte
            dataStream.Read(IV, 0, ivLen)
            AesProv.IV = IV
            AesProv.Key = aesKeye
            Dim csEncrypt As New CryptoStream(dataStream, AesProv.CreateDecryptor(), CryptoStreamMode.Read)
            ' The buffer holds the ciphertext length plus one byte, which is enough because padded
            ' plaintext is never longer than its ciphertext. bytesRead limits decoding to the
            ' bytes actually produced.
            Dim dataBytes(CInt(dataStream.Length - ivLen)) As Byte
            Dim bytesRead As Integer = csEncrypt.Read(dataBytes, 0, dataBytes.Length)
            Text = System.Text.Encoding.UTF8.GetString(dataBytes, 0, bytesRead)
            csEncrypt.Close()
            AesProv.Clear()
            Return Text
        Catch ex As Exception
            Return Text

        End Try

    End Function

    Private Sub ServerStat_BackColorChanged(sender As Object, e As EventArgs) Handles ServerStat.BackColorChanged

        ' NoServer is set on every colour change, whichever branch follows.
        NoServer = True

        If ServerStat.BackColor = Color.Red Then
            showConError = True
            DashBoard.MyStatus.Image = My.Resources.Resources.Vorsicht02
            InnoUeberschrift.BackColor = Color.Red
        Else
            ' The connection-error flag clears only when the PBX indicator is not red as well.
            If PBXStatus.BackColor <> Color.Red Then
                showConError = False
            End If
            InnoUeberschrift.BackColor = Color.Black

            If iQM_Admin = True Then

                SendToServer("4010" & Konfig.CN.Text)

            End If

            DashBoard.MyStatus.Image = Nothing
        End If

    End Sub

    ''' <summary>
    ''' Formats a number of seconds as hh:mm:ss into SuTime. Example: 3725 gives 62 minutes, then 1
    ''' hour with 2 minutes left, then 3725 − 3600 − 120 = 5 seconds, producing "01:02:05".
    ''' </summary>
    Public Sub DisplayTime(ByVal Sek As Long)
        Dim iHours As Long
        Dim iMins As Long
        Dim iSecs As Long

        iMins = Int(Sek / 60)
        iHours = Int(iMins / 60)
        iMins = iMins Mod 60
        iSecs = Sek - (iHours * 3600) - (iMins * 60)

        SuTime = iHours.ToString("00") + ":" + iMins.ToString("00") + ":" + iSecs.ToString("00")

    End Sub

End Class
