Partial Public Class DashBoard

    ''' <summary>
    ''' Takes one line of the server's dashboard answers (codes 40, 50, 85, 86); Form1's line handling hands them on.
    ''' </summary>
    Public Sub Serverzeile(Zeile As String)
    End Sub

End Class
