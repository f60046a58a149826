' Part of the stand-in for the recruiting system (see Program.vb): CRApplicants.asmx and
' CRCodes.asmx, SOAP 1.1 document/literal in namespace "CRVS", working on the recruiting
' database's SQLite file. Only the operations that the project calls are answered.

Imports System.Security
Imports System.Threading

Public Class WebServices
    Private ReadOnly BaseUrl As String
    Private ReadOnly DatabaseFile As String
    Private ReadOnly AuthKey As String

    ' CRCodes' table names, as 003's LOCAL branch names the same tables in codetables.wtable.
    Private Shared ReadOnly CodeTables As New Dictionary(Of String, String) From {
        {"FTPT", "FTPT"}, {"OrgLevel1", "O1"}, {"OrgLevel2", "O2"}, {"OrgLevel3", "O3"}, {"OrgLevel4", "O4"},
        {"OrgLevel5", "O5"}, {"Skill", "SK"}, {"School", "SL"}, {"Degree", "DG"}, {"Major", "MJ"}, {"ReqFunctionalTitle", "RFT"}}

    ' AddApplicant's request elements and the applicant columns they fill.
    Private Shared ReadOnly NewApplicantFields As String(,) = {
        {"AppDate", "appdate"}, {"Status", "status"}, {"StatusDate", "statusdate"}, {"FName", "firstname"}, {"MName", "middlename"},
        {"LName", "lastname"}, {"Add1", "homestreet1"}, {"Add2", "homestreet2"}, {"City", "homecity"}, {"State", "homestate"},
        {"Zip", "homezip"}, {"Country", "homecountry"}, {"HomePhone", "homephone"}, {"WorkPhone", "workphone"}, {"WorkExt", "workext"},
        {"Email", "email"}, {"WorkEmail", "workemail"}, {"PrimaryEmail", "primaryemail"}, {"PrimaryPhone", "primaryphone"},
        {"CellPhone", "cellphone"}, {"Hispanic", "hispanic"}, {"Ethnic", "ethnic"}, {"Gender", "gender"}, {"SSN", "ssn"},
        {"xResume", "resume"}, {"xCoverLetter", "coverletter"}, {"SSLogin", "sslogin"}, {"PIN", "pin"},
        {"ReferralSource", "referralsource"}, {"Req", "req"}}

    Public Sub New(ByVal BaseUrl As String, ByVal DatabaseFile As String, ByVal AuthKey As String)
        Me.BaseUrl = If(BaseUrl.EndsWith("/"), BaseUrl, BaseUrl & "/")
        Me.DatabaseFile = DatabaseFile
        Me.AuthKey = AuthKey
    End Sub

    Public Sub Run()
        Dim listener As New HttpListener
        listener.Prefixes.Add(BaseUrl)
        listener.Start()
        Console.WriteLine("Web service stand-in listening on " & BaseUrl)
        Do
            Dim context As HttpListenerContext = listener.GetContext()
            ThreadPool.QueueUserWorkItem(Sub() Answer(context))
        Loop
    End Sub

    Private Sub Answer(ByVal Context As HttpListenerContext)
        Dim body As String
        Try
            Dim request As New XmlDocument
            request.XmlResolver = Nothing
            ' Every request is parsed as a SOAP body, so a GET such as ?WSDL gets a fault here
            ' instead of the service description that an .asmx page serves.
            request.Load(Context.Request.InputStream)
            Dim names As New XmlNamespaceManager(request.NameTable)
            names.AddNamespace("soap", "http://schemas.xmlsoap.org/soap/envelope/")
            Dim operation As XmlNode = request.SelectSingleNode("/soap:Envelope/soap:Body/*", names)
            ' Only the SOAP 1.1 envelope is recognised; an ASP.NET .asmx service also answers SOAP
            ' 1.2 by default.
            If operation Is Nothing OrElse operation.NamespaceURI <> "CRVS" Then Throw New ArgumentException("The request is not a CRVS SOAP 1.1 call.")
            Dim args As New Dictionary(Of String, String)
            For Each child As XmlNode In operation.ChildNodes
                If child.NodeType = XmlNodeType.Element Then args(child.LocalName) = child.InnerText
            Next
            Dim result As String
            Using database As New SqliteConnection("Data Source=" & DatabaseFile & ";Mode=ReadWrite")
                database.Open()
                ' The operation is chosen from the path's file name and the body element's name.
                ' The SOAPAction header is not read, while an ASP.NET .asmx service routes by that
                ' header by default.
                result = Perform(Path.GetFileName(Context.Request.Url.AbsolutePath).ToLowerInvariant() & "/" & operation.LocalName, args, database)
            End Using
            body = "<" & operation.LocalName & "Response xmlns=""CRVS""><" & operation.LocalName & "Result>" & SecurityElement.Escape(result) & "</" & operation.LocalName & "Result></" & operation.LocalName & "Response>"
        Catch ex As Exception When TypeOf ex Is XmlException OrElse TypeOf ex Is ArgumentException
            Context.Response.StatusCode = 500
            body = "<soap:Fault><faultcode>soap:Client</faultcode><faultstring>" & SecurityElement.Escape(ex.Message) & "</faultstring></soap:Fault>"
        End Try
        Dim reply As Byte() = Encoding.UTF8.GetBytes("<?xml version=""1.0"" encoding=""utf-8""?><soap:Envelope xmlns:soap=""http://schemas.xmlsoap.org/soap/envelope/""><soap:Body>" & body & "</soap:Body></soap:Envelope>")
        Context.Response.ContentType = "text/xml; charset=utf-8"
        Context.Response.ContentLength64 = reply.Length
        Context.Response.OutputStream.Write(reply, 0, reply.Length)
        Context.Response.Close()
    End Sub

    ''' <summary>Does one operation's work; an unknown one throws, and a wrong Auth gets an error text.</summary>
    Private Function Perform(ByVal Operation As String, ByVal Args As Dictionary(Of String, String), ByVal Database As SqliteConnection) As String
        Dim arg = Function(name As String) If(Args.ContainsKey(name), Args(name), "")
        Dim known As String() = {"crapplicants.asmx/GetApplicantByAbraEmpnoCo", "crapplicants.asmx/GetApplicantByApplnum", "crapplicants.asmx/AddApplicant",
            "crapplicants.asmx/ChangeApplicantStatus", "crapplicants.asmx/UpdateApplicantField",
            "crcodes.asmx/CodeExists", "crcodes.asmx/AddCode", "crcodes.asmx/EditCode", "crcodes.asmx/DeactivateCode"}
        If Not known.Contains(Operation) Then Throw New ArgumentException("Unknown operation " & Operation & ".")
        If arg("Auth") <> AuthKey Then Return "Error: Invalid authorization key."

        If Operation.StartsWith("crcodes.asmx/") Then
            If Not CodeTables.ContainsKey(arg("Table")) Then Return "Error: Unknown code table " & arg("Table") & "."
            Dim where As String = " where upper(trim(code))=upper(trim(@code)) and wtable=@wtable"
            Dim exists As Boolean = CLng(Run(Database, "select count(*) from codetables" & where, "@code", arg("Code"), "@wtable", CodeTables(arg("Table")))) > 0
            Select Case Operation
                Case "crcodes.asmx/CodeExists"
                    Return If(exists, "Code found.", "Code not found.")
                Case "crcodes.asmx/AddCode"
                    If exists Then Return "Error: Code already exists."
                    Run(Database, "insert into codetables(code,descr,wtable,changedby,changedate,changetime) values(upper(trim(@code)),@descr,@wtable,'API',@changedate,@changetime)",
                        "@code", arg("Code"), "@descr", arg("Description"), "@wtable", CodeTables(arg("Table")), "@changedate", Today.ToString("MM/dd/yyyy"), "@changetime", Date.Now.ToString("T"))
                    Return "Code added successfully."
                Case "crcodes.asmx/EditCode"
                    If Not exists Then Return "Error: Code not found."
                    Run(Database, "update codetables set descr=@descr" & where, "@descr", arg("Description"), "@code", arg("Code"), "@wtable", CodeTables(arg("Table")))
                    Return "Code updated successfully."
                Case Else
                    If Not exists Then Return "Error: Code not found."
                    Run(Database, "update codetables set inactive='Y'" & where, "@code", arg("Code"), "@wtable", CodeTables(arg("Table")))
                    Return "Code deactivated successfully."
            End Select
        End If

        Select Case Operation
            Case "crapplicants.asmx/GetApplicantByAbraEmpnoCo"
                Return ApplicantXml(Database, "applnum in (select applnum from applicantabra where upper(trim(empno))=upper(trim(@empno)) and upper(trim(companycode))=upper(trim(@company)))", "@empno", arg("Empno"), "@company", arg("Company"))
            Case "crapplicants.asmx/GetApplicantByApplnum"
                Return ApplicantXml(Database, "applnum=@applnum", "@applnum", arg("Applnum"))
            Case "crapplicants.asmx/AddApplicant"
                Dim values As New List(Of String)
                For i As Integer = 0 To NewApplicantFields.GetLength(0) - 1
                    values.Add("@p" & i)
                    values.Add(arg(NewApplicantFields(i, 0)))
                Next
                Dim columns = Enumerable.Range(0, NewApplicantFields.GetLength(0)).Select(Function(i) NewApplicantFields(i, 1))
                Run(Database, "insert into applicant(" & String.Join(",", columns) & ") values(" & String.Join(",", columns.Select(Function(c, i) "@p" & i)) & ")", values.ToArray())
                Return CStr(Run(Database, "select last_insert_rowid()"))
        End Select

        If CLng(Run(Database, "select count(*) from applicant where applnum=@applnum", "@applnum", arg("Applnum"))) = 0 Then Return "Error: Applicant not found."
        If Operation = "crapplicants.asmx/ChangeApplicantStatus" Then
            Run(Database, "update applicant set status=@status, statusdate=@statusdate where applnum=@applnum", "@status", arg("Status"), "@statusdate", arg("StatusDate"), "@applnum", arg("Applnum"))
            Dim description As String = CStr(If(Run(Database, "select descr from codetables where code=@code and wtable='ST'", "@code", arg("Status")), arg("Status")))
            Run(Database, "insert into apphistory(applnum,statuscode,histdate,reqcode,histtype,prettyhistory,changedby,changedate,changetime) values(@applnum,@status,@statusdate,'',@histtype,@pretty,'API',@changedate,@changetime)",
                "@applnum", arg("Applnum"), "@status", arg("Status"), "@statusdate", arg("StatusDate"), "@histtype", "Applicant Status changed to <B>" & description & "</B>",
                "@pretty", "Applicant Status changed to " & description, "@changedate", Today.ToString("MM/dd/yyyy"), "@changetime", Date.Now.ToString("T"))
            Return Guid.NewGuid().ToString()
        End If
        ' UpdateApplicantField: the applicant table's own columns, any letter case, but not its key.
        Dim column As String = Nothing
        Using command As SqliteCommand = Database.CreateCommand()
            command.CommandText = "select name from pragma_table_info('applicant') where name=@name collate nocase and name<>'applnum'"
            command.Parameters.AddWithValue("@name", arg("FieldName"))
            column = CStr(command.ExecuteScalar())
        End Using
        If column Is Nothing Then Return "Error: Invalid field name " & arg("FieldName") & "."
        Run(Database, "update applicant set """ & column & """=@value where applnum=@applnum", "@value", arg("NewValue"), "@applnum", arg("Applnum"))
        Return "Field updated successfully."
    End Function

    ''' <summary>Runs SQL with name/value pairs as parameters and returns its first value, or Nothing.</summary>
    Private Shared Function Run(ByVal Database As SqliteConnection, ByVal Sql As String, ByVal ParamArray NamesAndValues As String()) As Object
        Using command As SqliteCommand = Prepare(Database, Sql, NamesAndValues)
            Dim value As Object = command.ExecuteScalar()
            Return If(IsDBNull(value), Nothing, value)
        End Using
    End Function

    ''' <summary>A command for the SQL with name/value pairs as its parameters.</summary>
    Private Shared Function Prepare(ByVal Database As SqliteConnection, ByVal Sql As String, ByVal NamesAndValues As String()) As SqliteCommand
        Dim command As SqliteCommand = Database.CreateCommand()
        command.CommandText = Sql
        For i As Integer = 0 To NamesAndValues.Length - 2 Step 2
            command.Parameters.AddWithValue(NamesAndValues(i), NamesAndValues(i + 1))
        Next
        Return command
    End Function

    ''' <summary>The matching applicants as &lt;Applicants&gt;&lt;Applicant column="value" …/&gt;&lt;/Applicants&gt;.</summary>
    Private Shared Function ApplicantXml(ByVal Database As SqliteConnection, ByVal Where As String, ByVal ParamArray NamesAndValues As String()) As String
        Dim document As New XmlDocument
        Dim applicants As XmlElement = document.CreateElement("Applicants")
        Using command As SqliteCommand = Prepare(Database, "select * from applicant where " & Where, NamesAndValues)
            Using reader As SqliteDataReader = command.ExecuteReader()
                Do While reader.Read()
                    Dim applicant As XmlElement = document.CreateElement("Applicant")
                    For i As Integer = 0 To reader.FieldCount - 1
                        applicant.SetAttribute(reader.GetName(i).ToLowerInvariant(), If(reader.IsDBNull(i), "", Convert.ToString(reader.GetValue(i))))
                    Next
                    applicants.AppendChild(applicant)
                Loop
            End Using
        End Using
        Return applicants.OuterXml
    End Function
End Class
