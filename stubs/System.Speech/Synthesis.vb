' Stand-in for System.Speech.Synthesis (Windows speech output), for running Go World under Mono.
' Each spoken text is printed as one line "speak: <text>" and handed to Debian's espeak-ng.
Imports System.Collections.Generic
Imports System.Diagnostics

Namespace System.Speech.Synthesis

    ''' <summary>Stand-in for the state enum; Go World only imports it.</summary>
    Public Enum SynthesizerState
        Ready
        Speaking
        Paused
    End Enum

    ''' <summary>Stand-in synthesizer: queued texts are spoken one after another by espeak-ng.</summary>
    Public Class SpeechSynthesizer
        Private ReadOnly _lock As New Object()
        Private ReadOnly _queue As New Queue(Of String)()
        Private _current As Process

        ''' <summary>Prints the text at once and queues it for espeak-ng; returns without waiting.</summary>
        Public Sub SpeakAsync(textToSpeak As String)
            Console.Out.WriteLine("speak: " & textToSpeak)
            Console.Out.Flush()
            If String.IsNullOrWhiteSpace(textToSpeak) Then Return
            SyncLock _lock
                _queue.Enqueue(textToSpeak)
                If _current Is Nothing Then StartNext()
            End SyncLock
        End Sub

        ''' <summary>Drops the queued texts and kills the one being spoken.</summary>
        Public Sub SpeakAsyncCancelAll()
            SyncLock _lock
                _queue.Clear()
                If _current IsNot Nothing Then
                    Try
                        If Not _current.HasExited Then _current.Kill()
                    Catch
                        ' It ended by itself meanwhile.
                    End Try
                    _current = Nothing
                End If
            End SyncLock
        End Sub

        ' Called holding _lock. Texts that cannot be started (no espeak-ng) are dropped.
        Private Sub StartNext()
            While _queue.Count > 0
                Dim text = _queue.Dequeue()
                Try
                    Dim p As New Process()
                    p.StartInfo = New ProcessStartInfo("espeak-ng", "--stdin") With {
                        .UseShellExecute = False,
                        .RedirectStandardInput = True,
                        .RedirectStandardOutput = True,
                        .RedirectStandardError = True}
                    p.EnableRaisingEvents = True
                    AddHandler p.Exited, AddressOf OnExited
                    ' Its output (ALSA complaints with no sound card) is read and thrown away.
                    AddHandler p.OutputDataReceived, Sub(s, e) Return
                    AddHandler p.ErrorDataReceived, Sub(s, e) Return
                    p.Start()
                    p.BeginOutputReadLine()
                    p.BeginErrorReadLine()
                    _current = p
                    p.StandardInput.Write(text)
                    p.StandardInput.Close()
                    Return
                Catch
                    _current = Nothing
                End Try
            End While
        End Sub

        Private Sub OnExited(sender As Object, e As EventArgs)
            SyncLock _lock
                If sender Is _current Then
                    _current = Nothing
                    StartNext()
                End If
            End SyncLock
        End Sub
    End Class

End Namespace
