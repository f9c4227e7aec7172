Partial Class Konfig
    Inherits System.Windows.Forms.Form

    Public WithEvents MiSSPort As System.Windows.Forms.TextBox
End Class
