' Calls a remote SOAP service that keeps applicant records. It adds an applicant and the
' applicant's requisition, education, previous employment, skill, security clearance, military
' history, note and history entries, and it deletes application questions, education rows and
' previous-employment rows. Operations come as blocking functions that pass their arguments to the
' inherited Invoke and return the first result as a string, and as asynchronous overloads that
' call InvokeAsync. On the asynchronous path, each operation lazily stores a callback delegate in
' its own field. When the call finishes, that callback wraps the framework's
' InvokeCompletedEventArgs in operation-specific event args and raises the matching Completed
' event. Every call sends Auth as its last service argument, and values travel in the exact order
' of the object arrays built here.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class CRApplicants
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Starts the AddApplicant operation without blocking. Unlike the blocking AddApplicant
    ''' function below, it takes DesiredSalary and sends 32 values under the name "AddApplicant"
    ''' rather than "AddApplicant1". The two paths therefore carry different argument lists, and
    ''' each array must keep the order of its own signature.
    ''' </summary>
    Public Overloads Sub AddApplicantAsync(ByVal AppDate As String, ByVal Status As String, ByVal StatusDate As String, ByVal FName As String, ByVal MName As String, ByVal LName As String, ByVal Add1 As String, ByVal Add2 As String, ByVal City As String, ByVal State As String, ByVal Zip As String, ByVal Country As String, ByVal HomePhone As String, ByVal WorkPhone As String, ByVal WorkExt As String, ByVal Email As String, ByVal WorkEmail As String, ByVal PrimaryEmail As PrimaryType, ByVal PrimaryPhone As PrimaryPhoneType, ByVal CellPhone As String, ByVal Hispanic As String, ByVal Ethnic As String, ByVal Gender As String, ByVal SSN As String, ByVal xResume As String, ByVal xCoverLetter As String, ByVal SSLogin As String, ByVal PIN As String, ByVal ReferralSource As String, ByVal DesiredSalary As String, ByVal Req As String, ByVal Auth As String, ByVal userState As Object)
        ' The delegate is created on the first asynchronous AddApplicant call and reused
        ' afterwards. Every such call on this instance therefore routes its completion through
        ' OnAddApplicantOperationCompleted.
        If (Me.AddApplicantOperationCompleted Is Nothing) Then
            Me.AddApplicantOperationCompleted = AddressOf Me.OnAddApplicantOperationCompleted
        End If
        ' InvokeAsync returns at once. userState comes back unchanged in the completed event,
        ' which lets a caller match overlapping requests to their results.
        Me.InvokeAsync("AddApplicant", New Object() {AppDate, Status, StatusDate, FName, MName, LName, Add1, Add2, City, State, Zip, Country, HomePhone, WorkPhone, WorkExt, Email, WorkEmail, PrimaryEmail, PrimaryPhone, CellPhone, Hispanic, Ethnic, Gender, SSN, xResume, xCoverLetter, SSLogin, PIN, ReferralSource, DesiredSalary, Req, Auth}, Me.AddApplicantOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs when the asynchronous AddApplicant call finishes. It turns the framework's generic
    ''' completion data into the typed AddApplicantCompleted event.
    ''' </summary>
    Private Sub OnAddApplicantOperationCompleted(ByVal arg As Object)
        ' AddApplicantCompletedEvent is the hidden backing field that Visual Basic generates for
        ' the AddApplicantCompleted event. It is Nothing when no handler is attached, and in that
        ' case the outcome of the call is simply dropped.
        If (Not (Me.AddApplicantCompletedEvent) Is Nothing) Then
            ' The callback registered with InvokeAsync receives an InvokeCompletedEventArgs boxed
            ' as Object, so this narrowing cast recovers it.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' All four values pass through. A failed or cancelled call still raises the event,
            ' with Error set or Cancelled true instead of a usable result.
            RaiseEvent AddApplicantCompleted(Me, New AddApplicantCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' MessageName gives this overload the distinct name AddApplicant1 so the framework can tell it
    ''' apart from the other AddApplicant members. RequestElementName and ResponseElementName keep
    ''' the XML elements named AddApplicant and AddApplicantResponse in namespace CRVS, with SOAP
    ''' action CRVS/AddApplicant.
    ''' </summary>
    <System.Web.Services.WebMethodAttribute(MessageName:="AddApplicant1"),  _
     System.Web.Services.Protocols.SoapDocumentMethodAttribute("CRVS/AddApplicant", RequestElementName:="AddApplicant", RequestNamespace:="CRVS", ResponseElementName:="AddApplicantResponse", ResponseNamespace:="CRVS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Overloads Function AddApplicant(ByVal AppDate As String, ByVal Status As String, ByVal StatusDate As String, ByVal FName As String, ByVal MName As String, ByVal LName As String, ByVal Add1 As String, ByVal Add2 As String, ByVal City As String, ByVal State As String, ByVal Zip As String, ByVal Country As String, ByVal HomePhone As String, ByVal WorkPhone As String, ByVal WorkExt As String, ByVal Email As String, ByVal WorkEmail As String, ByVal PrimaryEmail As PrimaryType, ByVal PrimaryPhone As PrimaryPhoneType, ByVal CellPhone As String, ByVal Hispanic As String, ByVal Ethnic As String, ByVal Gender As String, ByVal SSN As String, ByVal xResume As String, ByVal xCoverLetter As String, ByVal SSLogin As String, ByVal PIN As String, ByVal ReferralSource As String, ByVal Req As String, ByVal Auth As String) As <System.Xml.Serialization.XmlElementAttribute("AddApplicantResult")> String
        ' Invoke finds the method's SOAP metadata by the name passed here, so it must be the
        ' MessageName "AddApplicant1". The 31 values are serialized in this order. The call blocks
        ' until the response arrives, and a SOAP fault surfaces as a SoapException.
        Dim results() As Object = Me.Invoke("AddApplicant1", New Object() {AppDate, Status, StatusDate, FName, MName, LName, Add1, Add2, City, State, Zip, Country, HomePhone, WorkPhone, WorkExt, Email, WorkEmail, PrimaryEmail, PrimaryPhone, CellPhone, Hispanic, Ethnic, Gender, SSN, xResume, xCoverLetter, SSLogin, PIN, ReferralSource, Req, Auth})
        ' results(0) is deserialized from the AddApplicantResult element named by the return-value
        ' attribute on the signature.
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Convenience overload that passes Nothing as userState. Handlers of AddApplicant1Completed
    ''' cannot tell apart concurrent calls started this way.
    ''' </summary>
    Public Overloads Sub AddApplicant1Async(ByVal AppDate As String, ByVal Status As String, ByVal StatusDate As String, ByVal FName As String, ByVal MName As String, ByVal LName As String, ByVal Add1 As String, ByVal Add2 As String, ByVal City As String, ByVal State As String, ByVal Zip As String, ByVal Country As String, ByVal HomePhone As String, ByVal WorkPhone As String, ByVal WorkExt As String, ByVal Email As String, ByVal WorkEmail As String, ByVal PrimaryEmail As PrimaryType, ByVal PrimaryPhone As PrimaryPhoneType, ByVal CellPhone As String, ByVal Hispanic As String, ByVal Ethnic As String, ByVal Gender As String, ByVal SSN As String, ByVal xResume As String, ByVal xCoverLetter As String, ByVal SSLogin As String, ByVal PIN As String, ByVal ReferralSource As String, ByVal Req As String, ByVal Auth As String)
        Me.AddApplicant1Async(AppDate, Status, StatusDate, FName, MName, LName, Add1, Add2, City, State, Zip, Country, HomePhone, WorkPhone, WorkExt, Email, WorkEmail, PrimaryEmail, PrimaryPhone, CellPhone, Hispanic, Ethnic, Gender, SSN, xResume, xCoverLetter, SSLogin, PIN, ReferralSource, Req, Auth, Nothing)
    End Sub
    
    Public Overloads Sub AddApplicant1Async(ByVal AppDate As String, ByVal Status As String, ByVal StatusDate As String, ByVal FName As String, ByVal MName As String, ByVal LName As String, ByVal Add1 As String, ByVal Add2 As String, ByVal City As String, ByVal State As String, ByVal Zip As String, ByVal Country As String, ByVal HomePhone As String, ByVal WorkPhone As String, ByVal WorkExt As String, ByVal Email As String, ByVal WorkEmail As String, ByVal PrimaryEmail As PrimaryType, ByVal PrimaryPhone As PrimaryPhoneType, ByVal CellPhone As String, ByVal Hispanic As String, ByVal Ethnic As String, ByVal Gender As String, ByVal SSN As String, ByVal xResume As String, ByVal xCoverLetter As String, ByVal SSLogin As String, ByVal PIN As String, ByVal ReferralSource As String, ByVal Req As String, ByVal Auth As String, ByVal userState As Object)
        ' Uses its own delegate field, separate from the AddApplicant one, so completions of the
        ' two operations raise different events.
        If (Me.AddApplicant1OperationCompleted Is Nothing) Then
            Me.AddApplicant1OperationCompleted = AddressOf Me.OnAddApplicant1OperationCompleted
        End If
        ' Sends the same 31 values as the blocking AddApplicant function, in the same order and
        ' without DesiredSalary.
        Me.InvokeAsync("AddApplicant1", New Object() {AppDate, Status, StatusDate, FName, MName, LName, Add1, Add2, City, State, Zip, Country, HomePhone, WorkPhone, WorkExt, Email, WorkEmail, PrimaryEmail, PrimaryPhone, CellPhone, Hispanic, Ethnic, Gender, SSN, xResume, xCoverLetter, SSLogin, PIN, ReferralSource, Req, Auth}, Me.AddApplicant1OperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion callback for AddApplicant1. It has the same shape as the AddApplicant handler but
    ''' feeds the AddApplicant1Completed event.
    ''' </summary>
    Private Sub OnAddApplicant1OperationCompleted(ByVal arg As Object)
        ' Skips raising when nothing is subscribed to AddApplicant1Completed.
        If (Not (Me.AddApplicant1CompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The UserState passed on here is the object given to AddApplicant1Async, or Nothing
            ' when the shorter overload was used.
            RaiseEvent AddApplicant1Completed(Me, New AddApplicant1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' No MessageName or element names are given. The wrapped request and response elements
    ''' therefore take the method name, AddApplicantRequisition and AddApplicantRequisitionResponse,
    ''' in namespace CRVS.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("CRVS/AddApplicantRequisition", RequestNamespace:="CRVS", ResponseNamespace:="CRVS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function AddApplicantRequisition(ByVal Applnum As String, ByVal ReqCode As String, ByVal AssignDate As String, ByVal Status As String, ByVal StatusDate As String, ByVal Auth As String) As String
        ' AssignDate, Status and StatusDate are sent as plain strings. No date formatting or
        ' validation happens on the client, so the service sees exactly what the caller passes.
        Dim results() As Object = Me.Invoke("AddApplicantRequisition", New Object() {Applnum, ReqCode, AssignDate, Status, StatusDate, Auth})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Forwards to the userState overload with Nothing, so completion still goes through
    ''' OnAddApplicantRequisitionOperationCompleted.
    ''' </summary>
    Public Overloads Sub AddApplicantRequisitionAsync(ByVal Applnum As String, ByVal ReqCode As String, ByVal AssignDate As String, ByVal Status As String, ByVal StatusDate As String, ByVal Auth As String)
        Me.AddApplicantRequisitionAsync(Applnum, ReqCode, AssignDate, Status, StatusDate, Auth, Nothing)
    End Sub
    
    Public Overloads Sub AddApplicantRequisitionAsync(ByVal Applnum As String, ByVal ReqCode As String, ByVal AssignDate As String, ByVal Status As String, ByVal StatusDate As String, ByVal Auth As String, ByVal userState As Object)
        ' Lazily binds the completion delegate on first use. Later calls reuse the same field
        ' instead of allocating a new delegate each time.
        If (Me.AddApplicantRequisitionOperationCompleted Is Nothing) Then
            Me.AddApplicantRequisitionOperationCompleted = AddressOf Me.OnAddApplicantRequisitionOperationCompleted
        End If
        ' The six values go in signature order. With wrapped parameter style, each position maps
        ' to the XML element of the same parameter name.
        Me.InvokeAsync("AddApplicantRequisition", New Object() {Applnum, ReqCode, AssignDate, Status, StatusDate, Auth}, Me.AddApplicantRequisitionOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises AddApplicantRequisitionCompleted once the asynchronous requisition call ends, whether
    ''' it succeeded, failed or was cancelled.
    ''' </summary>
    Private Sub OnAddApplicantRequisitionOperationCompleted(ByVal arg As Object)
        If (Not (Me.AddApplicantRequisitionCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed args carry the raw Results array, so the string result lives at the same
            ' index 0 that the blocking function reads.
            RaiseEvent AddApplicantRequisitionCompleted(Me, New AddApplicantRequisitionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Grad is the YesNo enumeration, which the XML serializer writes as text rather than as a
    ''' number. GPA, GradYear and YearsAttended go as strings, so a GPA such as "3.5" is sent
    ''' exactly as given.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("CRVS/AddApplicantEducation", RequestNamespace:="CRVS", ResponseNamespace:="CRVS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function AddApplicantEducation(ByVal Applnum As String, ByVal School As String, ByVal Degree As String, ByVal Major As String, ByVal GPA As String, ByVal Grad As YesNo, ByVal GradYear As String, ByVal YearsAttended As String, ByVal Address1 As String, ByVal Address2 As String, ByVal Note As String, ByVal Auth As String) As String
        ' The array has 12 entries, with Applnum first and Auth last. An entry out of place would
        ' be sent under the neighbouring parameter's element name.
        Dim results() As Object = Me.Invoke("AddApplicantEducation", New Object() {Applnum, School, Degree, Major, GPA, Grad, GradYear, YearsAttended, Address1, Address2, Note, Auth})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Shorter overload with no userState. It is otherwise identical to the full asynchronous
    ''' education call.
    ''' </summary>
    Public Overloads Sub AddApplicantEducationAsync(ByVal Applnum As String, ByVal School As String, ByVal Degree As String, ByVal Major As String, ByVal GPA As String, ByVal Grad As YesNo, ByVal GradYear As String, ByVal YearsAttended As String, ByVal Address1 As String, ByVal Address2 As String, ByVal Note As String, ByVal Auth As String)
        Me.AddApplicantEducationAsync(Applnum, School, Degree, Major, GPA, Grad, GradYear, YearsAttended, Address1, Address2, Note, Auth, Nothing)
    End Sub
    
    Public Overloads Sub AddApplicantEducationAsync(ByVal Applnum As String, ByVal School As String, ByVal Degree As String, ByVal Major As String, ByVal GPA As String, ByVal Grad As YesNo, ByVal GradYear As String, ByVal YearsAttended As String, ByVal Address1 As String, ByVal Address2 As String, ByVal Note As String, ByVal Auth As String, ByVal userState As Object)
        ' The education call keeps its own delegate field, so its completion never triggers
        ' another operation's event.
        If (Me.AddApplicantEducationOperationCompleted Is Nothing) Then
            Me.AddApplicantEducationOperationCompleted = AddressOf Me.OnAddApplicantEducationOperationCompleted
        End If
        ' Same 12 values in the same order as the blocking function, so both paths produce the
        ' same request body.
        Me.InvokeAsync("AddApplicantEducation", New Object() {Applnum, School, Degree, Major, GPA, Grad, GradYear, YearsAttended, Address1, Address2, Note, Auth}, Me.AddApplicantEducationOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Converts the finished education call into the AddApplicantEducationCompleted event when a
    ''' handler is attached.
    ''' </summary>
    Private Sub OnAddApplicantEducationOperationCompleted(ByVal arg As Object)
        If (Not (Me.AddApplicantEducationCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Error is handed through unchanged. A handler that ignores it may read results from a
            ' call that never produced any.
            RaiseEvent AddApplicantEducationCompleted(Me, New AddApplicantEducationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Takes 18 parameters. CanContact is the only enumeration among them, and salaries, Per and
    ''' both dates are strings, so no numeric or date conversion happens here.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("CRVS/AddApplicantPreviousEmployment", RequestNamespace:="CRVS", ResponseNamespace:="CRVS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function AddApplicantPreviousEmployment(ByVal Applnum As String, ByVal Employer As String, ByVal JobTitle As String, ByVal Phone As String, ByVal FromDate As String, ByVal ToDate As String, ByVal BeginSalary As String, ByVal EndSalary As String, ByVal Per As String, ByVal Supervisor As String, ByVal BusinessType As String, ByVal Address1 As String, ByVal Address2 As String, ByVal Note As String, ByVal LeaveReason As String, ByVal Responsibilities As String, ByVal CanContact As YesNo, ByVal Auth As String) As String
        ' Per sits between EndSalary and Supervisor. Reordering this array without reordering the
        ' signature would shift values onto the wrong XML elements.
        Dim results() As Object = Me.Invoke("AddApplicantPreviousEmployment", New Object() {Applnum, Employer, JobTitle, Phone, FromDate, ToDate, BeginSalary, EndSalary, Per, Supervisor, BusinessType, Address1, Address2, Note, LeaveReason, Responsibilities, CanContact, Auth})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Passes Nothing as userState and forwards every other argument unchanged to the full
    ''' overload.
    ''' </summary>
    Public Overloads Sub AddApplicantPreviousEmploymentAsync(ByVal Applnum As String, ByVal Employer As String, ByVal JobTitle As String, ByVal Phone As String, ByVal FromDate As String, ByVal ToDate As String, ByVal BeginSalary As String, ByVal EndSalary As String, ByVal Per As String, ByVal Supervisor As String, ByVal BusinessType As String, ByVal Address1 As String, ByVal Address2 As String, ByVal Note As String, ByVal LeaveReason As String, ByVal Responsibilities As String, ByVal CanContact As YesNo, ByVal Auth As String)
        Me.AddApplicantPreviousEmploymentAsync(Applnum, Employer, JobTitle, Phone, FromDate, ToDate, BeginSalary, EndSalary, Per, Supervisor, BusinessType, Address1, Address2, Note, LeaveReason, Responsibilities, CanContact, Auth, Nothing)
    End Sub
    
    Public Overloads Sub AddApplicantPreviousEmploymentAsync(ByVal Applnum As String, ByVal Employer As String, ByVal JobTitle As String, ByVal Phone As String, ByVal FromDate As String, ByVal ToDate As String, ByVal BeginSalary As String, ByVal EndSalary As String, ByVal Per As String, ByVal Supervisor As String, ByVal BusinessType As String, ByVal Address1 As String, ByVal Address2 As String, ByVal Note As String, ByVal LeaveReason As String, ByVal Responsibilities As String, ByVal CanContact As YesNo, ByVal Auth As String, ByVal userState As Object)
        ' The delegate field is assigned once per instance and then reused by every later
        ' previous-employment call.
        If (Me.AddApplicantPreviousEmploymentOperationCompleted Is Nothing) Then
            Me.AddApplicantPreviousEmploymentOperationCompleted = AddressOf Me.OnAddApplicantPreviousEmploymentOperationCompleted
        End If
        ' The 18-value array matches the blocking function's array entry for entry.
        Me.InvokeAsync("AddApplicantPreviousEmployment", New Object() {Applnum, Employer, JobTitle, Phone, FromDate, ToDate, BeginSalary, EndSalary, Per, Supervisor, BusinessType, Address1, Address2, Note, LeaveReason, Responsibilities, CanContact, Auth}, Me.AddApplicantPreviousEmploymentOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion handler for the previous-employment add. It wraps the framework args into
    ''' AddApplicantPreviousEmploymentCompletedEventArgs.
    ''' </summary>
    Private Sub OnAddApplicantPreviousEmploymentOperationCompleted(ByVal arg As Object)
        If (Not (Me.AddApplicantPreviousEmploymentCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Cancelled and UserState pass through so handlers can tell an abandoned call from a
            ' finished one.
            RaiseEvent AddApplicantPreviousEmploymentCompleted(Me, New AddApplicantPreviousEmploymentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Years is a Decimal, unlike the string-typed numeric values elsewhere. A value such as 2.5
    ''' keeps its fraction and is written by the serializer instead of in the caller's own text
    ''' format.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("CRVS/AddApplicantSkill", RequestNamespace:="CRVS", ResponseNamespace:="CRVS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function AddApplicantSkill(ByVal Applnum As String, ByVal SkillCode As String, ByVal Years As Decimal, ByVal Note As String, ByVal Auth As String) As String
        ' Five values. For example, Applnum, SkillCode, 2.5D, Note and Auth give a request whose
        ' Years element carries 2.5, with Years boxed into the object array as a Decimal.
        Dim results() As Object = Me.Invoke("AddApplicantSkill", New Object() {Applnum, SkillCode, Years, Note, Auth})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' No-userState variant of the asynchronous skill call.
    ''' </summary>
    Public Overloads Sub AddApplicantSkillAsync(ByVal Applnum As String, ByVal SkillCode As String, ByVal Years As Decimal, ByVal Note As String, ByVal Auth As String)
        Me.AddApplicantSkillAsync(Applnum, SkillCode, Years, Note, Auth, Nothing)
    End Sub
    
    Public Overloads Sub AddApplicantSkillAsync(ByVal Applnum As String, ByVal SkillCode As String, ByVal Years As Decimal, ByVal Note As String, ByVal Auth As String, ByVal userState As Object)
        ' Binding the delegate lazily means an instance that never calls AddApplicantSkillAsync
        ' never creates it.
        If (Me.AddApplicantSkillOperationCompleted Is Nothing) Then
            Me.AddApplicantSkillOperationCompleted = AddressOf Me.OnAddApplicantSkillOperationCompleted
        End If
        ' Years stays a boxed Decimal in this array, matching the blocking call's serialization.
        Me.InvokeAsync("AddApplicantSkill", New Object() {Applnum, SkillCode, Years, Note, Auth}, Me.AddApplicantSkillOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises AddApplicantSkillCompleted with the skill call's outcome, or does nothing when no
    ''' handler is attached.
    ''' </summary>
    Private Sub OnAddApplicantSkillOperationCompleted(ByVal arg As Object)
        If (Not (Me.AddApplicantSkillCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent AddApplicantSkillCompleted(Me, New AddApplicantSkillCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' IsActive is a YesNo value. The four date and type fields go as strings in the order
    ''' DateAttained, DateExpires, InvestigationDate, InvestigationType.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("CRVS/AddApplicantSecurityClearance", RequestNamespace:="CRVS", ResponseNamespace:="CRVS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function AddApplicantSecurityClearance(ByVal Applnum As String, ByVal Agency As String, ByVal ClearanceType As String, ByVal IsActive As YesNo, ByVal DateAttained As String, ByVal DateExpires As String, ByVal InvestigationDate As String, ByVal InvestigationType As String, ByVal Note As String, ByVal Auth As String) As String
        ' Ten values are sent, and the two Investigation fields come after both clearance dates,
        ' mirroring the signature.
        Dim results() As Object = Me.Invoke("AddApplicantSecurityClearance", New Object() {Applnum, Agency, ClearanceType, IsActive, DateAttained, DateExpires, InvestigationDate, InvestigationType, Note, Auth})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Forwards with Nothing as userState.
    ''' </summary>
    Public Overloads Sub AddApplicantSecurityClearanceAsync(ByVal Applnum As String, ByVal Agency As String, ByVal ClearanceType As String, ByVal IsActive As YesNo, ByVal DateAttained As String, ByVal DateExpires As String, ByVal InvestigationDate As String, ByVal InvestigationType As String, ByVal Note As String, ByVal Auth As String)
        Me.AddApplicantSecurityClearanceAsync(Applnum, Agency, ClearanceType, IsActive, DateAttained, DateExpires, InvestigationDate, InvestigationType, Note, Auth, Nothing)
    End Sub
    
    Public Overloads Sub AddApplicantSecurityClearanceAsync(ByVal Applnum As String, ByVal Agency As String, ByVal ClearanceType As String, ByVal IsActive As YesNo, ByVal DateAttained As String, ByVal DateExpires As String, ByVal InvestigationDate As String, ByVal InvestigationType As String, ByVal Note As String, ByVal Auth As String, ByVal userState As Object)
        ' Creates the security-clearance completion delegate on first use only.
        If (Me.AddApplicantSecurityClearanceOperationCompleted Is Nothing) Then
            Me.AddApplicantSecurityClearanceOperationCompleted = AddressOf Me.OnAddApplicantSecurityClearanceOperationCompleted
        End If
        ' Same ten-value array as the blocking function, started without waiting for the reply.
        Me.InvokeAsync("AddApplicantSecurityClearance", New Object() {Applnum, Agency, ClearanceType, IsActive, DateAttained, DateExpires, InvestigationDate, InvestigationType, Note, Auth}, Me.AddApplicantSecurityClearanceOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion callback that surfaces the clearance call through
    ''' AddApplicantSecurityClearanceCompleted.
    ''' </summary>
    Private Sub OnAddApplicantSecurityClearanceOperationCompleted(ByVal arg As Object)
        If (Not (Me.AddApplicantSecurityClearanceCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are handed to the typed args in that order.
            RaiseEvent AddApplicantSecurityClearanceCompleted(Me, New AddApplicantSecurityClearanceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Reserves is the YesNo enumeration. DateEntered, DateDischarged and SerialNo stay strings, so
    ''' any leading zeros in SerialNo are preserved.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("CRVS/AddApplicantMilitaryHistory", RequestNamespace:="CRVS", ResponseNamespace:="CRVS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function AddApplicantMilitaryHistory(ByVal Applnum As String, ByVal Branch As String, ByVal Rank As String, ByVal DateEntered As String, ByVal DateDischarged As String, ByVal SerialNo As String, ByVal Specialty As String, ByVal Reserves As YesNo, ByVal Note As String, ByVal Auth As String) As String
        ' Ten values, Applnum first and Auth last. Reserves sits between Specialty and Note.
        Dim results() As Object = Me.Invoke("AddApplicantMilitaryHistory", New Object() {Applnum, Branch, Rank, DateEntered, DateDischarged, SerialNo, Specialty, Reserves, Note, Auth})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Convenience overload without userState.
    ''' </summary>
    Public Overloads Sub AddApplicantMilitaryHistoryAsync(ByVal Applnum As String, ByVal Branch As String, ByVal Rank As String, ByVal DateEntered As String, ByVal DateDischarged As String, ByVal SerialNo As String, ByVal Specialty As String, ByVal Reserves As YesNo, ByVal Note As String, ByVal Auth As String)
        Me.AddApplicantMilitaryHistoryAsync(Applnum, Branch, Rank, DateEntered, DateDischarged, SerialNo, Specialty, Reserves, Note, Auth, Nothing)
    End Sub
    
    Public Overloads Sub AddApplicantMilitaryHistoryAsync(ByVal Applnum As String, ByVal Branch As String, ByVal Rank As String, ByVal DateEntered As String, ByVal DateDischarged As String, ByVal SerialNo As String, ByVal Specialty As String, ByVal Reserves As YesNo, ByVal Note As String, ByVal Auth As String, ByVal userState As Object)
        ' Delegate field for military-history completions, assigned once and reused.
        If (Me.AddApplicantMilitaryHistoryOperationCompleted Is Nothing) Then
            Me.AddApplicantMilitaryHistoryOperationCompleted = AddressOf Me.OnAddApplicantMilitaryHistoryOperationCompleted
        End If
        ' Sends the same array as the blocking call, with userState attached for the completion
        ' event.
        Me.InvokeAsync("AddApplicantMilitaryHistory", New Object() {Applnum, Branch, Rank, DateEntered, DateDischarged, SerialNo, Specialty, Reserves, Note, Auth}, Me.AddApplicantMilitaryHistoryOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Turns the finished military-history call into AddApplicantMilitaryHistoryCompleted for any
    ''' attached handlers.
    ''' </summary>
    Private Sub OnAddApplicantMilitaryHistoryOperationCompleted(ByVal arg As Object)
        If (Not (Me.AddApplicantMilitaryHistoryCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent AddApplicantMilitaryHistoryCompleted(Me, New AddApplicantMilitaryHistoryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' All seven parameters are strings, including NoteDate and Followup, so this client does no
    ''' date handling for notes.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("CRVS/AddApplicantNote", RequestNamespace:="CRVS", ResponseNamespace:="CRVS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function AddApplicantNote(ByVal Applnum As String, ByVal NoteType As String, ByVal NoteDate As String, ByVal Followup As String, ByVal Author As String, ByVal Note As String, ByVal Auth As String) As String
        ' The order Applnum, NoteType, NoteDate, Followup, Author, Note, Auth must match the
        ' service's element order.
        Dim results() As Object = Me.Invoke("AddApplicantNote", New Object() {Applnum, NoteType, NoteDate, Followup, Author, Note, Auth})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Forwards to the full overload with Nothing for userState.
    ''' </summary>
    Public Overloads Sub AddApplicantNoteAsync(ByVal Applnum As String, ByVal NoteType As String, ByVal NoteDate As String, ByVal Followup As String, ByVal Author As String, ByVal Note As String, ByVal Auth As String)
        Me.AddApplicantNoteAsync(Applnum, NoteType, NoteDate, Followup, Author, Note, Auth, Nothing)
    End Sub
    
    Public Overloads Sub AddApplicantNoteAsync(ByVal Applnum As String, ByVal NoteType As String, ByVal NoteDate As String, ByVal Followup As String, ByVal Author As String, ByVal Note As String, ByVal Auth As String, ByVal userState As Object)
        ' Lazily binds the note completion callback.
        If (Me.AddApplicantNoteOperationCompleted Is Nothing) Then
            Me.AddApplicantNoteOperationCompleted = AddressOf Me.OnAddApplicantNoteOperationCompleted
        End If
        ' Starts the note upload and returns immediately. The reply arrives later through
        ' OnAddApplicantNoteOperationCompleted.
        Me.InvokeAsync("AddApplicantNote", New Object() {Applnum, NoteType, NoteDate, Followup, Author, Note, Auth}, Me.AddApplicantNoteOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises AddApplicantNoteCompleted with the note call's outcome when a handler is attached.
    ''' </summary>
    Private Sub OnAddApplicantNoteOperationCompleted(ByVal arg As Object)
        If (Not (Me.AddApplicantNoteCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent AddApplicantNoteCompleted(Me, New AddApplicantNoteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Carries both Applnum and Req, so a history entry is sent together with a requisition code,
    ''' followed by Status, HistDate and HistItem.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("CRVS/AddApplicantHistory", RequestNamespace:="CRVS", ResponseNamespace:="CRVS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function AddApplicantHistory(ByVal Applnum As String, ByVal Req As String, ByVal Status As String, ByVal HistDate As String, ByVal HistItem As String, ByVal Auth As String) As String
        ' Six values, ordered exactly as the signature.
        Dim results() As Object = Me.Invoke("AddApplicantHistory", New Object() {Applnum, Req, Status, HistDate, HistItem, Auth})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Shorter overload that supplies Nothing as userState.
    ''' </summary>
    Public Overloads Sub AddApplicantHistoryAsync(ByVal Applnum As String, ByVal Req As String, ByVal Status As String, ByVal HistDate As String, ByVal HistItem As String, ByVal Auth As String)
        Me.AddApplicantHistoryAsync(Applnum, Req, Status, HistDate, HistItem, Auth, Nothing)
    End Sub
    
    Public Overloads Sub AddApplicantHistoryAsync(ByVal Applnum As String, ByVal Req As String, ByVal Status As String, ByVal HistDate As String, ByVal HistItem As String, ByVal Auth As String, ByVal userState As Object)
        ' The history operation keeps a delegate separate from the requisition operation, even
        ' though both take six similar arguments.
        If (Me.AddApplicantHistoryOperationCompleted Is Nothing) Then
            Me.AddApplicantHistoryOperationCompleted = AddressOf Me.OnAddApplicantHistoryOperationCompleted
        End If
        ' Same six-value array as the blocking history call.
        Me.InvokeAsync("AddApplicantHistory", New Object() {Applnum, Req, Status, HistDate, HistItem, Auth}, Me.AddApplicantHistoryOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion callback for the history add, feeding AddApplicantHistoryCompleted.
    ''' </summary>
    Private Sub OnAddApplicantHistoryOperationCompleted(ByVal arg As Object)
        If (Not (Me.AddApplicantHistoryCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent AddApplicantHistoryCompleted(Me, New AddApplicantHistoryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' The first delete operation here. It sends Applnum together with QuestionSeq, and the
    ''' sequence travels as a string, so values like "007" are not normalised.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("CRVS/DeleteApplicationQuestion", RequestNamespace:="CRVS", ResponseNamespace:="CRVS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DeleteApplicationQuestion(ByVal Applnum As String, ByVal QuestionSeq As String, ByVal Auth As String) As String
        ' Three values, Applnum, QuestionSeq, Auth. The reply is read the same way as the add
        ' operations, as the string in results(0).
        Dim results() As Object = Me.Invoke("DeleteApplicationQuestion", New Object() {Applnum, QuestionSeq, Auth})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Forwards with Nothing as userState.
    ''' </summary>
    Public Overloads Sub DeleteApplicationQuestionAsync(ByVal Applnum As String, ByVal QuestionSeq As String, ByVal Auth As String)
        Me.DeleteApplicationQuestionAsync(Applnum, QuestionSeq, Auth, Nothing)
    End Sub
    
    Public Overloads Sub DeleteApplicationQuestionAsync(ByVal Applnum As String, ByVal QuestionSeq As String, ByVal Auth As String, ByVal userState As Object)
        ' Delete operations use the same lazy delegate binding as the add operations.
        If (Me.DeleteApplicationQuestionOperationCompleted Is Nothing) Then
            Me.DeleteApplicationQuestionOperationCompleted = AddressOf Me.OnDeleteApplicationQuestionOperationCompleted
        End If
        ' Starts the question delete without blocking. The outcome surfaces in
        ' DeleteApplicationQuestionCompleted.
        Me.InvokeAsync("DeleteApplicationQuestion", New Object() {Applnum, QuestionSeq, Auth}, Me.DeleteApplicationQuestionOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Raises DeleteApplicationQuestionCompleted once the delete call ends.
    ''' </summary>
    Private Sub OnDeleteApplicationQuestionOperationCompleted(ByVal arg As Object)
        If (Not (Me.DeleteApplicationQuestionCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent DeleteApplicationQuestionCompleted(Me, New DeleteApplicationQuestionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Takes no Applnum. Only Seq and Auth are sent, so the service gets nothing from this client
    ''' but the sequence value to pick the education row.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("CRVS/DeleteEducation", RequestNamespace:="CRVS", ResponseNamespace:="CRVS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DeleteEducation(ByVal Seq As String, ByVal Auth As String) As String
        ' Two values, Seq then Auth. Swapping them would send the credential under the Seq
        ' element.
        Dim results() As Object = Me.Invoke("DeleteEducation", New Object() {Seq, Auth})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' No-userState overload of the education delete.
    ''' </summary>
    Public Overloads Sub DeleteEducationAsync(ByVal Seq As String, ByVal Auth As String)
        Me.DeleteEducationAsync(Seq, Auth, Nothing)
    End Sub
    
    Public Overloads Sub DeleteEducationAsync(ByVal Seq As String, ByVal Auth As String, ByVal userState As Object)
        ' Binds the education-delete completion delegate on first use.
        If (Me.DeleteEducationOperationCompleted Is Nothing) Then
            Me.DeleteEducationOperationCompleted = AddressOf Me.OnDeleteEducationOperationCompleted
        End If
        ' Same two-value array as the blocking delete.
        Me.InvokeAsync("DeleteEducation", New Object() {Seq, Auth}, Me.DeleteEducationOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Completion callback that raises DeleteEducationCompleted with the framework's results.
    ''' </summary>
    Private Sub OnDeleteEducationOperationCompleted(ByVal arg As Object)
        If (Not (Me.DeleteEducationCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent DeleteEducationCompleted(Me, New DeleteEducationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    ''' <summary>
    ''' Like DeleteEducation, it identifies the row by Seq alone and sends Auth second.
    ''' </summary>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("CRVS/DeletePreviousEmployment", RequestNamespace:="CRVS", ResponseNamespace:="CRVS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DeletePreviousEmployment(ByVal Seq As String, ByVal Auth As String) As String
        ' Blocks until the service replies. The string result is read from index 0 of the
        ' deserialized results.
        Dim results() As Object = Me.Invoke("DeletePreviousEmployment", New Object() {Seq, Auth})
        Return CType(results(0),String)
    End Function
    
    ''' <summary>
    ''' Forwards to the full overload with Nothing as userState.
    ''' </summary>
    Public Overloads Sub DeletePreviousEmploymentAsync(ByVal Seq As String, ByVal Auth As String)
        Me.DeletePreviousEmploymentAsync(Seq, Auth, Nothing)
    End Sub
    
    Public Overloads Sub DeletePreviousEmploymentAsync(ByVal Seq As String, ByVal Auth As String, ByVal userState As Object)
        ' The completion delegate points at OnDeletePreviousEmploymentOperationCompleted and is
        ' created only on the first asynchronous call.
        If (Me.DeletePreviousEmploymentOperationCompleted Is Nothing) Then
            Me.DeletePreviousEmploymentOperationCompleted = AddressOf Me.OnDeletePreviousEmploymentOperationCompleted
        End If
        ' Starts the previous-employment delete. Seq and Auth are sent in the same order as the
        ' blocking function.
        Me.InvokeAsync("DeletePreviousEmployment", New Object() {Seq, Auth}, Me.DeletePreviousEmploymentOperationCompleted, userState)
    End Sub
    
End Class
