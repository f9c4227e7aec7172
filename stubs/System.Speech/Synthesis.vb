' Stand-in for System.Speech (not part of Mono), with only the members telbeZa calls.
' It has no voice: every text it is asked to speak is written as one line to standard
' output, and SpeakCompleted is raised when that is done.
Namespace System.Speech.Synthesis

    Public Enum SynthesizerState
        Ready
        Speaking
        Paused
    End Enum

    Public Enum SayAs
        SpellOut
        NumberOrdinal
        NumberCardinal
        Telephone
        Text
    End Enum

    Public Class PromptBuilder
        Private ReadOnly parts As New System.Text.StringBuilder

        Public Sub AppendTextWithHint(textToSpeak As String, sayAs As SayAs)
            If sayAs = SayAs.Telephone Then
                ' digits are read one by one, as in a phone number
                For Each c As Char In textToSpeak
                    If parts.Length > 0 AndAlso Char.IsDigit(c) AndAlso Char.IsDigit(parts(parts.Length - 1)) Then parts.Append(" "c)
                    parts.Append(c)
                Next
            Else
                parts.Append(textToSpeak)
            End If
        End Sub

        Public Overrides Function ToString() As String
            Return parts.ToString()
        End Function
    End Class

    Public Class SpeakCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Public Sub New(cancelled As Boolean)
            MyBase.New(Nothing, cancelled, Nothing)
        End Sub
    End Class

    Public Class SpeechSynthesizer
        Implements System.IDisposable

        Public Event SpeakCompleted As System.EventHandler(Of SpeakCompletedEventArgs)
        Public Property Rate As Integer
        Public Property Volume As Integer = 100
        Private busy As Integer

        Public ReadOnly Property State As SynthesizerState
            Get
                Return If(busy > 0, SynthesizerState.Speaking, SynthesizerState.Ready)
            End Get
        End Property

        Public Sub SetOutputToDefaultAudioDevice()
        End Sub

        Public Sub SpeakAsync(prompt As PromptBuilder)
            System.Threading.Interlocked.Increment(busy)
            Dim text As String = prompt.ToString()
            System.Threading.ThreadPool.QueueUserWorkItem(
                Sub(state)
                    System.Console.Out.WriteLine(text)
                    System.Console.Out.Flush()
                    System.Threading.Interlocked.Decrement(busy)
                    RaiseEvent SpeakCompleted(Me, New SpeakCompletedEventArgs(False))
                End Sub)
        End Sub

        Public Sub SpeakAsyncCancelAll()
        End Sub

        Public Sub Dispose() Implements System.IDisposable.Dispose
        End Sub
    End Class
End Namespace
