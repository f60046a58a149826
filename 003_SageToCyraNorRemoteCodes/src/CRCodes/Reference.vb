' Acts as the client-side SOAP proxy for a remote code-table service. Each remote operation is
' offered both as a blocking call that returns the first value of the response and as an Async
' pair that reports completion through a cached callback and a public event. Callers construct the
' proxy, which reads its endpoint from application settings and turns on default credentials when
' that endpoint is localhost on a high port. The Url and UseDefaultCredentials properties share
' one flag: a credentials choice made by the constructor is undone when the endpoint moves off
' localhost, while a choice made by the caller is kept. Per-operation event-args classes hold the
' raw response array and throw the stored error or cancellation before they expose the typed
' result.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace CRCodes
    
    ''' <summary>
    ''' The binding attribute sets the binding name and XML namespace for every SOAP method below.
    ''' Each method's action string and its request and response namespaces must agree with the
    ''' service, because the messages are serialized under them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="CRCodesSoap", [Namespace]:="CRVS")>  _
    Public Class CRCodes
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' These are completion callbacks, one per operation. Each stays Nothing until its Async
        ''' overload first runs; after that it is reused for every later call of that operation.
        ''' </summary>
        Private GetSettingOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetTablesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CodeExistsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetCodeDescriptionOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AddCodeOperationCompleted As System.Threading.SendOrPostCallback
        
        Private DeleteCodeOperationCompleted As System.Threading.SendOrPostCallback
        
        Private EditCodeOperationCompleted As System.Threading.SendOrPostCallback
        
        Private DeactivateCodeOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' True when the credentials choice must be left alone: the public UseDefaultCredentials
        ''' setter sets it, and so does the constructor for a non-local endpoint. It is False only
        ''' after the constructor has enabled default credentials by itself for a local endpoint.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        ''' <summary>
        ''' Order matters here. The endpoint is assigned first so the local check sees the
        ''' configured address, and the flag is settled only after the credentials setter has run.
        ''' </summary>
        Public Sub New()
            MyBase.New
            ' Assigned through the shadowed Url setter, so its credentials rule applies to the
            ' configured address too.
            Me.Url = Global.SageToCyraNorRemoteCodes.My.MySettings.Default.SageToCyraNorRemoteCodes_CRCodes_CRCodes
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                Me.UseDefaultCredentials = true
                ' The shadowed setter above has just marked the choice as explicit. Resetting the
                ' flag to False records it as automatic, so a later move to a non-local Url can
                ' switch credentials back off.
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' For a non-local endpoint, setting the flag here means the Url setter will never
                ' alter credentials for this instance, because only the branch above sets it to
                ' False.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Shadows the base Url so that changing the endpoint can also undo the automatic
        ''' credentials choice made in the constructor.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' Writes the base property directly so the flag stays False; going through the
                    ' shadowed setter would mark the choice as explicit.
                    MyBase.UseDefaultCredentials = false
                End If
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Any assignment by a caller, True or False, counts as deliberate and freezes the
        ''' credentials choice against later Url changes.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        ''' <summary>
        ''' These events are raised from the completion callbacks below. If no handler is attached,
        ''' the response of an async call is discarded.
        ''' </summary>
        Public Event GetSettingCompleted As GetSettingCompletedEventHandler
        
        Public Event GetTablesCompleted As GetTablesCompletedEventHandler
        
        Public Event CodeExistsCompleted As CodeExistsCompletedEventHandler
        
        Public Event GetCodeDescriptionCompleted As GetCodeDescriptionCompletedEventHandler
        
        Public Event AddCodeCompleted As AddCodeCompletedEventHandler
        
        Public Event DeleteCodeCompleted As DeleteCodeCompletedEventHandler
        
        Public Event EditCodeCompleted As EditCodeCompletedEventHandler
        
        Public Event DeactivateCodeCompleted As DeactivateCodeCompletedEventHandler
        
        ''' <summary>
        ''' Uses the document/literal wrapped style. Parameter names and types here define the
        ''' request elements, so renaming or reordering parameters changes the message sent.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("CRVS/GetSetting", RequestNamespace:="CRVS", ResponseNamespace:="CRVS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetSetting(ByVal xSetting As CRSetting, ByVal Auth As String) As String
            ' Invoke finds this method's SOAP metadata by the name passed, so the string must
            ' match the method name, and the array must list the arguments in signature order. A
            ' SOAP fault or a transport failure surfaces here as an exception.
            Dim results() As Object = Me.Invoke("GetSetting", New Object() {xSetting, Auth})
            ' Element 0 of the response array is the operation's return value, cast back to
            ' String.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub GetSettingAsync(ByVal xSetting As CRSetting, ByVal Auth As String)
            Me.GetSettingAsync(xSetting, Auth, Nothing)
        End Sub
        
        Public Overloads Sub GetSettingAsync(ByVal xSetting As CRSetting, ByVal Auth As String, ByVal userState As Object)
            ' Creating the delegate lazily keeps one callback per operation for the life of the
            ' proxy, so repeated async calls do not build new ones.
            If (Me.GetSettingOperationCompleted Is Nothing) Then
                Me.GetSettingOperationCompleted = AddressOf Me.OnGetSettingOperationCompleted
            End If
            ' Returns at once. The response arrives later through the cached callback, and
            ' userState comes back in the event args so the caller can tell concurrent calls apart
            ' and pass it to CancelAsync.
            Me.InvokeAsync("GetSetting", New Object() {xSetting, Auth}, Me.GetSettingOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetSettingOperationCompleted(ByVal arg As Object)
            ' GetSettingCompletedEvent is the hidden field behind the event; checking it skips
            ' building event args when nobody is listening.
            If (Not (Me.GetSettingCompletedEvent) Is Nothing) Then
                ' The callback receives Object, which the base class fills with
                ' InvokeCompletedEventArgs. Its Results, Error and Cancelled values are passed on
                ' unchanged so the typed args can rethrow them later.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetSettingCompleted(Me, New GetSettingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("CRVS/GetTables", RequestNamespace:="CRVS", ResponseNamespace:="CRVS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetTables() As String()
            ' New Object(-1) {} is a zero-length array, because VB array bounds are upper indices;
            ' this operation sends no parameters.
            Dim results() As Object = Me.Invoke("GetTables", New Object(-1) {})
            ' Here element 0 holds the whole string array returned by the service, not a single
            ' string.
            Return CType(results(0),String())
        End Function
        
        Public Overloads Sub GetTablesAsync()
            Me.GetTablesAsync(Nothing)
        End Sub
        
        Public Overloads Sub GetTablesAsync(ByVal userState As Object)
            If (Me.GetTablesOperationCompleted Is Nothing) Then
                Me.GetTablesOperationCompleted = AddressOf Me.OnGetTablesOperationCompleted
            End If
            ' Sends the same empty argument array as the blocking call, so only userState
            ' distinguishes concurrent GetTables requests.
            Me.InvokeAsync("GetTables", New Object(-1) {}, Me.GetTablesOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetTablesOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetTablesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetTablesCompleted(Me, New GetTablesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends the code, the table selector and the Auth string in that order. The reply comes
        ''' back as the raw string from the service, with no parsing done here.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("CRVS/CodeExists", RequestNamespace:="CRVS", ResponseNamespace:="CRVS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CodeExists(ByVal Code As String, ByVal Table As CRTableCode, ByVal Auth As String) As String
            Dim results() As Object = Me.Invoke("CodeExists", New Object() {Code, Table, Auth})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub CodeExistsAsync(ByVal Code As String, ByVal Table As CRTableCode, ByVal Auth As String)
            Me.CodeExistsAsync(Code, Table, Auth, Nothing)
        End Sub
        
        Public Overloads Sub CodeExistsAsync(ByVal Code As String, ByVal Table As CRTableCode, ByVal Auth As String, ByVal userState As Object)
            If (Me.CodeExistsOperationCompleted Is Nothing) Then
                Me.CodeExistsOperationCompleted = AddressOf Me.OnCodeExistsOperationCompleted
            End If
            Me.InvokeAsync("CodeExists", New Object() {Code, Table, Auth}, Me.CodeExistsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Follows the same pattern as the GetSetting callback: it builds args only when a handler
        ''' is attached to CodeExistsCompleted.
        ''' </summary>
        Private Sub OnCodeExistsOperationCompleted(ByVal arg As Object)
            If (Not (Me.CodeExistsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CodeExistsCompleted(Me, New CodeExistsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes the same argument list as CodeExists and differs only in the action name.
        ''' Confusing the two strings would call the wrong remote operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("CRVS/GetCodeDescription", RequestNamespace:="CRVS", ResponseNamespace:="CRVS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetCodeDescription(ByVal Code As String, ByVal Table As CRTableCode, ByVal Auth As String) As String
            Dim results() As Object = Me.Invoke("GetCodeDescription", New Object() {Code, Table, Auth})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub GetCodeDescriptionAsync(ByVal Code As String, ByVal Table As CRTableCode, ByVal Auth As String)
            Me.GetCodeDescriptionAsync(Code, Table, Auth, Nothing)
        End Sub
        
        Public Overloads Sub GetCodeDescriptionAsync(ByVal Code As String, ByVal Table As CRTableCode, ByVal Auth As String, ByVal userState As Object)
            If (Me.GetCodeDescriptionOperationCompleted Is Nothing) Then
                Me.GetCodeDescriptionOperationCompleted = AddressOf Me.OnGetCodeDescriptionOperationCompleted
            End If
            Me.InvokeAsync("GetCodeDescription", New Object() {Code, Table, Auth}, Me.GetCodeDescriptionOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetCodeDescriptionOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetCodeDescriptionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetCodeDescriptionCompleted(Me, New GetCodeDescriptionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends Description between Code and Table. AddCode and EditCode share this four-argument
        ''' shape, and the Invoke array below must keep that order.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("CRVS/AddCode", RequestNamespace:="CRVS", ResponseNamespace:="CRVS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddCode(ByVal Code As String, ByVal Description As String, ByVal Table As CRTableCode, ByVal Auth As String) As String
            Dim results() As Object = Me.Invoke("AddCode", New Object() {Code, Description, Table, Auth})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub AddCodeAsync(ByVal Code As String, ByVal Description As String, ByVal Table As CRTableCode, ByVal Auth As String)
            Me.AddCodeAsync(Code, Description, Table, Auth, Nothing)
        End Sub
        
        Public Overloads Sub AddCodeAsync(ByVal Code As String, ByVal Description As String, ByVal Table As CRTableCode, ByVal Auth As String, ByVal userState As Object)
            If (Me.AddCodeOperationCompleted Is Nothing) Then
                Me.AddCodeOperationCompleted = AddressOf Me.OnAddCodeOperationCompleted
            End If
            Me.InvokeAsync("AddCode", New Object() {Code, Description, Table, Auth}, Me.AddCodeOperationCompleted, userState)
        End Sub
        
        Private Sub OnAddCodeOperationCompleted(ByVal arg As Object)
            If (Not (Me.AddCodeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AddCodeCompleted(Me, New AddCodeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' DeleteCode takes the same three arguments, in the same order, as CodeExists.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("CRVS/DeleteCode", RequestNamespace:="CRVS", ResponseNamespace:="CRVS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeleteCode(ByVal Code As String, ByVal Table As CRTableCode, ByVal Auth As String) As String
            Dim results() As Object = Me.Invoke("DeleteCode", New Object() {Code, Table, Auth})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub DeleteCodeAsync(ByVal Code As String, ByVal Table As CRTableCode, ByVal Auth As String)
            Me.DeleteCodeAsync(Code, Table, Auth, Nothing)
        End Sub
        
        Public Overloads Sub DeleteCodeAsync(ByVal Code As String, ByVal Table As CRTableCode, ByVal Auth As String, ByVal userState As Object)
            If (Me.DeleteCodeOperationCompleted Is Nothing) Then
                Me.DeleteCodeOperationCompleted = AddressOf Me.OnDeleteCodeOperationCompleted
            End If
            Me.InvokeAsync("DeleteCode", New Object() {Code, Table, Auth}, Me.DeleteCodeOperationCompleted, userState)
        End Sub
        
        Private Sub OnDeleteCodeOperationCompleted(ByVal arg As Object)
            If (Not (Me.DeleteCodeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DeleteCodeCompleted(Me, New DeleteCodeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("CRVS/EditCode", RequestNamespace:="CRVS", ResponseNamespace:="CRVS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function EditCode(ByVal Code As String, ByVal Description As String, ByVal Table As CRTableCode, ByVal Auth As String) As String
            Dim results() As Object = Me.Invoke("EditCode", New Object() {Code, Description, Table, Auth})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub EditCodeAsync(ByVal Code As String, ByVal Description As String, ByVal Table As CRTableCode, ByVal Auth As String)
            Me.EditCodeAsync(Code, Description, Table, Auth, Nothing)
        End Sub
        
        Public Overloads Sub EditCodeAsync(ByVal Code As String, ByVal Description As String, ByVal Table As CRTableCode, ByVal Auth As String, ByVal userState As Object)
            If (Me.EditCodeOperationCompleted Is Nothing) Then
                Me.EditCodeOperationCompleted = AddressOf Me.OnEditCodeOperationCompleted
            End If
            ' The argument array must match the EditCode signature exactly, since Invoke maps it
            ' by position onto the method's parameters.
            Me.InvokeAsync("EditCode", New Object() {Code, Description, Table, Auth}, Me.EditCodeOperationCompleted, userState)
        End Sub
        
        Private Sub OnEditCodeOperationCompleted(ByVal arg As Object)
            If (Not (Me.EditCodeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent EditCodeCompleted(Me, New EditCodeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes the same three arguments as DeleteCode; its async completion is reported through
        ''' DeactivateCodeCompleted.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("CRVS/DeactivateCode", RequestNamespace:="CRVS", ResponseNamespace:="CRVS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeactivateCode(ByVal Code As String, ByVal Table As CRTableCode, ByVal Auth As String) As String
            Dim results() As Object = Me.Invoke("DeactivateCode", New Object() {Code, Table, Auth})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub DeactivateCodeAsync(ByVal Code As String, ByVal Table As CRTableCode, ByVal Auth As String)
            Me.DeactivateCodeAsync(Code, Table, Auth, Nothing)
        End Sub
        
        Public Overloads Sub DeactivateCodeAsync(ByVal Code As String, ByVal Table As CRTableCode, ByVal Auth As String, ByVal userState As Object)
            If (Me.DeactivateCodeOperationCompleted Is Nothing) Then
                Me.DeactivateCodeOperationCompleted = AddressOf Me.OnDeactivateCodeOperationCompleted
            End If
            Me.InvokeAsync("DeactivateCode", New Object() {Code, Table, Auth}, Me.DeactivateCodeOperationCompleted, userState)
        End Sub
        
        Private Sub OnDeactivateCodeOperationCompleted(ByVal arg As Object)
            If (Not (Me.DeactivateCodeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DeactivateCodeCompleted(Me, New DeactivateCodeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Exposes the base cancellation publicly. Pass the same userState that was given to an
        ''' Async overload to cancel that pending call, whose event then reports Cancelled.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Decides whether an address counts as a local endpoint. The host must be the literal name
        ''' localhost, in any letter case, and the port must be 1024 or higher.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' Nothing yields False here rather than an exception.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' A relative or malformed address throws UriFormatException here, and that exception
            ' propagates out of the constructor or the Url setter.
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
    ''' <summary>
    ''' Typed args for GetSetting completion. They hold the response array and expose its first item
    ''' only after checking for an error or cancellation.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetSettingCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Raw response values passed on from the base completion data; element 0 is the
        ''' operation's return value.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend, so only code in this assembly, such as the proxy's callbacks, can create these
        ''' args. The error, cancellation and state go to the base class.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                ' Throws InvalidOperationException if the call was cancelled, or a
                ' TargetInvocationException wrapping the stored error, so Result never indexes a
                ' response that did not arrive.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetTablesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Same checked access as the other args, but here Result is the whole string array
        ''' returned by GetTables.
        ''' </summary>
        Public ReadOnly Property Result() As String()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion args for CodeExists; Result is the raw reply string, read only after the error
    ''' and cancellation check.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CodeExistsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion args for GetCodeDescription, with the same checked access to element 0 of the
    ''' response.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetCodeDescriptionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion args for AddCode. An error during the call shows up as an exception when Result
    ''' is read, not when the event is raised.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AddCodeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion args for DeleteCode. Check Error or Cancelled first to avoid the exception that
    ''' Result throws in those cases.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class DeleteCodeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Completion args for EditCode, built by OnEditCodeOperationCompleted from the base completion
    ''' data.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class EditCodeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' The cast to String assumes the service returned a string or Nothing in element
                ' 0.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
End Namespace
