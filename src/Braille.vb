''' <summary>
''' Lets the user drag the form by its body: mouse-down stores the negated click point, and each
''' left-button move places the form at the cursor plus that offset.
''' </summary>
Public Class Braille
    Public BramouseOffset As Point

    Public Sub New()
        InitializeComponent()
        AddHandler Me.MouseDown, AddressOf Braille_MouseDown
    End Sub

    Private Sub Braille_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        If e.Button = MouseButtons.Left Then
            Dim pt As Point
            pt = MousePosition
            pt.Offset(BramouseOffset.X, BramouseOffset.Y)
            Me.Location = pt
        End If
    End Sub

    Private Sub Braille_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        ' A click at (30,10) stores (-30,-10), so a cursor at (500,300) moves the form to
        ' (470,290).
        BramouseOffset = New Point(-e.X, -e.Y)
    End Sub
End Class
