' Stand-in for Windows' speech synthesizer (System.Speech.Synthesis), which Mono lacks: it hands
' each text on to Debian's espeak-ng, one after another, and writes it to standard output, one
' line a text, so that a run can be read where no sound card is.
Namespace System.Speech.Synthesis
    Public Class SpeechSynthesizer
        Implements IDisposable

        Public Event SpeakCompleted As EventHandler(Of SpeakCompletedEventArgs)
        Public Property Volume As Integer = 100

        Private ReadOnly coda As New Queue(Of String)
        ' Handlers touch controls, so SpeakCompleted is raised on the thread that created this.
        Private ReadOnly contesto As SynchronizationContext = SynchronizationContext.Current
        Private voce As String = "Italian"
        Private processo As Process
        Private inLettura As Boolean
        Private inPausa As Boolean
        Private chiuso As Boolean

        ' The lines written are read in UTF-8, whatever encoding the program's console started with.
        Shared Sub New()
            Console.OutputEncoding = New Text.UTF8Encoding(False)
        End Sub

        Public Sub SpeakAsync(testo As String)
            SyncLock coda
                coda.Enqueue(testo)
                If inLettura Then Return
                inLettura = True
            End SyncLock
            Dim lettore As New Thread(AddressOf leggi_coda)
            lettore.IsBackground = True
            lettore.Start()
        End Sub

        Private Sub leggi_coda()
            Do
                Dim testo As String
                Dim percorso As String
                SyncLock coda
                    While inPausa AndAlso Not chiuso
                        Monitor.Wait(coda)
                    End While
                    If chiuso OrElse coda.Count = 0 Then
                        inLettura = False
                        Return
                    End If
                    testo = coda.Dequeue()
                    Console.WriteLine(testo.Replace(vbCr, " ").Replace(vbLf, " "))
                    percorso = Path.GetTempFileName()
                    File.WriteAllText(percorso, testo)
                    Dim avvio As New ProcessStartInfo("espeak-ng", "-v """ & voce & """ -a " & Volume & " -f """ & percorso & """")
                    avvio.UseShellExecute = False
                    avvio.RedirectStandardError = True
                    processo = Process.Start(avvio)
                End SyncLock
                processo.StandardError.ReadToEnd()
                processo.WaitForExit()
                File.Delete(percorso)
                If contesto Is Nothing Then
                    finito(Nothing)
                Else
                    contesto.Post(AddressOf finito, Nothing)
                End If
            Loop
        End Sub

        Private Sub finito(stato As Object)
            If Not chiuso Then RaiseEvent SpeakCompleted(Me, New SpeakCompletedEventArgs)
        End Sub

        Private Sub segnale(nome As String)
            If processo IsNot Nothing AndAlso Not processo.HasExited Then
                Process.Start("kill", "-" & nome & " " & processo.Id).WaitForExit()
            End If
        End Sub

        Public Sub Pause()
            SyncLock coda
                inPausa = True
                segnale("STOP")
            End SyncLock
        End Sub

        Public Sub [Resume]()
            SyncLock coda
                inPausa = False
                segnale("CONT")
                Monitor.PulseAll(coda)
            End SyncLock
        End Sub

        Public Sub SelectVoice(nome As String)
            voce = nome
        End Sub

        ''' <summary>
        ''' The Italian voices that espeak-ng lists: the fourth column of "espeak-ng --voices=it".
        ''' </summary>
        Public Function GetInstalledVoices() As ReadOnlyCollection(Of InstalledVoice)
            Dim avvio As New ProcessStartInfo("espeak-ng", "--voices=it")
            avvio.UseShellExecute = False
            avvio.RedirectStandardOutput = True
            Dim elenco As New List(Of InstalledVoice)
            Using lista As Process = Process.Start(avvio)
                For Each riga As String In lista.StandardOutput.ReadToEnd().Split(ControlChars.Lf).Skip(1)
                    Dim colonne As String() = riga.Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries)
                    If colonne.Length >= 4 Then elenco.Add(New InstalledVoice(colonne(3)))
                Next
            End Using
            Return elenco.AsReadOnly()
        End Function

        ''' <summary>
        ''' Ends the running speech and drops what is queued; no SpeakCompleted follows.
        ''' </summary>
        Public Sub Dispose() Implements IDisposable.Dispose
            SyncLock coda
                chiuso = True
                coda.Clear()
                segnale("CONT")
                ' The kill command, unlike Process.Kill, does not throw when espeak-ng has just ended.
                segnale("KILL")
                Monitor.PulseAll(coda)
            End SyncLock
        End Sub
    End Class

    Public Class SpeakCompletedEventArgs
        Inherits EventArgs
    End Class

    Public Class InstalledVoice
        Public ReadOnly Property VoiceInfo As VoiceInfo

        Friend Sub New(nome As String)
            VoiceInfo = New VoiceInfo(nome)
        End Sub
    End Class

    Public Class VoiceInfo
        Public ReadOnly Property Name As String

        Friend Sub New(nome As String)
            Name = nome
        End Sub
    End Class
End Namespace
