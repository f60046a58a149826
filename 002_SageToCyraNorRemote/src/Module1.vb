' Syncs employee records from an HR SQL database, reading rows of hrpersnl with p_active='T', into
' an applicant system, then emails the run's log. Main builds a list of connection names
' ("Default" plus any that PopConnections finds) and reads each connection's settings from the
' registry. It tests database access and then hands the rows to either UpdateLocal, which writes
' SQL straight to the applicant database, or UpdateRemote, which calls a web service. The choice
' depends on whether CRLocation is exactly "REMOTE". Main creates one StreamWriter log and passes
' it to every step, and it must close that writer before SendEmail attaches the file. The settings
' variables are shared by all loop passes, so the SMTP values used for the final email are those
' of the last connection whose registry key was found.
Imports System.Data.SqlClient
Imports System.IO
Imports System.Net.Mail
Imports Microsoft.Win32
Imports System.Xml


''' <summary>
''' Main is the entry point; every other member is Private and is reached only through Main.
''' </summary>
Module Module1

    ''' <summary>
    ''' Runs setup, then the per-connection loop, then the summary, then the email, in that order.
    ''' It exits with End once the email step returns.
    ''' </summary>
    Sub Main()
        Dim Auth As String = ""
        Dim WS As String = ""
        Dim CRConnection As String = ""
        Dim CRLocation As String = ""
        Dim objfile As StreamWriter
        ' The yyyyMMdd stamp gives one log name per day, so a second run on the same day replaces
        ' the earlier log through the delete below.
        Dim _LogFileName As String = "Log_Terms_" & Today.ToString("yyyyMMdd") & ".txt"
        ' Logs and the failure file are placed beside the executable rather than in the working
        ' directory, so scheduled runs from any folder write to the same place.
        Dim _FilePath As String = IO.Path.GetDirectoryName(Reflection.Assembly.GetExecutingAssembly.Location)
        Dim _SMTPFrom As String = ""
        Dim _SMTPTo As String = ""
        Dim _SMTPServer As String = ""
        Dim _SMTPPort As String = ""
        Dim _TermStatus As String = ""
        Dim strConnection As String = ""
        ' A connection's own key is this base path plus KeySuffix. For example, connection "West"
        ' opens the base path followed by "_West".
        Dim SageToCyraNorRegKey As String = "SOFTWARE\CydeVo\SageToCyraNorRemote"
        Dim SageToCyraNorRegKey32 As String = "SOFTWARE\Wow6432Node\CydeVo\SageToCyraNorRemote"
        Dim RegistryKey As Microsoft.Win32.RegistryKey
        Dim RegistryKey32 As Microsoft.Win32.RegistryKey
        Dim Connections As New List(Of String)
        ' Set to True at the start of each connection and cleared by any failed check. Each later
        ' stage runs only while it is still True, so one bad connection does not stop the others.
        Dim blnInitialized As Boolean

        ' A failure to create the folder is ignored here. If the folder is then missing,
        ' CreateText below throws and the run ends before any logging.
        Try
            If Not IO.Directory.Exists(_FilePath & "\" & "Logs") Then
                IO.Directory.CreateDirectory(_FilePath & "\" & "Logs")
            End If
        Catch ex As Exception
        End Try

        Dim sw As New Stopwatch

        If System.IO.File.Exists(_FilePath & "\" & "Logs\" & _LogFileName) Then
            System.IO.File.Delete(_FilePath & "\" & "Logs\" & _LogFileName)
        End If

        objfile = System.IO.File.CreateText(_FilePath & "\" & "Logs\" & _LogFileName)
        ' AutoFlush writes each line to disk at once, so the log is complete up to the failure
        ' point if an unhandled exception ends the process.
        objfile.AutoFlush = True

        ''Setup Log
        objfile.WriteLine("Transfer Started: " & Today.ToString("MM/dd/yyyy") & " at " & TimeOfDay.ToString("T"))
        objfile.WriteLine("----------------------------------------------------------------------------------------------------------------")
        sw.Start()
        ' "Default" is added first, so the unsuffixed key is always processed before any named
        ' connection.
        Connections.Add("Default")
        PopConnections(Connections)
        If Connections.Count > 0 Then
            For Each strCon In Connections
                blnInitialized = True
                Dim KeySuffix As String = ""
                ' Any letter case of "default" maps to the unsuffixed key; any other name becomes
                ' an underscore suffix.
                If strCon.ToUpper = "DEFAULT" Then
                    KeySuffix = ""
                Else
                    KeySuffix = "_" & strCon
                End If
                objfile.WriteLine("----------------------------------------------------------------------------------------------------------------")
                objfile.WriteLine("Connection: " & strCon)
                objfile.WriteLine("----------------------------------------------------------------------------------------------------------------")

                ' The Wow6432Node path is tried first and the native path second. Both keys are
                ' opened with write access, so the process needs write rights on the key even though
                ' it only reads values.
                RegistryKey32 = Registry.LocalMachine.OpenSubKey(SageToCyraNorRegKey32 & KeySuffix, True)
                ' When neither key exists, the settings variables keep the previous connection's
                ' values. blnInitialized stops them being used for this connection, but the SMTP
                ' values still carry through to SendEmail.
                If RegistryKey32 Is Nothing Then
                    RegistryKey = Registry.LocalMachine.OpenSubKey(SageToCyraNorRegKey & KeySuffix, True)
                    If RegistryKey Is Nothing Then
                        objfile.WriteLine("Sage-to-CyraNor Integration not initiliazed. Please run SageToCyraNorRemoteSetup.exe in the root installation folder.")
                        blnInitialized = False
                    Else
                        WS = RegistryKey.GetValue("URL")
                        Auth = RegistryKey.GetValue("Auth")
                        _SMTPServer = RegistryKey.GetValue("SMTPServer")
                        _SMTPPort = RegistryKey.GetValue("SMTPPort")
                        _SMTPFrom = RegistryKey.GetValue("FromEmail")
                        _SMTPTo = RegistryKey.GetValue("ToEmail")
                        CRLocation = RegistryKey.GetValue("CRLocation")
                        _TermStatus = RegistryKey.GetValue("TermStatus")
                        strConnection = "Server=" + RegistryKey.GetValue("Server") + ";UID=" + RegistryKey.GetValue("UserID") + ";PWD=" + RegistryKey.GetValue("Pwd") + ";Database=" + RegistryKey.GetValue("Database") + ";Pooling=true"
                        CRConnection = "Server=" + RegistryKey.GetValue("ServerCR") + ";UID=" + RegistryKey.GetValue("UserIDCR") + ";PWD=" + RegistryKey.GetValue("PwdCR") + ";Database=" + RegistryKey.GetValue("DatabaseCR") + ";Pooling=true"
                    End If
                Else

                    WS = RegistryKey32.GetValue("URL")
                    Auth = RegistryKey32.GetValue("Auth")
                    _SMTPServer = RegistryKey32.GetValue("SMTPServer")
                    _SMTPPort = RegistryKey32.GetValue("SMTPPort")
                    _SMTPFrom = RegistryKey32.GetValue("FromEmail")
                    _SMTPTo = RegistryKey32.GetValue("ToEmail")
                    CRLocation = RegistryKey32.GetValue("CRLocation")
                    _TermStatus = RegistryKey32.GetValue("TermStatus")
                    strConnection = "Server=" + RegistryKey32.GetValue("Server") + ";UID=" + RegistryKey32.GetValue("UserID") + ";PWD=" + RegistryKey32.GetValue("Pwd") + ";Database=" + RegistryKey32.GetValue("Database") + ";Pooling=true"
                    CRConnection = "Server=" + RegistryKey32.GetValue("ServerCR") + ";UID=" + RegistryKey32.GetValue("UserIDCR") + ";PWD=" + RegistryKey32.GetValue("PwdCR") + ";Database=" + RegistryKey32.GetValue("DatabaseCR") + ";Pooling=true"
                End If

                If blnInitialized = True Then
                    objfile.WriteLine("CR Location: " & CRLocation)
                    ' Remote mode needs a service URL and an Auth value; direct mode needs
                    ' neither. The URL must end in "/" because UpdateRemote appends the service
                    ' file name straight after it.
                    If CRLocation = "REMOTE" Then
                        Dim strLastChar As String = ""
                        strLastChar = Right(WS, 1)
                        If strLastChar <> "/" And Len(Trim(WS)) > 0 Then
                            WS = WS & "/"
                        End If

                        ' An empty URL gets no slash above, so this check still finds it empty.
                        If Len(Trim(WS)) <= 0 Then
                            objfile.WriteLine("Sage-to-CyraNor Integration not initiliazed. Please run SageToCyraNorRemoteSetup.exe in the root installation folder.")
                            blnInitialized = False
                        End If

                        If Len(Trim(Auth)) <= 0 Then
                            objfile.WriteLine("Sage-to-CyraNor Integration not initiliazed. Please run SageToCyraNorRemoteSetup.exe in the root installation folder.")
                            blnInitialized = False
                        End If
                    End If

                    If blnInitialized Then

                        ' Only the trimmed text before the first colon is kept as the status code.
                        ' For example, "TRM : Terminated" becomes "TRM"; a value without a colon
                        ' is used as it is.
                        If Len(Trim(_TermStatus)) > 0 And InStr(_TermStatus, ":") > 0 Then
                            _TermStatus = Trim(Left(_TermStatus, InStr(_TermStatus, ":") - 1))
                        End If

                        'Check Abra Connection
                        Dim conAbraTest As New SqlConnection(strConnection)
                        ' The test connection is opened and closed inside a Try, so an unreachable
                        ' server is logged and this connection is skipped instead of ending the
                        ' program.
                        Try
                            conAbraTest.Open()
                            conAbraTest.Close()
                            objfile.WriteLine("Sage HRMS Connection Test Successful...")
                        Catch Excon As Exception
                            objfile.WriteLine("Error connecting to Sage HRMS SQL Database." & vbCrLf & vbCrLf & Excon.ToString)
                            blnInitialized = False
                        End Try

                        If blnInitialized Then
                            ' The applicant database is only tested in direct mode, since remote
                            ' mode never uses CRConnection.
                            If CRLocation <> "REMOTE" Then
                                'Check CR Connection
                                Dim conCR As New SqlConnection(CRConnection)
                                Try
                                    conCR.Open()
                                    conCR.Close()
                                    objfile.WriteLine("CyraNor Connection Test Successful...")
                                Catch Excon As Exception
                                    objfile.WriteLine("Error connecting to CyraNor SQL Database." & vbCrLf & vbCrLf & Excon.ToString)
                                    blnInitialized = False
                                End Try
                            End If

                            'Connect to SQL Databases
                            If blnInitialized Then
                                Dim conAbra As New SqlConnection(strConnection)
                                ' Unlike the test above, this Open and the update calls below run
                                ' outside any Try. An exception here propagates out of Main and
                                ' skips the log summary and the email.
                                conAbra.Open()
                                objfile.WriteLine("Connected to Sage HRMS...")

                                ' Any CRLocation other than the exact string "REMOTE" takes the
                                ' direct-database path, after the connection test above.
                                If CRLocation = "REMOTE" Then
                                    'Update Employee Status and Information
                                    UpdateRemote(WS, Auth, _TermStatus, objfile, conAbra)
                                Else
                                    ' The applicant connection stays open for the whole
                                    ' UpdateLocal call, and every per-row command in UpdateLocal
                                    ' runs on it.
                                    Dim conCR As New SqlConnection(CRConnection)
                                    conCR.Open()
                                    objfile.WriteLine("Connected to CyraNor...")
                                    objfile.WriteLine("")

                                    'Update Employee Status and Information
                                    UpdateLocal(_TermStatus, objfile, conAbra, conCR)
                                    conCR.Close()
                                End If

                                ' Closed only after the update routine returns; Pooling=true in
                                ' the connection string lets the next connection pass reuse pooled
                                ' connections.
                                conAbra.Close()
                            End If

                        End If
                    End If
                End If
            Next
        End If


        ' The elapsed time covers every connection, not just the last one.
        sw.Stop()
        objfile.WriteLine("----------------------------------------------------------------------------------------------------------------")
        objfile.WriteLine("Transfer Complete: " & Today.ToString("MM/dd/yyyy") & " " & TimeOfDay.ToString("T"))
        objfile.WriteLine("Total Run Time: " & sw.Elapsed.ToString)
        objfile.Flush()
        ' Closing releases the log file before SendEmail opens it as an attachment.
        objfile.Close()

        'send email
        SendEmail(_LogFileName, _SMTPFrom, _SMTPTo, _SMTPServer, _SMTPPort)
        End

    End Sub

    ''' <summary>
    ''' Fills Connections with the names of the suffixed subkeys
    ''' "SageToCyraNorRemote_&lt;name&gt;". Keys with other names are ignored.
    ''' </summary>
    Private Sub PopConnections(ByRef Connections As List(Of String))
        ' Unlike Main, this checks the native key first and tries the Wow6432Node key only when
        ' the native one is missing. The names are added in the order GetSubKeyNames returns them.
        Dim RegistryKey As Microsoft.Win32.RegistryKey
        Dim RegistryKey32 As Microsoft.Win32.RegistryKey
        RegistryKey = Registry.LocalMachine.OpenSubKey("SOFTWARE\CydeVo", True)
        If RegistryKey Is Nothing Then
            RegistryKey32 = Registry.LocalMachine.OpenSubKey("SOFTWARE\Wow6432Node\CydeVo", True)
            ' With neither parent key present, Connections keeps only "Default".
            If RegistryKey32 Is Nothing Then Exit Sub
            For Each keyName As String In RegistryKey32.GetSubKeyNames
                If keyName.StartsWith("SageToCyraNorRemote_", StringComparison.OrdinalIgnoreCase) Then
                    ' The name is everything after the first underscore, so it may itself contain
                    ' underscores. For example, "SageToCyraNorRemote_West_2" gives
                    ' "West_2", which Main appends back as "_West_2".
                    Connections.Add(keyName.Substring(keyName.IndexOf("_") + 1))
                End If
            Next
        Else
            ' Matching ignores letter case, and each matching subkey adds one entry after
            ' "Default".
            For Each keyName As String In RegistryKey.GetSubKeyNames
                If keyName.StartsWith("SageToCyraNorRemote_", StringComparison.OrdinalIgnoreCase) Then
                    Connections.Add(keyName.Substring(keyName.IndexOf("_") + 1))
                End If
            Next
        End If
    End Sub


    ''' <summary>
    ''' Loads the selected HR rows into the DataSet table "Main", then works through them one row at
    ''' a time. For each row it looks up the applicant number in applicantabra, and if that number
    ''' is numeric it runs three separate writes on conCR: a status update, a history insert and a
    ''' contact update. Each write has its own Try, so one failure does not stop the other two.
    ''' blnHadErrorInner only decides whether the final "updated successfully" line is logged.
    ''' </summary>
    Private Sub UpdateLocal(ByVal _TermStatus As String, ByRef fError As StreamWriter, ByRef conAbra As SqlConnection, ByRef conCR As SqlConnection)
        Dim HadError As Boolean = False
        Dim Data As New DataSet
        Dim strSQL As String = "select p_empno, p_company, p_fname, p_lname, p_active, p_termdate, p_busphone, p_busext, p_hstreet1, " & _
                                "p_hstreet2, p_hcity, p_hstate, p_hzip, p_hphone from hrpersnl where p_active='T'"
        Dim cmAbra As New SqlCommand(strSQL, conAbra)
        Dim cmCR As SqlCommand = Nothing
        Dim cmStatus As SqlCommand = Nothing
        Dim cmHistory As SqlCommand = Nothing
        Dim cmContact As SqlCommand = Nothing

        Try
            Dim daAbra As New SqlDataAdapter

            'Select Data into Data Set
            daAbra.SelectCommand = cmAbra
            ' If Fill throws, the "Main" table is never created; HadError keeps the code below
            ' from reading it.
            daAbra.Fill(Data, "Main")
        Catch Excon As Exception
            fError.WriteLine("Error in reading Sage HRMS HRPERSNL data: " & vbCrLf & Excon.ToString & vbCrLf & cmAbra.CommandText & vbCrLf)
            HadError = True
        End Try

        If Not HadError Then
            If Data.Tables("Main").Rows.Count > 0 Then
                fError.WriteLine(Data.Tables("Main").Rows.Count.ToString & " terminated employees found in Sage HRMS")

                For Each MainRow As DataRow In Data.Tables("Main").Rows
                    Dim blnHadErrorInner As Boolean = False
                    Dim ApplNum As String = ""
                    Dim strDate As String = ""

                    ' The row's p_termdate is used when it is non-blank and parses as a date.
                    ' Otherwise today's date in MM/dd/yyyy is used, so a blank or bad date still
                    ' gives a valid status date.
                    If Len(Trim(FN(MainRow, "p_termdate"))) > 0 And IsDate(FN(MainRow, "p_termdate")) Then
                        strDate = FN(MainRow, "p_termdate")
                    Else
                        strDate = Today.ToString("MM/dd/yyyy")
                    End If

                    Try
                        'Find ApplNum for this employee
                        cmCR = New SqlCommand("select applnum from applicantabra where rtrim(ltrim(upper(Empno)))=@Empno and " & _
                                                    "rtrim(ltrim(upper(CompanyCode)))=@CompanyCode", conCR)
                        ' The SQL trims and uppercases the stored Empno and CompanyCode, so the
                        ' match ignores stored padding and letter case.
                        cmCR.Parameters.AddWithValue("@Empno", TU(FN(MainRow, "p_empno")))
                        cmCR.Parameters.AddWithValue("@CompanyCode", TU(FN(MainRow, "p_company")))
                        Dim Reader As SqlDataReader = cmCR.ExecuteReader
                        ' Only the first returned row is read. If several applicants share the
                        ' same employee number and company, whichever row the server returns first
                        ' is used.
                        If Reader.HasRows Then
                            Reader.Read()
                            ApplNum = FN(Reader, "applnum")
                        End If

                        ' The reader must be closed before the next command runs on conCR, because
                        ' a SqlConnection allows only one open reader by default.
                        Reader.Close()

                    Catch Excon As Exception
                        ' A lookup failure leaves ApplNum empty, so the row also falls into the
                        ' "Couldn't find Applnum" branch below.
                        fError.WriteLine("Error finding Applnum in CyraNor: " & FN(MainRow, "p_lname") & ", " & FN(MainRow, "p_fname") & vbCrLf & Excon.ToString & vbCrLf & cmCR.CommandText & vbCrLf)
                    End Try


                    ' The numeric check matters because ApplNum is placed into the where clauses
                    ' below without quotes.
                    If Len(Trim(ApplNum)) > 0 And IsNumeric(ApplNum) Then
                        Try
                            'Update Status
                            cmStatus = New SqlCommand("update applicant set status='" & FQ(_TermStatus) & "', statusdate='" & strDate & "' where applnum=" & FBN(ApplNum), conCR)
                            cmStatus.ExecuteNonQuery()
                            fError.WriteLine("Status updated successfully in CyraNor: " & FN(MainRow, "p_lname") & ", " & FN(MainRow, "p_fname"))
                        Catch Excon As Exception
                            blnHadErrorInner = True
                            fError.WriteLine("Error updating Status in CyraNor: " & FN(MainRow, "p_lname") & ", " & FN(MainRow, "p_fname") & vbCrLf & Excon.ToString & vbCrLf & cmStatus.CommandText & vbCrLf)
                        End Try


                        Try
                            'Update Applicant History
                            cmHistory = New SqlCommand("insert apphistory(applnum,statuscode,histdate,reqcode,histtype,prettyhistory,changedby,changedate,changetime) values(" & FBN(ApplNum) & ",'" & FQ(_TermStatus) & "','" & strDate & "','','Applicant Status changed to <B>" & FQ(FD(_TermStatus, "ST", conCR)) & "</B>','Applicant Status changed to " & FQ(FD(_TermStatus, "ST", conCR)) & "','API','" & Today.ToString("MM/dd/yyyy") & "','" & TimeOfDay.ToString("T") & "')", conCR)
                            cmHistory.ExecuteNonQuery()
                            fError.WriteLine("Applicant history added successfully to CyraNor: " & FN(MainRow, "p_lname") & ", " & FN(MainRow, "p_fname"))
                        Catch Excon As Exception
                            blnHadErrorInner = True
                            fError.WriteLine("Error creating History Record in CyraNor: " & FN(MainRow, "p_lname") & ", " & FN(MainRow, "p_fname") & vbCrLf & Excon.ToString & vbCrLf & cmHistory.CommandText & vbCrLf)
                        End Try

                        Try
                            'Update Name, Contact Information
                            cmContact = New SqlCommand("update applicant set primaryemail='H', firstname='" & FQ(FN(MainRow, "p_fname")) & "', lastname='" & FQ(FN(MainRow, "p_lname")) & "', workphone='" & FQ(FN(MainRow, "p_busphone")) & "', workext='" & FQ(FN(MainRow, "p_busext")) & "', homephone='" & FQ(FN(MainRow, "p_hphone")) & "', homestreet1='" & FQ(FN(MainRow, "p_hstreet1")) & "', homestreet2='" & FQ(FN(MainRow, "p_hstreet2")) & "', homecity='" & FQ(FN(MainRow, "p_hcity")) & "', homestate='" & FQ(FN(MainRow, "p_hstate")) & "', homezip='" & FQ(FN(MainRow, "p_hzip")) & "' where applnum=" & FBN(ApplNum), conCR)
                            cmContact.ExecuteNonQuery()
                            fError.WriteLine("Contact Information updated successfully in CyraNor: " & FN(MainRow, "p_lname") & ", " & FN(MainRow, "p_fname"))
                        Catch Excon As Exception
                            fError.WriteLine("Error updating " & FN(MainRow, "p_lname") & ", " & FN(MainRow, "p_fname") & " in CyraNor: " & vbCrLf & Excon.ToString & vbCrLf & cmContact.CommandText & vbCrLf)
                            blnHadErrorInner = True
                        End Try

                        ' The success line is written only when all three writes succeeded; each
                        ' failure has already been logged with its SQL text.
                        If Not blnHadErrorInner Then
                            fError.WriteLine(FN(MainRow, "p_lname") & ", " & FN(MainRow, "p_fname") & " updated successfully")
                        End If

                    Else
                        fError.WriteLine("Couldn't find Applnum for " & FN(MainRow, "p_lname") & ", " & FN(MainRow, "p_fname"))
                        blnHadErrorInner = True
                    End If

                Next

            Else
                fError.WriteLine("No terminated employees found in Sage HRMS")
            End If

        End If

    End Sub


    ''' <summary>
    ''' Follows the same per-row flow as UpdateLocal, but sends every read and write through the web
    ''' service proxy, passing _Auth on each call. A row counts as successful only if no call threw
    ''' an exception; the strings returned by UpdateApplicantField are stored but never inspected.
    ''' </summary>
    Private Sub UpdateRemote(ByVal _WS As String, ByVal _Auth As String, ByVal _TermStatus As String, ByRef fError As StreamWriter, ByRef conAbra As SqlConnection)
        Dim serviceAuth As New CRApplicants.CRApplicants
        ' _WS already ends in "/" because Main normalises it, so this gives the service URL with
        ' exactly one separator.
        serviceAuth.Url = _WS & "CRApplicants.asmx"
        Dim HadError As Boolean = False
        Dim Data As New DataSet
        Dim strSQL As String = "select p_empno, p_company, p_fname, p_lname, p_active, p_termdate, p_busphone, p_busext, p_hstreet1, " & _
                                "p_hstreet2, p_hcity, p_hstate, p_hzip, p_hphone from hrpersnl where p_active='T'"
        Dim cmAbra As New SqlCommand(strSQL, conAbra)
        Dim strErr As String = ""
        Dim strErr1 As String = ""
        Dim strErr2 As String = ""

        Try
            Dim daAbra As New SqlDataAdapter

            'Select Data into Data Set
            daAbra.SelectCommand = cmAbra
            daAbra.Fill(Data, "Main")
        Catch Excon As Exception
            fError.WriteLine("Error in reading Abra HRPERSNL data: " & vbCrLf & Excon.ToString & vbCrLf & cmAbra.CommandText & vbCrLf)
            HadError = True
        End Try

        If Not HadError Then
            If Data.Tables("Main").Rows.Count > 0 Then

                For Each MainRow As DataRow In Data.Tables("Main").Rows
                    Dim blnHadErrorInner As Boolean = False
                    Dim strData As String = ""
                    Dim strApplnum As String = ""
                    Dim strStatusChangedEventGUID As String = ""
                    Dim strDate As String = ""

                    ' Uses the same date rule as UpdateLocal: a valid p_termdate, otherwise
                    ' today's date.
                    If Len(Trim(FN(MainRow, "p_termdate"))) > 0 And IsDate(FN(MainRow, "p_termdate")) Then
                        strDate = FN(MainRow, "p_termdate")
                    Else
                        strDate = Today.ToString("MM/dd/yyyy")
                    End If

                    Try
                        'Find Applicant information in CyraNor
                        strData = serviceAuth.GetApplicantByAbraEmpnoCo(FN(MainRow, "p_empno"), FN(MainRow, "p_company"), _Auth)
                    Catch Excon As Exception
                        fError.WriteLine("Error finding applicant: " & vbCrLf & Excon.ToString & vbCrLf & strData & vbCrLf)
                        blnHadErrorInner = True
                    End Try

                    Try
                        'Find Applnum of Applicant
                        strApplnum = ReadXMLAttribute(strData, "Applicants/Applicant", "applnum")
                    Catch Excon As Exception
                        fError.WriteLine("Error reading in Applicant Number: " & vbCrLf & Excon.ToString & vbCrLf)
                        blnHadErrorInner = True
                    End Try

                    ' Reset on every row so values from the previous employee cannot leak into
                    ' this one.
                    strStatusChangedEventGUID = ""
                    strErr = ""
                    If Len(Trim(strApplnum)) > 0 And IsNumeric(strApplnum) Then
                        Try
                            'Update Status
                            strStatusChangedEventGUID = serviceAuth.ChangeApplicantStatus(strApplnum, _TermStatus, strDate, _Auth)
                        Catch Excon As Exception
                            fError.WriteLine("Error changing status: " & vbCrLf & Excon.ToString & vbCrLf)
                            blnHadErrorInner = True
                        End Try

                        Try
                            'Primary Email Changed
                            strErr = serviceAuth.UpdateApplicantField(strApplnum, "primaryemail", "H", _Auth)
                        Catch Excon As Exception
                            fError.WriteLine("Error changing status: " & vbCrLf & Excon.ToString & vbCrLf)
                            blnHadErrorInner = True
                        End Try

                        ' All ten field updates share one Try. If one call throws, the fields
                        ' after it are not sent for this row; for example, a failing lastname call
                        ' skips the phones and address.
                        Try
                            'Name Changed
                            strErr = serviceAuth.UpdateApplicantField(strApplnum, "firstname", FN(MainRow, "p_fname"), _Auth)
                            strErr1 = serviceAuth.UpdateApplicantField(strApplnum, "lastname", FN(MainRow, "p_lname"), _Auth)

                            'Contact Information Changed
                            strErr = serviceAuth.UpdateApplicantField(strApplnum, "WorkPhone", AllNumeric(FN(MainRow, "p_busphone")), _Auth)
                            strErr1 = serviceAuth.UpdateApplicantField(strApplnum, "WorkExt", FN(MainRow, "p_busext"), _Auth)
                            strErr2 = serviceAuth.UpdateApplicantField(strApplnum, "HomePhone", AllNumeric(FN(MainRow, "p_hphone")), _Auth)
                            strErr = serviceAuth.UpdateApplicantField(strApplnum, "HomeStreet1", FN(MainRow, "p_hstreet1"), _Auth)
                            strErr1 = serviceAuth.UpdateApplicantField(strApplnum, "HomeStreet2", FN(MainRow, "p_hstreet2"), _Auth)
                            strErr = serviceAuth.UpdateApplicantField(strApplnum, "HomeCity", FN(MainRow, "p_hcity"), _Auth)
                            strErr1 = serviceAuth.UpdateApplicantField(strApplnum, "HomeState", FN(MainRow, "p_hstate"), _Auth)
                            strErr2 = serviceAuth.UpdateApplicantField(strApplnum, "HomeZip", FN(MainRow, "p_hzip"), _Auth)
                        Catch Excon As Exception
                            fError.WriteLine("Error changing name/address/phone: " & vbCrLf & Excon.ToString & vbCrLf)
                            blnHadErrorInner = True
                        End Try

                        If Not blnHadErrorInner Then
                            fError.WriteLine(FN(MainRow, "p_lname") & ", " & FN(MainRow, "p_fname") & " updated successfully")
                        End If
                    Else
                        fError.WriteLine("Couldn't find Applnum for " & FN(MainRow, "p_lname") & ", " & FN(MainRow, "p_fname"))
                        blnHadErrorInner = True
                    End If

                Next
            End If
        End If

        serviceAuth = Nothing
    End Sub


    ''' <summary>
    ''' Parses the XML string and returns the named attribute of the last node that the XPath
    ''' matches. Any exception, such as empty or malformed XML or a matched node without the
    ''' attribute, ends the loop and returns the value found so far, or "" if none was found. For
    ''' example, if the first match has the attribute and the second does not, the first match's
    ''' value is returned.
    ''' </summary>
    Private Function ReadXMLAttribute(ByVal XML As String, ByVal xPath As String, ByVal xAttribute As String) As String
        Dim xmlStr As String = ""

        Try
            Dim doc As New XmlDocument
            ' With no resolver, Load does not fetch external DTDs or entities that the document
            ' refers to.
            doc.XmlResolver = Nothing
            Dim reader As New System.IO.StringReader(XML)
            doc.Load(reader)
            Dim nodes As XmlNodeList = doc.SelectNodes(xPath)
            Dim node As XmlNode
            For Each node In nodes
                xmlStr = node.Attributes.ItemOf(xAttribute).Value
            Next
        Catch ex As Exception
        End Try

        Return xmlStr
    End Function

    ''' <summary>
    ''' Works like ReadXMLAttribute but returns the InnerText of the first child of the last
    ''' matching node. A matched node with no children throws, and the value found so far is
    ''' returned.
    ''' </summary>
    Private Function ReadXMLNode(ByVal XML As String, ByVal xPath As String) As String
        Dim xmlStr As String = ""

        Try
            Dim doc As New XmlDocument
            doc.XmlResolver = Nothing
            Dim reader As New System.IO.StringReader(XML)
            doc.Load(reader)
            Dim nodes As XmlNodeList = doc.SelectNodes(xPath)
            Dim node As XmlNode
            For Each node In nodes
                xmlStr = node.ChildNodes.Item(0).InnerText
            Next
        Catch ex As Exception
        End Try

        Return xmlStr
    End Function

    Private Sub WriteFile(ByVal xPath As String, ByVal xText As String)
        ' CreateText replaces any existing file, so each call leaves only the latest text.
        Dim objfile As StreamWriter = System.IO.File.CreateText(xPath)
        objfile.WriteLine(xText)
        objfile.Close()
        objfile = Nothing
    End Sub

    ''' <summary>
    ''' Sends the named log file as an attachment, but only when the file exists and the From, To
    ''' and Server values are all non-blank. Otherwise it returns without doing anything.
    ''' </summary>
    Private Sub SendEmail(ByVal FileName As String, ByVal SMTPFrom As String, ByVal SMTPTo As String, ByVal SMTPServer As String, ByVal SMTPPort As String)
        Dim _FilePath As String = IO.Path.GetDirectoryName(Reflection.Assembly.GetExecutingAssembly.Location)

        If System.IO.File.Exists(_FilePath & "\" & "Logs\" & FileName) Then
            If Len(Trim(SMTPFrom)) > 0 And Len(Trim(SMTPTo)) > 0 And Len(Trim(SMTPServer)) > 0 Then

                Try
                    'Create mail object 
                    Dim myMessage As New MailMessage
                    ' MailAddress throws on a malformed address. The Catch below records that in
                    ' EmailFailed.txt instead of letting the program fail.
                    Dim FromAddress As New MailAddress(SMTPFrom)
                    myMessage.From = FromAddress
                    Dim ToAddress As New MailAddress(SMTPTo)
                    myMessage.To.Add(ToAddress)

                    Dim SMTPMail As New SmtpClient
                    myMessage.Subject = "Sage to CyraNor Sync - Terms"
                    ' The body is sent as an HTML alternate view; the log itself goes only as an
                    ' attachment.
                    Dim HTMLView As AlternateView = AlternateView.CreateAlternateViewFromString("The log for the latest successful Sage to CyraNor term sync is attached.", Nothing, System.Net.Mime.MediaTypeNames.Text.Html)
                    myMessage.AlternateViews.Add(HTMLView)
                    Dim data As New Attachment(_FilePath & "\" & "Logs\" & FileName)
                    myMessage.Attachments.Add(data)

                    SMTPMail.Host = SMTPServer
                    ' A blank port falls back to 25. A non-numeric value makes CInt throw, which
                    ' ends up in EmailFailed.txt.
                    If Len(Trim(SMTPPort)) > 0 Then
                        SMTPMail.Port = CInt(SMTPPort)
                    Else
                        SMTPMail.Port = 25
                    End If

                    SMTPMail.Send(myMessage)

                Catch ex As Exception
                    ' Each failure replaces the previous EmailFailed.txt, so it holds only the
                    ' most recent error.
                    WriteFile(_FilePath & "\" & "Logs\" & "EmailFailed.txt", ex.ToString)
                End Try
            End If
        End If


    End Sub

End Module
