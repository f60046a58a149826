' Client-side SOAP proxy for a remote applicant service whose request and response elements live
' in the CRVS namespace. Each operation is sent by the inherited SoapHttpClientProtocol as a
' document/literal wrapped message under the SOAP action named in its attribute, and the service's
' single string result is handed back. Most operations come in three forms along one path: a
' blocking call through Invoke, an async overload that forwards with a Nothing user state, and an
' async overload that lazily stores a completion delegate in a per-operation field and starts
' InvokeAsync. When an async request ends, the base class calls the matching private
' On...OperationCompleted handler, which wraps the outcome in an operation-specific event-args
' object and raises the Completed event only if something is subscribed. Every call sends Auth as
' its last value, and each object array must keep the order of the method's parameter list.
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
    Public Event GetStatesCompleted As GetStatesCompletedEventHandler
    
    '''<remarks/>
    Public Event GetCountriesCompleted As GetCountriesCompletedEventHandler
    
    '''<remarks/>
    Public Event GetApplicationQuestionsCompleted As GetApplicationQuestionsCompletedEventHandler
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("CRVS/GetApplicantByApplnum", RequestNamespace:="CRVS", ResponseNamespace:="CRVS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetApplicantByApplnum(ByVal Applnum As Integer, ByVal Auth As String) As String
        ' Invoke finds this method by the name string to read its SOAP attribute, serializes the
        ' two values as child elements named after the parameters, and blocks until the response
        ' arrives; a SOAP fault is thrown here as an exception rather than returned. Applnum goes
        ' out as an integer, unlike the update and status operations further down, which take it
        ' as a string.
        Dim results() As Object = Me.Invoke("GetApplicantByApplnum", New Object() {Applnum, Auth})
        ' The wrapped response carries a single return value, so results(0) is the whole answer;
        ' CType only converts, so if the service returns no value the caller receives Nothing and
        ' must check for it.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetApplicantByApplnumAsync(ByVal Applnum As Integer, ByVal Auth As String)
        ' Passing Nothing as userState means the completed event's UserState is Nothing, so
        ' callers of this overload cannot tell overlapping requests apart by state.
        Me.GetApplicantByApplnumAsync(Applnum, Auth, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetApplicantByApplnumAsync(ByVal Applnum As Integer, ByVal Auth As String, ByVal userState As Object)
        ' The delegate is built on first use and kept in the field, so later calls on the same
        ' proxy instance reuse one SendOrPostCallback instead of creating a new one each time.
        If (Me.GetApplicantByApplnumOperationCompleted Is Nothing) Then
            Me.GetApplicantByApplnumOperationCompleted = AddressOf Me.OnGetApplicantByApplnumOperationCompleted
        End If
        ' InvokeAsync returns at once and the request runs in the background; when it ends, the
        ' stored callback is posted with an InvokeCompletedEventArgs that carries userState
        ' unchanged. Errors, including SOAP faults, arrive in that object's Error property instead
        ' of being thrown here.
        Me.InvokeAsync("GetApplicantByApplnum", New Object() {Applnum, Auth}, Me.GetApplicantByApplnumOperationCompleted, userState)
    End Sub
    
    ''' <summary>
    ''' The parameter is typed Object because it must fit the SendOrPostCallback signature; the base
    ''' class hands it an InvokeCompletedEventArgs, which is why the cast below is direct.
    ''' </summary>
    Private Sub OnGetApplicantByApplnumOperationCompleted(ByVal arg As Object)
        ' GetApplicantByApplnumCompletedEvent is the hidden backing delegate VB creates for the
        ' event; testing it skips building event args when no handler is attached, and in that
        ' case the result and any error are dropped.
        If (Not (Me.GetApplicantByApplnumCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Results, Error, Cancelled and UserState are passed through unchanged, so a
            ' subscriber should check Error and Cancelled before using the result.
            RaiseEvent GetApplicantByApplnumCompleted(Me, New GetApplicantByApplnumCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("CRVS/GetApplicantByAbraEmpnoCo", RequestNamespace:="CRVS", ResponseNamespace:="CRVS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetApplicantByAbraEmpnoCo(ByVal Empno As String, ByVal Company As String, ByVal Auth As String) As String
        ' Values are paired with element names by position, so Empno must stay first and Company
        ' second; swapping them would still serialize but would send each value under the other's
        ' name.
        Dim results() As Object = Me.Invoke("GetApplicantByAbraEmpnoCo", New Object() {Empno, Company, Auth})
        ' The service's string is returned as-is; any parsing of its contents is left to the
        ' caller.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetApplicantByAbraEmpnoCoAsync(ByVal Empno As String, ByVal Company As String, ByVal Auth As String)
        ' Convenience form for callers that listen to GetApplicantByAbraEmpnoCoCompleted and need
        ' no user state.
        Me.GetApplicantByAbraEmpnoCoAsync(Empno, Company, Auth, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetApplicantByAbraEmpnoCoAsync(ByVal Empno As String, ByVal Company As String, ByVal Auth As String, ByVal userState As Object)
        ' The field points only at this instance's handler, so every async call of this operation
        ' on the instance can share it.
        If (Me.GetApplicantByAbraEmpnoCoOperationCompleted Is Nothing) Then
            Me.GetApplicantByAbraEmpnoCoOperationCompleted = AddressOf Me.OnGetApplicantByAbraEmpnoCoOperationCompleted
        End If
        ' The name string must match the method name exactly because the base class uses it to
        ' locate the SOAP attribute on GetApplicantByAbraEmpnoCo; renaming the method without
        ' changing this string would make the lookup fail at run time.
        Me.InvokeAsync("GetApplicantByAbraEmpnoCo", New Object() {Empno, Company, Auth}, Me.GetApplicantByAbraEmpnoCoOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetApplicantByAbraEmpnoCoOperationCompleted(ByVal arg As Object)
        ' With no subscriber the completion is ignored without notice, including any error the
        ' request produced.
        If (Not (Me.GetApplicantByAbraEmpnoCoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The event fires on the synchronization context that was current when the async call
            ' started, so a handler attached from a UI thread runs on that thread.
            RaiseEvent GetApplicantByAbraEmpnoCoCompleted(Me, New GetApplicantByAbraEmpnoCoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("CRVS/GetApplicantNumberByAbraEmpnoCo", RequestNamespace:="CRVS", ResponseNamespace:="CRVS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetApplicantNumberByAbraEmpnoCo(ByVal Empno As String, ByVal Company As String, ByVal Auth As String) As String
        ' The inputs match GetApplicantByAbraEmpnoCo, but the CRVS/GetApplicantNumberByAbraEmpnoCo
        ' action routes the request to a different service operation, so the two calls differ only
        ' in which operation answers.
        Dim results() As Object = Me.Invoke("GetApplicantNumberByAbraEmpnoCo", New Object() {Empno, Company, Auth})
        ' The returned string is passed back without conversion to a number, even though the
        ' operation name suggests a numeric value.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetApplicantNumberByAbraEmpnoCoAsync(ByVal Empno As String, ByVal Company As String, ByVal Auth As String)
        ' Forwards with Nothing, so the completed event carries no caller-supplied state.
        Me.GetApplicantNumberByAbraEmpnoCoAsync(Empno, Company, Auth, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetApplicantNumberByAbraEmpnoCoAsync(ByVal Empno As String, ByVal Company As String, ByVal Auth As String, ByVal userState As Object)
        ' Same lazy creation as the other operations; the field stays set for the life of the
        ' proxy instance.
        If (Me.GetApplicantNumberByAbraEmpnoCoOperationCompleted Is Nothing) Then
            Me.GetApplicantNumberByAbraEmpnoCoOperationCompleted = AddressOf Me.OnGetApplicantNumberByAbraEmpnoCoOperationCompleted
        End If
        ' The argument array repeats the order of the synchronous call, so both paths send
        ' identical request bodies for the same inputs.
        Me.InvokeAsync("GetApplicantNumberByAbraEmpnoCo", New Object() {Empno, Company, Auth}, Me.GetApplicantNumberByAbraEmpnoCoOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetApplicantNumberByAbraEmpnoCoOperationCompleted(ByVal arg As Object)
        ' Only the presence of a subscriber is checked; arg itself is not tested for Nothing
        ' before the cast.
        If (Not (Me.GetApplicantNumberByAbraEmpnoCoCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The typed event-args class is what lets subscribers read this operation's result
            ' without casting Results themselves.
            RaiseEvent GetApplicantNumberByAbraEmpnoCoCompleted(Me, New GetApplicantNumberByAbraEmpnoCoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("CRVS/GetApplicantNumberBySelfServiceLogin", RequestNamespace:="CRVS", ResponseNamespace:="CRVS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetApplicantNumberBySelfServiceLogin(ByVal SelfServiceLogin As String, ByVal Auth As String) As String
        ' SelfServiceLogin is sent verbatim: nothing on this side trims it or changes its case
        ' before it goes out.
        Dim results() As Object = Me.Invoke("GetApplicantNumberBySelfServiceLogin", New Object() {SelfServiceLogin, Auth})
        ' One string comes back from the wrapped response and is returned directly.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetApplicantNumberBySelfServiceLoginAsync(ByVal SelfServiceLogin As String, ByVal Auth As String)
        ' Convenience overload that forwards with a Nothing user state.
        Me.GetApplicantNumberBySelfServiceLoginAsync(SelfServiceLogin, Auth, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetApplicantNumberBySelfServiceLoginAsync(ByVal SelfServiceLogin As String, ByVal Auth As String, ByVal userState As Object)
        ' The delegate is created only when this operation is first used asynchronously on the
        ' instance.
        If (Me.GetApplicantNumberBySelfServiceLoginOperationCompleted Is Nothing) Then
            Me.GetApplicantNumberBySelfServiceLoginOperationCompleted = AddressOf Me.OnGetApplicantNumberBySelfServiceLoginOperationCompleted
        End If
        ' userState is not read here; it is only carried through to the completed event.
        Me.InvokeAsync("GetApplicantNumberBySelfServiceLogin", New Object() {SelfServiceLogin, Auth}, Me.GetApplicantNumberBySelfServiceLoginOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetApplicantNumberBySelfServiceLoginOperationCompleted(ByVal arg As Object)
        ' Skipping the raise when nobody listens avoids the cast and the event-args allocation.
        If (Not (Me.GetApplicantNumberBySelfServiceLoginCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Subscribers receive this proxy instance as the sender, so one handler can serve
            ' several proxies.
            RaiseEvent GetApplicantNumberBySelfServiceLoginCompleted(Me, New GetApplicantNumberBySelfServiceLoginCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("CRVS/GetApplicantByEmail", RequestNamespace:="CRVS", ResponseNamespace:="CRVS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetApplicantByEmail(ByVal Email As String, ByVal Auth As String) As String
        ' Email is sent unmodified with Auth after it; the proxy does no format check on it.
        Dim results() As Object = Me.Invoke("GetApplicantByEmail", New Object() {Email, Auth})
        ' The result is returned as the raw string from the response.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetApplicantByEmailAsync(ByVal Email As String, ByVal Auth As String)
        ' Forwards with Nothing as the user state.
        Me.GetApplicantByEmailAsync(Email, Auth, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetApplicantByEmailAsync(ByVal Email As String, ByVal Auth As String, ByVal userState As Object)
        ' Lazily stores the callback that ties InvokeAsync back to
        ' OnGetApplicantByEmailOperationCompleted.
        If (Me.GetApplicantByEmailOperationCompleted Is Nothing) Then
            Me.GetApplicantByEmailOperationCompleted = AddressOf Me.OnGetApplicantByEmailOperationCompleted
        End If
        ' Starts the request in the background; completion is reported only through
        ' GetApplicantByEmailCompleted.
        Me.InvokeAsync("GetApplicantByEmail", New Object() {Email, Auth}, Me.GetApplicantByEmailOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetApplicantByEmailOperationCompleted(ByVal arg As Object)
        ' With no handler attached, the outcome of the request is not observable.
        If (Not (Me.GetApplicantByEmailCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent GetApplicantByEmailCompleted(Me, New GetApplicantByEmailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("CRVS/GetApplicantByEmailAndPassword", RequestNamespace:="CRVS", ResponseNamespace:="CRVS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetApplicantByEmailAndPassword(ByVal Email As String, ByVal Password As String, ByVal Auth As String) As String
        ' Three strings go out in the order Email, Password, Auth; the password is just another
        ' element in the request body, and nothing here hashes or alters it before sending.
        Dim results() As Object = Me.Invoke("GetApplicantByEmailAndPassword", New Object() {Email, Password, Auth})
        ' The single wrapped return value is the full result.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetApplicantByEmailAndPasswordAsync(ByVal Email As String, ByVal Password As String, ByVal Auth As String)
        ' Forwards with a Nothing user state.
        Me.GetApplicantByEmailAndPasswordAsync(Email, Password, Auth, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetApplicantByEmailAndPasswordAsync(ByVal Email As String, ByVal Password As String, ByVal Auth As String, ByVal userState As Object)
        If (Me.GetApplicantByEmailAndPasswordOperationCompleted Is Nothing) Then
            Me.GetApplicantByEmailAndPasswordOperationCompleted = AddressOf Me.OnGetApplicantByEmailAndPasswordOperationCompleted
        End If
        ' The same three values in the same order as the synchronous call are handed to
        ' InvokeAsync.
        Me.InvokeAsync("GetApplicantByEmailAndPassword", New Object() {Email, Password, Auth}, Me.GetApplicantByEmailAndPasswordOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetApplicantByEmailAndPasswordOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetApplicantByEmailAndPasswordCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The event-args object bundles the outcome so subscribers can check Error or
            ' Cancelled before reading the result.
            RaiseEvent GetApplicantByEmailAndPasswordCompleted(Me, New GetApplicantByEmailAndPasswordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("CRVS/GetApplicantsByStatus", RequestNamespace:="CRVS", ResponseNamespace:="CRVS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetApplicantsByStatus(ByVal StatusList As String, ByVal Auth As String) As String
        ' StatusList is a single string; how several statuses are separated inside it is agreed
        ' between caller and service, because this proxy passes it through untouched.
        Dim results() As Object = Me.Invoke("GetApplicantsByStatus", New Object() {StatusList, Auth})
        ' The service's answer for the whole list comes back as one string.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetApplicantsByStatusAsync(ByVal StatusList As String, ByVal Auth As String)
        ' Forwards with Nothing as the user state.
        Me.GetApplicantsByStatusAsync(StatusList, Auth, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetApplicantsByStatusAsync(ByVal StatusList As String, ByVal Auth As String, ByVal userState As Object)
        If (Me.GetApplicantsByStatusOperationCompleted Is Nothing) Then
            Me.GetApplicantsByStatusOperationCompleted = AddressOf Me.OnGetApplicantsByStatusOperationCompleted
        End If
        ' StatusList and Auth are sent in the same order as in the synchronous call.
        Me.InvokeAsync("GetApplicantsByStatus", New Object() {StatusList, Auth}, Me.GetApplicantsByStatusOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetApplicantsByStatusOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetApplicantsByStatusCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raised only when a handler is attached; otherwise the completion is dropped.
            RaiseEvent GetApplicantsByStatusCompleted(Me, New GetApplicantsByStatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("CRVS/GetApplnumsByStatusDate", RequestNamespace:="CRVS", ResponseNamespace:="CRVS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetApplnumsByStatusDate(ByVal StatusList As String, ByVal StatusDate As String, ByVal Auth As String) As String
        ' StatusDate is a string, so any date formatting must happen before this call; the proxy
        ' does no parsing or culture conversion of it.
        Dim results() As Object = Me.Invoke("GetApplnumsByStatusDate", New Object() {StatusList, StatusDate, Auth})
        ' The service's string is returned unchanged.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetApplnumsByStatusDateAsync(ByVal StatusList As String, ByVal StatusDate As String, ByVal Auth As String)
        ' Forwards with a Nothing user state.
        Me.GetApplnumsByStatusDateAsync(StatusList, StatusDate, Auth, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetApplnumsByStatusDateAsync(ByVal StatusList As String, ByVal StatusDate As String, ByVal Auth As String, ByVal userState As Object)
        If (Me.GetApplnumsByStatusDateOperationCompleted Is Nothing) Then
            Me.GetApplnumsByStatusDateOperationCompleted = AddressOf Me.OnGetApplnumsByStatusDateOperationCompleted
        End If
        ' All three values keep the order StatusList, StatusDate, Auth that the element names
        ' depend on.
        Me.InvokeAsync("GetApplnumsByStatusDate", New Object() {StatusList, StatusDate, Auth}, Me.GetApplnumsByStatusDateOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetApplnumsByStatusDateOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetApplnumsByStatusDateCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Delivers the outcome of GetApplnumsByStatusDate to subscribers along with the
            ' caller's state.
            RaiseEvent GetApplnumsByStatusDateCompleted(Me, New GetApplnumsByStatusDateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("CRVS/GetApplicantsByReq", RequestNamespace:="CRVS", ResponseNamespace:="CRVS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function GetApplicantsByReq(ByVal Req As String, ByVal Auth As String) As String
        ' Req is passed through as a string with no validation on this side.
        Dim results() As Object = Me.Invoke("GetApplicantsByReq", New Object() {Req, Auth})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub GetApplicantsByReqAsync(ByVal Req As String, ByVal Auth As String)
        ' Forwards with Nothing as the user state.
        Me.GetApplicantsByReqAsync(Req, Auth, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub GetApplicantsByReqAsync(ByVal Req As String, ByVal Auth As String, ByVal userState As Object)
        If (Me.GetApplicantsByReqOperationCompleted Is Nothing) Then
            Me.GetApplicantsByReqOperationCompleted = AddressOf Me.OnGetApplicantsByReqOperationCompleted
        End If
        ' The background request carries the same two values as the synchronous form.
        Me.InvokeAsync("GetApplicantsByReq", New Object() {Req, Auth}, Me.GetApplicantsByReqOperationCompleted, userState)
    End Sub
    
    Private Sub OnGetApplicantsByReqOperationCompleted(ByVal arg As Object)
        If (Not (Me.GetApplicantsByReqCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Subscribers read the result through GetApplicantsByReqCompletedEventArgs.
            RaiseEvent GetApplicantsByReqCompleted(Me, New GetApplicantsByReqCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("CRVS/UpdateApplicant", RequestNamespace:="CRVS", ResponseNamespace:="CRVS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UpdateApplicant(ByVal Applnum As String, ByVal AppDate As String, ByVal Status As String, ByVal StatusDate As String, ByVal FName As String, ByVal MName As String, ByVal LName As String, ByVal Add1 As String, ByVal Add2 As String, ByVal City As String, ByVal State As String, ByVal Zip As String, ByVal Country As String, ByVal HomePhone As String, ByVal WorkPhone As String, ByVal WorkExt As String, ByVal Email As String, ByVal WorkEmail As String, ByVal PrimaryEmail As PrimaryType, ByVal PrimaryPhone As PrimaryPhoneType, ByVal CellPhone As String, ByVal Hispanic As String, ByVal Ethnic As String, ByVal Gender As String, ByVal SSN As String, ByVal xResume As String, ByVal xCoverLetter As String, ByVal SSLogin As String, ByVal PIN As String, ByVal ReferralSource As String, ByVal Auth As String) As String
        ' Thirty-one values are sent, and their positions must match the parameter list one to
        ' one; PrimaryEmail, the nineteenth, and PrimaryPhone, the twentieth, are the only ones
        ' not typed String and are written by the XML serializer according to their own types.
        ' Adding a field means inserting it at the same position here and in the async overloads'
        ' parameter lists and arrays.
        Dim results() As Object = Me.Invoke("UpdateApplicant", New Object() {Applnum, AppDate, Status, StatusDate, FName, MName, LName, Add1, Add2, City, State, Zip, Country, HomePhone, WorkPhone, WorkExt, Email, WorkEmail, PrimaryEmail, PrimaryPhone, CellPhone, Hispanic, Ethnic, Gender, SSN, xResume, xCoverLetter, SSLogin, PIN, ReferralSource, Auth})
        ' The service's reply to the update is returned as a string without interpretation.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub UpdateApplicantAsync(ByVal Applnum As String, ByVal AppDate As String, ByVal Status As String, ByVal StatusDate As String, ByVal FName As String, ByVal MName As String, ByVal LName As String, ByVal Add1 As String, ByVal Add2 As String, ByVal City As String, ByVal State As String, ByVal Zip As String, ByVal Country As String, ByVal HomePhone As String, ByVal WorkPhone As String, ByVal WorkExt As String, ByVal Email As String, ByVal WorkEmail As String, ByVal PrimaryEmail As PrimaryType, ByVal PrimaryPhone As PrimaryPhoneType, ByVal CellPhone As String, ByVal Hispanic As String, ByVal Ethnic As String, ByVal Gender As String, ByVal SSN As String, ByVal xResume As String, ByVal xCoverLetter As String, ByVal SSLogin As String, ByVal PIN As String, ByVal ReferralSource As String, ByVal Auth As String)
        ' Repeats all thirty-one values in order and adds Nothing as the user state, so both
        ' overloads end up in the same InvokeAsync call.
        Me.UpdateApplicantAsync(Applnum, AppDate, Status, StatusDate, FName, MName, LName, Add1, Add2, City, State, Zip, Country, HomePhone, WorkPhone, WorkExt, Email, WorkEmail, PrimaryEmail, PrimaryPhone, CellPhone, Hispanic, Ethnic, Gender, SSN, xResume, xCoverLetter, SSLogin, PIN, ReferralSource, Auth, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub UpdateApplicantAsync(ByVal Applnum As String, ByVal AppDate As String, ByVal Status As String, ByVal StatusDate As String, ByVal FName As String, ByVal MName As String, ByVal LName As String, ByVal Add1 As String, ByVal Add2 As String, ByVal City As String, ByVal State As String, ByVal Zip As String, ByVal Country As String, ByVal HomePhone As String, ByVal WorkPhone As String, ByVal WorkExt As String, ByVal Email As String, ByVal WorkEmail As String, ByVal PrimaryEmail As PrimaryType, ByVal PrimaryPhone As PrimaryPhoneType, ByVal CellPhone As String, ByVal Hispanic As String, ByVal Ethnic As String, ByVal Gender As String, ByVal SSN As String, ByVal xResume As String, ByVal xCoverLetter As String, ByVal SSLogin As String, ByVal PIN As String, ByVal ReferralSource As String, ByVal Auth As String, ByVal userState As Object)
        ' Lazily creates the shared callback for UpdateApplicant on this instance.
        If (Me.UpdateApplicantOperationCompleted Is Nothing) Then
            Me.UpdateApplicantOperationCompleted = AddressOf Me.OnUpdateApplicantOperationCompleted
        End If
        ' Must list the values in exactly the order of the synchronous array; a mismatch here
        ' would send different elements for the same inputs only on the async path.
        Me.InvokeAsync("UpdateApplicant", New Object() {Applnum, AppDate, Status, StatusDate, FName, MName, LName, Add1, Add2, City, State, Zip, Country, HomePhone, WorkPhone, WorkExt, Email, WorkEmail, PrimaryEmail, PrimaryPhone, CellPhone, Hispanic, Ethnic, Gender, SSN, xResume, xCoverLetter, SSLogin, PIN, ReferralSource, Auth}, Me.UpdateApplicantOperationCompleted, userState)
    End Sub
    
    Private Sub OnUpdateApplicantOperationCompleted(ByVal arg As Object)
        If (Not (Me.UpdateApplicantCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' The update's outcome, error or cancellation reaches callers only through this event.
            RaiseEvent UpdateApplicantCompleted(Me, New UpdateApplicantCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("CRVS/ChangeApplicantStatus", RequestNamespace:="CRVS", ResponseNamespace:="CRVS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ChangeApplicantStatus(ByVal Applnum As String, ByVal Status As String, ByVal StatusDate As String, ByVal Auth As String) As String
        ' Sends just Applnum, Status, StatusDate and Auth, so a status change does not require the
        ' thirty-one values UpdateApplicant takes.
        Dim results() As Object = Me.Invoke("ChangeApplicantStatus", New Object() {Applnum, Status, StatusDate, Auth})
        ' The reply string is returned unchanged.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub ChangeApplicantStatusAsync(ByVal Applnum As String, ByVal Status As String, ByVal StatusDate As String, ByVal Auth As String)
        ' Forwards with a Nothing user state.
        Me.ChangeApplicantStatusAsync(Applnum, Status, StatusDate, Auth, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ChangeApplicantStatusAsync(ByVal Applnum As String, ByVal Status As String, ByVal StatusDate As String, ByVal Auth As String, ByVal userState As Object)
        If (Me.ChangeApplicantStatusOperationCompleted Is Nothing) Then
            Me.ChangeApplicantStatusOperationCompleted = AddressOf Me.OnChangeApplicantStatusOperationCompleted
        End If
        ' Same four values in the same order as the synchronous call.
        Me.InvokeAsync("ChangeApplicantStatus", New Object() {Applnum, Status, StatusDate, Auth}, Me.ChangeApplicantStatusOperationCompleted, userState)
    End Sub
    
    Private Sub OnChangeApplicantStatusOperationCompleted(ByVal arg As Object)
        If (Not (Me.ChangeApplicantStatusCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Subscribers get the status-change reply along with any error or cancellation flag.
            RaiseEvent ChangeApplicantStatusCompleted(Me, New ChangeApplicantStatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("CRVS/ChangeApplicantRequisitionStatus", RequestNamespace:="CRVS", ResponseNamespace:="CRVS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function ChangeApplicantRequisitionStatus(ByVal Applnum As String, ByVal ReqCode As String, ByVal Status As String, ByVal StatusDate As String, ByVal Auth As String) As String
        ' ReqCode sits between Applnum and Status, so the service receives a requisition code with
        ' the applicant number; the order Applnum, ReqCode, Status, StatusDate, Auth must follow
        ' the parameter list.
        Dim results() As Object = Me.Invoke("ChangeApplicantRequisitionStatus", New Object() {Applnum, ReqCode, Status, StatusDate, Auth})
        ' The first and only wrapped result is returned as a string.
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub ChangeApplicantRequisitionStatusAsync(ByVal Applnum As String, ByVal ReqCode As String, ByVal Status As String, ByVal StatusDate As String, ByVal Auth As String)
        ' Forwards with Nothing as the user state.
        Me.ChangeApplicantRequisitionStatusAsync(Applnum, ReqCode, Status, StatusDate, Auth, Nothing)
    End Sub
    
    '''<remarks/>
    Public Overloads Sub ChangeApplicantRequisitionStatusAsync(ByVal Applnum As String, ByVal ReqCode As String, ByVal Status As String, ByVal StatusDate As String, ByVal Auth As String, ByVal userState As Object)
        If (Me.ChangeApplicantRequisitionStatusOperationCompleted Is Nothing) Then
            Me.ChangeApplicantRequisitionStatusOperationCompleted = AddressOf Me.OnChangeApplicantRequisitionStatusOperationCompleted
        End If
        ' Starts the five-value request in the background with the lazily stored callback.
        Me.InvokeAsync("ChangeApplicantRequisitionStatus", New Object() {Applnum, ReqCode, Status, StatusDate, Auth}, Me.ChangeApplicantRequisitionStatusOperationCompleted, userState)
    End Sub
    
    Private Sub OnChangeApplicantRequisitionStatusOperationCompleted(ByVal arg As Object)
        If (Not (Me.ChangeApplicantRequisitionStatusCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            ' Raised only when a handler is attached to ChangeApplicantRequisitionStatusCompleted.
            RaiseEvent ChangeApplicantRequisitionStatusCompleted(Me, New ChangeApplicantRequisitionStatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapDocumentMethodAttribute("CRVS/UpdateApplicantField", RequestNamespace:="CRVS", ResponseNamespace:="CRVS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
    Public Function UpdateApplicantField(ByVal Applnum As String, ByVal FieldName As String, ByVal NewValue As String, ByVal Auth As String) As String
        ' FieldName and NewValue are plain strings, so this one call can target any field name;
        ' the proxy checks neither the name nor the value, and what is accepted is decided by the
        ' service.
        Dim results() As Object = Me.Invoke("UpdateApplicantField", New Object() {Applnum, FieldName, NewValue, Auth})
        ' This operation is offered only in blocking form, and its reply string is returned
        ' directly.
        Return CType(results(0),String)
    End Function
End Class
