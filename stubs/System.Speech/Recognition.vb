' Stand-in for System.Speech.Recognition (Windows speech input), for running Go World under Mono.
' The "default audio device" is the program's standard input: a line read while a recognition
' runs is one spoken phrase.
Imports System.Collections.Generic
Imports System.Linq
Imports System.Text.RegularExpressions
Imports System.Threading
Imports System.Speech.Recognition.SrgsGrammar

Namespace System.Speech.Recognition

    ''' <summary>A compiled grammar: the phrases of the document's root rule.</summary>
    Public Class Grammar
        Friend ReadOnly Phrases As List(Of String)

        Public Sub New(srgsDocument As SrgsDocument)
            Phrases = If(srgsDocument.Root Is Nothing, New List(Of String)(),
                         srgsDocument.Root.Phrases().ToList())
        End Sub
    End Class

    Public Class RecognitionResult
        Friend Sub New(text As String)
            Me.Text = text
        End Sub

        Public ReadOnly Property Text As String
    End Class

    Public Class RecognitionEventArgs
        Inherits EventArgs

        Friend Sub New(result As RecognitionResult)
            Me.Result = result
        End Sub

        Public ReadOnly Property Result As RecognitionResult
    End Class

    Public Class SpeechRecognizedEventArgs
        Inherits RecognitionEventArgs

        Friend Sub New(result As RecognitionResult)
            MyBase.New(result)
        End Sub
    End Class

    Public Class SpeechDetectedEventArgs
        Inherits EventArgs
    End Class

    ''' <summary>Stand-in engine. Each RecognizeAsync hears one phrase (single mode), as the real
    ''' call without arguments does.</summary>
    Public Class SpeechRecognitionEngine
        ' One reader thread for standard input, shared by all engines; it hands each line to the
        ' engines that are recognizing at that moment.
        Private Shared ReadOnly s_lock As New Object()
        Private Shared ReadOnly s_recognizing As New List(Of SpeechRecognitionEngine)()
        Private Shared s_reader As Thread

        Private ReadOnly _grammars As New List(Of Grammar)()
        Private _inputSet As Boolean
        Private _context As SynchronizationContext

        Public Event SpeechDetected As EventHandler(Of SpeechDetectedEventArgs)
        Public Event SpeechRecognized As EventHandler(Of SpeechRecognizedEventArgs)

        Public Sub LoadGrammar(grammar As Grammar)
            If grammar Is Nothing Then Throw New ArgumentNullException(NameOf(grammar))
            SyncLock s_lock
                _grammars.Add(grammar)
            End SyncLock
        End Sub

        Public Sub SetInputToDefaultAudioDevice()
            SyncLock s_lock
                _inputSet = True
                If s_reader Is Nothing Then
                    s_reader = New Thread(AddressOf ReadInput) With {
                        .IsBackground = True, .Name = "speech input (stdin)"}
                    s_reader.Start()
                End If
            End SyncLock
        End Sub

        ''' <summary>Starts listening for one phrase and returns at once. The events are raised
        ''' through the SynchronizationContext of the calling thread, if it has one.</summary>
        Public Sub RecognizeAsync()
            SyncLock s_lock
                If Not _inputSet Then Throw New InvalidOperationException("The input is not set.")
                If _grammars.Count = 0 Then Throw New InvalidOperationException("No grammar is loaded.")
                If s_recognizing.Contains(Me) Then Throw New InvalidOperationException("Recognition is already running.")
                _context = SynchronizationContext.Current
                s_recognizing.Add(Me)
            End SyncLock
        End Sub

        Public Sub RecognizeAsyncCancel()
            EndRecognition()
        End Sub

        Public Sub RecognizeAsyncStop()
            EndRecognition()
        End Sub

        Private Sub EndRecognition()
            SyncLock s_lock
                s_recognizing.Remove(Me)
            End SyncLock
        End Sub

        Private Shared Sub ReadInput()
            Dim line As String
            Do
                Try
                    line = Console.In.ReadLine()
                Catch
                    line = Nothing
                End Try
                Dim listeners As SpeechRecognitionEngine()
                SyncLock s_lock
                    ' At the end of input every recognition just ends.
                    If line Is Nothing Then s_recognizing.Clear() : Exit Do
                    ' A blank line is silence, not an utterance.
                    If line.Trim().Length = 0 Then Continue Do
                    listeners = s_recognizing.ToArray()
                    s_recognizing.Clear()
                End SyncLock
                For Each engine In listeners
                    engine.Hear(line)
                Next
            Loop
        End Sub

        ' Called on the reader thread; the recognition has already ended (one phrase per call).
        Private Sub Hear(line As String)
            Dim said = Normalize(line)
            Dim match As String = Nothing
            SyncLock s_lock
                For Each g In _grammars
                    match = g.Phrases.FirstOrDefault(
                        Function(p) String.Equals(Normalize(p), said, StringComparison.OrdinalIgnoreCase))
                    If match IsNot Nothing Then Exit For
                Next
            End SyncLock
            Dim raise As SendOrPostCallback =
                Sub(state)
                    RaiseEvent SpeechDetected(Me, New SpeechDetectedEventArgs())
                    ' A phrase that matches no grammar is rejected: nothing is recognized.
                    If match IsNot Nothing Then
                        RaiseEvent SpeechRecognized(Me, New SpeechRecognizedEventArgs(New RecognitionResult(match)))
                    End If
                End Sub
            If _context IsNot Nothing Then _context.Post(raise, Nothing) Else raise(Nothing)
        End Sub

        Private Shared Function Normalize(text As String) As String
            Return Regex.Replace(text, "\s+", " ").Trim()
        End Function
    End Class

End Namespace
