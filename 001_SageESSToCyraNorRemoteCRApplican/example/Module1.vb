' Example: how a program uses the CRApplicants client library. It adds two applicants, reads each
' back (sync, and async through GetApplicantByApplnumCompleted), changes a field and reads it again.
'
'   mono CRApplicantsExample.exe http://127.0.0.1:18080/crapi/CRApplicants.asmx KEY1

Module Module1

    ''' <summary>
    ''' Starts unset and resets after each wait, so Main's WaitOne blocks until ApplicantRead
    ''' signals the async read for the current applicant.
    ''' </summary>
    Private ReadOnly AsyncRead As New Threading.AutoResetEvent(False)

    Sub Main(ByVal args As String())
        Dim service As New CRApplicants
        service.Url = args(0)
        Dim auth As String = args(1)
        ' Attached before any async call: the proxy raises the completed event only when a
        ' subscriber exists, so without this handler WaitOne would never return.
        AddHandler service.GetApplicantByApplnumCompleted, AddressOf ApplicantRead
        Dim applnum As String = ""

        For Each person As String() In {New String() {"Mary", "O'Neil", "Springfield", "mary@example.com"}, New String() {"John", "Smith", "Chicago", "john@example.com"}}
            applnum = service.AddApplicant(Today.ToString("MM/dd/yyyy"), "NEW", Today.ToString("MM/dd/yyyy"), person(0), "", person(1), "1 Main St", "", person(2), "IL", "62701", "US",
                                           "5551234567", "", "", person(3), "", PrimaryType.Home, PrimaryPhoneType.Home, "", "N", "", "", "", "", "", "", "", "Web", "", auth)
            Console.WriteLine("AddApplicant: " & applnum)
            ' CInt throws if the returned text is not a whole number, which ends the program here.
            Console.WriteLine("GetApplicantByApplnum: " & service.GetApplicantByApplnum(CInt(applnum), auth))
            service.GetApplicantByApplnumAsync(CInt(applnum), auth)
            AsyncRead.WaitOne()
        Next

        ' After the loop, applnum holds only the last number added, so only the second applicant
        ' is updated and read again.
        Console.WriteLine("UpdateApplicantField: " & service.UpdateApplicantField(applnum, "HomeCity", "Evanston", auth))
        Console.WriteLine("GetApplicantByApplnum: " & service.GetApplicantByApplnum(CInt(applnum), auth))
    End Sub

    Private Sub ApplicantRead(ByVal sender As Object, ByVal e As GetApplicantByApplnumCompletedEventArgs)
        If e.Error IsNot Nothing Then
            Console.WriteLine("GetApplicantByApplnumAsync failed: " & e.Error.Message)
        Else
            Console.WriteLine("GetApplicantByApplnumAsync: " & e.Result)
        End If
        ' Runs whether or not the read failed, so a failed read still releases Main.
        AsyncRead.Set()
    End Sub

End Module
