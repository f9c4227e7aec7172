' Turns changes in the first 40 characters of Braille.TBRline into speech and announces a changed
' two-character value at positions 41-42 as "C" plus those characters. It also builds two-digit
' request strings for the server and lists the machine's IPv4 addresses. PlayText3 is the polling
' entry point and calls CheckCalls on every path that gets past its first step. DeltaText holds
' the text now being spoken; SpeakComplete clears it, and both routines wait while it is set.
' Textcopy and mySP record what has already been spoken.
Imports System.Xml.XPath
Imports System.Text
Imports System.Text.RegularExpressions ' für regular expression 
Imports System.Threading
Imports System.Threading.Thread
Imports System.Net
Imports System.Net.Sockets
Imports System.Net.Mail
Imports System.IO.Ports
Imports System.Media
Imports Microsoft.Win32
Imports System.Speech.Synthesis
Imports System.Threading.Timer

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' VB array bounds are inclusive, so this is 21 by 6 and Presence is 29 by 5; as Shared fields
    ''' they hold one copy for all Form1 instances.
    ''' </summary>
    Public Shared MisC(20, 5) As Object
    Public Shared iQM_Admin As Boolean = False
    Public Shared Presence(28, 4) As String

    Public Sub CreateIconMenuStructure()

    End Sub

    Public Sub PlayText2(myText As String) 'besondere Subroutine

        Try
            ' Removing the handler before adding it keeps SpeakComplete subscribed only once,
            ' however often this is called.
            RemoveHandler synth.SpeakCompleted, AddressOf SpeakComplete
            AddHandler synth.SpeakCompleted, New EventHandler(Of SpeakCompletedEventArgs)(AddressOf SpeakComplete)

            synth.SetOutputToDefaultAudioDevice()
            synth.Rate = 2
            synth.Volume = 90

            Dim builder As New PromptBuilder
            ' The Telephone hint asks the synthesizer to read digits the way a phone number is
            ' spoken.
            builder.AppendTextWithHint(myText, SayAs.Telephone)
            synth.SpeakAsync(builder)

        Catch ex As OperationCanceledException

        End Try
    End Sub

    ''' <summary>
    ''' CheckCalls reads characters 41-42 through Val, so "07" gives 7, and compares the result with
    ''' myCC, the last value announced.
    ''' </summary>
    Sub CheckCalls() ' check for incoming calls

        Try
            myAC = CInt(Val(Mid(Braille.TBRline.Text, 41, 2)))
            If myAC = myCC Then Exit Sub

            myCtodo = True
            ' If the synthesizer is busy, myCtodo stays True as a pending flag and myCC keeps its
            ' old value, so a later call tries again.
            If synth.State <> SynthesizerState.Ready Then Exit Sub
            myCtodo = False

            ' play the call.........

            Dim play_text As String = "C" + Mid(Braille.TBRline.Text, 41, 2)
            ' myCC is updated only when the text is really spoken, so a change seen while
            ' DeltaText is set is announced later.
            If DeltaText = "" Then
                PlayText2(play_text)
                myCC = myAC
            End If
        Catch ex As Exception

        End Try
    End Sub

    Sub PlayText3() 'Prüfroutine

        Dim i As Integer
        Try
            ' take care of the same text sent from Braille ----------
            If DeltaText <> "" Then
                CheckCalls()
                Exit Sub 'wait if currunt text is processed

            End If
            BrText = RTrim(Mid(Braille.TBRline.Text, 1, 40))
            If Textcopy = BrText Then
                CheckCalls()
                Exit Sub 'don't send same text
            End If




            ' When the line empties after holding text, playback stops and the speak position
            ' resets to 0.
            If Textcopy <> "" And BrText = "" Then 'neue Zeile und alte Zeile transferiert
                Textcopy = BrText
                mySP = 0
                stop_play()

                CheckCalls()
                Exit Sub
            End If

            ' ------------

            If synth.State <> SynthesizerState.Ready Then Exit Sub

            ' Example: Textcopy "Hello", BrText "Hello world", mySP 5 gives i = 6. The prefix
            ' matches, so only Mid(BrText, 6, 6) = " world" is spoken and mySP becomes 11.
            i = Len(BrText) - Len(Textcopy)
            Select Case i
                ' The line got shorter or kept its length, so the whole new line is spoken and mySP
                ' moves to its end.
                Case Is <= 0
                    Textcopy = BrText
                    DeltaText = BrText
                    mySP = Len(BrText)
                    i = mySP
                    PlayText2(DeltaText)
                Case Else
                    If Textcopy = Mid(BrText, 1, Len(Textcopy)) Then
                        Textcopy = BrText
                        DeltaText = Mid(Textcopy, mySP + 1, i)
                    Else
                        Textcopy = BrText
                        DeltaText = BrText
                    End If
                    mySP += i
                    PlayText2(DeltaText)
            End Select
            CheckCalls()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Clearing DeltaText after cancelling lets PlayText3 take the next change at once. Setting
    ''' Textcopy keeps the current line from being spoken again.
    ''' </summary>
    Sub stop_play() ' speak stop set new text

        Try
            Textcopy = BrText
            synth.SpeakAsyncCancelAll()
            DeltaText = ""
        Catch ex As OperationCanceledException

        End Try
    End Sub
    Private Sub SpeakComplete(sender As Object, e As SpeakCompletedEventArgs)
        ' This runs when speech ends or is cancelled and unblocks PlayText3 and CheckCalls.
        DeltaText = ""
    End Sub

    Private Sub SendCFUon()
        wq1ok = True

        ' Each request is a two-digit code, Konfig.CN.Text, "&#", then the payload. MasterBetrieb
        ' chooses whether it goes through SendToServer or MSendToServer.
        If MasterBetrieb = False Then
            SendToServer("08" + Konfig.CN.Text + "&#" + Konfig.CFUDestination.Text)
        Else
            MSendToServer("08" + Konfig.CN.Text + "&#" + Konfig.CFUDestination.Text)
        End If

    End Sub

    Private Sub SendCFUoff()
        wq1ok = True
        If MasterBetrieb = False Then
            SendToServer("09" + Konfig.CN.Text + "&#" + MQueue)
        Else
            MSendToServer("09" + Konfig.CN.Text + "&#" + MQueue)
        End If
    End Sub
    Private Sub SendTS10()
        wq1ok = True
        If MasterBetrieb = False Then
            SendToServer("10" + Konfig.CN.Text + "&#" + MQueue)
        Else
            ' In master mode codes 10 and 12 are swapped, as are 11 and 13 below.
            MSendToServer("12" + Konfig.CN.Text + "&#" + MQueue)
        End If
    End Sub
    Private Sub SendTS11()
        wq1ok = True
        If MasterBetrieb = False Then
            SendToServer("11" + Konfig.CN.Text + "&#" + MQueue)
        Else
            MSendToServer("13" + Konfig.CN.Text + "&#" + MQueue)
        End If
    End Sub
    Private Sub SendTS12()
        FileOpen(99, Pfad + "telbeZas_Event_Log.txt", OpenMode.Append, OpenAccess.ReadWrite)
        PrintLine(99, Now & " " & "Send to Server 12" & Konfig.CN.Text & "&#" & SQueue)
        FileClose(99)
        wq2ok = True
        ' With an empty SQueue nothing is sent: Intransit is cleared and SwqBusyKreis hidden. The
        ' log line above is still written.
        If SQueue = "" Then
            Intransit = False
            SwqBusyKreis.Visible = False
            Exit Sub
        End If
        If MasterBetrieb = False Then
            SendToServer("12" + Konfig.CN.Text + "&#" + SQueue)
        Else
            MSendToServer("10" + Konfig.CN.Text + "&#" + SQueue)
        End If
    End Sub
    Private Sub SendTS13()
        FileOpen(99, Pfad + "telbeZas_Event_Log.txt", OpenMode.Append, OpenAccess.ReadWrite)
        PrintLine(99, Now & " " & "Send to Server 13" & Konfig.CN.Text & "&#" & SQueue)
        FileClose(99)
        wq2ok = True
        If SQueue = "" Then
            Intransit = False
            SwqBusyKreis.Visible = False
            Exit Sub
        End If
        If MasterBetrieb = False Then
            SendToServer("13" + Konfig.CN.Text + "&#" + SQueue)
        Else
            MSendToServer("11" + Konfig.CN.Text + "&#" + SQueue)
        End If
    End Sub
    Private Sub SendGN()
        If MasterBetrieb = False Then
            ' This request has no "&#" separator or payload.
            SendToServer("79" + Konfig.CN.Text)
        Else
            MSendToServer("79" + Konfig.CN.Text)
        End If
    End Sub
    Sub ShowLocAdapter()

        Dim mAdrEntries As System.Net.IPAddress

        Dim mAry As Array

        Dim myAdrr As System.Net.IPAddress

        Dim myhost As System.Net.IPHostEntry

        Try

            myhost = Dns.GetHostEntry(Dns.GetHostName())

            myAdrr = Nothing

            mAry = Dns.GetHostEntry(Environment.MachineName).AddressList

            Konfig.AdrrListbox.Items.Clear()

            ' Only InterNetwork, that is IPv4, addresses reach the list; IPv6 entries are skipped.
            For Each mAdrEntries In mAry

                If mAdrEntries.AddressFamily = _
                   System.Net.Sockets.AddressFamily.InterNetwork Then

                    myAdrr = mAdrEntries

                    Konfig.AdrrListbox.Items.Add(myAdrr.ToString)

                End If

            Next mAdrEntries


            Exit Sub

        Catch ex As Exception

            ' Show error code in case something goes wrong:

            If Err.Number Then

                ' A failure is appended to the event log with its error number rather than shown
                ' to the user.
                FileOpen(99, Pfad + "telbeZas_Event_Log.txt", OpenMode.Append, OpenAccess.ReadWrite)
                PrintLine(99, Now & " Event:" & Str(Err.Number) & "<error in show IP adress of IP-adapter> ")
                FileClose(99)

            End If

        End Try

    End Sub


End Class
