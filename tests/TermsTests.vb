''' <summary>
''' SageToCyraNorRemote.exe against the stand-ins: two terminated employees with applicants (one
''' with an apostrophe in the name), one without, and one still active.
''' </summary>
Public Class TermsTests
    ''' <summary>
    ''' Base name of the settings key the program reads. Extra connections use this name plus a
    ''' suffix ("_East", "_B", "_C"), and their log sections are looked up by the lower-cased
    ''' suffix, while the base key's section is "Default".
    ''' </summary>
    Private Const Key As String = "SOFTWARE\CydeVo\SageToCyraNorRemote"

    ''' <summary>
    ''' Seeds one HR/CR database pair. Employees 100–102 have status T and 103 has A. Applicants 7,
    ''' 8 and 9 are linked to 100, 101 and 103, so 102 has no applicant and 103 is active.
    ''' </summary>
    Private Shared Sub AddPeople(ByVal Env As StandIns, ByVal HR As String, ByVal CR As String)
        ' The doubled apostrophe is SQL escaping, and the name is stored as O'Neil. Employee 101
        ' has an empty date field, which is why its expected status date is Today() rather than a
        ' fixed value.
        Env.Sql(HR, "insert into hrpersnl values('100','ACME','Mary','O''Neil','T','11/30/2026','555-123-4567','12','1 Main St','Apt 2','Springfield','IL','62701','(555) 987-6543');" &
                    "insert into hrpersnl values('101','acme','John','Smith','T','','','','2 Oak Ave','','Town','NY','10001','');" &
                    "insert into hrpersnl values('102','ACME','Nobody','Here','T','','','','','','','','','');" &
                    "insert into hrpersnl values('103','ACME','Still','Active','A','','','','','','','','','');")
        ' Applicant 7's link holds ' 100 ' with spaces and company 'acme' in lower case, yet the
        ' tests expect it to be updated. The TRM code row provides the "Terminated" text seen in
        ' the history rows.
        Env.Sql(CR, "insert into applicant(applnum,firstname,lastname,status) values(7,'M','O','HIR'),(8,'J','S','HIR'),(9,'S','A','HIR');" &
                    "insert into applicantabra values(7,' 100 ','acme'),(8,'101','ACME'),(9,'103','ACME');" &
                    "insert into codetables(code,descr,wtable) values('TRM','Terminated','ST');")
    End Sub

    ''' <summary>
    ''' Uses the same MM/dd/yyyy form that the status date comes back in, so expected rows can be
    ''' built for employees with no date of their own.
    ''' </summary>
    Private Shared Function Today() As String
        Return Date.Today.ToString("MM/dd/yyyy")
    End Function

    <Fact>
    Public Sub LocalRunTerminatesTheMatchedApplicants()
        Using env As New StandIns()
            AddPeople(env, "HR", "CR")
            Dim program As New ProgramRun("002_SageToCyraNorRemote")
            program.SetKey(Key, env.Connection("LOCAL"))
            Dim log As String = program.Run("SageToCyraNorRemote.exe", "Log_Terms_")

            ' The count is 3 because only rows with status T are picked up, and active employee
            ' 103 is not counted.
            Assert.Contains("3 terminated employees found in Sage HRMS", log)
            Assert.Contains("Status updated successfully in CyraNor: O'Neil, Mary", log)
            Assert.Contains("Applicant history added successfully to CyraNor: O'Neil, Mary", log)
            Assert.Contains("O'Neil, Mary updated successfully", log)
            Assert.Contains("Smith, John updated successfully", log)
            Assert.Contains("Couldn't find Applnum for Here, Nobody", log)
            ' Sql returns rows joined by a line feed and columns joined by "|". Applicant 9 keeps
            ' HIR and empty fields, which shows the active employee's applicant is left alone.
            Assert.Equal("7|TRM|11/30/2026|Mary|O'Neil|555-123-4567|12|(555) 987-6543|1 Main St|Apt 2|Springfield|IL|62701|H" & vbLf &
                         "8|TRM|" & Today() & "|John|Smith||||2 Oak Ave||Town|NY|10001|H" & vbLf & "9|HIR||S|A|||||||||",
                         env.Sql("CR", "select applnum,status,statusdate,firstname,lastname,workphone,workext,homephone,homestreet1,homestreet2,homecity,homestate,homezip,primaryemail from applicant order by applnum;"))
            ' Two history rows are expected, one per updated applicant, each with a bold and a
            ' plain version of the status text.
            Assert.Equal("7|TRM|11/30/2026|Applicant Status changed to <B>Terminated</B>|Applicant Status changed to Terminated" & vbLf &
                         "8|TRM|" & Today() & "|Applicant Status changed to <B>Terminated</B>|Applicant Status changed to Terminated",
                         env.Sql("CR", "select applnum,statuscode,histdate,histtype,prettyhistory from apphistory order by applnum;"))
        End Using
    End Sub

    <Fact>
    Public Sub RemoteRunTerminatesTheMatchedApplicantsThroughTheWebService()
        Using env As New StandIns()
            AddPeople(env, "HR", "CR")
            Dim program As New ProgramRun("002_SageToCyraNorRemote")
            program.SetKey(Key, env.Connection("REMOTE"))
            Dim log As String = program.Run("SageToCyraNorRemote.exe", "Log_Terms_")

            ' The log names the location read from the connection settings.
            Assert.Contains("CR Location: REMOTE", log)
            Assert.Contains("O'Neil, Mary updated successfully", log)
            Assert.Contains("Smith, John updated successfully", log)
            Assert.Contains("Couldn't find Applnum for Here, Nobody", log)
            ' Unlike the local run, the phone numbers arrive with their punctuation stripped, so
            ' this expectation differs from the local test only in those two fields.
            Assert.Equal("7|TRM|11/30/2026|Mary|O'Neil|5551234567|12|5559876543|1 Main St|Apt 2|Springfield|IL|62701|H" & vbLf &
                         "8|TRM|" & Today() & "|John|Smith||||2 Oak Ave||Town|NY|10001|H" & vbLf & "9|HIR||S|A|||||||||",
                         env.Sql("CR", "select applnum,status,statusdate,firstname,lastname,workphone,workext,homephone,homestreet1,homestreet2,homecity,homestate,homezip,primaryemail from applicant order by applnum;"))
            ' Only the key history columns are checked on this path.
            Assert.Equal("7|TRM|11/30/2026" & vbLf & "8|TRM|" & Today(), env.Sql("CR", "select applnum,statuscode,histdate from apphistory order by applnum;"))
        End Using
    End Sub

    <Fact>
    Public Sub EachConnectionIsRunOnItsOwnDatabases()
        ' Four databases give two independent HR/CR pairs.
        Using env As New StandIns("HR", "CR", "HR2", "CR2")
            AddPeople(env, "HR", "CR")
            AddPeople(env, "HR2", "CR2")
            ' Renaming employee 101 in HR2 only lets the log and the CR2 rows show which HR
            ' database each connection read.
            env.Sql("HR2", "update hrpersnl set p_lname='Jones' where p_empno='101';")
            Dim program As New ProgramRun("002_SageToCyraNorRemote")
            program.SetKey(Key, env.Connection("LOCAL"))
            Dim east As Dictionary(Of String, String) = env.Connection("LOCAL", "HR2", "CR2")
            ' The part before " : " becomes the status written, so the second connection sets QT
            ' where the first sets TRM.
            east("TermStatus") = "QT : Quit"
            program.SetKey(Key & "_East", east)
            Dim log As String = program.Run("SageToCyraNorRemote.exe", "Log_Terms_")

            Assert.Contains("Smith, John updated successfully", ProgramRun.Section(log, "Default"))
            Assert.Contains("Jones, John updated successfully", ProgramRun.Section(log, "east"))
            ' The Replace drops row 7's last name so both rows compare as short strings.
            Assert.Equal("7|TRM" & vbLf & "8|TRM|Smith", env.Sql("CR", "select applnum,status,lastname from applicant where applnum<9 order by applnum;").Replace("7|TRM|O'Neil", "7|TRM"))
            Assert.Equal("7|QT" & vbLf & "8|QT|Jones", env.Sql("CR2", "select applnum,status,lastname from applicant where applnum<9 order by applnum;").Replace("7|QT|O'Neil", "7|QT"))
        End Using
    End Sub

    <Fact>
    Public Sub TheDaysLogIsMailed()
        Using env As New StandIns()
            AddPeople(env, "HR", "CR")
            Dim program As New ProgramRun("002_SageToCyraNorRemote")
            program.SetKey(Key, env.Connection("LOCAL"))
            Dim log As String = program.Run("SageToCyraNorRemote.exe", "Log_Terms_")

            ' One mail is expected for the whole run, however many connections it has.
            Dim mail As String = Assert.Single(env.Mail())
            Assert.Contains("Subject: Sage to CyraNor Sync - Terms", mail)
            Assert.Contains("To: hr@example.com", mail)
            ' The attachment name carries the run day in yyyyMMdd form.
            Assert.Contains("filename=Log_Terms_" & Date.Today.ToString("yyyyMMdd") & ".txt", mail)
            ' The mailed attachment must match the returned log apart from trailing whitespace.
            Assert.Equal(log.TrimEnd(), StandIns.Attachment(mail, "Log_Terms_").TrimEnd())
        End Using
    End Sub

    <Fact>
    Public Sub SetupErrorsAreLoggedAndTheRunGoesOn()
        Using env As New StandIns()
            AddPeople(env, "HR", "CR")
            ' No key at all: neither parent key exists.
            Dim program As New ProgramRun("002_SageToCyraNorRemote")
            ' Without any key the run still ends normally and only logs this message.
            Assert.Contains("Sage-to-CyraNor Integration not initiliazed.", program.Run("SageToCyraNorRemote.exe", "Log_Terms_"))

            ' A wrong HR password skips that connection only; a REMOTE one without Auth is not set up.
            program = New ProgramRun("002_SageToCyraNorRemote")
            Dim wrong As Dictionary(Of String, String) = env.Connection("LOCAL")
            ' A bad password makes the HR login fail, and the failure is reported in the Default
            ' section.
            wrong("Pwd") = "wrong"
            program.SetKey(Key, wrong)
            Dim noAuth As Dictionary(Of String, String) = env.Connection("REMOTE")
            ' An empty Auth value leaves the REMOTE connection unset, which is logged in section
            ' b.
            noAuth("Auth") = ""
            program.SetKey(Key & "_B", noAuth)
            ' A valid third connection is still processed after the two failures before it.
            program.SetKey(Key & "_C", env.Connection("LOCAL"))
            Dim log As String = program.Run("SageToCyraNorRemote.exe", "Log_Terms_")
            Assert.Contains("Error connecting to Sage HRMS SQL Database.", ProgramRun.Section(log, "Default"))
            Assert.Contains("Login failed for user 'sa'.", ProgramRun.Section(log, "Default"))
            Assert.Contains("Sage-to-CyraNor Integration not initiliazed.", ProgramRun.Section(log, "b"))
            Assert.Contains("Smith, John updated successfully", ProgramRun.Section(log, "c"))
            ' Even with failed connections, exactly one mail is sent.
            Assert.Single(env.Mail())
        End Using
    End Sub

End Class
