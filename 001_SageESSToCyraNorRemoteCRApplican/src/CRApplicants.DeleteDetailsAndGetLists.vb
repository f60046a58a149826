' Wraps remote SOAP operations of the CRVS service, covering deletes that take a record key Seq
' plus Auth and lookup lists that take only Auth, each answered by a single string. Each operation
' has up to three entry points: a blocking function built on Invoke, a short async overload that
' supplies Nothing as user state, and a long async overload that starts InvokeAsync with a
' per-operation callback field. That callback field is the only state shared between calls, set on
' first use and reused afterwards. When a call finishes, the private completion method wraps the
' library's results in a typed event-args object and raises the matching Completed event. A
' handler must be attached before an async call starts, or its outcome, including any error, is
' dropped.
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
    ''' Receives the finished DeletePreviousEmployment call from InvokeAsync. The argument arrives
    ''' as Object because SendOrPostCallback is declared that way.
    ''' </summary>
    Private Sub OnDeletePreviousEmploymentOperationCompleted(ByVal arg As Object)
        ' The event's delegate field is Nothing while no handler is attached. In that case nothing
        ' is raised, and the returned string, any exception and the cancel flag are lost without
        ' notice.
        If (Not (Me.DeletePreviousEmploymentCompletedEvent) Is Nothing) Then
            ' InvokeAsync hands its callback an InvokeCompletedEventArgs, so this cast matches
            ' what the library delivers.
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results holds the deserialized return values and Error the exception or Nothing.
            ' Cancelled shows whether CancelAsync stopped the call, and UserState is the token
            ' given at start. All four are passed on unchanged so a handler can tell concurrent
            ' calls apart.
            RaiseEvent DeletePreviousEmploymentCompleted(Me, New DeletePreviousEmploymentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("CRVS/DeleteSkill", RequestNamespace:="CRVS", ResponseNamespace:="CRVS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DeleteSkill(ByVal Seq As String, ByVal Auth As String) As String
        ' Invoke blocks until the SOAP response arrives or the proxy's Timeout expires. Its first
        ' argument must equal this function's own name, because the library reads the
        ' SoapDocumentMethod attribute of the method with that name. Renaming the function without
        ' this string breaks the call. The array order must match the parameter order: Seq, then
        ' Auth.
        Dim results() As Object = Me.Invoke("DeleteSkill", New Object() {Seq, Auth})
        ' Element 0 is the operation's return value. A SOAP fault is thrown as a SoapException
        ' from Invoke, so this line runs only after a reply without a fault.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub DeleteSkillAsync(ByVal Seq As String, ByVal Auth As String)
        ' Calls started through this overload carry no user state, so a handler or CancelAsync
        ' cannot single them out by token.
        Me.DeleteSkillAsync(Seq, Auth, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DeleteSkillAsync(ByVal Seq As String, ByVal Auth As String, ByVal userState As Object)
        ' The callback delegate is created on first use and kept in a field, so every later
        ' DeleteSkill async call on this instance reuses it.
        If (Me.DeleteSkillOperationCompleted Is Nothing) Then
            Me.DeleteSkillOperationCompleted = AddressOf Me.OnDeleteSkillOperationCompleted
        End If
        ' InvokeAsync returns at once, and the outcome arrives later through
        ' OnDeleteSkillOperationCompleted. Starting a second call with the same user state object
        ' while the first is still outstanding makes the library raise an ArgumentException.
        Me.InvokeAsync("DeleteSkill", New Object() {Seq, Auth}, Me.DeleteSkillOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' The same relay as the other completion methods, here producing DeleteSkillCompletedEventArgs
    ''' from the library's generic results.
    ''' </summary>
    Private Sub OnDeleteSkillOperationCompleted(ByVal arg As Object)
        ' Testing the field first avoids building an event-args object when nobody listens.
        ' RaiseEvent alone would skip only the call, not the construction.
        If (Not (Me.DeleteSkillCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The handler runs on the synchronization context captured when DeleteSkillAsync
            ' started, such as the UI thread of a forms application, or a pool thread when there
            ' is none.
            RaiseEvent DeleteSkillCompleted(Me, New DeleteSkillCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("CRVS/DeleteMilitaryHistory", RequestNamespace:="CRVS", ResponseNamespace:="CRVS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DeleteMilitaryHistory(ByVal Seq As String, ByVal Auth As String) As String
        ' Per the attribute above, the request goes out as a wrapped DeleteMilitaryHistory element
        ' in the CRVS namespace, with Seq and Auth as literal child elements and
        ' CRVS/DeleteMilitaryHistory as the SOAP action.
        Dim results() As Object = Me.Invoke("DeleteMilitaryHistory", New Object() {Seq, Auth})
        ' For a string return element the deserializer already produces a String or Nothing, so
        ' this CType narrows the Object and converts nothing.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub DeleteMilitaryHistoryAsync(ByVal Seq As String, ByVal Auth As String)
        ' Supplies Nothing as user state and defers all work to the three-argument overload.
        Me.DeleteMilitaryHistoryAsync(Seq, Auth, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DeleteMilitaryHistoryAsync(ByVal Seq As String, ByVal Auth As String, ByVal userState As Object)
        ' The field holds a delegate to the private completion method, never a caller's handler.
        ' Callers subscribe to DeleteMilitaryHistoryCompleted instead.
        If (Me.DeleteMilitaryHistoryOperationCompleted Is Nothing) Then
            Me.DeleteMilitaryHistoryOperationCompleted = AddressOf Me.OnDeleteMilitaryHistoryOperationCompleted
        End If
        ' InvokeAsync looks up the synchronous DeleteMilitaryHistory function by this name for its
        ' SOAP metadata. The async path therefore depends on that function's attribute and
        ' parameter list staying in step with this array.
        Me.InvokeAsync("DeleteMilitaryHistory", New Object() {Seq, Auth}, Me.DeleteMilitaryHistoryOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Converts the finished DeleteMilitaryHistory call into its typed event. The flow is the same
    ''' as for the other delete operations.
    ''' </summary>
    Private Sub OnDeleteMilitaryHistoryOperationCompleted(ByVal arg As Object)
        If (Not (Me.DeleteMilitaryHistoryCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The whole Results array is passed, not just element 0. The typed args object
            ' receives the same data the synchronous function would read.
            RaiseEvent DeleteMilitaryHistoryCompleted(Me, New DeleteMilitaryHistoryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("CRVS/DeleteSecurityClearance", RequestNamespace:="CRVS", ResponseNamespace:="CRVS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DeleteSecurityClearance(ByVal Seq As String, ByVal Auth As String) As String
        ' Seq is sent as text exactly as given. No numeric or empty check happens on this side, so
        ' any validation is the service's.
        Dim results() As Object = Me.Invoke("DeleteSecurityClearance", New Object() {Seq, Auth})
        ' The string is returned unchanged. No status parsing or error mapping is applied, so the
        ' caller must interpret the reply.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub DeleteSecurityClearanceAsync(ByVal Seq As String, ByVal Auth As String)
        ' No user state is attached, as with the other short async overloads.
        Me.DeleteSecurityClearanceAsync(Seq, Auth, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DeleteSecurityClearanceAsync(ByVal Seq As String, ByVal Auth As String, ByVal userState As Object)
        ' This is per-instance state. A new proxy instance creates its own delegate on its first
        ' DeleteSecurityClearance async call.
        If (Me.DeleteSecurityClearanceOperationCompleted Is Nothing) Then
            Me.DeleteSecurityClearanceOperationCompleted = AddressOf Me.OnDeleteSecurityClearanceOperationCompleted
        End If
        ' An exception raised during the remote call does not surface here. It arrives later as
        ' the Error member of the completion data.
        Me.InvokeAsync("DeleteSecurityClearance", New Object() {Seq, Auth}, Me.DeleteSecurityClearanceOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' Runs once per finished DeleteSecurityClearance call, including failed and cancelled ones.
    ''' </summary>
    Private Sub OnDeleteSecurityClearanceOperationCompleted(ByVal arg As Object)
        ' Failed and cancelled calls are raised like successful ones, so a handler must inspect
        ' Error and Cancelled before using the result.
        If (Not (Me.DeleteSecurityClearanceCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent DeleteSecurityClearanceCompleted(Me, New DeleteSecurityClearanceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("CRVS/DeleteApplicantNote", RequestNamespace:="CRVS", ResponseNamespace:="CRVS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function DeleteApplicantNote(ByVal Seq As String, ByVal Auth As String) As String
        ' Like the other deletes, this sends Seq and Auth as one request. Auth travels as an
        ' ordinary body element with every call, and nothing here caches or checks it.
        Dim results() As Object = Me.Invoke("DeleteApplicantNote", New Object() {Seq, Auth})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub DeleteApplicantNoteAsync(ByVal Seq As String, ByVal Auth As String)
        ' Forwards with Nothing, so only one untagged DeleteApplicantNote call can be matched to
        ' its outcome unambiguously at a time.
        Me.DeleteApplicantNoteAsync(Seq, Auth, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub DeleteApplicantNoteAsync(ByVal Seq As String, ByVal Auth As String, ByVal userState As Object)
        ' The Nothing test makes the assignment happen once. Afterwards the same delegate is
        ' passed to every InvokeAsync for this operation.
        If (Me.DeleteApplicantNoteOperationCompleted Is Nothing) Then
            Me.DeleteApplicantNoteOperationCompleted = AddressOf Me.OnDeleteApplicantNoteOperationCompleted
        End If
        ' The callback passed here, not an event handler, is what InvokeAsync calls. The event is
        ' raised from within that callback.
        Me.InvokeAsync("DeleteApplicantNote", New Object() {Seq, Auth}, Me.DeleteApplicantNoteOperationCompleted, userState)
    End Sub
    
    Private Sub OnDeleteApplicantNoteOperationCompleted(ByVal arg As Object)
        ' With no subscriber, a failed DeleteApplicantNote goes unnoticed, because Error is never
        ' examined outside the event.
        If (Not (Me.DeleteApplicantNoteCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent DeleteApplicantNoteCompleted(Me, New DeleteApplicantNoteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("CRVS/GetStatuses", RequestNamespace:="CRVS", ResponseNamespace:="CRVS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetStatuses(ByVal Auth As String) As String
        ' The lookup operations take only Auth, so the array has one element. The list comes back
        ' as a single string rather than a collection, and any parsing is left to the caller.
        Dim results() As Object = Me.Invoke("GetStatuses", New Object() {Auth})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetStatusesAsync(ByVal Auth As String)
        ' Same forwarding as the other short overloads, with no user state.
        Me.GetStatusesAsync(Auth, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetStatusesAsync(ByVal Auth As String, ByVal userState As Object)
        ' One callback field per operation keeps the completion of GetStatuses from being routed
        ' to another operation's event.
        If (Me.GetStatusesOperationCompleted Is Nothing) Then
            Me.GetStatusesOperationCompleted = AddressOf Me.OnGetStatusesOperationCompleted
        End If
        ' The method name passed here must match the GetStatuses function so the library finds its
        ' attribute metadata.
        Me.InvokeAsync("GetStatuses", New Object() {Auth}, Me.GetStatusesOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetStatusesOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetStatusesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Handlers receive this instance as sender, so one handler can serve several proxies
            ' and tell them apart.
            RaiseEvent GetStatusesCompleted(Me, New GetStatusesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("CRVS/GetNoteTypes", RequestNamespace:="CRVS", ResponseNamespace:="CRVS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetNoteTypes(ByVal Auth As String) As String
        ' The single-element array maps to the one Auth child element of the wrapped GetNoteTypes
        ' request.
        Dim results() As Object = Me.Invoke("GetNoteTypes", New Object() {Auth})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetNoteTypesAsync(ByVal Auth As String)
        Me.GetNoteTypesAsync(Auth, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetNoteTypesAsync(ByVal Auth As String, ByVal userState As Object)
        ' Lazy creation of the delegate, reused for all later GetNoteTypes async calls on this
        ' instance.
        If (Me.GetNoteTypesOperationCompleted Is Nothing) Then
            Me.GetNoteTypesOperationCompleted = AddressOf Me.OnGetNoteTypesOperationCompleted
        End If
        ' Returns before any network work completes. The string arrives through
        ' GetNoteTypesCompleted.
        Me.InvokeAsync("GetNoteTypes", New Object() {Auth}, Me.GetNoteTypesOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetNoteTypesOperationCompleted(ByVal arg As Object)
        ' No subscriber means the returned list is discarded.
        If (Not (Me.GetNoteTypesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetNoteTypesCompleted(Me, New GetNoteTypesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("CRVS/GetSecurityClearanceAgencies", RequestNamespace:="CRVS", ResponseNamespace:="CRVS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetSecurityClearanceAgencies(ByVal Auth As String) As String
        ' Blocks the calling thread for the whole round trip. On a UI thread, the async pair keeps
        ' the interface responsive.
        Dim results() As Object = Me.Invoke("GetSecurityClearanceAgencies", New Object() {Auth})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetSecurityClearanceAgenciesAsync(ByVal Auth As String)
        Me.GetSecurityClearanceAgenciesAsync(Auth, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetSecurityClearanceAgenciesAsync(ByVal Auth As String, ByVal userState As Object)
        ' The delegate stored here targets OnGetSecurityClearanceAgenciesOperationCompleted on
        ' this same instance.
        If (Me.GetSecurityClearanceAgenciesOperationCompleted Is Nothing) Then
            Me.GetSecurityClearanceAgenciesOperationCompleted = AddressOf Me.OnGetSecurityClearanceAgenciesOperationCompleted
        End If
        ' The name string and the completion method are paired by hand, so editing one requires
        ' checking the other.
        Me.InvokeAsync("GetSecurityClearanceAgencies", New Object() {Auth}, Me.GetSecurityClearanceAgenciesOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetSecurityClearanceAgenciesOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetSecurityClearanceAgenciesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetSecurityClearanceAgenciesCompleted(Me, New GetSecurityClearanceAgenciesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("CRVS/GetSecurityClearanceTypes", RequestNamespace:="CRVS", ResponseNamespace:="CRVS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetSecurityClearanceTypes(ByVal Auth As String) As String
        ' Element 0 of the results array is cast to String, and the remaining elements are
        ' ignored.
        Dim results() As Object = Me.Invoke("GetSecurityClearanceTypes", New Object() {Auth})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetSecurityClearanceTypesAsync(ByVal Auth As String)
        Me.GetSecurityClearanceTypesAsync(Auth, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetSecurityClearanceTypesAsync(ByVal Auth As String, ByVal userState As Object)
        ' Lazy callback setup, identical in shape to the other operations.
        If (Me.GetSecurityClearanceTypesOperationCompleted Is Nothing) Then
            Me.GetSecurityClearanceTypesOperationCompleted = AddressOf Me.OnGetSecurityClearanceTypesOperationCompleted
        End If
        ' GetSecurityClearanceTypes travels with only Auth, like the other list lookups.
        Me.InvokeAsync("GetSecurityClearanceTypes", New Object() {Auth}, Me.GetSecurityClearanceTypesOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetSecurityClearanceTypesOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetSecurityClearanceTypesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetSecurityClearanceTypesCompleted(Me, New GetSecurityClearanceTypesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("CRVS/GetSchools", RequestNamespace:="CRVS", ResponseNamespace:="CRVS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetSchools(ByVal Auth As String) As String
        ' A SoapException from a fault, or a WebException from transport or timeout, propagates
        ' out of this call unchanged.
        Dim results() As Object = Me.Invoke("GetSchools", New Object() {Auth})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetSchoolsAsync(ByVal Auth As String)
        Me.GetSchoolsAsync(Auth, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetSchoolsAsync(ByVal Auth As String, ByVal userState As Object)
        ' The field is Nothing only before the first async GetSchools call on this instance.
        If (Me.GetSchoolsOperationCompleted Is Nothing) Then
            Me.GetSchoolsOperationCompleted = AddressOf Me.OnGetSchoolsOperationCompleted
        End If
        ' The user state given here comes back unchanged as UserState in
        ' GetSchoolsCompletedEventArgs.
        Me.InvokeAsync("GetSchools", New Object() {Auth}, Me.GetSchoolsOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetSchoolsOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetSchoolsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetSchoolsCompleted(Me, New GetSchoolsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("CRVS/GetMajors", RequestNamespace:="CRVS", ResponseNamespace:="CRVS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetMajors(ByVal Auth As String) As String
        ' GetMajors follows the single-Auth lookup pattern; the string is returned without
        ' parsing.
        Dim results() As Object = Me.Invoke("GetMajors", New Object() {Auth})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetMajorsAsync(ByVal Auth As String)
        Me.GetMajorsAsync(Auth, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetMajorsAsync(ByVal Auth As String, ByVal userState As Object)
        ' Created once per instance, then reused by every async GetMajors call.
        If (Me.GetMajorsOperationCompleted Is Nothing) Then
            Me.GetMajorsOperationCompleted = AddressOf Me.OnGetMajorsOperationCompleted
        End If
        ' Outcome is reported only through OnGetMajorsOperationCompleted and the
        ' GetMajorsCompleted event.
        Me.InvokeAsync("GetMajors", New Object() {Auth}, Me.GetMajorsOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetMajorsOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetMajorsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetMajorsCompleted(Me, New GetMajorsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("CRVS/GetDegrees", RequestNamespace:="CRVS", ResponseNamespace:="CRVS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetDegrees(ByVal Auth As String) As String
        ' The request is sent and the reply read in one blocking call; no retry happens here.
        Dim results() As Object = Me.Invoke("GetDegrees", New Object() {Auth})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetDegreesAsync(ByVal Auth As String)
        Me.GetDegreesAsync(Auth, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetDegreesAsync(ByVal Auth As String, ByVal userState As Object)
        ' A one-time assignment, so the same delegate instance is reused for GetDegrees.
        If (Me.GetDegreesOperationCompleted Is Nothing) Then
            Me.GetDegreesOperationCompleted = AddressOf Me.OnGetDegreesOperationCompleted
        End If
        ' If CancelAsync is called with this user state before completion, the event reports
        ' Cancelled rather than a result.
        Me.InvokeAsync("GetDegrees", New Object() {Auth}, Me.GetDegreesOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetDegreesOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetDegreesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetDegreesCompleted(Me, New GetDegreesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("CRVS/GetSkillCategories", RequestNamespace:="CRVS", ResponseNamespace:="CRVS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetSkillCategories(ByVal Auth As Object) As String
        ' Auth is declared Object here, unlike most lookups, so whatever value the caller passes
        ' goes to the serializer without conversion to String.
        Dim results() As Object = Me.Invoke("GetSkillCategories", New Object() {Auth})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetSkillCategoriesAsync(ByVal Auth As Object)
        ' Also takes Auth as Object, matching the synchronous GetSkillCategories signature that
        ' InvokeAsync reads.
        Me.GetSkillCategoriesAsync(Auth, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetSkillCategoriesAsync(ByVal Auth As Object, ByVal userState As Object)
        If (Me.GetSkillCategoriesOperationCompleted Is Nothing) Then
            Me.GetSkillCategoriesOperationCompleted = AddressOf Me.OnGetSkillCategoriesOperationCompleted
        End If
        ' The single Object in the array is serialized according to its runtime value.
        Me.InvokeAsync("GetSkillCategories", New Object() {Auth}, Me.GetSkillCategoriesOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetSkillCategoriesOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetSkillCategoriesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetSkillCategoriesCompleted(Me, New GetSkillCategoriesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("CRVS/GetSkills", RequestNamespace:="CRVS", ResponseNamespace:="CRVS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetSkills(ByVal Auth As String) As String
        ' Back to a String Auth; the reply is the raw skills list string.
        Dim results() As Object = Me.Invoke("GetSkills", New Object() {Auth})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetSkillsAsync(ByVal Auth As String)
        Me.GetSkillsAsync(Auth, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetSkillsAsync(ByVal Auth As String, ByVal userState As Object)
        ' Per-operation callback field, set on the first async GetSkills call.
        If (Me.GetSkillsOperationCompleted Is Nothing) Then
            Me.GetSkillsOperationCompleted = AddressOf Me.OnGetSkillsOperationCompleted
        End If
        ' GetSkills completion is routed only to OnGetSkillsOperationCompleted.
        Me.InvokeAsync("GetSkills", New Object() {Auth}, Me.GetSkillsOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetSkillsOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetSkillsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetSkillsCompleted(Me, New GetSkillsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("CRVS/GetReferralSourceCategories", RequestNamespace:="CRVS", ResponseNamespace:="CRVS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetReferralSourceCategories(ByVal Auth As Object) As String
        ' As with GetSkillCategories, Auth is typed Object and passed through as is.
        Dim results() As Object = Me.Invoke("GetReferralSourceCategories", New Object() {Auth})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetReferralSourceCategoriesAsync(ByVal Auth As Object)
        ' The Object-typed Auth is forwarded untouched together with a Nothing user state.
        Me.GetReferralSourceCategoriesAsync(Auth, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetReferralSourceCategoriesAsync(ByVal Auth As Object, ByVal userState As Object)
        If (Me.GetReferralSourceCategoriesOperationCompleted Is Nothing) Then
            Me.GetReferralSourceCategoriesOperationCompleted = AddressOf Me.OnGetReferralSourceCategoriesOperationCompleted
        End If
        ' Depends on the GetReferralSourceCategories function's attribute, found by this name.
        Me.InvokeAsync("GetReferralSourceCategories", New Object() {Auth}, Me.GetReferralSourceCategoriesOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetReferralSourceCategoriesOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetReferralSourceCategoriesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetReferralSourceCategoriesCompleted(Me, New GetReferralSourceCategoriesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("CRVS/GetReferralSources", RequestNamespace:="CRVS", ResponseNamespace:="CRVS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetReferralSources(ByVal Auth As String) As String
        ' GetReferralSources returns its list as one string for the caller to interpret.
        Dim results() As Object = Me.Invoke("GetReferralSources", New Object() {Auth})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetReferralSourcesAsync(ByVal Auth As String)
        Me.GetReferralSourcesAsync(Auth, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetReferralSourcesAsync(ByVal Auth As String, ByVal userState As Object)
        ' The delegate is created once and shared by all async GetReferralSources calls on this
        ' proxy.
        If (Me.GetReferralSourcesOperationCompleted Is Nothing) Then
            Me.GetReferralSourcesOperationCompleted = AddressOf Me.OnGetReferralSourcesOperationCompleted
        End If
        Me.InvokeAsync("GetReferralSources", New Object() {Auth}, Me.GetReferralSourcesOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetReferralSourcesOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetReferralSourcesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetReferralSourcesCompleted(Me, New GetReferralSourcesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("CRVS/GetEthnicOrigins", RequestNamespace:="CRVS", ResponseNamespace:="CRVS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetEthnicOrigins(ByVal Auth As String) As String
        ' A single-Auth lookup; the result string is passed back exactly as received.
        Dim results() As Object = Me.Invoke("GetEthnicOrigins", New Object() {Auth})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetEthnicOriginsAsync(ByVal Auth As String)
        Me.GetEthnicOriginsAsync(Auth, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetEthnicOriginsAsync(ByVal Auth As String, ByVal userState As Object)
        ' The field stays set for the life of the instance after the first GetEthnicOrigins async
        ' call.
        If (Me.GetEthnicOriginsOperationCompleted Is Nothing) Then
            Me.GetEthnicOriginsOperationCompleted = AddressOf Me.OnGetEthnicOriginsOperationCompleted
        End If
        ' Starts the call and returns; the result arrives via GetEthnicOriginsCompleted.
        Me.InvokeAsync("GetEthnicOrigins", New Object() {Auth}, Me.GetEthnicOriginsOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetEthnicOriginsOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetEthnicOriginsCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetEthnicOriginsCompleted(Me, New GetEthnicOriginsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("CRVS/GetStates", RequestNamespace:="CRVS", ResponseNamespace:="CRVS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetStates(ByVal Auth As String) As String
        ' Blocks until GetStates replies; element 0 carries the list string.
        Dim results() As Object = Me.Invoke("GetStates", New Object() {Auth})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetStatesAsync(ByVal Auth As String)
        Me.GetStatesAsync(Auth, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetStatesAsync(ByVal Auth As String, ByVal userState As Object)
        ' Lazy one-time delegate setup for GetStates.
        If (Me.GetStatesOperationCompleted Is Nothing) Then
            Me.GetStatesOperationCompleted = AddressOf Me.OnGetStatesOperationCompleted
        End If
        ' The GetStates name string must stay equal to the synchronous function's name.
        Me.InvokeAsync("GetStates", New Object() {Auth}, Me.GetStatesOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetStatesOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetStatesCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The four completion values are wrapped in GetStatesCompletedEventArgs and raised
            ' with this proxy as sender.
            RaiseEvent GetStatesCompleted(Me, New GetStatesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("CRVS/GetCountries", RequestNamespace:="CRVS", ResponseNamespace:="CRVS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetCountries(ByVal Auth As String) As String
        ' The last single-Auth lookup; the reply is returned as the raw string.
        Dim results() As Object = Me.Invoke("GetCountries", New Object() {Auth})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetCountriesAsync(ByVal Auth As String)
        ' Supplies Nothing as user state to the overload that takes userState, as the other short
        ' overloads do.
        Me.GetCountriesAsync(Auth, Nothing)
    End Sub
    
End Class
