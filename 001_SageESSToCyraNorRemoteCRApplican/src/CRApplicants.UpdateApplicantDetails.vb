' Sends applicant-record changes to a remote SOAP service, offering each operation both as a
' blocking call and as a start-then-notify pair. A blocking method packs its arguments into an
' object array in declared order, hands it to the inherited Invoke, and returns the first reply
' value as a String without interpreting it. The asynchronous route is a short overload that
' forwards Nothing as the state object, and a full overload that creates a per-operation
' completion delegate once, caches it in a field and calls InvokeAsync. When the reply arrives,
' the library calls the private On...OperationCompleted handler through that delegate. The handler
' repacks the outcome into an operation-specific event-args object and raises the matching event,
' but only when someone has subscribed. Every operation ends its parameter list with an Auth
' string, and every reply is a single string.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class CRApplicants
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    '''<remarks/>
    Public Overloads Sub UpdateApplicantFieldAsync(ByVal Applnum As String, ByVal FieldName As String, ByVal NewValue As String, ByVal Auth As String)
        ' Forwarding Nothing as the state object means completions of calls started through this
        ' overload carry no state. A subscriber cannot tell such calls apart by state or cancel
        ' one of them individually, so overlapping calls should go through the five-argument
        ' overload, each with its own state object.
        Me.UpdateApplicantFieldAsync(Applnum, FieldName, NewValue, Auth, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UpdateApplicantFieldAsync(ByVal Applnum As String, ByVal FieldName As String, ByVal NewValue As String, ByVal Auth As String, ByVal userState As Object)
        ' The delegate is built only on the first asynchronous call and kept in the field, so
        ' every later call reuses the same callback object instead of allocating a new one.
        If (Me.UpdateApplicantFieldOperationCompleted Is Nothing) Then
            ' AddressOf binds to this instance, so completions always come back to the private
            ' handler of the same client object that started the call.
            Me.UpdateApplicantFieldOperationCompleted = AddressOf Me.OnUpdateApplicantFieldOperationCompleted
        End If
        ' InvokeAsync returns at once. The library matches the positions in this array to the
        ' parameters of the client method it finds under the name string, so the values must stay
        ' in exactly that order. Transport failures and SOAP faults do not throw here; they arrive
        ' later in the completion's Error.
        Me.InvokeAsync("UpdateApplicantField", New Object() {Applnum, FieldName, NewValue, Auth}, Me.UpdateApplicantFieldOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' The library calls this through the cached delegate once the UpdateApplicantField request has
    ''' completed, failed or been cancelled. The arg parameter is the library's
    ''' InvokeCompletedEventArgs typed as Object.
    ''' </summary>
    Private Sub OnUpdateApplicantFieldOperationCompleted(ByVal arg As Object)
        ' This reads the event's hidden backing delegate, which stays Nothing until a handler
        ' subscribes. With no subscriber, the reply is dropped and no event-args object is built.
        If (Not (Me.UpdateApplicantFieldCompletedEvent) Is Nothing) Then
            ' InvokeAsync hands an InvokeCompletedEventArgs to its callback, so this cast holds
            ' for calls started by the method above.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results holds the decoded reply values, with the reply string first. Error carries
            ' any exception from the call, Cancelled is set when the call was cancelled through
            ' CancelAsync, and UserState is the object given at start, which lets a subscriber
            ' match this completion to its request.
            RaiseEvent UpdateApplicantFieldCompleted(Me, New UpdateApplicantFieldCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("CRVS/UpdateApplicationQuestionAnswer", RequestNamespace:="CRVS", ResponseNamespace:="CRVS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UpdateApplicationQuestionAnswer(ByVal Applnum As String, ByVal QuestionSeq As String, ByVal Answer As String, ByVal Auth As String) As String
        ' This blocks the calling thread until the reply has been read. A SOAP fault surfaces as a
        ' SoapException and a network failure as a WebException, both thrown straight to the
        ' caller. With the Wrapped parameter style, each argument becomes a child element named
        ' after its parameter inside an UpdateApplicationQuestionAnswer element in the CRVS
        ' namespace.
        Dim results() As Object = Me.Invoke("UpdateApplicationQuestionAnswer", New Object() {Applnum, QuestionSeq, Answer, Auth})
        ' The reply carries one value, so index 0 is the whole result. CType passes Nothing
        ' through unchanged, so a reply with no value gives Nothing rather than an exception.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub UpdateApplicationQuestionAnswerAsync(ByVal Applnum As String, ByVal QuestionSeq As String, ByVal Answer As String, ByVal Auth As String)
        ' Only the state object differs from the full overload; every other argument is forwarded
        ' in the same order.
        Me.UpdateApplicationQuestionAnswerAsync(Applnum, QuestionSeq, Answer, Auth, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UpdateApplicationQuestionAnswerAsync(ByVal Applnum As String, ByVal QuestionSeq As String, ByVal Answer As String, ByVal Auth As String, ByVal userState As Object)
        ' Each operation keeps its own callback field, so completions of different operations
        ' never share a handler and each one reaches only its own event.
        If (Me.UpdateApplicationQuestionAnswerOperationCompleted Is Nothing) Then
            Me.UpdateApplicationQuestionAnswerOperationCompleted = AddressOf Me.OnUpdateApplicationQuestionAnswerOperationCompleted
        End If
        ' QuestionSeq and Answer both travel as plain strings. Any numeric meaning of QuestionSeq
        ' is left to the service, since nothing here parses or checks it.
        Me.InvokeAsync("UpdateApplicationQuestionAnswer", New Object() {Applnum, QuestionSeq, Answer, Auth}, Me.UpdateApplicationQuestionAnswerOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' This follows the same shape as every other completion handler here: check for subscribers,
    ''' cast, wrap and raise.
    ''' </summary>
    Private Sub OnUpdateApplicationQuestionAnswerOperationCompleted(ByVal arg As Object)
        If (Not (Me.UpdateApplicationQuestionAnswerCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The library posts the callback to the synchronization context that was current when
            ' the asynchronous call began. A handler started from a UI thread therefore runs on
            ' that thread and can touch controls directly.
            RaiseEvent UpdateApplicationQuestionAnswerCompleted(Me, New UpdateApplicationQuestionAnswerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("CRVS/ResetApplicantPassword", RequestNamespace:="CRVS", ResponseNamespace:="CRVS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ResetApplicantPassword(ByVal Applnum As String, ByVal Auth As String) As String
        ' Only the applicant number and Auth go in the request. Whatever the service does to the
        ' password, the client sees just the returned string, which it passes back unparsed.
        Dim results() As Object = Me.Invoke("ResetApplicantPassword", New Object() {Applnum, Auth})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub ResetApplicantPasswordAsync(ByVal Applnum As String, ByVal Auth As String)
        ' The three-argument overload is the one to use when several resets may be outstanding at
        ' once and the caller needs to match each completion to its request.
        Me.ResetApplicantPasswordAsync(Applnum, Auth, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ResetApplicantPasswordAsync(ByVal Applnum As String, ByVal Auth As String, ByVal userState As Object)
        If (Me.ResetApplicantPasswordOperationCompleted Is Nothing) Then
            Me.ResetApplicantPasswordOperationCompleted = AddressOf Me.OnResetApplicantPasswordOperationCompleted
        End If
        ' The array has two values, mirroring the two parameters of the blocking
        ' ResetApplicantPassword, in the same order.
        Me.InvokeAsync("ResetApplicantPassword", New Object() {Applnum, Auth}, Me.ResetApplicantPasswordOperationCompleted, userState)
    End Sub
    
    Private Sub OnResetApplicantPasswordOperationCompleted(ByVal arg As Object)
        If (Not (Me.ResetApplicantPasswordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' ResetApplicantPasswordCompletedEventArgs receives the same four values as every
            ' other wrapper, so subscribers can treat all operations alike apart from the args
            ' type.
            RaiseEvent ResetApplicantPasswordCompleted(Me, New ResetApplicantPasswordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("CRVS/ResetApplicantPasswordByEmail", RequestNamespace:="CRVS", ResponseNamespace:="CRVS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ResetApplicantPasswordByEmail(ByVal Email As String, ByVal Auth As String) As String
        ' This has the same shape as ResetApplicantPassword but is keyed by Email instead of an
        ' applicant number, and it uses a separate SOAP action. How an email maps to an applicant
        ' is decided by the service, not by this client.
        Dim results() As Object = Me.Invoke("ResetApplicantPasswordByEmail", New Object() {Email, Auth})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub ResetApplicantPasswordByEmailAsync(ByVal Email As String, ByVal Auth As String)
        Me.ResetApplicantPasswordByEmailAsync(Email, Auth, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ResetApplicantPasswordByEmailAsync(ByVal Email As String, ByVal Auth As String, ByVal userState As Object)
        If (Me.ResetApplicantPasswordByEmailOperationCompleted Is Nothing) Then
            Me.ResetApplicantPasswordByEmailOperationCompleted = AddressOf Me.OnResetApplicantPasswordByEmailOperationCompleted
        End If
        ' The array again holds Email before Auth, matching the parameter order of the blocking
        ' method with the same operation name.
        Me.InvokeAsync("ResetApplicantPasswordByEmail", New Object() {Email, Auth}, Me.ResetApplicantPasswordByEmailOperationCompleted, userState)
    End Sub
    
    Private Sub OnResetApplicantPasswordByEmailOperationCompleted(ByVal arg As Object)
        If (Not (Me.ResetApplicantPasswordByEmailCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' As with the other handlers, Error should be checked before the result is used,
            ' because a failed call still raises this event.
            RaiseEvent ResetApplicantPasswordByEmailCompleted(Me, New ResetApplicantPasswordByEmailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("CRVS/UpdateApplicantEducation", RequestNamespace:="CRVS", ResponseNamespace:="CRVS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UpdateApplicantEducation(ByVal Seq As String, ByVal School As String, ByVal Degree As String, ByVal Major As String, ByVal GPA As String, ByVal Grad As YesNo, ByVal GradYear As String, ByVal YearsAttended As String, ByVal Address1 As String, ByVal Address2 As String, ByVal Note As String, ByVal Auth As String) As String
        ' The record to change is named by Seq alone; no applicant number is sent. Grad is a YesNo
        ' enumeration, which the XML serializer writes as the name of its enumeration member. GPA,
        ' GradYear and YearsAttended go as free text with no client-side checking.
        Dim results() As Object = Me.Invoke("UpdateApplicantEducation", New Object() {Seq, School, Degree, Major, GPA, Grad, GradYear, YearsAttended, Address1, Address2, Note, Auth})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub UpdateApplicantEducationAsync(ByVal Seq As String, ByVal School As String, ByVal Degree As String, ByVal Major As String, ByVal GPA As String, ByVal Grad As YesNo, ByVal GradYear As String, ByVal YearsAttended As String, ByVal Address1 As String, ByVal Address2 As String, ByVal Note As String, ByVal Auth As String)
        ' Forwards all twelve values unchanged, plus Nothing as the state object.
        Me.UpdateApplicantEducationAsync(Seq, School, Degree, Major, GPA, Grad, GradYear, YearsAttended, Address1, Address2, Note, Auth, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UpdateApplicantEducationAsync(ByVal Seq As String, ByVal School As String, ByVal Degree As String, ByVal Major As String, ByVal GPA As String, ByVal Grad As YesNo, ByVal GradYear As String, ByVal YearsAttended As String, ByVal Address1 As String, ByVal Address2 As String, ByVal Note As String, ByVal Auth As String, ByVal userState As Object)
        If (Me.UpdateApplicantEducationOperationCompleted Is Nothing) Then
            Me.UpdateApplicantEducationOperationCompleted = AddressOf Me.OnUpdateApplicantEducationOperationCompleted
        End If
        ' The array holds twelve values, Seq through Auth. Adding a parameter means changing both
        ' asynchronous signatures, the blocking method and both arrays, keeping one order
        ' throughout.
        Me.InvokeAsync("UpdateApplicantEducation", New Object() {Seq, School, Degree, Major, GPA, Grad, GradYear, YearsAttended, Address1, Address2, Note, Auth}, Me.UpdateApplicantEducationOperationCompleted, userState)
    End Sub
    
    Private Sub OnUpdateApplicantEducationOperationCompleted(ByVal arg As Object)
        If (Not (Me.UpdateApplicantEducationCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raised only when a subscriber exists; otherwise the reply of an education update
            ' started asynchronously is discarded.
            RaiseEvent UpdateApplicantEducationCompleted(Me, New UpdateApplicantEducationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("CRVS/UpdateApplicantPreviousEmployment", RequestNamespace:="CRVS", ResponseNamespace:="CRVS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UpdateApplicantPreviousEmployment(ByVal Seq As String, ByVal Employer As String, ByVal JobTitle As String, ByVal Phone As String, ByVal FromDate As String, ByVal ToDate As String, ByVal BeginSalary As String, ByVal EndSalary As String, ByVal Per As String, ByVal Supervisor As String, ByVal BusinessType As String, ByVal Address1 As String, ByVal Address2 As String, ByVal Note As String, ByVal LeaveReason As String, ByVal Responsibilities As String, ByVal CanContact As YesNo, ByVal Auth As String) As String
        ' The array holds eighteen values. Dates, salaries and Per are passed as strings, so their
        ' format is agreed with the service and not enforced here. CanContact is the only
        ' enumeration and is serialized by member name.
        Dim results() As Object = Me.Invoke("UpdateApplicantPreviousEmployment", New Object() {Seq, Employer, JobTitle, Phone, FromDate, ToDate, BeginSalary, EndSalary, Per, Supervisor, BusinessType, Address1, Address2, Note, LeaveReason, Responsibilities, CanContact, Auth})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub UpdateApplicantPreviousEmploymentAsync(ByVal Seq As String, ByVal Employer As String, ByVal JobTitle As String, ByVal Phone As String, ByVal FromDate As String, ByVal ToDate As String, ByVal BeginSalary As String, ByVal EndSalary As String, ByVal Per As String, ByVal Supervisor As String, ByVal BusinessType As String, ByVal Address1 As String, ByVal Address2 As String, ByVal Note As String, ByVal LeaveReason As String, ByVal Responsibilities As String, ByVal CanContact As YesNo, ByVal Auth As String)
        ' Passes Nothing as the state object after Auth, keeping the eighteen operation values in
        ' declared order.
        Me.UpdateApplicantPreviousEmploymentAsync(Seq, Employer, JobTitle, Phone, FromDate, ToDate, BeginSalary, EndSalary, Per, Supervisor, BusinessType, Address1, Address2, Note, LeaveReason, Responsibilities, CanContact, Auth, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UpdateApplicantPreviousEmploymentAsync(ByVal Seq As String, ByVal Employer As String, ByVal JobTitle As String, ByVal Phone As String, ByVal FromDate As String, ByVal ToDate As String, ByVal BeginSalary As String, ByVal EndSalary As String, ByVal Per As String, ByVal Supervisor As String, ByVal BusinessType As String, ByVal Address1 As String, ByVal Address2 As String, ByVal Note As String, ByVal LeaveReason As String, ByVal Responsibilities As String, ByVal CanContact As YesNo, ByVal Auth As String, ByVal userState As Object)
        If (Me.UpdateApplicantPreviousEmploymentOperationCompleted Is Nothing) Then
            Me.UpdateApplicantPreviousEmploymentOperationCompleted = AddressOf Me.OnUpdateApplicantPreviousEmploymentOperationCompleted
        End If
        ' The eighteen-value array must stay identical in order to the one in the blocking method,
        ' or fields would be sent under the wrong element names.
        Me.InvokeAsync("UpdateApplicantPreviousEmployment", New Object() {Seq, Employer, JobTitle, Phone, FromDate, ToDate, BeginSalary, EndSalary, Per, Supervisor, BusinessType, Address1, Address2, Note, LeaveReason, Responsibilities, CanContact, Auth}, Me.UpdateApplicantPreviousEmploymentOperationCompleted, userState)
    End Sub
    
    Private Sub OnUpdateApplicantPreviousEmploymentOperationCompleted(ByVal arg As Object)
        If (Not (Me.UpdateApplicantPreviousEmploymentCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent UpdateApplicantPreviousEmploymentCompleted(Me, New UpdateApplicantPreviousEmploymentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("CRVS/UpdateApplicantSkill", RequestNamespace:="CRVS", ResponseNamespace:="CRVS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UpdateApplicantSkill(ByVal Seq As String, ByVal SkillCode As String, ByVal Years As Decimal, ByVal Note As String, ByVal Auth As String) As String
        ' Years is the only Decimal parameter in this group. The serializer writes it in the
        ' invariant culture, so 2.5 goes out as 2.5 whatever the thread culture is, unlike the
        ' free-text string fields, which are sent exactly as given.
        Dim results() As Object = Me.Invoke("UpdateApplicantSkill", New Object() {Seq, SkillCode, Years, Note, Auth})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub UpdateApplicantSkillAsync(ByVal Seq As String, ByVal SkillCode As String, ByVal Years As Decimal, ByVal Note As String, ByVal Auth As String)
        ' Years keeps its Decimal type through the forward, so no rounding or conversion happens
        ' before serialization.
        Me.UpdateApplicantSkillAsync(Seq, SkillCode, Years, Note, Auth, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UpdateApplicantSkillAsync(ByVal Seq As String, ByVal SkillCode As String, ByVal Years As Decimal, ByVal Note As String, ByVal Auth As String, ByVal userState As Object)
        If (Me.UpdateApplicantSkillOperationCompleted Is Nothing) Then
            Me.UpdateApplicantSkillOperationCompleted = AddressOf Me.OnUpdateApplicantSkillOperationCompleted
        End If
        ' The five values are packed as Seq, SkillCode, Years, Note, Auth; Years stays boxed as a
        ' Decimal inside the Object array.
        Me.InvokeAsync("UpdateApplicantSkill", New Object() {Seq, SkillCode, Years, Note, Auth}, Me.UpdateApplicantSkillOperationCompleted, userState)
    End Sub
    
    Private Sub OnUpdateApplicantSkillOperationCompleted(ByVal arg As Object)
        If (Not (Me.UpdateApplicantSkillCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent UpdateApplicantSkillCompleted(Me, New UpdateApplicantSkillCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("CRVS/UpdateApplicantSecurityClearance", RequestNamespace:="CRVS", ResponseNamespace:="CRVS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UpdateApplicantSecurityClearance(ByVal Seq As String, ByVal Agency As String, ByVal ClearanceType As String, ByVal IsActive As String, ByVal DateAttained As String, ByVal DateExpires As String, ByVal InvestigationDate As String, ByVal InvestigationType As String, ByVal Note As String, ByVal Auth As String) As String
        ' IsActive is a String here, unlike the YesNo flags used by other operations, so any text
        ' the caller passes is sent as it is. The three date parameters are also plain strings.
        Dim results() As Object = Me.Invoke("UpdateApplicantSecurityClearance", New Object() {Seq, Agency, ClearanceType, IsActive, DateAttained, DateExpires, InvestigationDate, InvestigationType, Note, Auth})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub UpdateApplicantSecurityClearanceAsync(ByVal Seq As String, ByVal Agency As String, ByVal ClearanceType As String, ByVal IsActive As String, ByVal DateAttained As String, ByVal DateExpires As String, ByVal InvestigationDate As String, ByVal InvestigationType As String, ByVal Note As String, ByVal Auth As String)
        ' Forwards the ten clearance values with Nothing as the state object.
        Me.UpdateApplicantSecurityClearanceAsync(Seq, Agency, ClearanceType, IsActive, DateAttained, DateExpires, InvestigationDate, InvestigationType, Note, Auth, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UpdateApplicantSecurityClearanceAsync(ByVal Seq As String, ByVal Agency As String, ByVal ClearanceType As String, ByVal IsActive As String, ByVal DateAttained As String, ByVal DateExpires As String, ByVal InvestigationDate As String, ByVal InvestigationType As String, ByVal Note As String, ByVal Auth As String, ByVal userState As Object)
        If (Me.UpdateApplicantSecurityClearanceOperationCompleted Is Nothing) Then
            Me.UpdateApplicantSecurityClearanceOperationCompleted = AddressOf Me.OnUpdateApplicantSecurityClearanceOperationCompleted
        End If
        ' Ten values, Seq through Auth. Their order must match the blocking
        ' UpdateApplicantSecurityClearance parameters.
        Me.InvokeAsync("UpdateApplicantSecurityClearance", New Object() {Seq, Agency, ClearanceType, IsActive, DateAttained, DateExpires, InvestigationDate, InvestigationType, Note, Auth}, Me.UpdateApplicantSecurityClearanceOperationCompleted, userState)
    End Sub
    
    Private Sub OnUpdateApplicantSecurityClearanceOperationCompleted(ByVal arg As Object)
        If (Not (Me.UpdateApplicantSecurityClearanceCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The wrapper receives the library's Results array whole; the subscriber reads the
            ' reply string from it, not from arg directly.
            RaiseEvent UpdateApplicantSecurityClearanceCompleted(Me, New UpdateApplicantSecurityClearanceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("CRVS/UpdateApplicantMilitaryHistory", RequestNamespace:="CRVS", ResponseNamespace:="CRVS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UpdateApplicantMilitaryHistory(ByVal Seq As String, ByVal Branch As String, ByVal Rank As String, ByVal DateEntered As String, ByVal DateDischarged As String, ByVal SerialNo As String, ByVal Specialty As String, ByVal Reserves As YesNo, ByVal Note As String, ByVal Auth As String) As String
        ' Reserves is a YesNo enumeration, while SerialNo is a String, so any leading zeros the
        ' caller supplies are kept exactly as given.
        Dim results() As Object = Me.Invoke("UpdateApplicantMilitaryHistory", New Object() {Seq, Branch, Rank, DateEntered, DateDischarged, SerialNo, Specialty, Reserves, Note, Auth})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub UpdateApplicantMilitaryHistoryAsync(ByVal Seq As String, ByVal Branch As String, ByVal Rank As String, ByVal DateEntered As String, ByVal DateDischarged As String, ByVal SerialNo As String, ByVal Specialty As String, ByVal Reserves As YesNo, ByVal Note As String, ByVal Auth As String)
        ' Forwards the ten military-history values with Nothing as the state object.
        Me.UpdateApplicantMilitaryHistoryAsync(Seq, Branch, Rank, DateEntered, DateDischarged, SerialNo, Specialty, Reserves, Note, Auth, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UpdateApplicantMilitaryHistoryAsync(ByVal Seq As String, ByVal Branch As String, ByVal Rank As String, ByVal DateEntered As String, ByVal DateDischarged As String, ByVal SerialNo As String, ByVal Specialty As String, ByVal Reserves As YesNo, ByVal Note As String, ByVal Auth As String, ByVal userState As Object)
        If (Me.UpdateApplicantMilitaryHistoryOperationCompleted Is Nothing) Then
            Me.UpdateApplicantMilitaryHistoryOperationCompleted = AddressOf Me.OnUpdateApplicantMilitaryHistoryOperationCompleted
        End If
        ' Reserves sits eighth in the array, matching its position in the parameter list.
        Me.InvokeAsync("UpdateApplicantMilitaryHistory", New Object() {Seq, Branch, Rank, DateEntered, DateDischarged, SerialNo, Specialty, Reserves, Note, Auth}, Me.UpdateApplicantMilitaryHistoryOperationCompleted, userState)
    End Sub
    
    Private Sub OnUpdateApplicantMilitaryHistoryOperationCompleted(ByVal arg As Object)
        If (Not (Me.UpdateApplicantMilitaryHistoryCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Cancelled is true only when the call was cancelled through the library; in that case
            ' Results carries no usable reply.
            RaiseEvent UpdateApplicantMilitaryHistoryCompleted(Me, New UpdateApplicantMilitaryHistoryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("CRVS/UpdateApplicantNote", RequestNamespace:="CRVS", ResponseNamespace:="CRVS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UpdateApplicantNote(ByVal Seq As String, ByVal NoteType As String, ByVal NoteDate As String, ByVal Followup As String, ByVal Author As String, ByVal Note As String, ByVal Auth As String) As String
        ' Every note field, including NoteDate, Followup and Author, is sent as free text. The
        ' service alone decides what counts as a valid date or note type.
        Dim results() As Object = Me.Invoke("UpdateApplicantNote", New Object() {Seq, NoteType, NoteDate, Followup, Author, Note, Auth})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub UpdateApplicantNoteAsync(ByVal Seq As String, ByVal NoteType As String, ByVal NoteDate As String, ByVal Followup As String, ByVal Author As String, ByVal Note As String, ByVal Auth As String)
        ' Forwards the seven note values with Nothing as the state object.
        Me.UpdateApplicantNoteAsync(Seq, NoteType, NoteDate, Followup, Author, Note, Auth, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UpdateApplicantNoteAsync(ByVal Seq As String, ByVal NoteType As String, ByVal NoteDate As String, ByVal Followup As String, ByVal Author As String, ByVal Note As String, ByVal Auth As String, ByVal userState As Object)
        If (Me.UpdateApplicantNoteOperationCompleted Is Nothing) Then
            Me.UpdateApplicantNoteOperationCompleted = AddressOf Me.OnUpdateApplicantNoteOperationCompleted
        End If
        ' Seven values, Seq through Auth, in the parameter order of the blocking
        ' UpdateApplicantNote.
        Me.InvokeAsync("UpdateApplicantNote", New Object() {Seq, NoteType, NoteDate, Followup, Author, Note, Auth}, Me.UpdateApplicantNoteOperationCompleted, userState)
    End Sub
    
    Private Sub OnUpdateApplicantNoteOperationCompleted(ByVal arg As Object)
        If (Not (Me.UpdateApplicantNoteCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Subscribers to UpdateApplicantNoteCompleted see only replies from calls started
            ' asynchronously; blocking calls raise no event.
            RaiseEvent UpdateApplicantNoteCompleted(Me, New UpdateApplicantNoteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("CRVS/Withdraw", RequestNamespace:="CRVS", ResponseNamespace:="CRVS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function Withdraw(ByVal Applnum As String, ByVal ReqCode As String, ByVal Auth As String) As String
        ' Withdraw sends an applicant number and ReqCode. Its outcome comes back only as the
        ' returned string, so unless the service sends a SOAP fault, a refused withdrawal raises
        ' no error here.
        Dim results() As Object = Me.Invoke("Withdraw", New Object() {Applnum, ReqCode, Auth})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub WithdrawAsync(ByVal Applnum As String, ByVal ReqCode As String, ByVal Auth As String)
        ' Forwards the applicant number, ReqCode and Auth with Nothing as the state object.
        Me.WithdrawAsync(Applnum, ReqCode, Auth, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub WithdrawAsync(ByVal Applnum As String, ByVal ReqCode As String, ByVal Auth As String, ByVal userState As Object)
        If (Me.WithdrawOperationCompleted Is Nothing) Then
            Me.WithdrawOperationCompleted = AddressOf Me.OnWithdrawOperationCompleted
        End If
        ' The array holds three values in the order Applnum, ReqCode, Auth.
        Me.InvokeAsync("Withdraw", New Object() {Applnum, ReqCode, Auth}, Me.WithdrawOperationCompleted, userState)
    End Sub
    
    Private Sub OnWithdrawOperationCompleted(ByVal arg As Object)
        If (Not (Me.WithdrawCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' As elsewhere, the event fires for failures too; a subscriber checks Error and
            ' Cancelled before reading the reply.
            RaiseEvent WithdrawCompleted(Me, New WithdrawCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("CRVS/UpdateApplicantDisabilityStatus", RequestNamespace:="CRVS", ResponseNamespace:="CRVS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UpdateApplicantDisabilityStatus(ByVal Applnum As String, ByVal DisabilityFormDate As String, ByVal DisabilityFormSignature As String, ByVal DisabilityFormAnswer As String, ByVal Auth As String) As String
        ' The form date, signature and answer are all passed as text. The client neither checks
        ' that the date parses nor limits the answer to any set of values.
        Dim results() As Object = Me.Invoke("UpdateApplicantDisabilityStatus", New Object() {Applnum, DisabilityFormDate, DisabilityFormSignature, DisabilityFormAnswer, Auth})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub UpdateApplicantDisabilityStatusAsync(ByVal Applnum As String, ByVal DisabilityFormDate As String, ByVal DisabilityFormSignature As String, ByVal DisabilityFormAnswer As String, ByVal Auth As String)
        ' Forwards the five disability-form values with Nothing as the state object.
        Me.UpdateApplicantDisabilityStatusAsync(Applnum, DisabilityFormDate, DisabilityFormSignature, DisabilityFormAnswer, Auth, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UpdateApplicantDisabilityStatusAsync(ByVal Applnum As String, ByVal DisabilityFormDate As String, ByVal DisabilityFormSignature As String, ByVal DisabilityFormAnswer As String, ByVal Auth As String, ByVal userState As Object)
        If (Me.UpdateApplicantDisabilityStatusOperationCompleted Is Nothing) Then
            Me.UpdateApplicantDisabilityStatusOperationCompleted = AddressOf Me.OnUpdateApplicantDisabilityStatusOperationCompleted
        End If
        ' Five values, Applnum through Auth, in declared order.
        Me.InvokeAsync("UpdateApplicantDisabilityStatus", New Object() {Applnum, DisabilityFormDate, DisabilityFormSignature, DisabilityFormAnswer, Auth}, Me.UpdateApplicantDisabilityStatusOperationCompleted, userState)
    End Sub
    
    Private Sub OnUpdateApplicantDisabilityStatusOperationCompleted(ByVal arg As Object)
        If (Not (Me.UpdateApplicantDisabilityStatusCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The wrapper type is specific to this operation, so subscribers to other events never
            ' receive disability-status completions.
            RaiseEvent UpdateApplicantDisabilityStatusCompleted(Me, New UpdateApplicantDisabilityStatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("CRVS/AddApplicantWithDesiredSalary", RequestElementName:="AddApplicantWithDesiredSalary", RequestNamespace:="CRVS", ResponseElementName:="AddApplicantWithDesiredSalaryResponse", ResponseNamespace:="CRVS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Overloads Function AddApplicant(ByVal AppDate As String, ByVal Status As String, ByVal StatusDate As String, ByVal FName As String, ByVal MName As String, ByVal LName As String, ByVal Add1 As String, ByVal Add2 As String, ByVal City As String, ByVal State As String, ByVal Zip As String, ByVal Country As String, ByVal HomePhone As String, ByVal WorkPhone As String, ByVal WorkExt As String, ByVal Email As String, ByVal WorkEmail As String, ByVal PrimaryEmail As PrimaryType, ByVal PrimaryPhone As PrimaryPhoneType, ByVal CellPhone As String, ByVal Hispanic As String, ByVal Ethnic As String, ByVal Gender As String, ByVal SSN As String, ByVal xResume As String, ByVal xCoverLetter As String, ByVal SSLogin As String, ByVal PIN As String, ByVal ReferralSource As String, ByVal DesiredSalary As String, ByVal Req As String, ByVal Auth As String) As <System.Xml.Serialization.XmlElementAttribute("AddApplicantWithDesiredSalaryResult")> String
        ' The SOAP action and the request and response wrapper elements all use
        ' AddApplicantWithDesiredSalary, and the reply is read from an
        ' AddApplicantWithDesiredSalaryResult element, so this AddApplicant overload talks to that
        ' service operation. The array holds thirty-two values; PrimaryEmail and PrimaryPhone are
        ' enumerations and the rest are strings. xResume and xCoverLetter are therefore embedded
        ' as escaped text in the SOAP body, and the whole message is built before sending.
        Dim results() As Object = Me.Invoke("AddApplicant", New Object() {AppDate, Status, StatusDate, FName, MName, LName, Add1, Add2, City, State, Zip, Country, HomePhone, WorkPhone, WorkExt, Email, WorkEmail, PrimaryEmail, PrimaryPhone, CellPhone, Hispanic, Ethnic, Gender, SSN, xResume, xCoverLetter, SSLogin, PIN, ReferralSource, DesiredSalary, Req, Auth})
        ' The reply is returned uninterpreted; any identifier or status the service encodes in it
        ' has to be read by the caller.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub AddApplicantAsync(ByVal AppDate As String, ByVal Status As String, ByVal StatusDate As String, ByVal FName As String, ByVal MName As String, ByVal LName As String, ByVal Add1 As String, ByVal Add2 As String, ByVal City As String, ByVal State As String, ByVal Zip As String, ByVal Country As String, ByVal HomePhone As String, ByVal WorkPhone As String, ByVal WorkExt As String, ByVal Email As String, ByVal WorkEmail As String, ByVal PrimaryEmail As PrimaryType, ByVal PrimaryPhone As PrimaryPhoneType, ByVal CellPhone As String, ByVal Hispanic As String, ByVal Ethnic As String, ByVal Gender As String, ByVal SSN As String, ByVal xResume As String, ByVal xCoverLetter As String, ByVal SSLogin As String, ByVal PIN As String, ByVal ReferralSource As String, ByVal DesiredSalary As String, ByVal Req As String, ByVal Auth As String)
        ' Forwards all thirty-two values unchanged, followed by Nothing as the state object, to
        ' the overload that takes one.
        Me.AddApplicantAsync(AppDate, Status, StatusDate, FName, MName, LName, Add1, Add2, City, State, Zip, Country, HomePhone, WorkPhone, WorkExt, Email, WorkEmail, PrimaryEmail, PrimaryPhone, CellPhone, Hispanic, Ethnic, Gender, SSN, xResume, xCoverLetter, SSLogin, PIN, ReferralSource, DesiredSalary, Req, Auth, Nothing)
    End Sub
    
End Class
