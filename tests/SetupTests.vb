Imports System.IO

''' <summary>
''' SageToCyraNorRemoteSetup.exe's dialog under the X display that xvfb-run gives, used as a user
''' does with xdotool: typing, clicking and answering the message boxes.
''' </summary>
Public Class SetupTests
    ''' <summary>
    ''' Value names every new profile key must hold. The first test compares this sorted list
    ''' against each values.xml the dialog writes and expects every value to be empty.
    ''' </summary>
    Private Shared ReadOnly ValueNames As String() = {"CRLocation", "UserID", "Server", "Database", "Pwd", "UserIDCR", "ServerCR", "DatabaseCR", "PwdCR",
        "UserIDESS", "ServerESS", "DatabaseESS", "PwdESS", "URL", "Auth", "SMTPServer", "SMTPPort", "FromEmail", "ToEmail", "EmploymentTypes",
        "OrgLevel1", "OrgLevel2", "OrgLevel3", "OrgLevel4", "OrgLevel5", "FunctionalTitle", "SkillCodes", "SchoolCodes", "DegreeCodes", "MajorCodes", "TermStatus"}

    Private Shared Function Xdotool(ByVal Arguments As String) As String
        ' timeout caps each xdotool call at 20 seconds, so a "search --sync" for a window that
        ' never appears cannot hang the test.
        Dim info As New ProcessStartInfo("timeout", "20 xdotool " & Arguments)
        info.UseShellExecute = False
        info.RedirectStandardOutput = True
        Dim p As Process = Process.Start(info)
        Dim output As String = p.StandardOutput.ReadToEnd().Trim()
        p.WaitForExit()
        Return output
    End Function

    ''' <summary>Waits for a window with this title and returns its id.</summary>
    Private Shared Function Window(ByVal Title As String) As String
        ' search may print several ids, one per line, and the first is used. Empty output after a
        ' timeout fails the assert.
        Dim id As String = Xdotool("search --sync --name """ & Title & """").Split(ControlChars.Lf)(0)
        Assert.True(id <> "", "no window " & Title)
        ' Short pause so the window is ready before clicks or keys are sent to it.
        Threading.Thread.Sleep(300)
        Return id
    End Function

    Private Shared Sub Click(ByVal WindowId As String, ByVal X As Integer, ByVal Y As Integer)
        Xdotool("mousemove --window " & WindowId & " " & X & " " & Y & " click 1")
    End Sub

    Private Shared Sub TypeName(ByVal Dialog As String, ByVal Name As String)
        ' Clicks are relative to the window: (100,25) is the name box, (100,53) OK, and (180,53)
        ' the button that the second test expects to close the dialog.
        Click(Dialog, 100, 25)
        Xdotool("type --delay 30 " & Name)
    End Sub

    Private Shared Sub PressOK(ByVal Dialog As String)
        Click(Dialog, 100, 53)
    End Sub

    ''' <summary>Answers the message box with this title.</summary>
    Private Shared Sub Answer(ByVal Title As String)
        Window(Title)
        ' Return presses the message box's default button.
        Xdotool("key Return")
        Threading.Thread.Sleep(500)
    End Sub

    Private Shared Function Keys(ByVal Program As ProgramRun) As String()
        ' Paths are made relative to the registry folder, which on this platform leaves a leading
        ' "/". They are sorted so the comparison does not depend on directory order.
        Return Directory.GetFiles(Program.RegistryFolder, "values.xml", SearchOption.AllDirectories).Select(Function(f) f.Substring(Program.RegistryFolder.Length)).OrderBy(Function(f) f).ToArray()
    End Function

    Private Shared Function Closed(ByVal Dialog As Process) As Boolean
        ' After 20 seconds the dialog is killed so it cannot outlive the test, and the method
        ' returns False so the caller's assert fails.
        Dim ended As Boolean = Dialog.WaitForExit(20000)
        If Not ended Then Dialog.Kill()
        Return ended
    End Function

    <Fact>
    Public Sub OKCreatesBothKeysOfAProfileThatTheTermsSyncFinds()
        Dim setup As New ProgramRun("004_SageToCyraNorRemoteSetup")
        For Each name As String In {"Main", "Second"}
            Dim p As Process = setup.Start("SageToCyraNorRemoteSetup.exe", Environment.GetEnvironmentVariable("DISPLAY"))
            Dim dialog As String = Window("Add Connection")
            TypeName(dialog, name)
            PressOK(dialog)
            Assert.True(Closed(p), "the dialog stayed open")
        Next
        ' Each OK writes two keys, one under software\cydevo and one under wow6432node, each named
        ' with the lower-cased profile name after an underscore.
        Assert.Equal({"/LocalMachine/software/cydevo/sagetocyranorremote_main/values.xml", "/LocalMachine/software/cydevo/sagetocyranorremote_second/values.xml",
                      "/LocalMachine/software/wow6432node/cydevo/sagetocyranorremote_main/values.xml", "/LocalMachine/software/wow6432node/cydevo/sagetocyranorremote_second/values.xml"}, Keys(setup))
        For Each file As String In Keys(setup)
            Dim values = XDocument.Load(setup.RegistryFolder & file).Root.Elements("value")
            Assert.Equal(ValueNames.OrderBy(Function(n) n), values.Select(Function(v) v.Attribute("name").Value).OrderBy(Function(n) n))
            Assert.All(values, Sub(v) Assert.Equal("", v.Value))
        Next

        ' With its values filled in, the terms sync processes the new profile.
        Using env As New StandIns()
            env.Sql("HR", "insert into hrpersnl(p_empno,p_company,p_fname,p_lname,p_active) values('1','ACME','Ann','Lee','T');")
            env.Sql("CR", "insert into applicant(applnum) values(3); insert into applicantabra values(3,'1','ACME');")
            ' The terms run shares the setup's registry folder, so it sees the dialog's keys.
            ' SetKey then fills the Main key under Wow6432Node with working values.
            Dim terms As New ProgramRun("002_SageToCyraNorRemote", setup.RegistryFolder)
            terms.SetKey("SOFTWARE\Wow6432Node\CydeVo\SageToCyraNorRemote_Main", env.Connection("LOCAL"))
            Dim log As String = terms.Run("SageToCyraNorRemote.exe", "Log_Terms_")
            Assert.Contains("Lee, Ann updated successfully", ProgramRun.Section(log, "main"))
            ' The status becomes "TRM", the part of the TermStatus value "TRM : Terminated" before
            ' the colon.
            Assert.Equal("TRM", env.Sql("CR", "select status from applicant;"))
        End Using
    End Sub

    <Fact>
    Public Sub ABlankOrUsedNameIsRefusedAndCancelWritesNothing()
        Dim setup As New ProgramRun("004_SageToCyraNorRemoteSetup")
        ' A key named Taken exists before the dialog starts. Typing lower-case "taken" therefore
        ' expects the duplicate check to ignore case.
        setup.SetKey("SOFTWARE\Wow6432Node\CydeVo\SageToCyraNorRemote_Taken", New Dictionary(Of String, String))
        Dim p As Process = setup.Start("SageToCyraNorRemoteSetup.exe", Environment.GetEnvironmentVariable("DISPLAY"))
        Dim dialog As String = Window("Add Connection")

        ' Pressing OK with the name box still empty brings up the "Name Missing" box.
        PressOK(dialog)
        Answer("Name Missing")
        TypeName(dialog, "taken")
        PressOK(dialog)
        Answer("Duplicate")
        Click(dialog, 180, 53)

        Assert.True(Closed(p), "Cancel did not close the dialog")
        ' Only the seeded key remains, so neither refused name nor Cancel wrote anything.
        Assert.Equal({"/LocalMachine/software/wow6432node/cydevo/sagetocyranorremote_taken/values.xml"}, Keys(setup))
    End Sub

End Class
