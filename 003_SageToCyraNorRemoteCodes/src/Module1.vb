' Copies code tables (employment types, five organisation levels, skills, schools, degrees, majors
' and functional titles) from a source HR SQL database into a target system, once for each
' configured connection. Main gathers connection names from registry subkeys and reads each
' connection's settings from the registry. It tests the database connections, then calls
' ProcessCodeTable for each enabled table through a web service proxy, or ProcessCodeTableLocal
' with direct SQL. Every step writes to one daily log StreamWriter that is passed by reference.
' The log must be closed before SendEmail attaches the same file, and the test helpers close that
' writer on failure, so Main stops at once when a test fails.
Option Strict Off
Option Explicit On
Imports Microsoft.Win32
Imports System.IO
Imports System.Data.SqlClient
Imports System.Net.Mail

Module Module1

    Sub Main()
        ' The f-prefixed flags hold raw registry values, and a table is processed only when its
        ' flag is exactly "Y", so "y", "Yes" or a missing value all leave that table out.
        Dim AbraConstr, CRConstr, CRLocationType, LogFileName, fEmploymentTypes, fOrgLevel1, fOrgLevel2, fOrgLevel3, fOrgLevel4, fOrgLevel5, fFunctionalTitle, fSkillCodes, fSchoolCodes, fDegreeCodes, fMajorCodes As String

        Try
            ' The Logs folder sits beside the running executable, and every log path in this
            ' module is built the same way; any error while creating the folder is swallowed here.
            If Not Directory.Exists(Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location) & "\Logs") Then
                Directory.CreateDirectory(Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location) & "\Logs")
            End If
        Catch ex As Exception
            'do nothing
        End Try


        Dim CRURL As String = ""
        Dim CRAuth As String = ""
        AbraConstr = ""
        CRConstr = ""
        CRLocationType = ""

        ' The name carries only the date, so there is one log per calendar day; the delete below
        ' means a second run on the same day replaces the earlier log instead of appending to it.
        LogFileName = "Log_Codes_" & Today.ToString("yyyyMMdd") & ".txt"

        Dim SMTPFrom As String = ""
        Dim SMTPTo As String = ""
        Dim SMTPServer As String = ""
        Dim SMTPPort As String = ""

        If File.Exists(Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location) & "\Logs\" & LogFileName) Then File.Delete(Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location) & "\Logs\" & LogFileName)
        Dim fError As StreamWriter = File.CreateText(Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location) & "\Logs\" & LogFileName) 'Log file for writing
        ' With AutoFlush on, each line reaches disk as soon as it is written, so the log keeps
        ' everything up to the point where a run stops.
        fError.AutoFlush = True

        fError.WriteLine("Transfer Started: " & Today.ToString("MM/dd/yyyy") & " at " & TimeOfDay.ToString("T"))
        fError.WriteLine("----------------------------------------------------------------------------------------------------------------")

        ' A single stopwatch spans all connections, so the total run time logged at the end covers
        ' every connection in the list.
        Dim CodeWatch As New Stopwatch
        CodeWatch.Start()

        Dim Connections As New List(Of String)
        ' "Default" is always first and stands for the registry key with no suffix; PopConnections
        ' appends the named connections after it.
        Connections.Add("Default")

        PopConnections(Connections)

        If Connections.Count > 0 Then

            For Each strCon In Connections
                Dim KeySuffix As String = ""

                ' The comparison ignores case; any other name gets an underscore prefix, so
                ' connection "West" reads the key name followed by "_West".
                If strCon.ToUpper() = "DEFAULT" Then
                    'do nothing
                Else
                    KeySuffix = "_" & strCon
                End If

                fError.WriteLine("----------------------------------------------------------------------------------------------------------------")
                fError.WriteLine("Connection: " & strCon)
                fError.WriteLine("----------------------------------------------------------------------------------------------------------------")

                Dim key As Microsoft.Win32.RegistryKey
                ' The key is opened writable and looked for first under the Wow6432Node path.
                key = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("SOFTWARE\Wow6432Node\CydeVo\SageToCyraNorRemote" & KeySuffix, True)

                Dim oldkey As Microsoft.Win32.RegistryKey

                If key Is Nothing Then
                    'Look for old key
                    oldkey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("SOFTWARE\CydeVo\SageToCyraNorRemote" & KeySuffix, True)

                    ' When neither the Wow6432Node key nor the plain key exists for this
                    ' connection, the log is closed and Main returns, so later connections are not
                    ' processed and no email is sent.
                    If oldkey Is Nothing Then
                        fError.WriteLine("Sage-to-CyraNor Integration not initiliazed. Please run SageToCyraNorRemoteSetup.exe in the root installation folder.")
                        fError.Flush()
                        fError.Close()
                        Return
                    Else
                        CRURL = oldkey.GetValue("URL")
                        CRAuth = oldkey.GetValue("Auth")
                        SMTPServer = oldkey.GetValue("SMTPServer")
                        SMTPPort = oldkey.GetValue("SMTPPort")
                        SMTPFrom = oldkey.GetValue("FromEmail")
                        SMTPTo = oldkey.GetValue("ToEmail")
                        CRLocationType = oldkey.GetValue("CRLocation")
                        ' Both connection strings are put together from separate registry values
                        ' with pooling on; the second one uses the same value names with a "CR"
                        ' suffix.
                        AbraConstr = "Server=" + oldkey.GetValue("Server") + ";UID=" + oldkey.GetValue("UserID") + ";PWD=" + oldkey.GetValue("Pwd") + ";Database=" + oldkey.GetValue("Database") + ";Pooling=true"
                        CRConstr = "Server=" + oldkey.GetValue("ServerCR") + ";UID=" + oldkey.GetValue("UserIDCR") + ";PWD=" + oldkey.GetValue("PwdCR") + ";Database=" + oldkey.GetValue("DatabaseCR") + ";Pooling=true"
                        fEmploymentTypes = oldkey.GetValue("EmploymentTypes")
                        fOrgLevel1 = oldkey.GetValue("OrgLevel1")
                        fOrgLevel2 = oldkey.GetValue("OrgLevel2")
                        fOrgLevel3 = oldkey.GetValue("OrgLevel3")
                        fOrgLevel4 = oldkey.GetValue("OrgLevel4")
                        fOrgLevel5 = oldkey.GetValue("OrgLevel5")
                        fFunctionalTitle = oldkey.GetValue("FunctionalTitle")
                        fSkillCodes = oldkey.GetValue("SkillCodes")
                        fSchoolCodes = oldkey.GetValue("SchoolCodes")
                        fDegreeCodes = oldkey.GetValue("DegreeCodes")
                        fMajorCodes = oldkey.GetValue("MajorCodes")
                    End If

                Else
                    ' These value names match the fallback branch above, so both registry
                    ' locations must hold the same set of values.
                    CRURL = key.GetValue("URL")
                    CRAuth = key.GetValue("Auth")
                    SMTPServer = key.GetValue("SMTPServer")
                    SMTPPort = key.GetValue("SMTPPort")
                    SMTPFrom = key.GetValue("FromEmail")
                    SMTPTo = key.GetValue("ToEmail")
                    CRLocationType = key.GetValue("CRLocation")

                    AbraConstr = "Server=" + key.GetValue("Server") + ";UID=" + key.GetValue("UserID") + ";PWD=" + key.GetValue("Pwd") + ";Database=" + key.GetValue("Database") + ";Pooling=true"
                    CRConstr = "Server=" + key.GetValue("ServerCR") + ";UID=" + key.GetValue("UserIDCR") + ";PWD=" + key.GetValue("PwdCR") + ";Database=" + key.GetValue("DatabaseCR") + ";Pooling=true"

                    fEmploymentTypes = key.GetValue("EmploymentTypes")
                    fOrgLevel1 = key.GetValue("OrgLevel1")
                    fOrgLevel2 = key.GetValue("OrgLevel2")
                    fOrgLevel3 = key.GetValue("OrgLevel3")
                    fOrgLevel4 = key.GetValue("OrgLevel4")
                    fOrgLevel5 = key.GetValue("OrgLevel5")
                    ' The value names are those that SageToCyraNorRemoteSetup writes; Mono's registry
                    ' matches them with case.
                    fFunctionalTitle = key.GetValue("FunctionalTitle")
                    fSkillCodes = key.GetValue("SkillCodes")
                    fSchoolCodes = key.GetValue("SchoolCodes")
                    fDegreeCodes = key.GetValue("DegreeCodes")
                    fMajorCodes = key.GetValue("MajorCodes")

                End If


                ' Only the exact upper-case text "REMOTE" selects the web service path; any other
                ' value, including "remote", takes the direct SQL path.
                fError.WriteLine("CR Location: " & CRLocationType)

                If CRLocationType = "REMOTE" Then
                    ' A blank URL or Auth value is only logged here; the run goes on to the
                    ' connection tests.
                    If Len(Trim(CRURL)) <= 0 Then
                        fError.WriteLine("Sage-to-CyraNor Integration not initiliazed. Please run SageToCyraNorRemoteSetup.exe in the root installation folder.")
                    End If
                    ' A trailing slash is added when missing so the service file name can be
                    ' appended; a URL ending in "app" becomes "app/", and later
                    ' "app/CRCodes.asmx".
                    If Right(CRURL, 1) <> "/" Then CRURL = CRURL + "/"

                    If Len(Trim(CRAuth)) <= 0 Then
                        fError.WriteLine("Sage-to-CyraNor Integration not initiliazed. Please run SageToCyraNorRemoteSetup.exe in the root installation folder.")
                    End If

                End If


                ' TestAbraConnection closes fError when it fails, so nothing more may be written;
                ' Main exits straight away, skipping the remaining connections and the email.
                If Not TestAbraConnection(AbraConstr, fError) Then
                    Exit Sub
                End If

                If CRLocationType <> "REMOTE" Then
                    ' Any CRLocationType other than REMOTE takes the direct SQL branch below, so
                    ' it is tested here.
                    If Not TestCRConnection(CRConstr, fError) Then
                        Exit Sub
                    End If
                End If

                ' This connection stays open for every table of the current connection and is
                ' shared by all the processing calls below, until it is closed at the end of the
                ' loop body.
                Dim conAbra As New SqlConnection(AbraConstr)

                conAbra.Open()

                fError.WriteLine("Connected to Sage HRMS...")

                If CRLocationType = "REMOTE" Then

                    ' The proxy gets its endpoint from this connection's URL; every call below
                    ' passes the stored Auth value with each request.
                    Dim wsCRCodes As New CRCodes.CRCodes

                    wsCRCodes.Url = CRURL & "CRCodes.asmx"

                    ' Each call pairs a source ftable code with a target table enum; the order of
                    ' the calls sets the order of sections in the log, with functional titles
                    ' handled last.
                    If fEmploymentTypes = "Y" Then ProcessCodeTable("EM", CRCodes.CRTableCode.FTPT, fError, wsCRCodes, conAbra, CRAuth)

                    If fOrgLevel1 = "Y" Then ProcessCodeTable("L1", CRCodes.CRTableCode.OrgLevel1, fError, wsCRCodes, conAbra, CRAuth)
                    If fOrgLevel2 = "Y" Then ProcessCodeTable("L2", CRCodes.CRTableCode.OrgLevel2, fError, wsCRCodes, conAbra, CRAuth)
                    If fOrgLevel3 = "Y" Then ProcessCodeTable("L3", CRCodes.CRTableCode.OrgLevel3, fError, wsCRCodes, conAbra, CRAuth)
                    If fOrgLevel4 = "Y" Then ProcessCodeTable("L4", CRCodes.CRTableCode.OrgLevel4, fError, wsCRCodes, conAbra, CRAuth)
                    If fOrgLevel5 = "Y" Then ProcessCodeTable("L5", CRCodes.CRTableCode.OrgLevel5, fError, wsCRCodes, conAbra, CRAuth)

                    If fSkillCodes = "Y" Then ProcessCodeTable("SK", CRCodes.CRTableCode.Skill, fError, wsCRCodes, conAbra, CRAuth)
                    If fSchoolCodes = "Y" Then ProcessCodeTable("SL", CRCodes.CRTableCode.School, fError, wsCRCodes, conAbra, CRAuth)
                    If fDegreeCodes = "Y" Then ProcessCodeTable("DG", CRCodes.CRTableCode.Degree, fError, wsCRCodes, conAbra, CRAuth)
                    If fMajorCodes = "Y" Then ProcessCodeTable("MJ", CRCodes.CRTableCode.Major, fError, wsCRCodes, conAbra, CRAuth)
                    If fFunctionalTitle = "Y" Then ProcessCodeTable("JC", CRCodes.CRTableCode.ReqFunctionalTitle, fError, wsCRCodes, conAbra, CRAuth)

                    wsCRCodes = Nothing
                Else
                    ' During direct processing, both the source and target connections are open at
                    ' the same time, and each ProcessCodeTableLocal call shares them.
                    Dim conCR As New SqlConnection(CRConstr)
                    conCR.Open()

                    fError.WriteLine("Connected to CyraNor...")
                    fError.WriteLine("")
                    ' The target table codes differ from the source codes for EM (FTPT), L1 to L5
                    ' (O1 to O5) and JC (RFT), while SK, SL, DG and MJ keep the same code on both
                    ' sides.
                    If fEmploymentTypes = "Y" Then ProcessCodeTableLocal("EM", "FTPT", fError, conAbra, conCR)

                    If fOrgLevel1 = "Y" Then ProcessCodeTableLocal("L1", "O1", fError, conAbra, conCR)
                    If fOrgLevel2 = "Y" Then ProcessCodeTableLocal("L2", "O2", fError, conAbra, conCR)
                    If fOrgLevel3 = "Y" Then ProcessCodeTableLocal("L3", "O3", fError, conAbra, conCR)
                    If fOrgLevel4 = "Y" Then ProcessCodeTableLocal("L4", "O4", fError, conAbra, conCR)
                    If fOrgLevel5 = "Y" Then ProcessCodeTableLocal("L5", "O5", fError, conAbra, conCR)

                    If fSkillCodes = "Y" Then ProcessCodeTableLocal("SK", "SK", fError, conAbra, conCR)
                    If fSchoolCodes = "Y" Then ProcessCodeTableLocal("SL", "SL", fError, conAbra, conCR)
                    If fDegreeCodes = "Y" Then ProcessCodeTableLocal("DG", "DG", fError, conAbra, conCR)
                    If fMajorCodes = "Y" Then ProcessCodeTableLocal("MJ", "MJ", fError, conAbra, conCR)
                    If fFunctionalTitle = "Y" Then ProcessCodeTableLocal("JC", "RFT", fError, conAbra, conCR)

                    conCR.Close()
                End If


                conAbra.Close()
            Next

        End If

        ' The elapsed time is taken before the summary lines, so it leaves out the log closing and
        ' the email.
        CodeWatch.Stop()

        fError.WriteLine("----------------------------------------------------------------------------------------------------------------")
        fError.WriteLine("Transfer Complete: " & Today.ToString("MM/dd/yyyy") & " " & TimeOfDay.ToString("T"))
        fError.WriteLine("Total Run Time: " & CodeWatch.Elapsed.ToString)

        ' The writer must be closed before SendEmail runs, because the mail attachment opens this
        ' same file.
        fError.Flush()
        fError.Close()

        'Send the log to the recipient
        SendEmail(LogFileName, SMTPFrom, SMTPTo, SMTPServer, SMTPPort)

        End

    End Sub

    ''' <summary>
    ''' Subkeys are read from the plain vendor path; the Wow6432Node path is searched only when the
    ''' plain path is missing entirely. Each subkey whose name starts with the prefix (case ignored)
    ''' adds the text after its first underscore. A subkey ending in "_Default" adds a second
    ''' "Default" entry, which Main maps back to the unsuffixed key.
    ''' </summary>
    Private Sub PopConnections(ByRef Connections As List(Of String))

        Dim vendorKey As Microsoft.Win32.RegistryKey
        vendorKey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("SOFTWARE\CydeVo", True)
        If vendorKey Is Nothing Then
            vendorKey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("SOFTWARE\Wow6432Node\CydeVo", True)

            If vendorKey IsNot Nothing Then
                For Each subKeyName In vendorKey.GetSubKeyNames
                    If subKeyName.StartsWith("SageToCyraNorRemote_", StringComparison.OrdinalIgnoreCase) Then
                        ' The name after the first underscore becomes the connection name. For
                        ' example, subkey "SageToCyraNorRemote_East_2" gives "East_2", and
                        ' Main rebuilds the same subkey name from it.
                        Connections.Add(subKeyName.Substring(subKeyName.IndexOf("_") + 1))
                    End If
                Next
            End If
        Else
            ' This uses the same prefix filter and name extraction as the Wow6432Node branch
            ' above.
            For Each subKeyName In vendorKey.GetSubKeyNames
                If subKeyName.StartsWith("SageToCyraNorRemote_", StringComparison.OrdinalIgnoreCase) Then
                    Connections.Add(subKeyName.Substring(subKeyName.IndexOf("_") + 1))
                End If
            Next
        End If


    End Sub

    ''' <summary>
    ''' Opens and then closes a throwaway connection only to prove that the connection string works.
    ''' On any exception it logs the full exception text, then flushes and closes the caller's
    ''' shared writer and returns False. After a False result the caller must not write to fError
    ''' again.
    ''' </summary>
    Private Function TestAbraConnection(ByVal AbraConString As String, ByRef fError As System.IO.StreamWriter) As Boolean
        Dim OK As Boolean = True

        Dim conAbra As New System.Data.SqlClient.SqlConnection(AbraConString)

        Try
            conAbra.Open()
            conAbra.Close()
            fError.WriteLine("Sage HRMS Connection Test Successful...")

        Catch ex As Exception
            fError.WriteLine("Error connecting to Sage HRMS SQL Database." & vbCrLf & vbCrLf & ex.ToString)
            fError.Flush()
            fError.Close()
            OK = False
        End Try


        Return OK

    End Function

    ''' <summary>
    ''' This works the same way as TestAbraConnection but for the target database, and on failure it
    ''' also closes the shared writer before returning False.
    ''' </summary>
    Private Function TestCRConnection(ByVal CRConString As String, ByRef fError As System.IO.StreamWriter) As Boolean
        Dim OK As Boolean = True

        Dim conCR As New System.Data.SqlClient.SqlConnection(CRConString)

        Try

            conCR.Open()
            conCR.Close()

            fError.WriteLine("CyraNor Connection Test Successful...")
        Catch ex As Exception
            fError.WriteLine("Error connecting to CyraNor SQL Database." & vbCrLf & vbCrLf & ex.ToString)
            fError.Flush()
            fError.Close()
            OK = False
        End Try


        Return OK

    End Function

    ''' <summary>
    ''' Reads one source code table and inserts each code the target codetables table lacks, marking
    ''' the row as changed by SAGELINK. Existing codes are left untouched: this path never edits or
    ''' deactivates. A failed read logs and skips the whole table. A failed duplicate check or
    ''' insert logs and moves on to the next row.
    ''' </summary>
    Private Sub ProcessCodeTableLocal(ByVal AbraCodeTable As String, ByVal CRCodeTable As String, ByRef fError As System.IO.StreamWriter, ByRef conAbra As System.Data.SqlClient.SqlConnection, ByRef conCR As System.Data.SqlClient.SqlConnection)
        fError.WriteLine("")
        fError.WriteLine("Processing " & AbraCodeTable & " Codes from Sage HRMS...")

        Dim abraCommand As SqlCommand
        Dim ErrOccurred As Boolean = False
        Dim dsCodes As New DataSet

        ' Only rows with frule 'N' and the literal company value '***' are read; the ftable value
        ' is passed as a parameter.
        abraCommand = New SqlClient.SqlCommand("select code,fdesc,company from hrtables where ftable=@ftable and frule='N' and company='***'", conAbra)
        abraCommand.Parameters.AddWithValue("@ftable", AbraCodeTable)
        Try
            Dim daAbra As New SqlClient.SqlDataAdapter
            daAbra.SelectCommand = abraCommand
            ' Because conAbra is already open, Fill leaves it open, so the shared connection is
            ' still usable for later tables.
            daAbra.Fill(dsCodes, "Main")
        Catch ex As System.Exception
            fError.WriteLine("Error in reading Abra " & AbraCodeTable & " codes: " & vbCrLf & ex.ToString & vbCrLf & abraCommand.CommandText & vbCrLf)
            ErrOccurred = True
        End Try


        If Not ErrOccurred Then
            ' The "Main" table exists only after a successful Fill, which is why this check sits
            ' inside the ErrOccurred guard.
            If dsCodes.Tables("Main").Rows.Count > 0 Then
                fError.WriteLine(dsCodes.Tables("Main").Rows.Count.ToString & " " & AbraCodeTable & " Codes found in Sage HRMS...")
                ' The counter starts at zero and counts only successful inserts; rows that are
                ' skipped, found as duplicates or fail to insert are not counted.
                Dim CodeCount As Int16
                For Each drCodes As DataRow In dsCodes.Tables("Main").Rows
                    ' Rows whose code is blank or only whitespace are skipped without any log
                    ' line.
                    If Len(Trim(FN(drCodes, "code"))) > 0 Then

                        Dim sqlCommand As SqlClient.SqlCommand
                        Dim insertCommand As SqlClient.SqlCommand

                        Dim DupeFound As Boolean = False

                        'Check for Dupe

                        Try
                            ' The stored code is trimmed and upper-cased before the comparison, so
                            ' a stored "ab " matches a parameter of "AB" within the same wtable.
                            sqlCommand = New SqlClient.SqlCommand("select code from codetables where rtrim(upper(code))=@code and wtable=@wtable", conCR)
                            sqlCommand.Parameters.AddWithValue("@code", TU(FN(drCodes, "code")))
                            sqlCommand.Parameters.AddWithValue("@wtable", CRCodeTable)
                            Dim sdrDupe As SqlClient.SqlDataReader = sqlCommand.ExecuteReader()
                            If sdrDupe.HasRows Then
                                DupeFound = True
                            End If
                            sdrDupe.Close()

                        Catch ex As System.Exception
                            fError.WriteLine("Error checking for duplicate in CyraNor " & CRCodeTable & " codes: " & vbCrLf & ex.ToString & vbCrLf & sqlCommand.CommandText & vbCrLf)
                            ' When the duplicate check fails, the row is treated as a duplicate,
                            ' so no insert is attempted for a code whose presence is unknown.
                            DupeFound = True
                        End Try


                        If Not DupeFound Then
                            Try
                                ' The change date and time are stored as text from the local
                                ' clock, the date as MM/dd/yyyy and the time in the long time
                                ' format.
                                insertCommand = New SqlClient.SqlCommand("insert codetables(code,descr,wtable,changedby,changedate,changetime) values(@code,@descr,@wtable,'SAGELINK',@changedate,@changetime)", conCR)
                                insertCommand.Parameters.AddWithValue("@code", TU(FN(drCodes, "code")))
                                insertCommand.Parameters.AddWithValue("@descr", FN(drCodes, "fdesc"))
                                insertCommand.Parameters.AddWithValue("@wtable", CRCodeTable)
                                insertCommand.Parameters.AddWithValue("@changedate", Today.ToString("MM/dd/yyyy"))
                                insertCommand.Parameters.AddWithValue("@changetime", TimeOfDay.ToString("T"))
                                insertCommand.ExecuteNonQuery()
                                fError.WriteLine("Code Added to " & CRCodeTable & " codes: " & TU(FN(drCodes, "code")) & ": " & FN(drCodes, "fdesc"))
                                CodeCount = CodeCount + 1
                            Catch ex As System.Exception
                                fError.WriteLine("Error adding code to CyraNor " & CRCodeTable & " codes: " & vbCrLf & ex.ToString & vbCrLf & insertCommand.CommandText & vbCrLf)
                            End Try
                        End If

                    End If

                Next

                ' The logged total counts only rows actually inserted into the target, which can
                ' be fewer than the source row count logged above.
                fError.WriteLine(CodeCount.ToString & " " & CRCodeTable & " Codes added to CyraNor...")
            Else
                fError.WriteLine("No " & AbraCodeTable & " Codes found in Sage HRMS...")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Keeps the target codes in step through the web service. For JC, the functional titles, the
    ''' status c1 comes from a left join to hrjobs and defaults to 'A' when no job row matches;
    ''' other tables read c1 from hrtables. A found code with c1 "I" is deactivated and any other
    ''' found code is edited. A new code is added unless it is "I", in which case it is only logged.
    ''' </summary>
    Private Sub ProcessCodeTable(ByVal AbraCodeTable As String, ByVal CRCodeTable As CRCodes.CRTableCode, ByRef fError As System.IO.StreamWriter, ByRef wsCodes As CRCodes.CRCodes, ByRef conAbra As System.Data.SqlClient.SqlConnection, ByVal Auth As String)
        fError.WriteLine("")
        fError.WriteLine("Processing " & AbraCodeTable & " Codes from Sage HRMS to " & CRCodeTable.ToString & " Codes in CyraNor")

        Dim abraCommand As SqlCommand
        Dim ErrOccurred As Boolean = False
        Dim dsCodes As New DataSet

        If AbraCodeTable = "JC" Then
            abraCommand = New SqlClient.SqlCommand("select t.code,t.fdesc,t.company,isnull(j.j_empstat,'A') as c1 from hrtables t left outer join hrjobs j on t.code=j.j_jobcode and j.j_company='***' where t.ftable=@ftable and t.frule='N' and t.company='***'", conAbra)
        Else
            abraCommand = New SqlClient.SqlCommand("select code,fdesc,company,c1 from hrtables where ftable=@ftable and frule='N' and company='***'", conAbra)
        End If
        ' The same ftable parameter serves both query shapes, and in the JC query it filters the
        ' hrtables alias t.
        abraCommand.Parameters.AddWithValue("@ftable", AbraCodeTable)


        Try
            Dim daAbra As New SqlClient.SqlDataAdapter
            daAbra.SelectCommand = abraCommand
            daAbra.Fill(dsCodes, "Main")
        Catch ex As System.Exception
            ' A read failure skips the whole table; unlike ProcessCodeTableLocal, nothing is
            ' logged when the table has no rows.
            fError.WriteLine("Error in reading Abra " & AbraCodeTable & " codes: " & " / " & ex.ToString & " / " & abraCommand.CommandText)
            ErrOccurred = True
        End Try


        If Not ErrOccurred Then
            If dsCodes.Tables("Main").Rows.Count > 0 Then
                For Each drCodes As DataRow In dsCodes.Tables("Main").Rows
                    If Len(Trim(FN(drCodes, "code"))) > 0 Then
                        Try
                            ' The code sent to CodeExists goes through TU, whereas DeactivateCode,
                            ' EditCode and AddCode receive the code exactly as read.
                            If TU(wsCodes.CodeExists(TU(FN(drCodes, "code")), CRCodeTable, Auth)) = "CODE FOUND." Then
                                ' c1 is trimmed before the comparison, so " I " counts as
                                ' inactive; any other value, including 'A', leads to an edit.
                                If Trim(FN(drCodes, "c1")) = "I" Then
                                    Dim retVal As String = wsCodes.DeactivateCode(FN(drCodes, "code"), CRCodeTable, Auth)

                                    ' Success is decided by the reply containing "successfully";
                                    ' InStr compares case-sensitively here, so any other reply is
                                    ' logged as a failure together with its text.
                                    If InStr(retVal, "successfully") > 0 Then
                                        fError.WriteLine(CRCodeTable.ToString & " code deactivated: " & FN(drCodes, "code") & " / " & FN(drCodes, "fdesc"))
                                    Else
                                        fError.WriteLine(CRCodeTable.ToString & " code deactivated failed: " & retVal & ": " & FN(drCodes, "code") & " / " & FN(drCodes, "fdesc"))
                                    End If
                                Else
                                    Dim retVal As String = wsCodes.EditCode(FN(drCodes, "code"), FN(drCodes, "fdesc"), CRCodeTable, Auth)
                                    If InStr(retVal, "successfully") > 0 Then
                                        fError.WriteLine(CRCodeTable.ToString & " code edited: " & FN(drCodes, "code") & " / " & FN(drCodes, "fdesc"))
                                    Else
                                        fError.WriteLine(CRCodeTable.ToString & " code edit failed: " & retVal & ": " & FN(drCodes, "code") & " / " & FN(drCodes, "fdesc"))
                                    End If
                                End If
                            Else
                                If Trim(FN(drCodes, "c1")) = "I" Then
                                    fError.WriteLine(CRCodeTable.ToString & " code not added because it is inactive in Sage: " & FN(drCodes, "code") & " / " & FN(drCodes, "fdesc"))
                                Else
                                    Dim retVal As String = wsCodes.AddCode(FN(drCodes, "code"), FN(drCodes, "fdesc"), CRCodeTable, Auth)
                                    If InStr(retVal, "successfully") > 0 Then
                                        fError.WriteLine(CRCodeTable.ToString & " code added: " & FN(drCodes, "code") & " / " & FN(drCodes, "fdesc"))
                                    Else
                                        fError.WriteLine(CRCodeTable.ToString & " code insert failed: " & retVal & ": " & FN(drCodes, "code") & " / " & FN(drCodes, "fdesc"))
                                    End If
                                End If
                            End If


                        Catch ex As Exception
                            ' An exception from any service call affects only the current row, and
                            ' the loop goes on with the next code.
                            fError.WriteLine("Error transferring code: " & AbraCodeTable & " codes: " & " / " & FN(drCodes, "code") & " / " & ex.ToString)
                        End Try
                    End If
                Next
            End If
        End If

    End Sub

    ''' <summary>
    ''' Mails the day's log only when the file exists and the sender, recipient and server are all
    ''' non-blank; a blank port falls back to 25. The body is a fixed HTML sentence, and the log is
    ''' attached. Any exception, such as a malformed address, a non-numeric port or an SMTP error,
    ''' is written to EmailFailed.txt instead of being raised.
    ''' </summary>
    Private Sub SendEmail(ByVal FileName As String, ByVal SMTPFrom As String, ByVal SMTPTo As String, ByVal SMTPServer As String, ByVal SMTPPort As String)
        If File.Exists(Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location) & "\Logs\" & FileName) Then
            If Len(Trim(SMTPFrom)) > 0 And Len(Trim(SMTPTo)) > 0 And Len(Trim(SMTPServer)) > 0 Then
                Try

                    ' Create a New mail message and add a recipient.
                    Dim msg As New System.Net.Mail.MailMessage

                    ' MailAddress parses the whole setting as one address, so SMTPTo gives exactly
                    ' one recipient.
                    Dim mFrom As New MailAddress(SMTPFrom)
                    msg.From = mFrom

                    Dim mTo As New MailAddress(SMTPTo)
                    msg.[To].Add(mTo)

                    Dim client As New SmtpClient
                    msg.Subject = "Sage to CyraNor Sync - Codes"

                    ' Add a custom HTML view to the message.

                    Dim HTMLView As AlternateView = _
                        AlternateView.CreateAlternateViewFromString( _
                        "The log for the latest successful Sage to CyraNor code sync is attached.", Nothing, System.Net.Mime.MediaTypeNames.Text.Html)
                    msg.AlternateViews.Add(HTMLView)

                    ' Add an Attachment
                    Dim attachment As System.Net.Mail.Attachment
                    attachment = New System.Net.Mail.Attachment(Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location) & "\Logs\" & FileName)
                    msg.Attachments.Add(attachment)

                    ' Send the message.
                    client.Host = SMTPServer

                    If Len(Trim(SMTPPort)) > 0 Then
                        ' A port setting of "587" becomes 587; a value CInt cannot convert throws,
                        ' and the catch below records it.
                        client.Port = CInt(SMTPPort)
                    Else
                        client.Port = 25
                    End If

                    ' Send is synchronous, so the message has been handed to the server, or the
                    ' send has failed, before Main's End stops the process.
                    client.Send(msg)

                Catch ex As Exception
                    WriteFile(Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location) & "\Logs\EmailFailed.txt", ex.ToString)
                End Try
            End If
        End If
    End Sub

    ''' <summary>
    ''' File.CreateText overwrites any existing file, so EmailFailed.txt only ever holds the most
    ''' recent failure.
    ''' </summary>
    Private Sub WriteFile(ByVal xPath As String, ByVal xText As String)
        Dim SW As StreamWriter = File.CreateText(xPath)
        SW.WriteLine(xText)
        SW.Close()
        SW = Nothing
    End Sub

End Module
