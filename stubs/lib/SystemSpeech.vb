' Stands in for System.Speech.Synthesis (a Windows assembly Mono lacks): the text goes to Debian's espeak-ng
' with the chosen voice, volume and rate; the voices are espeak-ng's. With no sound device (/dev/snd), or when
' SPEECH_WAV_DIR is set, the speech is written as a WAV file into $SPEECH_WAV_DIR (or the temp folder).
Imports System.Collections.ObjectModel
Imports System.Diagnostics
Imports System.IO
Imports System.Threading
Imports System.Threading.Tasks

Namespace Global.System.Speech.Synthesis

    Public Class VoiceInfo
        Public ReadOnly Property Name As String
        Friend ReadOnly Property Archivo As String ' espeak-ng's voice file, what -v takes

        Friend Sub New(nombre As String, archivo As String)
            Name = nombre
            Me.Archivo = archivo
        End Sub
    End Class

    Public Class InstalledVoice
        Public ReadOnly Property VoiceInfo As VoiceInfo

        Friend Sub New(info As VoiceInfo)
            VoiceInfo = info
        End Sub
    End Class

    Public Class SpeechSynthesizer
        Private _volumen As Integer = 100
        Private _velocidad As Integer
        Private _voz As VoiceInfo
        Private _cola As Task = Task.FromResult(0) ' SpeakAsync calls speak one after another
        Private Shared _numero As Integer

        Public Property Volume As Integer
            Get
                Return _volumen
            End Get
            Set(value As Integer)
                If value < 0 OrElse value > 100 Then Throw New ArgumentOutOfRangeException(NameOf(Volume))
                _volumen = value
            End Set
        End Property

        Public Property Rate As Integer
            Get
                Return _velocidad
            End Get
            Set(value As Integer)
                If value < -10 OrElse value > 10 Then Throw New ArgumentOutOfRangeException(NameOf(Rate))
                _velocidad = value
            End Set
        End Property

        Public Function GetInstalledVoices() As ReadOnlyCollection(Of InstalledVoice)
            ' espeak-ng --voices: Pty Language Age/Gender VoiceName File [Other Languages]
            Dim voces As New List(Of InstalledVoice)
            For Each linea In Espeak({"--voices"}, Nothing).Split(ChrW(10)).Skip(1)
                Dim c = linea.Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries)
                If c.Length >= 5 Then voces.Add(New InstalledVoice(New VoiceInfo(c(3), c(4))))
            Next
            Return voces.AsReadOnly()
        End Function

        Public Sub SelectVoice(name As String)
            Dim voz = GetInstalledVoices().Select(Function(v) v.VoiceInfo).FirstOrDefault(Function(v) v.Name = name)
            If voz Is Nothing Then Throw New ArgumentException("No hay una voz instalada con el nombre " & name, NameOf(name))
            _voz = voz
        End Sub

        Public Sub Speak(textToSpeak As String)
            Espeak(Argumentos(), textToSpeak)
        End Sub

        Public Sub SpeakAsync(textToSpeak As String)
            Dim args = Argumentos() ' the voice, volume and rate of this call
            SyncLock Me
                _cola = _cola.ContinueWith(Sub(t) Espeak(args, textToSpeak))
            End SyncLock
        End Sub

        Private Function Argumentos() As List(Of String)
            ' Rate -10..10 spans a third to three times espeak-ng's normal 175 words a minute.
            Dim args As New List(Of String) From {"-a", _volumen.ToString(), "-s", CInt(175 * Math.Pow(3, _velocidad / 10)).ToString()}
            If _voz IsNot Nothing Then args.AddRange({"-v", _voz.Archivo})
            Dim carpeta = Environment.GetEnvironmentVariable("SPEECH_WAV_DIR")
            If String.IsNullOrEmpty(carpeta) AndAlso Not Directory.Exists("/dev/snd") Then carpeta = Path.GetTempPath()
            If Not String.IsNullOrEmpty(carpeta) Then
                Directory.CreateDirectory(carpeta)
                args.AddRange({"-w", Path.Combine(carpeta, String.Format("voz-{0:yyyyMMdd-HHmmss-fff}-{1}.wav", DateTime.Now, Interlocked.Increment(_numero)))})
            End If
            Return args
        End Function

        ''' <summary>Runs espeak-ng with the arguments, the text on its standard input; returns what it prints.</summary>
        Private Shared Function Espeak(args As IEnumerable(Of String), texto As String) As String
            Dim info As New ProcessStartInfo("espeak-ng", String.Join(" ", args.Select(Function(a) """" & a & """"))) With {
                .UseShellExecute = False, .RedirectStandardInput = True, .RedirectStandardOutput = True, .RedirectStandardError = True}
            Using p = Process.Start(info)
                If texto IsNot Nothing Then p.StandardInput.Write(texto)
                p.StandardInput.Close()
                Dim salida = p.StandardOutput.ReadToEnd()
                Dim errores = p.StandardError.ReadToEnd()
                p.WaitForExit()
                If p.ExitCode <> 0 Then Throw New InvalidOperationException("espeak-ng: " & errores)
                Return salida
            End Using
        End Function
    End Class
End Namespace
