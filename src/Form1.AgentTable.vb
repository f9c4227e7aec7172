' Helpers for the main form fill the configuration list with the machine's IPv4 addresses, strip a
' bracketed time from a presence text, turn a minute count into an hh:mm string, and colour the
' agent ListView rows. The row colour comes from comparing each row's columns with the texts of
' LD1, LD2 and LD3. The adapter scan and the colouring catch their own errors and append a line to
' the event log under Pfad, using file number 99.
Imports System.Net
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    '**************************************************************************************
    '********************************************************************************************** 
    '***********************************************************************

    '*************************************************************************************
    '---------------------------------------------------------------------------------------------------
    ' welche IP-Adapter existieren? Liste der eigenen IP-Adressen fuellen
    Public Sub IPadapter()
        Dim adr As IPAddress                       ' eigene IP-adresse ermitteln und auflisten
        Dim primaryAddress As IPAddress = Nothing
        Dim ipEntry As System.Net.IPHostEntry
        Dim theips As Array
        Try
            ipEntry = Dns.GetHostEntry(System.Net.Dns.GetHostName)
            ' The list is looked up by MachineName and cleared before filling, so each call
            ' rebuilds it.
            theips = System.Net.Dns.GetHostEntry(System.Environment.MachineName).AddressList
            Konfig.AdrrListbox.Items.Clear()
            For Each adr In theips
                If adr.AddressFamily = _
                        System.Net.Sockets.AddressFamily.InterNetwork Then
                    ' Only IPv4 entries are listed, and primaryAddress ends up holding the last
                    ' one found.
                    primaryAddress = adr
                    Konfig.AdrrListbox.Items.Add(primaryAddress.ToString())
                End If
            Next
        Catch ex As Exception
            ' The log line is only written when the VB Err object reports a nonzero number.
            If Err.Number <> 0 Then
                FileOpen(99, Pfad + "telbeZas_Event_Log.txt", OpenMode.Append)
                PrintLine(99, Now & " Event:" & Str(Err.Number) & "<error in detecting IP adress of own IP-adapter> " & Konfig.OwnTCP.Text)
                FileClose(99)
            End If
        End Try
    End Sub
    '---------------------------------------------------------------------------------------------------
    ' Schalter Presencestatus zu carstatus mit Zeit in Klammern
    Public Function TScheck(ByVal mypres As String)
        ' NoTimestamp 0 bis heute oder 1 interner timestamp
        If NoTimestamp Then
            Dim pos As Integer = 0
            ' Everything from the first "(" on is dropped, so "Busy (12:30)" becomes "Busy " with
            ' its trailing space. Text starting with "(" becomes empty, and text without "(" is
            ' unchanged.
            pos = InStr(mypres, "(")
            If pos > 0 Then
                If pos = 1 Then
                    mypres = ""
                Else
                    mypres = Mid(mypres, 1, InStr(mypres, "(") - 1)
                End If
            End If
        End If
        Return mypres
    End Function

    '------------------------------------------------------------------------   
    ' Zeitinterval seit lezter Zustandsaenderung (carstatus vs lasctrn in hh:mm)
    Public Function gzahler(ByVal myt As String)
        Dim x As Long
        ' Val reads the leading number and gives 0 for text that is not numeric. Adding 1 makes 0
        ' show as 00:01. For example, "124" gives x=125, so the result is "02:05".
        x = Val(myt) + 1

        Dim h As Integer = 0
        If x > 59 Then
            h = CInt(Int(x / 60))
            ' The hours are capped at 99, but the minutes still come from x Mod 60, so very long
            ' times show as 99:mm.
            If h > 99 Then
                h = 99
            End If
        End If
        Dim myn As String = h.ToString("00")
        h = CInt(x Mod 60)
        myn = myn & ":" & h.ToString("00")
        gzahler = myn
    End Function
    '------------------------------------------------------------------------
    Public Sub MaleTabelle()
        Dim u As Integer
        Try
            ' Each row is coloured ringColor, idleColor, groupColor or busyColor, in that order of
            ' checks. A presence mismatch then overrides that colour.
            If ColorAgent Then
                For u = 0 To Agenten.ListView1.Items.Count - 1           ' loopt die Tabelle durch
                    ' A row whose vdig column matches LD3 is idle only when column 2 also matches
                    ' LD2. Otherwise it gets the group colour.
                    If Agenten.ListView1.Items.Item(u).SubItems(vdig).Text = LD3.Text Then
                        If Agenten.ListView1.Items.Item(u).SubItems(2).Text = LD2.Text Then
                            Agenten.ListView1.Items.Item(u).ForeColor = idleColor
                        Else
                            Agenten.ListView1.Items.Item(u).ForeColor = groupColor
                        End If

                    Else
                        If Agenten.ListView1.Items.Item(u).SubItems(vdig).Text = LD1.Text Then
                            Agenten.ListView1.Items.Item(u).ForeColor = ringColor
                        Else

                            Agenten.ListView1.Items.Item(u).ForeColor = busyColor
                        End If
                    End If
                    If InStr(Agenten.ListView1.Items.Item(u).SubItems(sdig).Text, Presence(0, MeineSrache)) = 0 Then              ' nicht definierte Presence
                        Agenten.ListView1.Items.Item(u).ForeColor = presColor
                    End If
                    If Agenten.ListView1.Items.Item(u).SubItems(vdig).Text = "DEREG!" Then
                        ' This colours only that cell. It takes effect only when the item's
                        ' UseItemStyleForSubItems is False.
                        Agenten.ListView1.Items.Item(u).SubItems(vdig).ForeColor = Color.Black
                    End If
                Next u
            End If
        Catch ex As Exception
            ' Any exception, such as vdig or sdig being past a row's last column, stops colouring
            ' the remaining rows.
            FileOpen(99, Pfad + "telbeZas_Event_Log.txt", OpenMode.Append)
            PrintLine(99, Now & " Error:" & Str(Err.Number) & " in Colour WQ2_2 ")
            FileClose(99)
        End Try
    End Sub


End Class
