' Keeps a list of text notes stored as .txt files under NotePath and lets the user load, edit,
' send or append them. ShowNotes fills NoteBox with the file base names. NoteBox_Click either
' deselects the current note or calls ReadNote, which fills MyNoteNumber and NoteText. The
' TextChanged and VisibleChanged handlers then derive which of NoteSave, Notedelete, Note2IVR and
' the Lab_CBR labels are visible from those two fields. Note2IVR_Click and the label clicks use
' both fields and then clear them, and errors are appended with a timestamp to
' telbeZas_Event_Log.txt under Pfad.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "LocalDefinition"
#End Region

#Region "MyNotes Local Dim"
#End Region

#Region "MyNotes Treiber"
    ''' <summary>
    ''' Trims MyNoteNumber and keeps only its characters 0 to 9, so " 47-11a " becomes "4711". An
    ''' empty field returns at once, and text with no digits ends up empty.
    ''' </summary>
    Public Sub CheckAscII()
        Dim SymbolValue As String
        Dim i As Integer
        Dim Buchst As String
        Try
            MyNoteNumber.Text = LTrim(RTrim(MyNoteNumber.Text))
            If Len(MyNoteNumber.Text) = 0 Then Exit Sub
            SymbolValue = ""
            For i = 1 To Len(MyNoteNumber.Text)
                Buchst = Mid(MyNoteNumber.Text, i, 1)
                ' The two nested Case tests together admit only codes 48 to 57, the ASCII digits.
                Select Case Asc(Buchst)
                Case Is < 58
                    Select Case Asc(Buchst)
                    Case Is > 47
                        SymbolValue = SymbolValue & Buchst
                    End Select
                End Select
            Next i
            ' Writing back raises MyNoteNumber_TextChanged, which recomputes the button
            ' visibility.
            MyNoteNumber.Text = SymbolValue
        Catch ex As Exception
            FileOpen(99, Form1.Pfad & "telbeZas_Event_Log.txt", OpenMode.Append)
            PrintLine(99, Now & " Error:" & Str(Err.Number) & " <in CheckAscii> myNoteMember " & MyNoteNumber.Text)
            FileClose(99)
        End Try

    End Sub

    ''' <summary>
    ''' Rebuilds NoteBox from the .txt files in NotePath, showing each one without its folder or
    ''' extension. On Error Resume Next lets a failing step be skipped instead of raising, so the
    ''' list can end up partial or empty.
    ''' </summary>
    Public Sub ShowNotes()
        On Error Resume Next
        Dim MyF As String
        Dim MyFile As String
        Dim p As Integer
        NoteBox.Items.Clear()
        For Each MyF In My.Computer.FileSystem.GetFiles(NotePath)
            ' InStr matches ".txt" anywhere in the path, and the name is cut at its first
            ' occurrence.
            If InStr(MyF, ".txt") > 0 Then
                MyFile = MyF
                ' NotePath must be the exact prefix of each returned path, including its trailing
                ' separator. With "C:\n\" and "C:\n\4711.txt" this gives "4711.txt", and the next
                ' cut gives "4711".
                MyFile = Mid(MyFile, Len(NotePath) + 1, 255)
                p = InStr(MyFile, ".txt")
                MyFile = Mid(MyFile, 1, p - 1)
                NoteBox.Items.Add(MyFile)
            End If
        Next
        If CFCNT2.Visible Then
            CBRLabel.Visible = True
            CBinWork.Visible = True
            CBRLabel.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Clicking the item already loaded, whose text equals MyNoteNumber, deselects it and clears
    ''' both fields, so a second click works as a toggle. No selection, or a numeric item equal to
    ''' 0, also clears them.
    ''' </summary>
    Private Sub NoteBox_Click(ByVal sender As Object, ByVal e As EventArgs) Handles NoteBox.Click
        If NoteBox.SelectedItem Is Nothing OrElse (IsNumeric(NoteBox.SelectedItem) AndAlso NoteBox.SelectedItem = 0) Then
            NoteText.Text = ""
            MyNoteNumber.Text = ""
            Exit Sub
        End If
        If MyNoteNumber.Text = NoteBox.SelectedItem Then
            NoteBox.SelectedItem = Nothing
            NoteText.Text = ""
            MyNoteNumber.Text = ""
        Else
            ReadNote()
        End If
    End Sub

    ''' <summary>
    ''' Loads the file named after the selected item into NoteText. On failure the file is closed,
    ''' the text is cleared and the error is logged, while MyNoteNumber keeps the selected name.
    ''' </summary>
    Public Sub ReadNote()
        Dim NoteX As String
        NoteX = ""
        Try
            ' Setting the number first fires MyNoteNumber_TextChanged. Because the number now
            ' equals the selection, that handler hides NoteSave and Note2IVR.
            MyNoteNumber.Text = NoteBox.SelectedItem
            FileOpen(12, NotePath & MyNoteNumber.Text & ".txt", OpenMode.Input)
            ' The loop body runs once before EOF is tested.
            Do
                ' LineInput drops the line break; it is put back between the lines.
                NoteX = NoteX & LineInput(12)
                If Not EOF(12) Then NoteX = NoteX & vbCrLf
            Loop Until EOF(12)
            ' If the loaded text differs from what was shown, NoteText_TextChanged fires and shows
            ' NoteSave again.
            NoteText.Text = NoteX
            FileClose(12)
        Catch ex As Exception
            FileClose(12)
            NoteText.Text = ""
            FileOpen(99, Pfad & "telbeZas_Event_Log.txt", OpenMode.Append)
            PrintLine(99, Now & " Error:" & Str(Err.Number) & " <in Readnote>")
            FileClose(99)
        End Try
    End Sub

    ''' <summary>
    ''' Reacts only while myNotesON is set.
    ''' </summary>
    Private Sub LTC01_Click(ByVal sender As Object, ByVal e As EventArgs) Handles LTC01.Click
        If myNotesON Then
            Shownote()
        End If
    End Sub

    ''' <summary>
    ''' Entering the note text calls Verstecken and leaving it calls Darstellen, so the two calls
    ''' bracket each edit.
    ''' </summary>
    Private Sub NoteText_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NoteText.GotFocus
        Verstecken()
    End Sub

    Private Sub NoteText_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NoteText.LostFocus
        Darstellen()
    End Sub
    ''' <summary>
    ''' The digit filter runs first, and nothing is sent if no digits remain.
    ''' </summary>
    Private Sub Note2IVR_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Note2IVR.Click
        CheckAscII()
        If MyNoteNumber.Text = "" Then Exit Sub
        If MyNoteNumber.Text <> "" Then
            ' The message is "05", the number, ';', the CN text, ';', then the note with its line
            ' breaks as "%10". For example, 4711, "A1" and "hi" give "054711;A1;hi".
            SendToServer("05" & MyNoteNumber.Text & ";" & Konfig.CN.Text & ";" & Replace(Replace(NoteText.Text, vbCrLf, vbLf), vbLf, "%10"))
        End If
        ' Clearing NoteText first shows NoteSave through its handler. Clearing MyNoteNumber
        ' afterwards hides NoteSave again together with Notedelete and Note2IVR, so this order
        ' leaves them hidden.
        NoteText.Text = ""
        MyNoteNumber.Text = ""
    End Sub

    ''' <summary>
    ''' An empty number hides all three buttons. Otherwise Notedelete is shown, and NoteSave is
    ''' shown when nothing is selected or the number differs from the selection. For example,
    ''' selection "4711" with typed "4712" shows NoteSave. Note2IVR additionally needs CFCNT2 to be
    ''' visible.
    ''' </summary>
    Private Sub MyNoteNumber_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles MyNoteNumber.TextChanged
        If MyNoteNumber.Text = "" Then
            Notedelete.Visible = False
            NoteSave.Visible = False
            Note2IVR.Visible = False
            Exit Sub
        Else
            Notedelete.Visible = True
            If NoteBox.SelectedItem <> Nothing Then
                If MyNoteNumber.Text <> NoteBox.SelectedItem.ToString Then
                    NoteSave.Visible = True
                    If CFCNT2.Visible Then Note2IVR.Visible = True
                Else
                    NoteSave.Visible = False
                    Note2IVR.Visible = False
                End If
            Else
                NoteSave.Visible = True
                If CFCNT2.Visible Then Note2IVR.Visible = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' Any edit of the note shows NoteSave, and shows Note2IVR as well while CFCNT2 is visible.
    ''' </summary>
    Private Sub NoteText_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles NoteText.TextChanged
        NoteSave.Visible = True
        If CFCNT2.Visible Then Note2IVR.Visible = True
    End Sub
    ''' <summary>
    ''' The Lab_CBR labels follow Notedelete, and so follow whether a number is entered. Each label
    ''' is shown only when its Tag is non-empty, and all four are hidden together with Note2IVR.
    ''' </summary>
    Private Sub Notedelete_VisibleChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Notedelete.VisibleChanged
        If Notedelete.Visible = True Then
            If CFCNT2.Visible Then
                Note2IVR.Visible = True
                CBinWork.Visible = True
                CBRLabel.Visible = True
            End If
            If Lab_CBR1.Tag <> "" Then Lab_CBR1.Visible = True
            If Lab_CBR2.Tag <> "" Then Lab_CBR2.Visible = True
            If Lab_CBR3.Tag <> "" Then Lab_CBR3.Visible = True
            If Lab_CBR4.Tag <> "" Then Lab_CBR4.Visible = True
        Else
            Note2IVR.Visible = False
            Lab_CBR1.Visible = False
            Lab_CBR2.Visible = False
            Lab_CBR3.Visible = False
            Lab_CBR4.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' One handler serves all four labels and writes one "CN;note" line. Line breaks in the note
    ''' are written as they are, unlike the "%10" form that Note2IVR_Click sends. On failure the
    ''' fields keep their contents.
    ''' </summary>
    Private Sub Lab_CBR1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Lab_CBR1.Click, Lab_CBR2.Click, Lab_CBR3.Click, Lab_CBR4.Click
        Try
            If MyNoteNumber.Text = "" Then Exit Sub
            ' The Tag of the clicked label is used as a folder prefix and must end with a separator. Tag "D:\cb\" and
            ' number 4711 give "D:\cb\iQM_far_IVR4711" with no extension. Append mode means
            ' repeated clicks add lines.
            FileOpen(13, sender.Tag + "iQM_far_IVR" + MyNoteNumber.Text, OpenMode.Append)
            PrintLine(13, Konfig.CN.Text & ";" & NoteText.Text)
            FileClose(13)
            NoteText.Text = ""
            MyNoteNumber.Text = ""
        Catch ex As Exception
            FileClose(13)
            FileOpen(99, Pfad & "telbeZas_Event_Log.txt", OpenMode.Append)
            PrintLine(99, Now & " Error:" & Str(Err.Number) & " <CBR click>")
            FileClose(99)
        End Try
    End Sub

    ''' <summary>
    ''' Reads up to 20 "key;text" pairs from sIVR.txt under Pfad into slots 1 to 20 of DTMFdigit and
    ''' DTMFtext and into the matching Konfig fields. Lines are split at the first ';', and the text
    ''' part is capped at 100 characters, so "1;Sales" fills slot 1 with "1" and "Sales".
    ''' </summary>
    Public Sub sIVRlesen()
        Dim DTMFdigitTemp As Integer
        Dim MyLine As String
        Dim MyX As String
        Dim MyY As String
        Dim i As Integer
        Try
            ' Without the file, the arrays and fields are left unchanged.
            If My.Computer.FileSystem.FileExists(Pfad & "sIVR.txt") = False Then Exit Sub
            FileOpen(91, Pfad & "sIVR.txt", OpenMode.Input)
            Do
                MyLine = LineInput(91)
                MyX = MyLine
                i = InStr(MyLine, ";")
                ' Lines without ';' are skipped and use no slot.
                If i > 0 Then
                    MyX = Mid(MyLine, 1, i - 1)
                    myY = Mid(MyLine, i + 1, 100)
                    ' The counter starts at 0, so the first pair lands at index 1 and index 0 is
                    ' never written here.
                    DTMFdigitTemp += 1
                    ' When a 21st pair is found the loop ends, and the file is still closed after
                    ' the loop.
                    If DTMFdigitTemp > 20 Then Exit Do
                    DTMFdigit(DTMFdigitTemp) = MyX
                    DTMFtext(DTMFdigitTemp) = myY
                    ' Slot n goes to DTMFtn for the key and DTMFxn for the text.
                    Select Case DTMFdigitTemp
                        Case 1
                            Konfig.DTMFt1.Text = MyX
                            Konfig.DTMFx1.Text = myY
                        Case 2
                            Konfig.DTMFt2.Text = MyX
                            Konfig.DTMFx2.Text = myY
                        Case 3
                            Konfig.DTMFt3.Text = MyX
                            Konfig.DTMFx3.Text = myY
                        Case 4
                            Konfig.DTMFt4.Text = MyX
                            Konfig.DTMFx4.Text = myY
                        Case 5
                            Konfig.DTMFt5.Text = MyX
                            Konfig.DTMFx5.Text = myY
                        Case 6
                            Konfig.DTMFt6.Text = MyX
                            Konfig.DTMFx6.Text = myY
                        Case 7
                            Konfig.DTMFt7.Text = MyX
                            Konfig.DTMFx7.Text = myY
                        Case 8
                            Konfig.DTMFt8.Text = MyX
                            Konfig.DTMFx8.Text = myY
                        Case 9
                            Konfig.DTMFt9.Text = MyX
                            Konfig.DTMFx9.Text = myY
                        Case 10
                            Konfig.DTMFt10.Text = MyX
                            Konfig.DTMFx10.Text = myY
                        Case 11
                            Konfig.DTMFt11.Text = MyX
                            Konfig.DTMFx11.Text = myY
                        Case 12
                            Konfig.DTMFt12.Text = MyX
                            Konfig.DTMFx12.Text = myY
                        Case 13
                            Konfig.DTMFt13.Text = MyX
                            Konfig.DTMFx13.Text = myY
                        Case 14
                            Konfig.DTMFt14.Text = MyX
                            Konfig.DTMFx14.Text = myY
                        Case 15
                            Konfig.DTMFt15.Text = MyX
                            Konfig.DTMFx15.Text = myY
                        Case 16
                            Konfig.DTMFt16.Text = MyX
                            Konfig.DTMFx16.Text = myY
                        Case 17
                            Konfig.DTMFt17.Text = MyX
                            Konfig.DTMFx17.Text = myY
                        Case 18
                            Konfig.DTMFt18.Text = MyX
                            Konfig.DTMFx18.Text = myY
                        Case 19
                            Konfig.DTMFt19.Text = MyX
                            Konfig.DTMFx19.Text = myY
                        Case 20
                            Konfig.DTMFt20.Text = MyX
                            Konfig.DTMFx20.Text = myY
                    End Select
                End If
            Loop Until EOF(91)
            FileClose(91)
        Catch ex As Exception
            FileClose(91)
            FileOpen(99, Pfad & "telbeZas_Event_Log.txt", OpenMode.Append)
            PrintLine(99, Now & " Error:" & Str(Err.Number) & " <in Read sIVR>")
            FileClose(99)
        End Try
    End Sub
#End Region
End Class
