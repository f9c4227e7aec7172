Public Class Agenten

    ''' <summary>
    ''' Compared for equality with the GetAsyncKeyState result, so only this exact value counts as a
    ''' fresh key press.
    ''' </summary>
    Public Const KeyPressed As Int32 = -32767

    Public mouseOffset As Point
    Public mausmem As Point
    Public Mausblock As Boolean

    Private Sub listview1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListView1.MouseDown
        Dim item As ListViewItem
        Dim m, wide, maint As Integer
        Dim p, xcor As Point
        Dim q As Size

        If e.Button = Windows.Forms.MouseButtons.Left AndAlso e.Clicks = 2 Then 'Mouse Doupleclick abfangen und weiterleiten zur Coil Status Cirlce

' From here any runtime error skips to the next statement, so a failed lookup or send is silent.
On Error Resume Next

            If sender.SelectedIndices.Count > 0 Then   ' x Koordinations abgleich Position Spaltenanfang und Pointer

                p = Me.PointToClient(MousePosition) 'Punkt der Maus/Pointer umrechnen zur Pos von control
                ' Subtracting the list's position turns form client coordinates into list
                ' coordinates.
                q = New Size(sender.Left, sender.Top) ' Countrol Spalten einzelne Spalten Grenzen abrufem; left ort, Tol Position
                xcor = Point.Subtract(p, q) ' x Koordinante von Maus der Angeklickten Zele bestimmen
                ' MultiSelect is off and the count was checked, so index 0 is the only selection.
                maint = sender.SelectedIndices(0) ' aktuell angeklickte Zeile

                For m = 0 To sender.Columns.Count - 1 ' durchlauf (ittaration0 der Spalten Vom ListView
                    ' wide starts at 0 and adds each column's width, and the strict comparisons
                    ' mean a click exactly on a column border matches no column. Example: widths
                    ' 100 and 80, x = 130 lies in column 1 (100 < 130 < 180), which has no case
                    ' and sends nothing.
                    If xcor.X > wide And xcor.X < (wide + sender.Columns(m).Width) Then ' Abfrage ob Mausposion/Pointer innerhalb der aktuellen Zelle und Breite von Aktuelle Spalte
                        Select Case m
                            Case 0


                                'Status request
                                If sender.Items(maint).SubItems(m).Text <> "" And Konfig.CN.Text <> "" Then
                                    ' The circle text is prefixed with its length as two digits,
                                    ' e.g. "ABCDE" goes out as "05ABCDE"; text over 99 characters
                                    ' gives three digits.
                                    Form1.SendToServer("71RR" + Len(sender.Items(maint).SubItems(m).Text).ToString("00") + sender.Items(maint).SubItems(m).Text + Konfig.CN.Text) ' send coilstatus request with circle is for

                                End If

                            Case 2  'Logouth
                                'if log logouth check then send logouth request

                                If Konfig.LogOther.Checked = True Then
                                    ' A first character "N" sends a login, anything else a logout,
                                    ' with the agent id from column 1.
                                    If Mid(sender.Items(maint).SubItems(2).Text, 1, 1) = "N" Then  'logged in send logged in

                                        If Not Form1.MasterBetrieb Then

                                            Form1.SendToServer("10" + sender.Items(maint).SubItems(1).Text + "&#" + Form1.MQueue)
                                        Else
                                            ' In master mode the codes are 12/13 for the main
                                            ' queue, while column 3 uses 10/11 for the second
                                            ' queue; keep both cases in step when changing them.
                                            Form1.MSendToServer("12" + sender.Items(maint).SubItems(1).Text + "&#" + Form1.MQueue)

                                        End If

                                    Else 'send log out
                                        If Not Form1.MasterBetrieb Then

                                            Form1.SendToServer("11" + sender.Items(maint).SubItems(1).Text + "&#" + Form1.MQueue)
                                        Else

                                            Form1.MSendToServer("13" + sender.Items(maint).SubItems(1).Text + "&#" + Form1.MQueue)
                                        End If

                                    End If

                                End If
                            Case 3  'Logouth

                                ' The second queue is only touched when it exists on this client.
                                If Konfig.LogOther.Checked = True And Form1.SWQexist = True Then

                                    If Mid(sender.Items(maint).SubItems(3).Text, 1, 1) = "N" Then  'logged in send logged in

                                        If Not Form1.MasterBetrieb Then
                                            Form1.SendToServer("12" + sender.Items(maint).SubItems(1).Text + "&#" + Form1.SQueue)
                                        Else
                                            Form1.MSendToServer("10" + sender.Items(maint).SubItems(1).Text + "&#" + Form1.SQueue)

                                        End If

                                    Else 'send log out
                                        If Not Form1.MasterBetrieb Then
                                            Form1.SendToServer("13" + sender.Items(maint).SubItems(1).Text + "&#" + Form1.SQueue)
                                        Else

                                            Form1.MSendToServer("11" + sender.Items(maint).SubItems(1).Text + "&#" + Form1.SQueue)
                                        End If

                                    End If
                                End If

                        End Select
                        Exit For
                    End If


                    wide = wide + sender.Columns(m).Width

                Next

            End If

            Exit Sub


On Error Resume Next    'fehlerausgang doubleclick mause bei leeren zeilen

            item = CType(sender, ListView).FocusedItem   ' This statement will raise a NullReferenceException if something goes wrong.

            If item.Text <> "" And Konfig.CN.Text <> "" Then    'nicht unbedingt Erforderlich
                Form1.SendToServer("71RR" & Len(item.Text).ToString("00") & item.Text & Konfig.CN.Text) ' send coilstatus request with circle is for


            End If
        End If

        If e.Button = Windows.Forms.MouseButtons.Left AndAlso e.Clicks <> 2 Then
            Ueberschrift.BackColor = Color.Black
            ExitBut.BackColor = Color.Black
        End If
    End Sub

    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        ' Off Windows (Mono) user32 has no GetAsyncKeyState: the key poll is then skipped.
        Try
        ' Keys are only forwarded while this window or a child has focus; the timer polls every 10
        ' ms.
        If Form1.KebTimer.Enabled = True AndAlso Form1.PCKeyB = True AndAlso Me.ContainsFocus = True Then
            ' Virtual key 8 is Backspace and 27 is Escape; the code is sent as two digits.
            If (GetAsyncKeyState(8) = KeyPressed) AndAlso (Konfig.CN.Text <> "") Then
                Form1.SendToServer("74KB08" & Konfig.CN.Text) 'KeyBoard request from 
            End If

            If (GetAsyncKeyState(27) = KeyPressed) AndAlso (Konfig.CN.Text <> "") Then
                Form1.SendToServer("74KB27" & Konfig.CN.Text) 'KeyBoard request from 
            End If
        End If
        Catch ex As EntryPointNotFoundException
        End Try

    End Sub

    Private Sub Ueberschrift_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles Ueberschrift.MouseDown
        Mausblock = True
    End Sub
    Private Sub Ueberschrift_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ueberschrift.MouseMove
        Dim newCoords As Point = MousePosition
        newCoords.Offset(mouseOffset.X, mouseOffset.Y)
        ' The first move after a press only records the position, so a plain click does not move
        ' the window.
        If Mausblock Then mausmem = newCoords : Mausblock = False : Exit Sub
        If mausmem = newCoords Then Exit Sub
        If e.Button = Windows.Forms.MouseButtons.Left Then
            newCoords.Offset(mouseOffset.X, mouseOffset.Y)
            Me.Location = newCoords
        End If
    End Sub

    Private Sub Agenten_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ShowInTaskbar = False
        ' After reparenting, the header's location is relative to PictureBox4.
        Me.Ueberschrift.Parent = Me.PictureBox4


        ListView1.Scrollable = True
        ListView1.View = View.Details

    End Sub


    Private Sub ExitBut_Click(sender As Object, e As EventArgs) Handles ExitBut.Click
        Form1.Agents.PerformClick()
    End Sub
    Private Sub Agenten_ResizeEnd(sender As Object, e As EventArgs) Handles Me.ResizeEnd
        ListView1.Scrollable = True
        ListView1.View = View.Details
        ListView1.Width = Me.Width - 20
        Ueberschrift.Width = Me.Width
        PictureBox4.Width = Me.Width
        ' The list height stays 200 whatever the window height.
        ListView1.Height = 200
    End Sub

    Private Declare Function GetAsyncKeyState Lib "user32" (ByVal vKey As Int32) As Int16
End Class
