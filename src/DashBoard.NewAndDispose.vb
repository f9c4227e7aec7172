Partial Public Class DashBoard
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Upper bound 31 gives 32 entries, indices 0 to 31.
    ''' </summary>
    Public Wochentage(31) As String
    Public TageimMonat As Integer = 7
    Public iText(16, 1) As String
    Public AGnummer As Boolean = False

    Public Sub New()
        InitializeComponent()
    End Sub

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Runs in Finally so the base form is disposed even if disposing the components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.

End Class
