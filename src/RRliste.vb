''' <summary>
''' A list window left out of the taskbar and dragged by its heading, whose exit button runs Form1's
''' LostCalls button.
''' </summary>
Public Class RRliste
    Public mouseOffset As System.Drawing.Point

    Private Sub RRliste_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.ShowInTaskbar = False
    End Sub
    Private Sub Ueberschrift_MouseDown(sender As Object, e As MouseEventArgs) Handles Ueberschrift.MouseDown
        ' The offset is minus the grab point in form terms, e.g. a click at X 10 on a heading at
        ' Left 5 gives -15.
        mouseOffset = New Point(-e.X - Ueberschrift.Left, -e.Y - Ueberschrift.Top)
    End Sub
    Private Sub Ueberschrift_MouseMove(sender As Object, e As MouseEventArgs) Handles Ueberschrift.MouseMove
        If e.Button = System.Windows.Forms.MouseButtons.Left Then
            Dim tmpPoint As Point = MousePosition
            ' Adding that offset to the cursor keeps the grabbed point under it.
            tmpPoint.Offset(mouseOffset.X, mouseOffset.Y)
            Me.Location = tmpPoint
        End If
    End Sub
    Private Sub ExitBut_Click(sender As Object, e As EventArgs) Handles ExitBut.Click
        Form1.LostCalls.PerformClick()
    End Sub
    Private Sub Ueberschrift_Click(sender As Object, e As EventArgs) Handles Ueberschrift.Click
        Form1.Myfocus.Focus()
    End Sub
End Class
