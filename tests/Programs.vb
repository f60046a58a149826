Imports System.IO

''' <summary>
''' Runs the built programs as their users do: under Mono, from a copy of their output folder so
''' that each test has its own Logs folder, and with their own registry folder.
''' </summary>
Public Class ProgramRun
    Public ReadOnly Folder As String
    Public ReadOnly RegistryFolder As String

    Public Sub New(ByVal ProjectFolder As String, ByVal Optional RegistryFolder As String = Nothing)
        Folder = Path.Combine(Path.GetTempPath(), "crrun_" & Guid.NewGuid().ToString("N"))
        Dim output As String = Path.Combine(SolutionRoot(), ProjectFolder, "src", "bin", BuildConfiguration(), "net48")
        Directory.CreateDirectory(Folder)
        For Each f As String In Directory.GetFiles(output)
            File.Copy(f, Path.Combine(Folder, Path.GetFileName(f)))
        Next
        Me.RegistryFolder = If(RegistryFolder, Path.Combine(Folder, "registry"))
        Directory.CreateDirectory(Me.RegistryFolder)
    End Sub

    Public Shared Function SolutionRoot() As String
        Dim dir As String = AppDomain.CurrentDomain.BaseDirectory
        Do Until File.Exists(Path.Combine(dir, "SageToCyraNorRemote.slnx"))
            dir = Path.GetDirectoryName(dir.TrimEnd("/"c))
        Loop
        Return dir
    End Function

    Public Shared Function BuildConfiguration() As String
        Return New DirectoryInfo(AppDomain.CurrentDomain.BaseDirectory).Parent.Name
    End Function

    ''' <summary>
    ''' Writes a key under HKEY_LOCAL_MACHINE (e.g. "SOFTWARE\CydeVo\SageToCyraNorRemote") as Mono's
    ''' registry keeps it: a folder a key, lower-case, with the values in values.xml.
    ''' </summary>
    Public Sub SetKey(ByVal KeyPath As String, ByVal Values As Dictionary(Of String, String))
        Dim folder As String = Path.Combine({RegistryFolder, "LocalMachine"}.Concat(KeyPath.ToLowerInvariant().Split("\"c)).ToArray())
        Directory.CreateDirectory(folder)
        File.WriteAllText(Path.Combine(folder, "values.xml"), "<values>" & String.Concat(Values.Select(Function(v) "<value name=""" & Security.SecurityElement.Escape(v.Key) & """ type=""string"">" & Security.SecurityElement.Escape(v.Value) & "</value>")) & "</values>")
    End Sub

    ''' <summary>Starts the exe under Mono with this run's registry and returns the process.</summary>
    Public Function Start(ByVal ExeName As String, ByVal Optional Display As String = Nothing) As Process
        Dim info As New ProcessStartInfo("mono", """" & Path.Combine(Folder, ExeName) & """")
        info.UseShellExecute = False
        info.WorkingDirectory = Folder
        info.RedirectStandardOutput = True
        info.RedirectStandardError = True
        info.EnvironmentVariables("MONO_IOMAP") = "all"
        info.EnvironmentVariables("MONO_REGISTRY_PATH") = RegistryFolder
        If Display IsNot Nothing Then info.EnvironmentVariables("DISPLAY") = Display
        Return Process.Start(info)
    End Function

    ''' <summary>The part of a log that one connection wrote, up to the next connection's.</summary>
    Public Shared Function Section(ByVal Log As String, ByVal Connection As String) As String
        Dim start As Integer = Log.IndexOf("Connection: " & Connection & vbLf)
        Assert.True(start >= 0, "no connection " & Connection & " in " & Log)
        Dim finish As Integer = Log.IndexOf("Connection: ", start + 1)
        Return If(finish < 0, Log.Substring(start), Log.Substring(start, finish - start))
    End Function

    ''' <summary>Runs the exe to its end and returns the day's log it wrote.</summary>
    Public Function Run(ByVal ExeName As String, ByVal LogPrefix As String) As String
        Dim p As Process = Start(ExeName)
        Dim err As String = p.StandardError.ReadToEnd() & p.StandardOutput.ReadToEnd()
        Assert.True(p.WaitForExit(120000), "the program did not end")
        Dim logFile As String = Path.Combine(Folder, "Logs", LogPrefix & Today.ToString("yyyyMMdd") & ".txt")
        Assert.True(File.Exists(logFile), "no log; the program wrote: " & err)
        Return File.ReadAllText(logFile)
    End Function
End Class
