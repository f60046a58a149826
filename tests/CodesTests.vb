''' <summary>SageToCyraNorRemoteCodes.exe against the stand-ins.</summary>
Public Class CodesTests
    ''' <summary>
    ''' Key of the default connection. Further connections are sibling keys with an underscore
    ''' suffix, as the "_West" and "_Next" keys below show.
    ''' </summary>
    Private Const Key As String = "SOFTWARE\CydeVo\SageToCyraNorRemote"

    ''' <summary>
    ''' HR codes for two flagged tables (EM, SK) and one not flagged (DG): new, already there (other
    ''' case and spaces), inactive (c1 I), and rows that are not copied (another company or frule).
    ''' </summary>
    Private Shared Sub AddCodes(ByVal Env As StandIns, ByVal HR As String, ByVal CR As String)
        ' The EM rows show how the source codes are filtered. SEA has another company, and CON has
        ' "Y" in the fifth column. That leaves FT, PT and TMP, which is why the local run logs "3
        ' EM Codes found".
        Env.Sql(HR, "insert into hrtables values('EM','FT','Full Time','***','N',''),('EM','PT','Part Time','***','N',''),('EM','TMP','Temporary','***','N','I')," &
                    "('EM','SEA','Seasonal','ACME','N',''),('EM','CON','Contract','***','Y','')," &
                    "('SK','VB','Visual Basic','***','N',''),('SK','OLD','Old Skill','***','N','I'),('SK','SQL','SQL','***','N','')," &
                    "('DG','BA','Bachelor','***','N','');")
        ' 'ft ' (lower case, trailing space) already covers FT in FTPT. PT under O1 shows that a
        ' code in another wtable does not count as already present for FTPT.
        Env.Sql(CR, "insert into codetables(code,descr,wtable) values('ft ','Full','FTPT'),('OLD','Old Skill','SK'),('SQL','Structured','SK'),('PT','Part Time','O1');")
    End Sub

    ''' <summary>
    ''' Changes and returns the same dictionary. DegreeCodes gets a lower-case "y", and the local
    ''' run test asserts that no DG lines are logged.
    ''' </summary>
    Private Shared Function Flags(ByVal Connection As Dictionary(Of String, String)) As Dictionary(Of String, String)
        Connection("EmploymentTypes") = "Y"
        Connection("SkillCodes") = "Y"
        Connection("DegreeCodes") = "y"
        Return Connection
    End Function

    <Fact>
    Public Sub WithoutAConnectionTheRunAsksForTheSetup()
        ' No registry key is written, so the program finds no connection and logs only the setup
        ' message.
        Dim log As String = New ProgramRun("003_SageToCyraNorRemoteCodes").Run("SageToCyraNorRemoteCodes.exe", "Log_Codes_")
        Assert.Contains("Sage-to-CyraNor Integration not initiliazed. Please run SageToCyraNorRemoteSetup.exe in the root installation folder.", log)
    End Sub

    <Fact>
    Public Sub LocalRunAddsTheMissingCodes()
        Using env As New StandIns()
            AddCodes(env, "HR", "CR")
            Dim program As New ProgramRun("003_SageToCyraNorRemoteCodes")
            program.SetKey(Key, Flags(env.Connection("LOCAL")))
            Dim log As String = program.Run("SageToCyraNorRemoteCodes.exe", "Log_Codes_")

            Assert.Contains("3 EM Codes found in Sage HRMS...", log)
            Assert.Contains("Code Added to FTPT codes: PT: Part Time", log)
            ' Two codes are added, PT and TMP. FT matches the existing 'ft ' despite the different
            ' case and the trailing space. TMP is copied even though its status is "I".
            Assert.Contains("2 FTPT Codes added to CyraNor...", log)
            ' Only VB is new among the SK codes. OLD and SQL already exist, and the local run
            ' leaves them unchanged, so SQL keeps "Structured".
            Assert.Contains("1 SK Codes added to CyraNor...", log)
            Assert.DoesNotContain("DG Codes", log)
            ' The local run writes its new rows with changedby SAGELINK and leaves the existing
            ' rows, including their descriptions, as they were.
            Assert.Equal("FTPT|ft |Full|" & vbLf & "FTPT|PT|Part Time|SAGELINK" & vbLf & "FTPT|TMP|Temporary|SAGELINK" & vbLf & "O1|PT|Part Time|" & vbLf &
                         "SK|OLD|Old Skill|" & vbLf & "SK|SQL|Structured|" & vbLf & "SK|VB|Visual Basic|SAGELINK",
                         env.Sql("CR", "select wtable,code,descr,ifnull(changedby,'') from codetables order by wtable,code;"))
        End Using
    End Sub

    <Fact>
    Public Sub RemoteRunAddsEditsAndDeactivatesThroughTheWebService()
        Using env As New StandIns()
            AddCodes(env, "HR", "CR")
            ' hrjobs marks MGR inactive, so only DEV and OPS reach the RFT table. DEV has no
            ' hrjobs row and is still added.
            env.Sql("HR", "insert into hrtables values('JC','DEV','Developer','***','N',''),('JC','MGR','Manager','***','N',''),('JC','OPS','Operator','***','N','');" &
                          "insert into hrjobs values('MGR','***','I'),('OPS','***','A');")
            Dim program As New ProgramRun("003_SageToCyraNorRemoteCodes")
            Dim connection As Dictionary(Of String, String) = Flags(env.Connection("REMOTE"))
            connection("FunctionalTitle") = "Y"
            program.SetKey(Key, connection)
            Dim log As String = program.Run("SageToCyraNorRemoteCodes.exe", "Log_Codes_")

            Assert.Contains("FTPT code edited: FT / Full Time", log)
            Assert.Contains("FTPT code added: PT / Part Time", log)
            Assert.Contains("FTPT code not added because it is inactive in Sage: TMP / Temporary", log)
            Assert.Contains("Skill code deactivated: OLD / Old Skill", log)
            Assert.Contains("ReqFunctionalTitle code not added because it is inactive in Sage: MGR / Manager", log)
            ' Compared with the local run, the remote run updates the FT description but keeps the
            ' code 'ft ', skips TMP, sets OLD's inactive flag to Y, and replaces SQL's description
            ' with the HR text.
            Assert.Equal("FTPT|ft |Full Time|" & vbLf & "FTPT|PT|Part Time|" & vbLf & "O1|PT|Part Time|" & vbLf & "RFT|DEV|Developer|" & vbLf & "RFT|OPS|Operator|" & vbLf &
                         "SK|OLD|Old Skill|Y" & vbLf & "SK|SQL|SQL|" & vbLf & "SK|VB|Visual Basic|",
                         env.Sql("CR", "select wtable,code,descr,ifnull(inactive,'') from codetables order by wtable,code;"))
        End Using
    End Sub

    <Fact>
    Public Sub EachConnectionIsRunOnItsOwnDatabases()
        ' Four databases are built. The web service process always uses the second name given, CR,
        ' so only the local connection reaches HR2 and CR2.
        Using env As New StandIns("HR", "CR", "HR2", "CR2")
            AddCodes(env, "HR", "CR")
            env.Sql("HR2", "insert into hrtables values('SK','GO','Go','***','N','');")
            Dim program As New ProgramRun("003_SageToCyraNorRemoteCodes")
            program.SetKey(Key, Flags(env.Connection("REMOTE")))
            ' The "_West" key appears in the log as the lower-case section "west".
            program.SetKey(Key & "_West", Flags(env.Connection("LOCAL", "HR2", "CR2")))
            Dim log As String = program.Run("SageToCyraNorRemoteCodes.exe", "Log_Codes_")

            Assert.Contains("Skill code added: VB / Visual Basic", ProgramRun.Section(log, "Default"))
            Assert.Contains("Code Added to SK codes: GO: Go", ProgramRun.Section(log, "west"))
            ' VB reached CR through the web service (changedby API), while GO was written only
            ' into CR2 by the local path (SAGELINK), so nothing crossed between the two
            ' connections.
            Assert.Equal("VB|API", env.Sql("CR", "select code,changedby from codetables where code in ('VB','GO');"))
            Assert.Equal("GO|SAGELINK", env.Sql("CR2", "select code,changedby from codetables;"))
        End Using
    End Sub

    <Fact>
    Public Sub TheDaysLogIsMailed()
        Using env As New StandIns()
            AddCodes(env, "HR", "CR")
            Dim program As New ProgramRun("003_SageToCyraNorRemoteCodes")
            program.SetKey(Key, Flags(env.Connection("LOCAL")))
            Dim log As String = program.Run("SageToCyraNorRemoteCodes.exe", "Log_Codes_")

            Dim mail As String = Assert.Single(env.Mail())
            Assert.Contains("Subject: Sage to CyraNor Sync - Codes", mail)
            ' The attachment name uses the same prefix and yyyyMMdd date as the log file that
            ' ProgramRun.Run reads.
            Assert.Contains("filename=Log_Codes_" & Date.Today.ToString("yyyyMMdd") & ".txt", mail)
            Assert.Equal(log.TrimEnd(), StandIns.Attachment(mail, "Log_Codes_").TrimEnd())
        End Using
    End Sub

    <Fact>
    Public Sub AWrongHRPasswordStopsTheRun()
        Using env As New StandIns()
            AddCodes(env, "HR", "CR")
            Dim program As New ProgramRun("003_SageToCyraNorRemoteCodes")
            Dim wrong As Dictionary(Of String, String) = Flags(env.Connection("LOCAL"))
            wrong("Pwd") = "wrong"
            program.SetKey(Key, wrong)
            ' A valid second connection follows the bad one. Its section never appearing, no mail
            ' being sent, and CR keeping its 4 seeded rows together show that the HR connection
            ' error ends the whole run.
            program.SetKey(Key & "_Next", Flags(env.Connection("LOCAL")))
            Dim log As String = program.Run("SageToCyraNorRemoteCodes.exe", "Log_Codes_")

            Assert.Contains("Error connecting to Sage HRMS SQL Database.", log)
            Assert.DoesNotContain("Connection: next", log)
            Assert.Empty(env.Mail())
            Assert.Equal("4", env.Sql("CR", "select count(*) from codetables;"))
        End Using
    End Sub

End Class
