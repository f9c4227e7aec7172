Partial Class Konfig
    Inherits System.Windows.Forms.Form

    Public WithEvents iSSPort As System.Windows.Forms.TextBox



End Class
