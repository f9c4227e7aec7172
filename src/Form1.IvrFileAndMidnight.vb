' Saves the IVR key table from the Konfig form into a text file and handles small window events: a
' debug traffic-buffer toggle, minimize and tray restore, and a weekly Sunday mail trigger. The
' IVR writer rebuilds sIVR.txt from twenty numbered pairs of text boxes. The Mitternacht timer
' keeps a DayDone latch in the form's shared state, so the weekly mail starts only once per
' Sunday, however often the timer ticks.
Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic.FileIO

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Delegate Sub DAddItem(ByVal s As String)

    Private Delegate Sub MDAddItem(ByVal m As String)
    Public Delegate Sub SetTextCallback(ByVal [text] As String)
    Public Sub sIVRschreiben()
        Try
            ' OpenMode.Output truncates the file, so each call replaces the whole table. If no
            ' pair is complete, the file is left empty.
            FileOpen(91, Pfad & "sIVR.txt", OpenMode.Output)

            ' A row is written only when both boxes hold text, so a half-filled row is dropped.
            ' Rows keep their numbered order with gaps closed up. For example, DTMFt1 "1" and
            ' DTMFx1 "200" give the line "1;200".
            If Not Konfig.DTMFt1.Text = "" And Not Konfig.DTMFx1.Text = "" Then
                PrintLine(91, Konfig.DTMFt1.Text & ";" & Konfig.DTMFx1.Text)
            End If
            If Not Konfig.DTMFt2.Text = "" And Not Konfig.DTMFx2.Text = "" Then
                PrintLine(91, Konfig.DTMFt2.Text & ";" & Konfig.DTMFx2.Text)
            End If
            If Not Konfig.DTMFt3.Text = "" And Not Konfig.DTMFx3.Text = "" Then
                PrintLine(91, Konfig.DTMFt3.Text & ";" & Konfig.DTMFx3.Text)
            End If
            If Not Konfig.DTMFt4.Text = "" And Not Konfig.DTMFx4.Text = "" Then
                PrintLine(91, Konfig.DTMFt4.Text & ";" & Konfig.DTMFx4.Text)
            End If
            If Not Konfig.DTMFt5.Text = "" And Not Konfig.DTMFx5.Text = "" Then
                PrintLine(91, Konfig.DTMFt5.Text & ";" & Konfig.DTMFx5.Text)
            End If
            If Not Konfig.DTMFt6.Text = "" And Not Konfig.DTMFx6.Text = "" Then
                PrintLine(91, Konfig.DTMFt6.Text & ";" & Konfig.DTMFx6.Text)
            End If
            If Not Konfig.DTMFt7.Text = "" And Not Konfig.DTMFx7.Text = "" Then
                PrintLine(91, Konfig.DTMFt7.Text & ";" & Konfig.DTMFx7.Text)
            End If
            If Not Konfig.DTMFt8.Text = "" And Not Konfig.DTMFx8.Text = "" Then
                PrintLine(91, Konfig.DTMFt8.Text & ";" & Konfig.DTMFx8.Text)
            End If
            If Not Konfig.DTMFt9.Text = "" And Not Konfig.DTMFx9.Text = "" Then
                PrintLine(91, Konfig.DTMFt9.Text & ";" & Konfig.DTMFx9.Text)
            End If
            If Not Konfig.DTMFt10.Text = "" And Not Konfig.DTMFx10.Text = "" Then
                PrintLine(91, Konfig.DTMFt10.Text & ";" & Konfig.DTMFx10.Text)
            End If
            If Not Konfig.DTMFt11.Text = "" And Not Konfig.DTMFx11.Text = "" Then
                PrintLine(91, Konfig.DTMFt11.Text & ";" & Konfig.DTMFx11.Text)
            End If
            If Not Konfig.DTMFt12.Text = "" And Not Konfig.DTMFx12.Text = "" Then
                PrintLine(91, Konfig.DTMFt12.Text & ";" & Konfig.DTMFx12.Text)
            End If
            If Not Konfig.DTMFt13.Text = "" And Not Konfig.DTMFx13.Text = "" Then
                PrintLine(91, Konfig.DTMFt13.Text & ";" & Konfig.DTMFx13.Text)
            End If
            If Not Konfig.DTMFt14.Text = "" And Not Konfig.DTMFx14.Text = "" Then
                PrintLine(91, Konfig.DTMFt14.Text & ";" & Konfig.DTMFx14.Text)
            End If
            If Not Konfig.DTMFt15.Text = "" And Not Konfig.DTMFx15.Text = "" Then
                PrintLine(91, Konfig.DTMFt15.Text & ";" & Konfig.DTMFx15.Text)
            End If
            If Not Konfig.DTMFt16.Text = "" And Not Konfig.DTMFx16.Text = "" Then
                PrintLine(91, Konfig.DTMFt16.Text & ";" & Konfig.DTMFx16.Text)
            End If
            If Not Konfig.DTMFt17.Text = "" And Not Konfig.DTMFx17.Text = "" Then
                PrintLine(91, Konfig.DTMFt17.Text & ";" & Konfig.DTMFx17.Text)
            End If
            If Not Konfig.DTMFt18.Text = "" And Not Konfig.DTMFx18.Text = "" Then
                PrintLine(91, Konfig.DTMFt18.Text & ";" & Konfig.DTMFx18.Text)
            End If
            If Not Konfig.DTMFt19.Text = "" And Not Konfig.DTMFx19.Text = "" Then
                PrintLine(91, Konfig.DTMFt19.Text & ";" & Konfig.DTMFx19.Text)
            End If
            If Not Konfig.DTMFt20.Text = "" And Not Konfig.DTMFx20.Text = "" Then
                PrintLine(91, Konfig.DTMFt20.Text & ";" & Konfig.DTMFx20.Text)
            End If


            FileClose(91)

        Catch ex As System.Exception
            ' The file is closed again here so that a failure part-way through the write does not
            ' leave handle 91 open for the next call. The error number is then appended, with a
            ' timestamp, to the event log.
            FileClose(91)
            FileOpen(99, Pfad & "telbeZas_Event_Log.txt", OpenMode.Append, OpenAccess.ReadWrite, OpenShare.Default)
            PrintLine(99, Now & " Error:" & Str(Err.Number) & " <in write sIVR>")
            FileClose(99)
        End Try
    End Sub

    ''' <summary>
    ''' Clicking only has an effect while the MyDBGon box is checked. Each click flips TrafficSchow
    ''' and keeps Arbeitsbuffer's visibility equal to it.
    ''' </summary>
    Private Sub LCA01_Click(sender As Object, e As EventArgs) Handles LCA01.Click

        If Konfig.MyDBGon.Checked Then
            If Me.TrafficSchow = False Then
                TrafficSchow = True
                Me.Arbeitsbuffer.Visible = True
            Else
                TrafficSchow = False
                Me.Arbeitsbuffer.Visible = False
            End If

        End If


    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        Me.WindowState = FormWindowState.Minimized
    End Sub

    ''' <summary>
    ''' On a Sunday, only the first tick sets DayDone and may start the mail; later Sunday ticks do
    ''' nothing. The first tick on any other day clears the latch for the next Sunday.
    ''' </summary>
    Private Sub Mitternacht_Tick(sender As Object, e As EventArgs) Handles Mitternacht.Tick

        ' Val turns the DayOfWeek enum into its number, and Sunday is 0.
        If Val(Now.DayOfWeek) = DayOfWeek.Sunday Then
            If DayDone = False Then
                DayDone = True
                ' DayDone is already set even when AutoMailS is unchecked. Ticking the box later
                ' that same Sunday therefore sends nothing until the next Sunday.
                If Konfig.AutoMailS.Checked Then


                    eStatSend = True
                    DashBoard.WochenMail()

                End If
            End If

        Else
            DayDone = False

        End If
    End Sub


    ''' <summary>
    ''' Restores the form from the tray icon after Button1 has minimized it.
    ''' </summary>
    Private Sub NotifyIcon1_Click1(sender As Object, e As MouseEventArgs) Handles NotifyIcon1.Click

        Me.WindowState = FormWindowState.Normal


    End Sub


End Class
