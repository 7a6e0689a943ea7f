Imports System.IO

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

End Module
