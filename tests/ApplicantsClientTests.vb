Imports SageESSToCyraNorRemote.CRApplicants

''' <summary>001's CRApplicants client against the web service stand-in.</summary>
Public Class ApplicantsClientTests

    ''' <summary>
    ''' Builds a new client for each call, pointed at the asmx page under the environment's base
    ''' Url, so each test talks only to the web service process on its own port.
    ''' </summary>
    Private Shared Function Client(ByVal Env As StandIns) As CRApplicants
        Dim service As New CRApplicants
        service.Url = Env.Url & "CRApplicants.asmx"
        Return service
    End Function

    ''' <summary>
    ''' Adds an applicant with fixed values except the first name, last name and key. The email is
    ''' built from the lower-cased first name. The returned text is either the new applicant number
    ''' or the service's error text.
    ''' </summary>
    Private Shared Function Add(ByVal Service As CRApplicants, ByVal First As String, ByVal Last As String, ByVal Auth As String) As String
        Return Service.AddApplicant("12/01/2026", "NEW", "12/02/2026", First, "Q", Last, "1 Main St", "Apt 2", "Springfield", "IL", "62701", "US", "5551234567", "5550001111", "12",
                                    LCase(First) & "@example.com", "", PrimaryType.Work, PrimaryPhoneType.Cell, "5552223333", "N", "W", "F", "", "", "", "", "", "Web", "REQ1", Auth)
    End Function

    <Fact>
    Public Sub AddedApplicantsReadBackWithTheirValues()
        Using env As New StandIns()
            Dim service As CRApplicants = Client(env)
            Dim mary As String = Add(service, "Mary", "O'Neil", StandIns.AuthKey)
            Dim john As String = Add(service, "John", "Smith", StandIns.AuthKey)
            ' Numbers are handed out in insert order, starting at 1, because each test begins with
            ' a freshly built recruiting database.
            Assert.Equal({"1", "2"}, {mary, john})

            Dim xml As XElement = XElement.Parse(service.GetApplicantByApplnum(CInt(mary), StandIns.AuthKey))
            Dim applicant As XElement = Assert.Single(xml.Elements("Applicant"))
            ' The pairs check three things: the enum arguments come back as their names ("Work",
            ' "Cell), the apostrophe in the last name survives the round trip, and the third date
            ' argument is stored as statusdate.
            For Each pair As String() In {({"firstname", "Mary"}), ({"middlename", "Q"}), ({"lastname", "O'Neil"}), ({"homecity", "Springfield"}), ({"statusdate", "12/02/2026"}),
                                          ({"primaryemail", "Work"}), ({"primaryphone", "Cell"}), ({"email", "mary@example.com"}), ({"req", "REQ1"})}
                Assert.Equal(pair(1), applicant.Attribute(pair(0)).Value)
            Next
            Assert.Equal("Smith", XElement.Parse(service.GetApplicantByApplnum(CInt(john), StandIns.AuthKey)).Element("Applicant").Attribute("lastname").Value)

            Assert.Equal("Field updated successfully.", service.UpdateApplicantField(john, "HomeCity", "Evanston", StandIns.AuthKey))
            Assert.Equal("Evanston", XElement.Parse(service.GetApplicantByApplnum(CInt(john), StandIns.AuthKey)).Element("Applicant").Attribute("homecity").Value)
            ' An unknown field name returns text starting with "Error" instead of raising an
            ' exception.
            Assert.StartsWith("Error", service.UpdateApplicantField(john, "NoSuchField", "x", StandIns.AuthKey))
            ' An unknown applicant number returns an empty Applicants element, not an error text.
            Assert.Equal("<Applicants />", service.GetApplicantByApplnum(99, StandIns.AuthKey))
        End Using
    End Sub

    <Fact>
    Public Sub AsyncReadRaisesItsCompletedEventWithTheApplicant()
        Using env As New StandIns()
            Dim service As CRApplicants = Client(env)
            Dim applnum As String = Add(service, "Ann", "Lee", StandIns.AuthKey)
            ' The Completed event is raised on another thread, so the test blocks on this event
            ' for up to 30 seconds before reading the result.
            Dim done As New Threading.ManualResetEvent(False)
            Dim result As GetApplicantByApplnumCompletedEventArgs = Nothing
            AddHandler service.GetApplicantByApplnumCompleted, Sub(sender, e)
                                                                   result = e
                                                                   done.Set()
                                                               End Sub
            service.GetApplicantByApplnumAsync(CInt(applnum), StandIns.AuthKey, "state")
            Assert.True(done.WaitOne(30000), "no Completed event")
            Assert.Null(result.Error)
            ' The third argument passed to the Async call comes back unchanged as UserState.
            Assert.Equal("state", result.UserState)
            Assert.Equal("Lee", XElement.Parse(result.Result).Element("Applicant").Attribute("lastname").Value)
        End Using
    End Sub

    <Fact>
    Public Sub AWrongAuthGetsTheServiceErrorTextAndNoData()
        Using env As New StandIns()
            Dim service As CRApplicants = Client(env)
            Add(service, "Ann", "Lee", StandIns.AuthKey)
            Assert.Equal("Error: Invalid authorization key.", service.GetApplicantByApplnum(1, "wrong"))
            Assert.Equal("Error: Invalid authorization key.", Add(service, "Bob", "Ray", "wrong"))
            ' Only the first add, made with the right key, reached the database, so the table
            ' holds one row.
            Assert.Equal("1", env.Sql("CR", "select count(*) from applicant;"))
        End Using
    End Sub

End Class
