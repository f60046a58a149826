Imports System.IO
Imports System.Net.Sockets

''' <summary>
''' One test's surroundings: fresh HR and recruiting databases from stubs/*.sql, the SQL Server and
''' web service stand-ins on their own ports, and an SMTP server that keeps mail in a Maildir.
''' </summary>
Public Class StandIns
    Implements IDisposable

    Public Const User As String = "sa"
    Public Const Password As String = "Secret1!"
    Public Const AuthKey As String = "KEY1"
    ''' <summary>
    ''' Each instance gets its own temp folder and three loopback ports, chosen when it is
    ''' constructed.
    ''' </summary>
    Public ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), "crstand_" & Guid.NewGuid().ToString("N"))
    Public ReadOnly SqlPort As Integer = FreePort()
    Public ReadOnly WebPort As Integer = FreePort()
    Public ReadOnly SmtpPort As Integer = FreePort()
    Private ReadOnly Processes As New List(Of Process)

    ''' <summary>
    ''' With no names the databases are HR and CR. Names starting with "HR" get the hr.sql schema
    ''' and all others cr.sql. The web service uses the second name, so at least two must be given.
    ''' </summary>
    Public Sub New(ByVal ParamArray Databases As String())
        Directory.CreateDirectory(Path.Combine(Folder, "data"))
        If Databases.Length = 0 Then Databases = {"HR", "CR"}
        For Each name As String In Databases
            Sql(name, File.ReadAllText(Path.Combine(ProgramRun.SolutionRoot(), "stubs", If(name.StartsWith("HR"), "hr.sql", "cr.sql"))))
        Next
        Dim standIns As String = Path.Combine(ProgramRun.SolutionRoot(), "stubs", "CRStandIns", "bin", ProgramRun.BuildConfiguration(), "net10.0", "CRStandIns.dll")
        ' The databases are built before the servers start, so the files exist when the servers
        ' open them.
        Start("dotnet", """" & standIns & """ sql --port " & SqlPort & " --data """ & Path.Combine(Folder, "data") & """ --user " & User & " --password " & Password, SqlPort)
        Start("dotnet", """" & standIns & """ web --url " & Url & " --db """ & Path.Combine(Folder, "data", Databases(1) & ".db") & """ --auth " & AuthKey, WebPort)
        ' The Mailbox handler stores each message as a file in the Maildir's "new" folder, which
        ' Mail reads.
        Start("/usr/bin/python3", "-m aiosmtpd -n -l 127.0.0.1:" & SmtpPort & " -c aiosmtpd.handlers.Mailbox """ & Path.Combine(Folder, "mail") & """", SmtpPort)
    End Sub

    Public ReadOnly Property Url As String
        Get
            Return "http://127.0.0.1:" & WebPort & "/crapi/"
        End Get
    End Property

    ''' <summary>
    ''' Port 0 makes the OS pick a free port. The listener is stopped right away so the child
    ''' process can bind that port.
    ''' </summary>
    Private Shared Function FreePort() As Integer
        Dim listener As New TcpListener(Net.IPAddress.Loopback, 0)
        listener.Start()
        Dim port As Integer = CType(listener.LocalEndpoint, Net.IPEndPoint).Port
        listener.Stop()
        Return port
    End Function

    Private Sub Start(ByVal Program As String, ByVal Arguments As String, ByVal Port As Integer)
        Dim info As New ProcessStartInfo(Program, Arguments)
        info.UseShellExecute = False
        info.RedirectStandardOutput = True
        info.RedirectStandardError = True
        Dim started As Process = Process.Start(info)
        Processes.Add(started)
        ' Connects every 100 ms for up to 60 seconds. A connection means the server is listening.
        ' If the process has exited, its stderr is thrown; if the deadline passes, a timeout is
        ' thrown.
        Dim deadline As Date = Date.Now.AddSeconds(60)
        Do
            Try
                Using client As New TcpClient("127.0.0.1", Port)
                    Return
                End Using
            Catch ex As SocketException
                If started.HasExited Then Throw New InvalidOperationException(Program & " " & Arguments & " ended: " & started.StandardError.ReadToEnd())
                If Date.Now > deadline Then Throw New TimeoutException(Program & " " & Arguments & " did not start")
                Threading.Thread.Sleep(100)
            End Try
        Loop
    End Sub

    ''' <summary>Runs SQL on a database's file with the sqlite3 shell and returns what it prints (a|b rows).</summary>
    Public Function Sql(ByVal Database As String, ByVal Statements As String) As String
        ' sqlite3 creates the file if it is missing, which is how the constructor builds each
        ' database from its schema script.
        Dim info As New ProcessStartInfo("sqlite3", """" & Path.Combine(Folder, "data", Database & ".db") & """")
        info.UseShellExecute = False
        info.RedirectStandardInput = True
        info.RedirectStandardOutput = True
        info.RedirectStandardError = True
        Dim p As Process = Process.Start(info)
        p.StandardInput.Write(Statements)
        ' Closing stdin ends the shell's input, so it runs the statements and exits.
        p.StandardInput.Close()
        Dim output As String = p.StandardOutput.ReadToEnd()
        Dim errors As String = p.StandardError.ReadToEnd()
        p.WaitForExit()
        ' Any text on stderr fails the test, with that text as the message.
        Assert.True(errors = "", errors)
        ' Line ends become LF and trailing newlines are dropped, so "select count(*)" compares
        ' equal to "1" and multi-row results match strings joined with vbLf.
        Return output.Replace(vbCrLf, vbLf).TrimEnd(vbLf.ToCharArray())
    End Function

    ''' <summary>The messages the SMTP server received, each whole.</summary>
    Public Function Mail() As List(Of String)
        Dim box As String = Path.Combine(Folder, "mail", "new")
        ' The mail folder only exists after the first message arrives, so no folder means an empty
        ' list.
        If Not Directory.Exists(box) Then Return New List(Of String)
        Return Directory.GetFiles(box).Select(Function(f) File.ReadAllText(f)).ToList()
    End Function

    ''' <summary>The text of a message's attachment whose file name starts with this.</summary>
    Public Shared Function Attachment(ByVal Message As String, ByVal FileName As String) As String
        ' Starts at the attachment's filename header and takes the block after the first blank
        ' line. That block is cut at the first '-', where the MIME boundary begins; base64 never
        ' contains '-'.
        Dim base64 As String = Message.Substring(Message.IndexOf("filename=" & FileName)).Split({vbLf & vbLf}, StringSplitOptions.None)(1).Split("-"c)(0)
        Return Text.Encoding.UTF8.GetString(Convert.FromBase64String(base64))
    End Function

    ''' <summary>A connection's registry values pointing at these stand-ins.</summary>
    Public Function Connection(ByVal Location As String, ByVal Optional HR As String = "HR", ByVal Optional CR As String = "CR") As Dictionary(Of String, String)
        ' The HR and CR databases are both reached through the one SQL port. Location selects
        ' LOCAL or REMOTE, and HR and CR pick which database files the program uses.
        Return New Dictionary(Of String, String) From {
            {"CRLocation", Location}, {"Server", "127.0.0.1," & SqlPort}, {"UserID", User}, {"Pwd", Password}, {"Database", HR},
            {"ServerCR", "127.0.0.1," & SqlPort}, {"UserIDCR", User}, {"PwdCR", Password}, {"DatabaseCR", CR},
            {"URL", Url}, {"Auth", AuthKey}, {"SMTPServer", "127.0.0.1"}, {"SMTPPort", SmtpPort.ToString()},
            {"FromEmail", "sync@example.com"}, {"ToEmail", "hr@example.com"}, {"TermStatus", "TRM : Terminated"}}
    End Function

    ''' <summary>
    ''' Kills every started process. A process that has already exited throws
    ''' InvalidOperationException, which is ignored.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        For Each p As Process In Processes
            Try
                p.Kill()
            Catch ex As InvalidOperationException
            End Try
        Next
    End Sub
End Class
