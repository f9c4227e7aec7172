''' <summary>
''' Builds a grid of configurable buttons from the shared table KeyTab and, on a click, sends a
''' button's stored value to the server through Form1.SendToServer together with Konfig.CN.Text.
''' LadeKeyInTab fills the table from a per-name private file and a shared public file, in the order
''' chosen by PubFirst, and reads the buttons-per-line setting from a third file. Berechne_Breite
''' then fits that count to the screen and InitButtons creates the buttons. A setup panel toggled by
''' GoKonfig edits the table through a list and text fields and sets SetupDone; closing the panel
''' saves with SaveKeyInXML, reloads and rebuilds. The header label drags the form, and the form's
''' position is written to a file when it is disposed.
''' </summary>
Public Class BCconf
    ''' <summary>
    ''' Rows 1 to 500 hold one entry each, and row 0 column 0 holds the row count as text. Columns:
    ''' 0 row number, 1 long name (list entry and tooltip), 2 and 3 the two caption lines, 4 the
    ''' value sent on click, 5 and 6 "ON" for group 1 or 2, 7 stored and saved as read, 8 empty for
    ''' public entries or the owning Konfig.CN.Text for private ones.
    ''' </summary>
    Public Shared KeyTab(500, 8) As String
    Public DeltaS As Integer
    Public DeltaM As Integer
    Public mouseOffset As Point
    Public NumKeys As Integer
    Public NumLines As Integer
    Public maxX As Integer
    Public maxY As Integer
    ''' <summary>
    ''' Row in KeyTab of the entry selected in KeyList, or 0 when none matches; AddItemBut_Click
    ''' updates this row in place.
    ''' </summary>
    Public KeyItem As Integer
    Public NumOverflow As Boolean
    ''' <summary>
    ''' Scratch caption lines: callers set them before calling FLineForm, which rewrites EZeile in
    ''' place.
    ''' </summary>
    Public Shared EZeile As String
    Public Shared ZZeile As String
    ''' <summary>
    ''' Set by every edit in the setup panel; GoKonfig_Click saves and reloads only while it is
    ''' True, then clears it.
    ''' </summary>
    Public Shared SetupDone As Boolean
    ''' <summary>
    ''' Next-row counter shared by both loaders, so entries from the second file continue after
    ''' those from the first; LadeKeyInTab resets it to 0 and then stores it as the row count.
    ''' </summary>
    Public Shared vlc As Integer

    Public Sub New()
        InitializeComponent()
        ' Pressing on the header records the grab offset that Ueberschrift_MouseMove uses while
        ' dragging.
        AddHandler Ueberschrift.MouseDown, AddressOf Ueberschrift_MouseDown1
    End Sub

    Private Sub Button_Click(sender As Object, e As System.EventArgs) Handles SKonfig.Click
        Dim AB As String

        ' Only the trimmed Tag, column 4 of the entry, is sent; a blank value sends nothing.
        AB = LTrim(RTrim(sender.tag))
        If AB = "" Then
            Exit Sub
        End If
        ' The length is padded to two digits, so a Tag of "12345" is sent as the fixed prefix,
        ' then "05", then "12345", then the name; a value of 100 or more characters gives three
        ' digits.
        Form1.SendToServer("71RR" & Len(AB).ToString("00") & AB & Konfig.CN.Text)
    End Sub
    ''' <summary>
    ''' Buttons are 75 by 50 on a 77 by 52 pitch, the first row starting 55 pixels down below the
    ''' header. Index 0 of Cha is left empty so that button q matches KeyTab row q.
    ''' </summary>
    Private Sub InitButtons(ByVal NumKeys As Integer, NumProLines As Integer, ByVal maxHE As Integer)
        Eraser()
        If NumKeys = 0 Then NumKeys = 1
        Dim Cha(NumKeys) As Button
        Dim Zeile As Integer = 0
        Dim Linie As Integer = 0
        Dim Font As New Font("Arial", 9)
        Try
            For q = 1 To NumKeys
                Cha(q) = New Button
                EZeile = KeyTab(q, 2)
                ZZeile = KeyTab(q, 3)
                FLineForm()
                With Cha(q)
                    .Name = "ZT" & q.ToString
                    ' Zeile is the column and Linie the row, so with 4 per line the sixth button
                    ' lands at column 1, row 1: (79, 107).
                    .Location = New Point(2 + Zeile * 77, 52 + 3 + Linie * 52)
                    .Size = New Size(75, 50)
                    .ForeColor = Color.White
                    ' The two lines are joined with no separator.
                    .Text = EZeile & ZZeile
                    .Tag = KeyTab(q, 4)
                    .Font = Font
                    .FlatStyle = FlatStyle.Flat
                    .FlatAppearance.BorderSize = 4
                    .FlatAppearance.BorderColor = Color.DarkGray
                    ' Public entries, column 8 empty, get the darker colour, the same one
                    ' PublicMy_CheckedChanged shows in the preview.
                    If KeyTab(q, 8) = "" Then
                        .BackColor = Color.DimGray
                    Else
                        .BackColor = Color.Gray
                    End If
                    If KeyTab(q, 5) = "ON" And Glim1.Visible = True Then
                        .FlatAppearance.BorderColor = Color.GreenYellow
                    End If
                    ' Checked after the group 1 test, so an entry flagged for both groups shows
                    ' blue while both highlights are visible.
                    If KeyTab(q, 6) = "ON" And Glim2.Visible = True Then .FlatAppearance.BorderColor = Color.Blue
                End With
                Me.Controls.Add(Cha(q))
                AddHandler Cha(q).Click, AddressOf Button_Click
                ToolTip1.SetToolTip(Cha(q), KeyTab(q, 1) & " " & KeyTab(q, 4))
                Zeile += 1
                ' Wraps to a new row after NumProLines buttons and stops adding once the row index
                ' passes maxHE, which Berechne_Breite passes in as the line count.
                If Zeile >= NumProLines Then
                    Zeile = 0
                    Linie += 1
                    If Linie > maxHE Then Exit Sub
                End If
            Next
        Catch ex As Exception
            Debug.WriteLine(ex.ToString)
        End Try
    End Sub
    Public Sub NeuAufbauen()

        Try
            Eraser()
            ' Val turns a missing or non-numeric count into 0, which Berechne_Breite raises to 1.
            Berechne_Breite(Val(KeyTab(0, 0)), Val(ProZeile.Text))
        Catch ex As Exception
            Debug.WriteLine(ex.ToString)
        End Try
    End Sub


    ''' <summary>
    ''' Fits the requested buttons per line into the work area of the screen the form is on, derives
    ''' the line count, and sizes the form before building the buttons. VB "/" divides in floating
    ''' point and the result is rounded when stored in an Integer, hence the round-up tests after
    ''' each division.
    ''' </summary>
    Private Sub Berechne_Breite(ByVal NumKeys As Integer, ByVal NumProLines As Integer)
        Dim Lines As Integer
        Dim Komparator As Integer
        Dim maxHE As Integer
        Dim maxWI As Integer
        Try
            If NumProLines > NumKeys Then NumProLines = NumKeys
            If NumProLines < 2 Then NumLines = 2
            If NumKeys < 1 Then NumKeys = 1
            If NumProLines < 1 Then NumProLines = 1
            ' When the first listed screen is primary, the fallback is the second screen if one
            ' exists, else the first; otherwise it is the first listed, non-primary screen.
            If Screen.AllScreens(0).Primary Then
                Komparator = Math.Min(1, Screen.AllScreens.Length - 1)
            Else
                Komparator = 0
                With Screen.AllScreens(1)
                End With
            End If
            ' Only the form's top-left corner decides which screen's size applies.
            If Screen.PrimaryScreen.WorkingArea.Contains(Me.Location) Then
                maxWI = Screen.PrimaryScreen.WorkingArea.Width
            Else
                maxWI = Screen.AllScreens(Komparator).WorkingArea.Width
            End If
            ' Whole button columns that fit after one column's margin: a 1920-wide area gives
            ' (1920-77)/77 = 23.9, stored as 24.
            maxWI = (maxWI - 77) / 77
            If NumProLines > maxWI Then NumProLines = maxWI
            If Screen.PrimaryScreen.WorkingArea.Contains(Me.Location) Then
                maxHE = Screen.PrimaryScreen.WorkingArea.Height
            Else
                maxHE = Screen.AllScreens(Komparator).WorkingArea.Height
            End If
            maxHE = (maxHE - 52) / 52

            ' Ceiling division: 10 keys at 4 per line gives 2.5, which rounds to 2; 2*4 < 10, so
            ' Lines becomes 3.
            Lines = NumKeys / NumProLines
            If Lines * NumProLines < NumKeys Then Lines += 1
            ' Too tall for the screen: lines are capped at the maximum and the width grows to hold
            ' every key. If even the widest row cannot, NumOverflow is set and the width is
            ' capped; the line count is then recomputed and InitButtons stops at the cap.
            If Lines > maxHE Then
                Lines = maxHE
                NumProLines = NumKeys / Lines
                If Lines * NumProLines < NumKeys Then NumProLines += 1
                If NumProLines > maxWI Then
                    NumOverflow = True
                    NumProLines = maxWI
                End If
                Lines = NumKeys / NumProLines
                If Lines * NumProLines < NumKeys Then
                    Lines += 1
                End If
            End If
            ' 52 pixels for the header band plus 52 per line, and 2 pixels of margin on each
            ' dimension.
            Komparator = 52 + 52 * Lines
            Me.Height = Komparator + 2
            Me.Width = (NumProLines * 77) + 2
            Ueberschrift.Width = Me.Width

            InitButtons(NumKeys, NumProLines, Lines)
        Catch ex As Exception
            Debug.WriteLine(ex.ToString)
        End Try
    End Sub
    Private Sub Ueberschrift_MouseMove(ByVal sender As Object, _
            ByVal e As System.Windows.Forms.MouseEventArgs) _
            Handles Ueberschrift.MouseMove
        Dim CurPos As Point
        If e.Button = Windows.Forms.MouseButtons.Left Then
            CurPos = MousePosition
            ' mouseOffset is the negated grab point inside the form, so adding it to the cursor
            ' keeps that point under the pointer.
            CurPos.Offset(mouseOffset.X, mouseOffset.Y)
            Location = CurPos
        End If
    End Sub
    Private Sub Ueberschrift_MouseDown1(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        ' e is relative to the header, so the header's own Left and Top are added to get the grab
        ' point in form coordinates.
        mouseOffset = New Point(-e.X - Ueberschrift.Left, -e.Y - Ueberschrift.Top)
    End Sub
    Private Sub Eraser()

        ' Walks backwards because RemoveAt shifts later controls down. Any Button whose name
        ' contains "ZT" anywhere is removed, not just the generated ones.
        For q As Integer = Me.Controls.Count - 1 To 0 Step -1
            If TypeOf Controls(q) Is Button And InStr(Controls(q).Name, "ZT") > 0 Then
                Controls.RemoveAt(q)
            End If
        Next
    End Sub
    ''' <summary>
    ''' Toggles the setup panel. Closing it saves and reloads only when something changed, then
    ''' rebuilds the grid; opening it reloads the table from disk, discarding unsaved edits, and
    ''' grows the form to fit the panel.
    ''' </summary>
    Private Sub GoKonfig_Click(sender As Object, e As System.EventArgs) Handles GoKonfig.Click
        If SetupGB.Visible = True Then
            SetupGB.Visible = False
            If SetupDone Then
                SetupDone = False
                ' The reload after saving drops rows cleared by DelItem, since SaveKeyInXML does
                ' not write them.
                SaveKeyInXML()
                LadeKeyInTab()
            End If
            NeuAufbauen()
            Vis1.Enabled = True
            Vis2.Enabled = True
        Else
            SetupGB.Visible = True
            LadeKeyInTab()
            If Me.Width < SetupGB.Width + 25 Then Me.Width = SetupGB.Width + 25
            If Me.Height < SetupGB.Height + 60 Then Me.Height = SetupGB.Height + 60
            Ueberschrift.Width = Me.Width
            Vis1.Enabled = False
            Vis2.Enabled = False
        End If
    End Sub

    Private Sub DemoAkt()
        ' Semicolons separate fields in the key files, so they are replaced here to keep a saved
        ' line splitting into the right columns.
        Longname.Text = Longname.Text.Replace(";", ",")
        Number.Text = Number.Text.Replace(";", ",")
        EZeile = fLine.Text
        ZZeile = Sline.Text
        FLineForm()
        SKonfig.Text = EZeile & ZZeile
        ToolTip1.SetToolTip(SKonfig, Longname.Text & " " & Number.Text)
    End Sub
    ''' <summary>
    ''' Works on the shared EZeile, so callers must set it first; only the first line is uppercased.
    ''' </summary>
    Public Sub FLineForm()
        EZeile = Replace(EZeile, ";", ",")
        EZeile = UCase(EZeile)
    End Sub
    Private Sub TextBox2_TextChanged(sender As Object, e As System.EventArgs) Handles fLine.TextChanged
        DemoAkt()
    End Sub
    Private Sub Sline_TextChanged(sender As Object, e As System.EventArgs) Handles Sline.TextChanged
        DemoAkt()
    End Sub
    Private Sub Number_TextChanged(sender As Object, e As System.EventArgs) Handles Number.TextChanged
        DemoAkt()
    End Sub
    Private Sub Longname_TextChanged(sender As Object, e As System.EventArgs) Handles Longname.TextChanged
        DemoAkt()
    End Sub
    Private Sub Group1_CheckedChanged(sender As Object, e As System.EventArgs) Handles Group1.CheckedChanged
        If Group1.Checked = True Then
            ' Unchecking Group2 runs its handler, which sets the grey border, so the green border
            ' is set after it.
            If Group2.Checked = True Then Group2.Checked = False
            SKonfig.FlatAppearance.BorderColor = Color.GreenYellow
        Else
            SKonfig.FlatAppearance.BorderColor = Color.DarkGray
        End If
    End Sub
    Private Sub Group2_CheckedChanged(sender As Object, e As System.EventArgs) Handles Group2.CheckedChanged
        If Group2.Checked = True Then
            If Group1.Checked = True Then Group1.Checked = False
            SKonfig.FlatAppearance.BorderColor = Color.Blue
        Else
            SKonfig.FlatAppearance.BorderColor = Color.DarkGray
        End If
    End Sub
    ''' <summary>
    ''' Appends a new row after the current count. Both the first line and the long name are
    ''' required, and past row 500 the index throws and the entry is dropped in the Catch.
    ''' </summary>
    Private Sub Additem()
        Try
            If fLine.Text = "" Or Longname.Text = "" Then Exit Sub
            NumKeys = Val(KeyTab(0, 0)) + 1
            KeyTab(0, 0) = NumKeys.ToString
            KeyTab(NumKeys, 0) = NumKeys.ToString
            KeyTab(NumKeys, 1) = Longname.Text
            KeyTab(NumKeys, 2) = fLine.Text
            KeyTab(NumKeys, 3) = Sline.Text
            KeyTab(NumKeys, 4) = Number.Text
            If Group1.Checked Then KeyTab(NumKeys, 5) = "ON" Else KeyTab(NumKeys, 5) = ""
            If Group2.Checked Then KeyTab(NumKeys, 6) = "ON" Else KeyTab(NumKeys, 6) = ""
            ' An entry marked public keeps column 8 empty; otherwise it is owned by the current
            ' name.
            If PublicMy.Checked Then KeyTab(NumKeys, 8) = "" Else KeyTab(NumKeys, 8) = Konfig.CN.Text
            KeyList.Items.Add(Longname.Text)
        Catch ex As Exception
            Debug.WriteLine(ex.ToString)
        End Try
    End Sub
    Private Sub DelKey_Click(sender As Object, e As System.EventArgs) Handles DelKey.Click
        DelItem()
        SetupDone = True
    End Sub
    ''' <summary>
    ''' Blanks every column of the selected row without shrinking the count; LoadKeyLIst then skips
    ''' it because Val of an empty column 0 is 0.
    ''' </summary>
    Private Sub DelItem()
        KeyItem = AktKey()
        If KeyItem = 0 Then Exit Sub
        Try
            For k As Integer = 0 To 8
                KeyTab(KeyItem, k) = ""
            Next
            LoadKeyLIst()
        Catch ex As Exception
            Debug.WriteLine(ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' Matches the selected text against column 1, so with duplicate long names the lowest row
    ''' wins. Returns 0 when nothing is selected.
    ''' </summary>
    Private Function AktKey() As Integer
        Dim retval As Integer = 0
        For i As Integer = 1 To Val(KeyTab(0, 0))
            If KeyTab(i, 1) = KeyList.SelectedItem Then
                retval = i
                Exit For
            End If

        Next
        Return retval
    End Function

    Private Sub LoadKeyLIst()
        Try
            KeyList.Text = ""
            Longname.Text = ""
            fLine.Text = ""
            Sline.Text = ""
            Number.Text = ""
            Group1.Checked = False
            Group2.Checked = False
            PublicMy.Checked = False
            KeyList.Items.Clear()
            ' Rows cleared by DelItem are skipped. Public entries are listed only when
            ' Konfig.PublicSD is checked, while any owned entry is listed whatever its owner.
            For i As Integer = 1 To Val(KeyTab(0, 0))
                If Val(KeyTab(i, 0)) <> 0 Then
                    If KeyTab(i, 8) = "" Then
                        If Konfig.PublicSD.Checked = True Then KeyList.Items.Add(KeyTab(i, 1))
                    Else
                        KeyList.Items.Add(KeyTab(i, 1))
                    End If

                End If
            Next

        Catch ex As Exception
            Debug.WriteLine(ex.ToString)
        End Try
    End Sub

    Private Sub KeyList_SelectedIndexChanged(sender As Object, e As System.EventArgs) Handles KeyList.SelectedIndexChanged
        Try
            KeyItem = 0
            KeyItem = AktKey()

            If KeyItem > 0 Then
                NumKeys = Val(KeyTab(KeyItem, 0))
                Longname.Text = KeyTab(KeyItem, 1)
                fLine.Text = KeyTab(KeyItem, 2)
                Sline.Text = KeyTab(KeyItem, 3)
                Number.Text = KeyTab(KeyItem, 4)
                If KeyTab(KeyItem, 5) = "ON" Then Group1.Checked = True Else Group1.Checked = False
                If KeyTab(KeyItem, 6) = "ON" Then Group2.Checked = True Else Group2.Checked = False
                If KeyTab(KeyItem, 8) = "" Then PublicMy.Checked = True Else PublicMy.Checked = False
            End If
        Catch ex As Exception
            Debug.WriteLine(ex.ToString)
        End Try
    End Sub

    Private Sub AddItemBut_Click(sender As Object, e As System.EventArgs) Handles AddItemBut.Click
        Try
            ' If the selected entry's name is unchanged, that row is updated in place; any other
            ' non-empty name, or a first line alone, adds a new entry instead.
            If KeyList.SelectedItem = Longname.Text And (Longname.Text <> "") Then
                KeyTab(KeyItem, 1) = Longname.Text
                KeyTab(KeyItem, 2) = fLine.Text
                KeyTab(KeyItem, 3) = Sline.Text
                KeyTab(KeyItem, 4) = Number.Text
                If Group1.Checked Then KeyTab(KeyItem, 5) = "ON" Else KeyTab(KeyItem, 5) = ""
                If Group2.Checked Then KeyTab(KeyItem, 6) = "ON" Else KeyTab(KeyItem, 6) = ""
                If PublicMy.Checked Then KeyTab(KeyItem, 8) = "" Else KeyTab(KeyItem, 8) = Konfig.CN.Text
            ElseIf (Longname.Text <> "") Or (fLine.Text <> "") Then
                ' Additem needs a long name, so the first line stands in for a missing one.
                If Longname.Text = "" Then Longname.Text = fLine.Text
                Additem()
                KeyList.Text = ""
                Longname.Text = ""
                fLine.Text = ""
                Sline.Text = ""
                Number.Text = ""
                Group1.Checked = False
                Group2.Checked = False
                PublicMy.Checked = False
            End If
            SetupDone = True
        Catch ex As Exception
            Debug.WriteLine(ex.ToString)
        End Try
    End Sub
    ''' <summary>
    ''' Reads the current name's private file. Each line is cut at semicolons into up to 9 columns,
    ''' and any text after the last semicolon goes to the next column.
    ''' </summary>
    Public Sub LoadPrivateKeys()
        Dim LineText As String
        Dim First As Boolean
        Dim elc As Integer
        Try
            If My.Computer.FileSystem.FileExists(Konfig.SpeedPath.Text & "telbeZa_SD_" & CleanFilename(Konfig.CN.Text, "_") & ".txt") Then
                FileOpen(1, Konfig.SpeedPath.Text & "telbeZa_SD_" & CleanFilename(Konfig.CN.Text, "_") & ".txt", OpenMode.Input)
                First = True

                Do
                    Try

                        LineText = LineInput(1)

                    Catch ex As Exception
                        Exit Do
                    End Try

                    ' First is True only after the previous line gave at least one field, so a
                    ' line with no semicolon does not take a row and the next line reuses it.
                    If First = True Then vlc += 1

                    First = False
                    For elc = 0 To 8
                        If InStr(LineText, ";") Then
                            First = True
                            KeyTab(vlc, elc) = Mid(LineText, 1, InStr(LineText, ";") - 1)
                            ' The remainder after each semicolon is limited to 199 characters.
                            LineText = Mid(LineText, InStr(LineText, ";") + 1, 199)
                        Else
                            If First = False Then
                                Exit For
                            Else
                                KeyTab(vlc, elc) = LineText
                                Exit For
                            End If

                        End If
                    Next
                Loop Until EOF(1)
                FileClose(1)
            End If
        Catch ex As Exception
            FileClose(1)
            If Err().Number <> 0 Then
                FileOpen(99, Form1.Pfad & "telbeZas_Event_Log.txt", OpenMode.Append, OpenAccess.ReadWrite)
                PrintLine(99, CStr(Now) & " Warning:" & Str(Err().Number) & " <error in Loading Private Keys")
                FileClose(99)
            End If
        End Try
    End Sub
    ''' <summary>
    ''' Same line format as LoadPrivateKeys, but text after the last semicolon is not stored; for
    ''' public rows written by SaveKeyInXML that is the empty column 8.
    ''' </summary>
    Public Sub LoadPublicKeys()
        Dim LineText As String
        Dim First As Boolean
        Dim elc As Integer
        Try
            First = True
            If My.Computer.FileSystem.FileExists(Konfig.SpeedPath.Text & "telbeZa_SD_Public.txt") Then
                FileOpen(1, Konfig.SpeedPath.Text & "telbeZa_SD_Public.txt", OpenMode.Input)
                Do
                    Try
                        LineText = LineInput(1)

                    Catch ex As Exception
                        Exit Do
                    End Try
                    If First = True Then vlc += 1
                    First = False
                    For elc = 0 To 8
                        If InStr(LineText, ";") = 0 Then
                            Exit For
                        ElseIf InStr(LineText, ";") > 0 Then
                            First = True
                            KeyTab(vlc, elc) = Mid(LineText, 1, InStr(LineText, ";") - 1)
                            LineText = Mid(LineText, InStr(LineText, ";") + 1, 199)
                        End If

                    Next
                Loop Until EOF(1)
                FileClose(1)
            End If
        Catch ex As Exception
            FileClose(1)
            If Err().Number <> 0 Then
                FileOpen(99, Form1.Pfad & "telbeZas_Event_Log.txt", OpenMode.Append, OpenAccess.ReadWrite)
                PrintLine(99, CStr(Now) & " Warning:" & Str(Err().Number) & " <error in Loading Public Keys")
                FileClose(99)
            End If

        End Try
    End Sub
    ''' <summary>
    ''' Rebuilds KeyTab from disk. The settings file gives buttons per line on its first line and
    ''' "ON" on its second to load public entries first; a missing or short file falls back to 1 and
    ''' private-first.
    ''' </summary>
    Public Sub LadeKeyInTab()
        Try
            If My.Computer.FileSystem.FileExists(Konfig.SpeedPath.Text & "telbeZa_SD_" & CleanFilename(Konfig.CN.Text, "_") & "PL.txt") Then
                ' Handle 1 is closed first because every file routine here reuses it.
                FileClose(1)
                FileOpen(1, Konfig.SpeedPath.Text & "telbeZa_SD_" & CleanFilename(Konfig.CN.Text, "_") & "PL.txt", OpenMode.Input)
                Try
                    ProZeile.Text = LineInput(1)
                    If LineInput(1) = "ON" Then PubFirst.Checked = True Else PubFirst.Checked = False
                Catch ex As Exception
                    ProZeile.Text = "1"
                    PubFirst.Checked = False
                End Try
            Else
                ProZeile.Text = "1"
                PubFirst.Checked = False
            End If
            FileClose(1)
            ' Clears every entry before loading, so rows no longer in either file disappear.
            ReDim KeyTab(500, 8)
            vlc = 0
            If PubFirst.Checked = True Then
                LoadPublicKeys()
                LoadPrivateKeys()
            Else
                LoadPrivateKeys()
                LoadPublicKeys()
            End If

            ' The count comes from rows read, while column 0 of each row keeps the number stored
            ' in the file.
            KeyTab(0, 0) = vlc.ToString
            LoadKeyLIst()
        Catch ex As Exception
            FileClose(1)
            If Err().Number <> 0 Then
                FileOpen(99, Form1.Pfad & "telbeZas_Event_Log.txt", OpenMode.Append, OpenAccess.ReadWrite)
                PrintLine(99, CStr(Now) & " Warning:" & Str(Err().Number) & " <error in Loading Keys")
                FileClose(99)
            End If
            LoadKeyLIst()
        End Try
    End Sub
    ''' <summary>
    ''' Writes the entries as semicolon-separated text, not XML. Rows owned by the current name go
    ''' to the private file and public rows to the shared file; rows owned by any other name are
    ''' written to neither.
    ''' </summary>
    Private Sub SaveKeyInXML()
        Dim i As Integer
        Try
            FileOpen(1, Konfig.SpeedPath.Text & "telbeZa_SD_" & CleanFilename(Konfig.CN.Text, "_") & ".txt", OpenMode.Output)
            For i = 1 To Val(KeyTab(0, 0))
                If Val(KeyTab(i, 0)) > 0 And KeyTab(i, 1) <> "" Then
                    If KeyTab(i, 8) = Konfig.CN.Text Then
                        PrintLine(1, KeyTab(i, 0) & ";" & KeyTab(i, 1) & ";" & KeyTab(i, 2) & ";" & KeyTab(i, 3) & ";" & KeyTab(i, 4) _
                                  & ";" & KeyTab(i, 5) & ";" & KeyTab(i, 6) & ";" & KeyTab(i, 7) & ";" & KeyTab(i, 8))
                    End If
                End If
            Next
            FileClose(1)
            FileOpen(1, Konfig.SpeedPath.Text & "telbeZa_SD_Public.txt", OpenMode.Output)
            For i = 1 To Val(KeyTab(0, 0))
                If Val(KeyTab(i, 0)) > 0 And KeyTab(i, 1) <> "" Then
                    If KeyTab(i, 8) = "" Then
                        PrintLine(1, KeyTab(i, 0) & ";" & KeyTab(i, 1) & ";" & KeyTab(i, 2) & ";" & KeyTab(i, 3) & ";" & KeyTab(i, 4) _
                                  & ";" & KeyTab(i, 5) & ";" & KeyTab(i, 6) & ";" & KeyTab(i, 7) & ";" & KeyTab(i, 8))

                    End If
                End If
            Next
            FileClose(1)
            FileOpen(1, Konfig.SpeedPath.Text & "telbeZa_SD_" & CleanFilename(Konfig.CN.Text, "_") & "PL.txt", OpenMode.Output)
            ' A blank or zero per-line value is saved as 1.
            If Val(ProZeile.Text) = 0 Then ProZeile.Text = "1"
            PrintLine(1, ProZeile.Text)
            If PubFirst.Checked = True Then PrintLine(1, "ON") Else PrintLine(1, "")
            FileClose(1)
        Catch ex As Exception
            FileClose(1)
            If Err().Number <> 0 Then
                FileOpen(99, Form1.Pfad & "telbeZas_Event_Log.txt", OpenMode.Append, OpenAccess.ReadWrite)
                PrintLine(99, CStr(Now) & " Warning:" & Str(Err().Number) & " <error in Saving Keys")
                FileClose(99)
            End If
        End Try
    End Sub
    ''' <summary>
    ''' Records the form's screen position, X on the first line and Y on the second.
    ''' </summary>
    Private Sub BCconf_Disposed(sender As Object, e As System.EventArgs) Handles Me.Disposed
        FileClose(88)
        FileOpen(88, Form1.Pfad & "iQMkeyPos.txt", OpenMode.Output)
        PrintLine(88, Me.Location.X)
        PrintLine(88, Me.Location.Y)
        FileClose(88)
    End Sub

    ''' <summary>
    ''' Toggles the group 1 highlight and rebuilds so the border colours follow; Vis2_Click does the
    ''' same for group 2.
    ''' </summary>
    Private Sub Vis1_Click(sender As Object, e As System.EventArgs) Handles Vis1.Click
        If Glim1.Visible = False Then Glim1.Visible = True Else Glim1.Visible = False
        Berechne_Breite(Val(KeyTab(0, 0)), Val(ProZeile.Text))
    End Sub

    Private Sub Vis2_Click(sender As Object, e As System.EventArgs) Handles Vis2.Click
        If Glim2.Visible = False Then Glim2.Visible = True Else Glim2.Visible = False
        Berechne_Breite(Val(KeyTab(0, 0)), Val(ProZeile.Text))
    End Sub

    ''' <summary>
    ''' Goes through GoKonfig_Click so leaving setup saves and rebuilds the same way.
    ''' </summary>
    Private Sub ExitBut_Click(sender As Object, e As System.EventArgs) Handles ExitBut.Click
        GoKonfig.PerformClick()
    End Sub
    ''' <summary>
    ''' Replaces characters not allowed in Windows file names with sChar, using a late-bound
    ''' VBScript RegExp object: "A/B:C" with "_" becomes "A_B_C". sChar defaults to empty, which
    ''' removes them.
    ''' </summary>
    Public Function CleanFilename(ByVal sFilename As String, Optional ByVal sChar As String = "") As String
        Dim oRegEx As Object
        oRegEx = CreateObject("vbscript.regexp")
        With oRegEx
            .IgnoreCase = True
            .Global = True
            .MultiLine = True
            ' "^" is not first in the class, so it is matched as a literal character.
            .Pattern = "[\\/:?*^""<>|]"
            CleanFilename = .Replace(sFilename, sChar)
        End With
        oRegEx = Nothing
    End Function
    Private Sub PublicMy_CheckedChanged(sender As Object, e As System.EventArgs) Handles PublicMy.CheckedChanged
        If PublicMy.Checked Then SKonfig.BackColor = Color.DimGray Else SKonfig.BackColor = Color.Gray

    End Sub
    Private Sub PubFirst_Click(sender As Object, e As System.EventArgs) Handles PubFirst.Click
        SetupDone = True
    End Sub

    ''' <summary>
    ''' Also fires when LadeKeyInTab assigns a different value, so loading can mark the setup as
    ''' changed.
    ''' </summary>
    Private Sub ProZeile_TextChanged(sender As Object, e As System.EventArgs) Handles ProZeile.TextChanged
        SetupDone = True
    End Sub
End Class
