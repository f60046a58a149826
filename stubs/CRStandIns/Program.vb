' Stand-in for SQL Server and for the recruiting system's web services (CRApplicants.asmx and
' CRCodes.asmx), for running and testing the integration where neither can be had. It keeps its
' data in SQLite files. It is not the real product.
'
'   CRStandIns sql --port 14330 --data DIR --user USER --password PASSWORD
'   CRStandIns web --url http://127.0.0.1:8080/crapi/ --db DIR/CR.db --auth KEY

Module Program

    Function Main(ByVal args As String()) As Integer
        Dim options As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
        For i As Integer = 1 To args.Length - 2 Step 2
            options(args(i).TrimStart("-"c)) = args(i + 1)
        Next
        Dim mode As String = If(args.Length > 0, args(0), "")
        If mode = "sql" AndAlso options.ContainsKey("port") AndAlso options.ContainsKey("data") AndAlso options.ContainsKey("user") AndAlso options.ContainsKey("password") Then
            Dim server As New TdsServer(CInt(options("port")), options("data"), options("user"), options("password"))
            server.Run()
        ElseIf mode = "web" AndAlso options.ContainsKey("url") AndAlso options.ContainsKey("db") AndAlso options.ContainsKey("auth") Then
            Dim server As New WebServices(options("url"), options("db"), options("auth"))
            server.Run()
        Else
            Console.Error.WriteLine("usage: CRStandIns sql --port PORT --data DIR --user USER --password PASSWORD")
            Console.Error.WriteLine("       CRStandIns web --url URL --db FILE --auth KEY")
            Return 2
        End If
        Return 0
    End Function

End Module
