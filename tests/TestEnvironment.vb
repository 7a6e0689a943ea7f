Imports System.Data.SqlClient
Imports System.Diagnostics
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Reflection

' Windows Forms under mono is not thread-safe: the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>Paths the tests share: the repository root and the running database stand-in's connection.</summary>
Friend Module TestEnvironment

    Friend ReadOnly Property RepoRoot As String
        Get
            Dim dir As New DirectoryInfo(AppDomain.CurrentDomain.BaseDirectory)
            While dir IsNot Nothing AndAlso Not File.Exists(Path.Combine(dir.FullName, "Directory.Build.props"))
                dir = dir.Parent
            End While
            Return dir.FullName
        End Get
    End Property

    ''' <summary>Raises a control's event as the user's action would (Leave, MouseClick, Scroll, KeyPress).</summary>
    Friend Sub Lanzar(control As Control, metodo As String, Optional e As EventArgs = Nothing)
        control.GetType().GetMethod(metodo, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(control, {If(e, EventArgs.Empty)})
    End Sub

    ''' <summary>Answers the next modal window (message box or dialog) once it shows.</summary>
    Friend Sub Responder(respuesta As Action(Of Form))
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               Dim d = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(x) x.Modal)
                               If d Is Nothing Then Return
                               t.Stop()
                               respuesta(d)
                           End Sub
        t.Start()
    End Sub

End Module

''' <summary>Starts the stand-in on a free port of 127.0.0.1 with a new database in a temporary folder.</summary>
Public Class StandInServer
    Implements IDisposable
    Public ReadOnly ConnectionString As String
    ReadOnly Server As Process, Folder As String

    Public Sub New()
        Dim root = TestEnvironment.RepoRoot
        Dim exe = Path.Combine(root, "stubs", "sqlserver", "bin", "Debug", "net48", "SqlServerStandIn.exe")
        Dim l As New TcpListener(IPAddress.Loopback, 0)
        l.Start()
        Dim port = CType(l.LocalEndpoint, IPEndPoint).Port
        l.Stop()
        Folder = Path.Combine(Path.GetTempPath(), "standin-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(Folder)
        Server = Process.Start(New ProcessStartInfo("mono", String.Format("""{0}"" {1} ""{2}"" ""{3}""", exe, port,
            Path.Combine(Folder, "colavirtual.db"), Path.Combine(root, "database", "colavirtual.sql"))) With {
            .UseShellExecute = False, .RedirectStandardOutput = True})
        Server.StandardOutput.ReadLine() ' "... listening on ..." once the schema is in place
        ConnectionString = "Data Source=127.0.0.1," & port & ";Initial Catalog=colavirtual;User ID=sa"
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        SqlConnection.ClearAllPools()
        Server.Kill()
        Server.WaitForExit()
        Directory.Delete(Folder, True)
    End Sub
End Class
