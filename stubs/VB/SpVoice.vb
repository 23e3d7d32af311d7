' Stands in for the SAPI voice (COM class SAPI.SpVoice) that the program makes with
' CreateObject("SAPI.SpVoice") and calls late-bound as Voice.speak(text, flags). Under Mono,
' CreateObject finds this class by its ProgId; it hands the text to Debian's espeak-ng.
Imports System.Diagnostics
Imports System.Runtime.InteropServices
Imports System.Threading.Tasks

Namespace SpeechLib

    <ComVisible(True), ProgId("SAPI.SpVoice")>
    Public Class SpVoice

        ''' <summary>SAPI's SVSFlagsAsync: return at once instead of waiting for the speech.</summary>
        Public Const SVSFlagsAsync As Integer = 1
        ''' <summary>SAPI's SVSFPurgeBeforeSpeak: stop what is being spoken first.</summary>
        Public Const SVSFPurgeBeforeSpeak As Integer = 2

        Private Shared ReadOnly RecordLock As New Object
        Private Shared _lastSpoken As String
        Private Shared _speakCount As Integer

        Private ReadOnly _lock As New Object
        Private _queue As Task = Task.FromResult(0)
        Private _current As Process
        Private _generation As Integer

        ''' <summary>The last text that any voice handed on to espeak-ng (Nothing before the first).</summary>
        Public Shared ReadOnly Property LastSpoken As String
            Get
                SyncLock RecordLock
                    Return _lastSpoken
                End SyncLock
            End Get
        End Property

        ''' <summary>How many texts the voices have handed on so far.</summary>
        Public Shared ReadOnly Property SpeakCount As Integer
            Get
                SyncLock RecordLock
                    Return _speakCount
                End SyncLock
            End Get
        End Property

        ''' <summary>Speaks Text. Flags 1: don't wait; flags 2: stop what is being spoken first;
        ''' an empty Text (or Nothing) only stops. Without flag 2 a text waits its turn behind the
        ''' ones before it. Returns the stream number (0 when nothing was spoken). Nothing throws
        ''' where espeak-ng or a sound card is missing.</summary>
        Public Function Speak(Text As String, Optional Flags As Integer = 0) As Integer
            If (Flags And SVSFPurgeBeforeSpeak) <> 0 OrElse String.IsNullOrEmpty(Text) Then Purge()
            If String.IsNullOrEmpty(Text) Then Return 0

            Dim stream As Integer
            SyncLock RecordLock
                _lastSpoken = Text
                _speakCount += 1
                stream = _speakCount
            End SyncLock

            Dim job As Task
            SyncLock _lock
                Dim generation = _generation
                _queue = _queue.ContinueWith(Sub(t) SpeakNow(Text, generation), TaskScheduler.Default)
                job = _queue
            End SyncLock
            If (Flags And SVSFlagsAsync) = 0 Then job.Wait()
            Return stream
        End Function

        ' Stops the speech under way and drops the texts still waiting.
        Private Sub Purge()
            SyncLock _lock
                _generation += 1
                If _current IsNot Nothing Then
                    Try
                        If Not _current.HasExited Then _current.Kill()
                    Catch ex As Exception
                    End Try
                    _current = Nothing
                End If
            End SyncLock
        End Sub

        ' Runs espeak-ng for one text and waits for it, unless a purge came first.
        Private Sub SpeakNow(text As String, generation As Integer)
            Dim p As Process
            SyncLock _lock
                If generation <> _generation Then Return
                Try
                    Dim info As New ProcessStartInfo("espeak-ng", "-- " & Quote(text))
                    info.UseShellExecute = False
                    info.CreateNoWindow = True
                    info.RedirectStandardOutput = True
                    info.RedirectStandardError = True
                    p = New Process()
                    p.StartInfo = info
                    ' Drain its output (ALSA complains on a machine without a sound card).
                    AddHandler p.OutputDataReceived, Sub(s, e) Return
                    AddHandler p.ErrorDataReceived, Sub(s, e) Return
                    p.Start()
                    p.BeginOutputReadLine()
                    p.BeginErrorReadLine()
                Catch ex As Exception
                    Return
                End Try
                _current = p
            End SyncLock
            Try
                p.WaitForExit()
            Catch ex As Exception
            End Try
            SyncLock _lock
                If _current Is p Then _current = Nothing
            End SyncLock
            p.Dispose()
        End Sub

        ' Quotes one argument for Mono's splitting of ProcessStartInfo.Arguments.
        Private Shared Function Quote(text As String) As String
            Return """" & text.Replace("\", "\\").Replace("""", "\""") & """"
        End Function

    End Class

End Namespace
