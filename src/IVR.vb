' A draggable form that works on one IVR record at a time, sending record, dial and flag messages
' to the server through Form1.SendToServer. Retour hands the current record back and clears every
' field, and the 610 request then asks for the next one. SendeNumber dials the shown number and
' sets Form1.AutoIniDone, which NextCall checks to choose between dialing and sending 611.
' Form1.AutoCall is switched by AutoPlay and is turned off whenever the action buttons are hidden.
Option Strict Off
Option Explicit On
Public Class IVR

    ''' <summary>
    ''' Holds the negated press point inside Ueberschrift. MouseMove adds it to the cursor so the
    ''' form keeps the grab point: a press at (10,5) stores (-10,-5), and a cursor at (300,200)
    ''' moves the form to (290,195).
    ''' </summary>
    Public mouseOffset As Point
    Public Angerufen As Boolean
    Public Vorsicht As Boolean

    Public Sub New()
        InitializeComponent()
        ' MouseDown has no Handles clause, so it is wired here.
        AddHandler Ueberschrift.MouseDown, AddressOf Ueberschrift_MouseDown
    End Sub

    Public Sub ActionONOFF(ByVal Aon As Boolean)

        If Aon Then
            IVRput.Visible = True
            IVRCall.Visible = True
            Achtung.Visible = True
            AutoPlay.Visible = True

        Else
            IVRput.Visible = False
            IVRCall.Visible = False
            Achtung.Visible = False
            AutoPlay.Visible = False
            ' Hiding the actions also ends auto-call mode and resets the AutoPlay colour so the
            ' button matches the flag.
            Form1.AutoCall = False
            AutoPlay.ForeColor = Color.White

        End If
    End Sub

    Public Sub IVR_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        ' Closing number 88 first stops FileOpen from failing if that number is still open. The X
        ' and Y values overwrite iQMIVR.txt on separate lines.
        FileClose(88)
        FileOpen(88, Form1.Pfad & "iQMIVR.txt", OpenMode.Output)
        PrintLine(88, Me.Location.X)
        PrintLine(88, Me.Location.Y)
        FileClose(88)
    End Sub

    Private Sub IVR_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Ueberschrift.Parent = PictureBox4
        ShowInTaskbar = False
    End Sub

    Private Sub Ueberschrift_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ueberschrift.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            Dim mousepos As Point = MousePosition
            mousepos.Offset(mouseOffset.X, mouseOffset.Y)
            Me.Location = mousepos
        End If
    End Sub

    Private Sub Ueberschrift_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        mouseOffset = New Point(-e.X, -e.Y)
    End Sub

    Private Sub IVRget_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Retour()
        ' Retour has already cleared the fields, so this 610 message is built from empty text
        ' boxes. Line feeds in the note become "%10" so the note stays on one line.
        Form1.SendToServer("610" + Satz.Text + IVRname.Text + ";" + Replace(IVRnote.Text, vbLf, "%10"))
        ActionONOFF(True)
        Form1.AutoIniDone = False
    End Sub

    Private Sub Retour()
        ' An empty Satz means no record is loaded, so nothing is sent or cleared.
        If Satz.Text = "" Then Exit Sub
        Form1.SendToServer("62" + Satz.Text + IVRname.Text + ";" + Replace(IVRnote.Text, vbLf, "%10"))
        Ticket.Text = ""
        IVRDate.Text = ""
        IVRNumber.Text = ""
        Number2.Text = ""
        Satz.Text = ""
        IVRnote.Text = ""
        IVRname.Text = ""
        Angerufen = False
        Vorsicht = True
        Form1.AutoIniDone = False
        ActionONOFF(False)
        Form1.AutoCall = False
        AutoPlay.ForeColor = Color.White
    End Sub

    Private Sub IVRput_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IVRput.Click
        Retour()
    End Sub

    Private Sub IVRput_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Retour()
    End Sub

    Private Sub IVRCall_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        SendeNumber()
    End Sub

    Public Sub SendeNumber()
        Dim Nummer As String
        Try
            Nummer = LTrim(RTrim(IVRNumber.Text))
            ' The number is cut at the first "#" only when "#" is not the first character:
            ' "123#45" becomes "123", while "#5" is kept as it is.
            If InStr(Nummer, "#") > 1 Then
                Nummer = Mid(Nummer, 1, InStr(Nummer, "#") - 1)
            End If
            If Nummer <> "" Then
                ' The length is padded to two digits, so "0301234" gives "71RA070301234" followed
                ' by the CN text. Any exception in this method is silently ignored.
                Form1.SendToServer("71" + "RA" + Len(Nummer).ToString("00") + Nummer + Konfig.CN.Text)
                Angerufen = True
                Form1.Outkey = True
                Form1.AutoIniDone = True

            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub IVRNumber_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IVRNumber.Click
        SendeNumber()
    End Sub

    Private Sub Achtung_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Under Option Strict Off, a non-zero Val counts as True. An empty ticket or "0" sends
        ' nothing.
        If Val(Ticket.Text) Then
            Form1.SendToServer("611" + Satz.Text)
        End If
    End Sub

    Private Sub ExitBut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitBut.Click
        Form1.miIVR.PerformClick()
        Form1.IVRonoff()
        Me.Visible = False
    End Sub

    Public Sub NextCall()
        Try
            ' When no dial has started yet, this dials. After SendeNumber sets AutoIniDone, the
            ' next call marks agent flag 9 and sends 611 instead.
            If Form1.AutoIniDone = False Then
                SendeNumber()
            Else
                If Val(Ticket.Text) Then
                    Form1.Agent(Form1.MyAgent, 9) = True
                    Form1.SendToServer("611" + Satz.Text + IVRname.Text + ";" + Replace(IVRnote.Text, vbLf, "%10"))
                    Form1.AutoNextCall = True
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub CFCNT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CFCNT.Click
        Retour()
        Form1.SendToServer("610" + Satz.Text + IVRname.Text + ";" + Replace(IVRnote.Text, vbLf, "%10"))
        ActionONOFF(True)
        Form1.AutoIniDone = False
    End Sub

    Private Sub IVRCall_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IVRCall.Click
        ' Clearing the flag first makes this button always dial rather than send 611.
        Form1.AutoIniDone = False
        NextCall()

    End Sub

    Private Sub Achtung_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Achtung.Click
        If Val(Ticket.Text) Then
            Form1.SendToServer("611" + Satz.Text + IVRname.Text + ";" + Replace(IVRnote.Text, vbLf, "%10"))
        End If
    End Sub

    Private Sub AutoPlay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AutoPlay.Click
        If Form1.AutoCall Then
            Form1.AutoCall = False
            AutoPlay.ForeColor = Color.White
        Else
            Form1.AutoCall = True
            AutoPlay.ForeColor = Color.Red

        End If


    End Sub
End Class
