' Stand-in for the COM class "VBScript.RegExp" (there is no COM here). CreateObject finds it by its
' ProgId in the program's folder. Only the members telbeZa calls; the work is done by .NET's Regex.
Imports System.Text.RegularExpressions

<Runtime.InteropServices.ProgId("VBScript.RegExp")>
Public Class RegExp
    Public Property IgnoreCase As Boolean
    Public Property [Global] As Boolean
    Public Property MultiLine As Boolean
    Public Property Pattern As String = ""

    ' Replaces the first match, or every match when Global is set.
    Public Function Replace(ByVal source As String, ByVal replaceWith As String) As String
        Dim opt = If(IgnoreCase, RegexOptions.IgnoreCase, RegexOptions.None) Or If(MultiLine, RegexOptions.Multiline, RegexOptions.None)
        Return New Regex(Pattern, opt).Replace(source, replaceWith, If([Global], -1, 1))
    End Function
End Class
