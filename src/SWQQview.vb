''' <summary>
''' Shows a list whose double-clicked rows are sent to the server through Form1.SendToServer, in a
''' window that the user drags by its LQueue label. Its screen position is written to a text file
''' when it is disposed. The exit button does not close it directly but clicks Form1's WQ button.
''' </summary>
Public Class SWQQview
    Public mouseOffset As System.Drawing.Point

    Private Sub WQ2_DoubleClick(sender As Object, e As EventArgs) Handles WQ2.DoubleClick
        On Error Resume Next
        Dim lvItem As ListViewItem = DirectCast(sender, ListView).FocusedItem
        If lvItem Is Nothing Then Exit Sub
        Dim selIndex As Integer = lvItem.Index
        Dim RDdoc As String

        RDdoc = LTrim(WQ2.Items(selIndex).SubItems(1).Text)
        If lvItem.Text <> "" And Konfig.CN.Text <> "" Then
            ' The message is 75RR, then the payload length formatted to at least two digits, then
            ' the payload, then Konfig.CN.Text, so " AB12" yields 75RR04AB12 followed by the CN
            ' text.
            Form1.SendToServer("75RR" & Len(RDdoc).ToString("00") & RDdoc & Konfig.CN.Text)
        End If ' if item selected

    End Sub
    Sub swqWQview_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        ' File number 88 is closed first so that FileOpen does not fail if it is still open.
        FileClose(88)
        FileOpen(88, Form1.Pfad & "iQMswqWQview.txt", OpenMode.Output)
        PrintLine(88, Me.Location.X)
        PrintLine(88, Me.Location.Y)
        FileClose(88)
    End Sub
    Private Sub LQueue_MouseDown(sender As Object, e As MouseEventArgs) Handles LQueue.MouseDown
        mouseOffset = New Point(-e.X - LQueue.Left, -e.Y - LQueue.Top)
    End Sub
    Private Sub LQueue_MouseMove(sender As Object, e As MouseEventArgs) Handles LQueue.MouseMove
        If e.Button = System.Windows.Forms.MouseButtons.Left Then
            Dim tmpPoint As Point = MousePosition
            tmpPoint.Offset(mouseOffset.X, mouseOffset.Y)
            Me.Location = tmpPoint
        End If
    End Sub

    Private Sub SWQQview_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.ShowInTaskbar = False

    End Sub
    Private Sub ExitBut_Click(sender As Object, e As EventArgs) Handles ExitBut.Click
        Form1.WQ.PerformClick()
    End Sub
    Private Sub LQueue_Click(sender As Object, e As EventArgs) Handles LQueue.Click
        Form1.Myfocus.Focus()
    End Sub
End Class
