''' <summary>
''' Registro de la aplicación: escribe en un archivo por fecha dentro de la carpeta de logs
''' (ApplicationData \ My.Settings.logs), la que abren los botones de logs.
''' </summary>
Public Class ApplicationLogFile

    ''' <summary>
    ''' Chooses how often a new log file starts: YYYYMMDD gives one file per day, YYYYMM one per
    ''' month.
    ''' </summary>
    Public Enum DateEncodingType
        YYYYMMDD
        YYYYMM
    End Enum

    Private ReadOnly encoding As DateEncodingType
    Private ReadOnly stampLines As Boolean
    Private ReadOnly stampFormat As DateFormat

    Public Sub New(ByVal encoding As DateEncodingType, ByVal stampLines As Boolean, ByVal stampFormat As DateFormat)
        Me.encoding = encoding
        Me.stampLines = stampLines
        Me.stampFormat = stampFormat
    End Sub

    Public ReadOnly Property LogFolder() As String
        Get
            Return IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), My.Settings.logs)
        End Get
    End Property

    Public ReadOnly Property LogFile() As String
        Get
            ' The name comes from Now on each read, so a long run moves to a new file when the day
            ' or month changes.
            Dim name As String = If(encoding = DateEncodingType.YYYYMMDD, Now.ToString("yyyyMMdd"), Now.ToString("yyyyMM"))
            Return IO.Path.Combine(LogFolder, name & ".log")
        End Get
    End Property

    Public Sub WriteToLog(ByVal text As String)
        SyncLock Me
            ' AppendAllText creates the file but not its folder, so the folder is created first.
            IO.Directory.CreateDirectory(LogFolder)
            Dim line As String = If(stampLines, FormatDateTime(Now, stampFormat) & " ", "") & text
            IO.File.AppendAllText(LogFile, line & Environment.NewLine)
        End SyncLock
    End Sub

    ''' <summary>
    ''' ex.ToString carries the type, message and stack trace, so one entry may span several lines.
    ''' </summary>
    Public Sub WriteToLog(ByVal ex As Exception)
        WriteToLog(ex.ToString())
    End Sub

End Class
