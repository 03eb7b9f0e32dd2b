' Stand-in for the SAPI voice (SAPI.SpVoice), the Windows speech engine, which can't be had here.
' Main makes it through CreateObject, which finds this class by its ProgId. Each text is handed
' to espeak-ng, one run per text, and written to standard output as "SpVoice: <text>" when its
' speaking starts.
Namespace SAPI

    <System.Runtime.InteropServices.ProgId("SAPI.SpVoice")> _
    Public Class SpVoice

        Public EventInterests As Integer
        Public AlertBoundary As Integer

        Private ReadOnly Pending As New System.Collections.Generic.Queue(Of String)
        ' Set while nothing is queued or being spoken.
        Private ReadOnly Done As New System.Threading.ManualResetEvent(True)
        ' Reset while the voice is paused.
        Private ReadOnly Going As New System.Threading.ManualResetEvent(True)

        ''' <summary>
        ''' Flags 1 queues the text and returns at once; with no flags it returns once every queued
        ''' text, this one last, has been spoken.
        ''' </summary>
        Public Function Speak(ByVal Text As String, Optional ByVal Flags As Integer = 0) As Integer
            SyncLock Pending
                Pending.Enqueue(Text)
                If Done.WaitOne(0) Then
                    Done.Reset()
                    Dim Speaker As New System.Threading.Thread(AddressOf SpeakPending)
                    Speaker.IsBackground = True
                    Speaker.Start()
                End If
            End SyncLock
            If (Flags And 1) = 0 Then Done.WaitOne()
            Return 0
        End Function

        Private Sub SpeakPending()
            Do
                Going.WaitOne()
                Dim Text As String
                SyncLock Pending
                    If Pending.Count = 0 Then
                        Done.Set()
                        Return
                    End If
                    Text = Pending.Dequeue()
                End SyncLock
                Console.WriteLine("SpVoice: " & Text)
                Dim Info As New System.Diagnostics.ProcessStartInfo("espeak-ng")
                Info.UseShellExecute = False
                Info.RedirectStandardInput = True
                Using Espeak As System.Diagnostics.Process = System.Diagnostics.Process.Start(Info)
                    Espeak.StandardInput.Write(Text)
                    Espeak.StandardInput.Close()
                    Espeak.WaitForExit()
                End Using
            Loop
        End Sub

        Public Sub Pause()
            Going.Reset()
        End Sub

        Public Sub [Resume]()
            Going.Set()
        End Sub

        ''' <summary>
        ''' Waits at most msTimeout milliseconds for the queued speech to end and says whether it
        ''' ended.
        ''' </summary>
        Public Function WaitUntilDone(ByVal msTimeout As Integer) As Boolean
            Return Done.WaitOne(msTimeout)
        End Function
    End Class
End Namespace
