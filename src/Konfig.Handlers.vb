' Handles the events of the Konfig settings dialog, which edits its own controls and writes some
' choices straight into shared fields on Form1, such as timers, status colours, the media-grab
' flag and window positions. The dialog is hidden rather than closed, so the same instance and its
' control values stay in place between openings. Several buttons build the PathmyPBX text by
' appending pieces one after another, so the order of clicks decides the final string. Checkbox
' handlers tie options together: the server, supervisor and statistics options switch DashON on.
' All colour pickers go through SetColours, which stores ARGB integers on Form1.
Imports System.IO

Partial Public Class Konfig
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Leaves the dialog. It re-enables Form1's two timers, hides Form1's password box and its
    ''' label, and clears NurSetup. Me.Hide keeps the instance alive, and the VisibleChanged handler
    ''' then resets Form1's settings icon.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Form1.Timer1.Enabled = True
        Form1.AkTimer.Enabled = True
        Form1.PWTB.Visible = False
        Form1.PLabel1.Visible = False
        Me.Hide()
        Form1.NurSetup = False
    End Sub


    Private Sub Help01_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Help01.Click
        ' On Error Resume Next ignores any failure to start the browser, so the click then does
        ' nothing visible.
        On Error Resume Next
        Process.Start("http://wiki.pelvovo.example/index.php?title=Reference9:IQM_Agent_Setup")
    End Sub

    Private Sub SlidmyWQ_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles SlidmyWQ.Scroll
        ' The "00" format pads to two digits, so slider value 7 shows as "07". Values of 100 or
        ' more show all their digits.
        NCmyWQ.Text = SlidmyWQ.Value.ToString("00")
    End Sub


    Private Sub Slid2WQ_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles Slid2WQ.Scroll
        NC2WQ.Text = Slid2WQ.Value.ToString("00")
    End Sub

    Private Sub DoMyPBX_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DoMyPBX.Click
        PathmyPBX.Text = "http://" & IPPBX.Text & "/PBX0/MY/client.htm"
    End Sub

    Private Sub WebmyPBX_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AutoLaunch.CheckedChanged

    End Sub

    Private Sub Konfig_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Opens the dialog at Form1's top-left corner, so it lies over the main window.
        Me.Location = New Point(Form1.Location.X, Form1.Location.Y)
    End Sub

    Private Sub ResPosition_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResPosition.Click
        ' Moves each listed window and Form1 to screen point (1,1). MePosSpeichern is called only
        ' after all the moves are done.
        RRliste.Location = New Point(1, 1)
        Agenten.Location = New Point(1, 1)
        SWQQview.Location = New Point(1, 1)
        WQview.Location = New Point(1, 1)
        SWQQview.Location = New Point(1, 1)
        Form1.Location = New Point(1, 1)
        DashBoard.Location = New Point(1, 1)
        Form1.MePosSpeichern()
    End Sub

    Private Sub Button2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lang.Click
        Dim sp As String
        ' Turns the chosen language name into a two-letter code. Français, and any text not
        ' listed, including an empty selection, gives "en".
        Select Case Sprache.Text
            Case "English"
                sp = "en"
            Case "Deutsch"
                sp = "de"
            Case "Italiano"
                sp = "it"
            Case "Français"
                sp = "en"
            Case Else
                sp = "en"
        End Select
        ' Appends to whatever is already there, so clicking twice adds "?lang=" twice. Clicking
        ' Lang (Deutsch), then UserB, then Button2 gives
        ' "…client.htm?lang=de#user=<CN>&pwd=<PhonePW>".
        PathmyPBX.Text = PathmyPBX.Text & "?lang=" & sp
    End Sub

    Private Sub UserB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UserB.Click
        ' Appends the CN text after "#user=", adding to the current end of PathmyPBX.
        PathmyPBX.Text = PathmyPBX.Text & "#user=" & CN.Text
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Appends the PhonePW text after "&pwd=", so its place in the string depends on which
        ' buttons were clicked before.
        PathmyPBX.Text = PathmyPBX.Text & "&pwd=" & PhonePW.Text
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        On Error Resume Next
        Dim mK As String = ""
        ' LocalKonf picks the program's own folder. Otherwise a fixed subfolder under the user's
        ' roaming application data folder is used.
        If LocalKonf.Checked Then
            mK = Application.StartupPath
        Else
            mK = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\pelvovo\telbeZa\"
        End If
        ' The quotes around the path keep folders with spaces in one Explorer argument. On Error
        ' Resume Next ignores a failed launch.
        Shell("Explorer """ & mK & """", vbNormalFocus)
    End Sub

    Private Sub iQM_Server_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles iQM_Server.CheckedChanged
        ' Checking the server option forces DashON on. Setting DashON raises
        ' DashON_CheckedChanged, but its condition is false by then, so the two handlers do not
        ' loop.
        If iQM_Server.Checked And Not DashON.Checked Then DashON.Checked = True
    End Sub

    Private Sub DashON_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DashON.CheckedChanged
        ' The counterpart rule: unchecking DashON clears the server option, so the server option
        ' is never left on while DashON is off.
        If iQM_Server.Checked And Not DashON.Checked Then iQM_Server.Checked = False
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' On Cancel, WaveFile keeps its previous text.
        If (OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK) Then
            WaveFile.Text = OpenFileDialog1.FileName
        End If
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        ' Flips the mask on every change instead of reading CheckBox1.Checked. A PasswordChar of
        ' Chr(0) shows the text in plain form.
        If Password.PasswordChar = "*" Then Password.PasswordChar = Chr(0) Else Password.PasswordChar = "*"
    End Sub

    Private Sub ButmyPath_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButmyPath.Click
        Dim BFB As New FolderBrowserDialog()

        ' Browsing starts at the desktop. On Cancel, pmyPBX keeps its old value, and the chosen
        ' path is stored without a trailing backslash.
        BFB.RootFolder = System.Environment.SpecialFolder.Desktop
        BFB.SelectedPath = My.Computer.FileSystem.SpecialDirectories.Desktop
        If (BFB.ShowDialog() = Windows.Forms.DialogResult.OK) Then
            pmyPBX.Text = BFB.SelectedPath
        End If

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim BFB As New FolderBrowserDialog()

        BFB.RootFolder = System.Environment.SpecialFolder.Desktop
        BFB.SelectedPath = My.Computer.FileSystem.SpecialDirectories.Desktop
        If (BFB.ShowDialog() = Windows.Forms.DialogResult.OK) Then
            ' Appends a backslash every time, without checking whether the path already ends with
            ' one, unlike FBD.
            SpeedPath.Text = BFB.SelectedPath & "\"
        End If
    End Sub

    Private Sub Konfig_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        ' Fires only when the dialog becomes hidden, and it puts the inactive picture back on
        ' Form1's settings button.
        If Not Me.Visible Then Form1.GoKonfig.BackgroundImage = My.Resources.einstellungen_inaktiv
    End Sub

    Private Sub GroupBox15_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox15.Enter

    End Sub

    ''' <summary>
    ''' Resets the five status preview colours to fixed defaults and copies each one as ARGB into
    ''' Form1. The idle background colour is left as it is.
    ''' </summary>
    Private Sub Back_Color_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Back_Color.Click
        Sample_idle.ForeColor = Color.White
        Form1.idle_forecolor = Sample_idle.ForeColor.ToArgb
        Sample_busy.ForeColor = Color.Red
        Form1.busy_forecolor = Sample_busy.ForeColor.ToArgb
        Sample_ring.ForeColor = Color.Blue
        Form1.ring_forecolor = Sample_ring.ForeColor.ToArgb
        Sample_pres.ForeColor = Color.GreenYellow
        Form1.pres_forecolor = Sample_pres.ForeColor.ToArgb
        Sample_group.ForeColor = Color.DimGray
        Form1.group_forecolor = Sample_group.ForeColor.ToArgb
    End Sub

    ''' <summary>
    ''' typ 1 to 5 select idle, busy, ring, presence and group, 0 the idle background (the preview's
    ''' back colour). Any other value matches no case and no dialog is shown. Form1 is updated only
    ''' when the dialog returns OK, so Cancel keeps the old colour.
    ''' </summary>
    Public Sub SetColours(ByVal typ As Integer)
        ' A new dialog is made on each call. Each case first loads the preview's current colour
        ' into it, so the dialog opens showing the current colour.
        Dim cd As New ColorDialog()

        cd.AllowFullOpen = True

        Select Case typ
            Case 0
                cd.Color = Idle_BGD.BackColor
                If cd.ShowDialog() = DialogResult.OK Then
                    Idle_BGD.BackColor = cd.Color
                    ' Form1 keeps colours as ARGB integers. For example, opaque white is stored as
                    ' -1 (0xFFFFFFFF).
                    Form1.idle_BGD = Idle_BGD.BackColor.ToArgb
                End If
            Case 1
                cd.Color = Sample_idle.ForeColor
                If cd.ShowDialog() = DialogResult.OK Then
                    Sample_idle.ForeColor = cd.Color
                    Form1.idle_forecolor = Sample_idle.ForeColor.ToArgb
                End If
            Case 2
                cd.Color = Sample_busy.ForeColor
                If cd.ShowDialog() = DialogResult.OK Then
                    Sample_busy.ForeColor = cd.Color
                    Form1.busy_forecolor = Sample_busy.ForeColor.ToArgb
                End If
            Case 3
                cd.Color = Sample_ring.ForeColor
                If cd.ShowDialog() = DialogResult.OK Then
                    Sample_ring.ForeColor = cd.Color
                    Form1.ring_forecolor = Sample_ring.ForeColor.ToArgb
                End If
            Case 4
                cd.Color = Sample_pres.ForeColor
                If cd.ShowDialog() = DialogResult.OK Then
                    Sample_pres.ForeColor = cd.Color
                    Form1.pres_forecolor = Sample_pres.ForeColor.ToArgb
                End If
            Case 5
                cd.Color = Sample_group.ForeColor
                If cd.ShowDialog() = DialogResult.OK Then
                    Sample_group.ForeColor = cd.Color
                    Form1.group_forecolor = Sample_group.ForeColor.ToArgb
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Each preview label's click passes the typ code of its own status; Idle_BGD passes 0.
    ''' </summary>
    Private Sub Sample_busy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Sample_busy.Click
        SetColours(2)
    End Sub

    Private Sub Sample_ring_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Sample_ring.Click
        SetColours(3)
    End Sub

    Private Sub Sample_pres_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Sample_pres.Click
        SetColours(4)
    End Sub

    Private Sub Sample_group_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Sample_group.Click
        SetColours(5)
    End Sub

    Private Sub Sample_idle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Sample_idle.Click
        SetColours(1)
    End Sub

    Private Sub Idle_BGD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Idle_BGD.Click
        SetColours(0)
    End Sub


    Private Sub ShowRP_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowRP.CheckedChanged
        If ShowRP.Checked Then
            ' Unlike CheckBox1, this follows the Checked state directly, so the mask always
            ' matches the box.
            iQMpassword.PasswordChar = Chr(0)
        Else
            iQMpassword.PasswordChar = "*"
        End If
    End Sub

    Private Sub ivrtry1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ivrtry1.LinkClicked
        Try
            ' LTrim and RTrim strip spaces only, and the trimmed text is written back into the
            ' box.
            IVRpath1.Text = LTrim(RTrim(IVRpath1.Text))
            If Not IVRpath1.Text = "" Then
                ' Opens the folder that contains the entry. For example, "D:\ivr\welcome.wav"
                ' opens "D:\ivr". A path that FBD returned, such as "D:\ivr\", also opens
                ' "D:\ivr". Exceptions from invalid paths are swallowed.
                Shell("Explorer """ & Path.GetDirectoryName(IVRpath1.Text) & """", vbNormalFocus)
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Returns the chosen folder ending in one backslash, so "D:\ivr" becomes "D:\ivr\" while a
    ''' root like "D:\" stays unchanged. On Cancel it returns Pfad untouched, and on any exception
    ''' it returns "".
    ''' </summary>
    Public Function FBD(ByVal Pfad As String)
        Try
            Dim BFB As New FolderBrowserDialog()
            BFB.RootFolder = System.Environment.SpecialFolder.Desktop
            BFB.SelectedPath = My.Computer.FileSystem.SpecialDirectories.Desktop
            If (BFB.ShowDialog() = Windows.Forms.DialogResult.OK) Then
                Pfad = BFB.SelectedPath
                If Not Mid(Pfad, Len(Pfad), 1) = "\" Then Pfad = Pfad + "\"
            End If
            Return Pfad
        Catch ex As Exception
            Return ""
        End Try
    End Function
    Private Sub ButtSet1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtSet1.Click
        ' Because FBD hands back the old text on Cancel, the box keeps its value when the dialog
        ' is dismissed.
        IVRpath1.Text = FBD(IVRpath1.Text)
    End Sub

    Private Sub ButtSet2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtSet2.Click
        IVRpath2.Text = FBD(IVRpath2.Text)
    End Sub

    Private Sub ButtSet3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtSet3.Click
        IVRpath3.Text = FBD(IVRpath3.Text)
    End Sub

    Private Sub ButtSet4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtSet4.Click
        IVRpath4.Text = FBD(IVRpath4.Text)
    End Sub

    ''' <summary>
    ''' Does the same as ivrtry1 for the second IVR slot.
    ''' </summary>
    Private Sub ivrtry2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ivrtry2.LinkClicked
        Try
            IVRpath2.Text = LTrim(RTrim(IVRpath2.Text))
            If Not IVRpath2.Text = "" Then
                Shell("Explorer """ & Path.GetDirectoryName(IVRpath2.Text) & """", vbNormalFocus)
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Does the same as ivrtry1 for the third IVR slot.
    ''' </summary>
    Private Sub ivrtry3_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ivrtry3.LinkClicked
        Try
            IVRpath3.Text = LTrim(RTrim(IVRpath3.Text))
            If Not IVRpath3.Text = "" Then
                Shell("Explorer """ & Path.GetDirectoryName(IVRpath3.Text) & """", vbNormalFocus)
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Does the same as ivrtry1 for the fourth IVR slot.
    ''' </summary>
    Private Sub ivrtry4_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles ivrtry4.LinkClicked
        Try
            IVRpath4.Text = LTrim(RTrim(IVRpath4.Text))
            If Not IVRpath4.Text = "" Then
                Shell("Explorer """ & Path.GetDirectoryName(IVRpath4.Text) & """", vbNormalFocus)
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub SupVis_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SupVis.CheckedChanged
        ' Acts only when the box becomes checked: it forces DashON on and clears ShowStat and
        ' ShowAV. Unchecking it changes nothing else.
        If SupVis.Checked Then
            If Not DashON.Checked Then DashON.Checked = True
            If ShowStat.Checked Then ShowStat.Checked = False
            If ShowAV.Checked Then ShowAV.Checked = False
        End If
    End Sub

    Private Sub MMgrab_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MMgrab.CheckedChanged
        ' Copies the checkbox state into Form1.mediaGrab on every change, so the setting takes
        ' effect before the dialog is closed.
        If MMgrab.Checked Then Form1.mediaGrab = True Else Form1.mediaGrab = False
    End Sub

    Private Sub ShowStat_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowStat.CheckedChanged
        ' Together with SupVis_CheckedChanged, this keeps ShowStat and SupVis from both being on.
        ' Checking either one clears the other and forces DashON on.
        If ShowStat.Checked Then
            If Not DashON.Checked Then DashON.Checked = True
            If SupVis.Checked Then SupVis.Checked = False
        End If
    End Sub

End Class
