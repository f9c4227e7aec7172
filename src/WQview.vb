''' <summary>
''' Shows a list window that sends double-clicked rows to the server through Form1, saves its
''' position on disposal and can be dragged by its LQueue label. SLswitch and Minimize resize it.
''' They either snap it beside Form1 or stretch it down the right edge of a screen. In both handlers
''' any exception is swallowed, and focus goes back to Form1.Myfocus afterwards. Closing this window
''' also hides SWQQview when Form1.SWQexist is set.
''' </summary>
Public Class WQview
    Public mouseOffset As System.Drawing.Point

    Sub WQview_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        FileClose(88)
        FileOpen(88, Form1.Pfad & "iQMWQview.txt", OpenMode.Output)
        PrintLine(88, Me.Location.X)
        PrintLine(88, Me.Location.Y)
        FileClose(88)
    End Sub

    Private Sub WQ1_DoubleClick(sender As Object, e As EventArgs) Handles WQ1.DoubleClick
        On Error Resume Next
        Dim lvItem As ListViewItem = DirectCast(sender, ListView).FocusedItem
        If lvItem Is Nothing Then Exit Sub
        Dim selIndex As Integer = lvItem.Index
        Dim RDdoc As String

        RDdoc = LTrim(WQ1.Items(selIndex).SubItems(1).Text)
        If lvItem.Text <> "" And Konfig.CN.Text <> "" Then
            Form1.SendToServer("75RR" & Len(RDdoc).ToString("00") & RDdoc & Konfig.CN.Text)
        End If ' if item selected

    End Sub

    Private Sub WQview_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If Form1.SWQexist = True Then
            SWQQview.Visible = False
        End If
    End Sub
    Private Sub WQview_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.ShowInTaskbar = False

    End Sub
    Private Sub LQueue_MouseDown(sender As Object, e As MouseEventArgs) Handles LQueue.MouseDown
        ' The offset is the negated grab point within the form, which keeps that point under the
        ' cursor while dragging. For a label at Left 10, a press at X 5 gives -15, so a mouse at
        ' screen X 400 puts the form at 385.
        mouseOffset = New Point(-e.X - LQueue.Left, -e.Y - LQueue.Top)
    End Sub
    Private Sub LQueue_MouseMove(sender As Object, e As MouseEventArgs) Handles LQueue.MouseMove
        If e.Button = System.Windows.Forms.MouseButtons.Left Then
            Dim tmpPoint As Point = MousePosition
            tmpPoint.Offset(mouseOffset.X, mouseOffset.Y)
            Me.Location = tmpPoint
        End If
    End Sub
    Private Sub SLswitch_Click(sender As Object, e As EventArgs) Handles SLswitch.Click
        Dim topPos, leftPos As Integer
        Try
            ' Width 268 is the only case that passes True to WQBreit; every other width passes
            ' False.
            If Me.Width = 268 Then
                Form1.WQBreit(True)
            Else
                Form1.WQBreit(False)
            End If
            If Me.Height > 268 Then
                ' If the window is not on the primary working area and there is more than one
                ' screen, the second screen is assumed to lie right of the primary. Its right edge
                ' is then taken as the sum of both widths.
                If Screen.PrimaryScreen.WorkingArea.Contains(Me.Location) Or Screen.AllScreens.Length = 1 Then
                    leftPos = Screen.PrimaryScreen.WorkingArea.Width
                    topPos = Screen.PrimaryScreen.WorkingArea.Height
                Else
                    leftPos = Screen.AllScreens(1).WorkingArea.Width + Screen.PrimaryScreen.WorkingArea.Width
                    topPos = Screen.AllScreens(1).WorkingArea.Height
                End If
                With Me
                    ' The window is pinned to the top of that screen's right edge, for example a
                    ' 1920 by 1040 area gives X 1920 minus Width, Height 1040 and a list of 990.
                    .Location = New Point(leftPos - Me.Width, 0)
                    .Height = topPos
                    WQ1.Height = topPos - 50
                End With
            End If
            Form1.Myfocus.Focus()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub Minimize_Click(sender As Object, e As EventArgs) Handles Minimize.Click
        Dim topPos, leftPos As Integer
        Try
            ' This is a toggle: a tall window returns beside Form1's right side at Form1's height
            ' with a 184-pixel list. Otherwise it expands down the screen's right edge as in
            ' SLswitch.
            If Me.Height > 280 Then
                Me.Height = Form1.Height
                Me.Location = New Point(Form1.Location.X + Form1.Width, Form1.Location.Y)
                WQ1.Height = 184
            Else
                If Screen.PrimaryScreen.WorkingArea.Contains(Me.Location) Or Screen.AllScreens.Length = 1 Then
                    leftPos = Screen.PrimaryScreen.WorkingArea.Width
                    topPos = Screen.PrimaryScreen.WorkingArea.Height
                Else
                    leftPos = Screen.AllScreens(1).WorkingArea.Width + Screen.PrimaryScreen.WorkingArea.Width
                    topPos = Screen.AllScreens(1).WorkingArea.Height
                End If
                With Me
                    .Location = New Point(leftPos - Me.Width, 0)
                    .Height = topPos
                    WQ1.Height = topPos - 50
                End With
            End If
            Form1.Myfocus.Focus()
        Catch ex As Exception
        End Try
    End Sub
    Private Sub ExitBut_Click(sender As Object, e As EventArgs) Handles ExitBut.Click
        Form1.WQ.PerformClick()
    End Sub
    Private Sub LQueue_Click(sender As Object, e As EventArgs) Handles LQueue.Click
        Form1.Myfocus.Focus()
    End Sub
End Class
