' Carries the results of finished asynchronous web service calls back to the code that started
' them, and defines the enumerations those calls exchange as XML. Each completion class keeps the
' object array of values the call returned, and its AsyncCompletedEventArgs base keeps the error,
' the cancellation flag and the caller's state. The Result property returns the first element of
' that array as a string. Each delegate sets the signature of a handler that receives one of these
' argument objects, so a subscriber gets a typed e. Result must be read only after checking the
' outcome, because it throws for a failed or cancelled call before it reads the array.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace CRApplicants
    
    ''' <summary>
    ''' DebuggerStepThrough makes the debugger step over these members, and DesignerCategory code
    ''' makes the designer open the class as plain code. Instances go to handlers of type
    ''' DeleteApplicantNoteCompletedEventHandler.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class DeleteApplicantNoteCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Values the call returned, in order. Result reads only index 0, so any later elements are
        ''' kept but never exposed.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend, so only code in the same assembly can build one. The error, cancellation flag
        ''' and caller state go to the base class, which returns them through Error, Cancelled and
        ''' UserState.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Stores the array reference, not a copy, so a later change to that same array shows
            ' through Result.
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Returns a value only when the call ended with no error and no cancellation; otherwise
        ''' reading it throws.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                ' When Error is set, this throws a TargetInvocationException that wraps it;
                ' otherwise, when Cancelled is True, it throws InvalidOperationException. A failed
                ' call therefore never hands back a stale or partial value.
                Me.RaiseExceptionIfNecessary
                ' Element 0 is converted to String: Nothing stays Nothing, and a value that cannot
                ' be converted raises InvalidCastException. An empty array fails with
                ' IndexOutOfRangeException, and a Nothing array fails with NullReferenceException.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Signature a method must have to handle the note-deletion completion. sender is the object
    ''' that raises the event, and e carries the outcome described above.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub DeleteApplicantNoteCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteApplicantNoteCompletedEventArgs)
    
    ''' <summary>
    ''' Same layout as the note-deletion class; it differs only in the handler type that receives
    ''' it, GetStatusesCompletedEventHandler.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetStatusesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Returned values for the status lookup; only the first slot is read.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                ' A handler that tests e.Error and e.Cancelled before reading Result avoids the
                ' exception thrown here.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Any method with a matching (Object, GetStatusesCompletedEventArgs) signature can be attached
    ''' with AddHandler.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub GetStatusesCompletedEventHandler(ByVal sender As Object, ByVal e As GetStatusesCompletedEventArgs)
    
    ''' <summary>
    ''' Holds the outcome handed to GetNoteTypesCompletedEventHandler, using the same error,
    ''' cancellation and result rules as the classes above.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetNoteTypesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' userState goes to the base unchanged and comes back through UserState, so a handler can
        ''' match a completion to the state object it arrived with.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' The returned text is passed back as it came; nothing here parses or checks its
                ' content.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' The handler's e is typed to the note-types class, so Result needs no cast.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub GetNoteTypesCompletedEventHandler(ByVal sender As Object, ByVal e As GetNoteTypesCompletedEventArgs)
    
    ''' <summary>
    ''' Outcome container for the GetSecurityClearanceAgencies completion; the constructor only
    ''' stores its inputs, and all checking is deferred to the Result getter.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetSecurityClearanceAgenciesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Each read repeats the error and cancellation check, so a failed result throws every time
        ''' it is read, not just the first time.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Handler signature for the clearance-agencies completion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub GetSecurityClearanceAgenciesCompletedEventHandler(ByVal sender As Object, ByVal e As GetSecurityClearanceAgenciesCompletedEventArgs)
    
    ''' <summary>
    ''' Outcome container for the GetSecurityClearanceTypes completion, built the same way as the
    ''' agencies class above.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetSecurityClearanceTypesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Example: when Error is Nothing and Cancelled is False, and results holds one string,
        ''' Result returns that string.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Handler signature for the clearance-types completion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub GetSecurityClearanceTypesCompletedEventHandler(ByVal sender As Object, ByVal e As GetSecurityClearanceTypesCompletedEventArgs)
    
    ''' <summary>
    ''' Outcome container passed to GetSchoolsCompletedEventHandler.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetSchoolsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' A cancelled call throws InvalidOperationException here even when results holds a value.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Handler signature for the schools completion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub GetSchoolsCompletedEventHandler(ByVal sender As Object, ByVal e As GetSchoolsCompletedEventArgs)
    
    ''' <summary>
    ''' Outcome container passed to GetMajorsCompletedEventHandler.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetMajorsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Reads index 0 only, so an array holding several strings still yields just the first.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Handler signature for the majors completion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub GetMajorsCompletedEventHandler(ByVal sender As Object, ByVal e As GetMajorsCompletedEventArgs)
    
    ''' <summary>
    ''' Outcome container passed to GetDegreesCompletedEventHandler.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetDegreesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Example: if Error holds an exception, reading Result throws a TargetInvocationException
        ''' whose InnerException is that same exception.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Handler signature for the degrees completion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub GetDegreesCompletedEventHandler(ByVal sender As Object, ByVal e As GetDegreesCompletedEventArgs)
    
    ''' <summary>
    ''' Outcome container passed to GetSkillCategoriesCompletedEventHandler.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetSkillCategoriesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' The base class's UserState, Error and Cancelled stay readable without the throw that
        ''' this property can raise.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Handler signature for the skill-categories completion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub GetSkillCategoriesCompletedEventHandler(ByVal sender As Object, ByVal e As GetSkillCategoriesCompletedEventArgs)
    
    ''' <summary>
    ''' Outcome container passed to GetSkillsCompletedEventHandler.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetSkillsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Returns String, not the raw Object, so callers receive converted text.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Handler signature for the skills completion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub GetSkillsCompletedEventHandler(ByVal sender As Object, ByVal e As GetSkillsCompletedEventArgs)
    
    ''' <summary>
    ''' Outcome container passed to GetReferralSourceCategoriesCompletedEventHandler.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetReferralSourceCategoriesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' The same guard-then-convert pattern as every Result property above.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Handler signature for the referral-source-categories completion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub GetReferralSourceCategoriesCompletedEventHandler(ByVal sender As Object, ByVal e As GetReferralSourceCategoriesCompletedEventArgs)
    
    ''' <summary>
    ''' Outcome container passed to GetReferralSourcesCompletedEventHandler.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetReferralSourcesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Because of the Friend constructor, code outside the assembly can read Result but cannot
        ''' create an instance with chosen values.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Handler signature for the referral-sources completion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub GetReferralSourcesCompletedEventHandler(ByVal sender As Object, ByVal e As GetReferralSourcesCompletedEventArgs)
    
    ''' <summary>
    ''' Outcome container passed to GetEthnicOriginsCompletedEventHandler.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetEthnicOriginsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Checks the outcome, then converts element 0 of the stored array.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Handler signature for the ethnic-origins completion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub GetEthnicOriginsCompletedEventHandler(ByVal sender As Object, ByVal e As GetEthnicOriginsCompletedEventArgs)
    
    ''' <summary>
    ''' Outcome container passed to GetStatesCompletedEventHandler.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetStatesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' A Nothing element at index 0 gives Nothing, not an empty string.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Handler signature for the states completion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub GetStatesCompletedEventHandler(ByVal sender As Object, ByVal e As GetStatesCompletedEventArgs)
    
    ''' <summary>
    ''' Outcome container passed to GetCountriesCompletedEventHandler.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetCountriesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Guards against error and cancellation before indexing, as in the classes above.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Handler signature for the countries completion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub GetCountriesCompletedEventHandler(ByVal sender As Object, ByVal e As GetCountriesCompletedEventArgs)
    
    ''' <summary>
    ''' Outcome container passed to GetApplicationQuestionsCompletedEventHandler.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetApplicationQuestionsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Example: when results holds the number 5 at index 0, the conversion returns the
                ' text "5", because CType to String converts primitive values.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Handler signature for the application-questions completion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub GetApplicationQuestionsCompletedEventHandler(ByVal sender As Object, ByVal e As GetApplicationQuestionsCompletedEventArgs)
    
    ''' <summary>
    ''' From here each delegate names its own argument type. Through relaxed delegate conversion,
    ''' one method taking (Object, AsyncCompletedEventArgs) can be attached to any of these
    ''' delegates, but it then needs a cast to reach the typed members.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub AddApplicant1CompletedEventHandler(ByVal sender As Object, ByVal e As AddApplicant1CompletedEventArgs)
    
    ''' <summary>
    ''' Handler signature for the AddApplicant completion; its argument type is separate from the
    ''' AddApplicant1 one above.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub AddApplicantCompletedEventHandler(ByVal sender As Object, ByVal e As AddApplicantCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub AddApplicantEducationCompletedEventHandler(ByVal sender As Object, ByVal e As AddApplicantEducationCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub AddApplicantHistoryCompletedEventHandler(ByVal sender As Object, ByVal e As AddApplicantHistoryCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub AddApplicantMilitaryHistoryCompletedEventHandler(ByVal sender As Object, ByVal e As AddApplicantMilitaryHistoryCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub AddApplicantNoteCompletedEventHandler(ByVal sender As Object, ByVal e As AddApplicantNoteCompletedEventArgs)
    
    ''' <summary>
    ''' The add-family delegates differ only in their e type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub AddApplicantPreviousEmploymentCompletedEventHandler(ByVal sender As Object, ByVal e As AddApplicantPreviousEmploymentCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub AddApplicantRequisitionCompletedEventHandler(ByVal sender As Object, ByVal e As AddApplicantRequisitionCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub AddApplicantSecurityClearanceCompletedEventHandler(ByVal sender As Object, ByVal e As AddApplicantSecurityClearanceCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub AddApplicantSkillCompletedEventHandler(ByVal sender As Object, ByVal e As AddApplicantSkillCompletedEventArgs)
    
    ''' <summary>
    ''' Handler signature for the requisition-status change completion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub ChangeApplicantRequisitionStatusCompletedEventHandler(ByVal sender As Object, ByVal e As ChangeApplicantRequisitionStatusCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub ChangeApplicantStatusCompletedEventHandler(ByVal sender As Object, ByVal e As ChangeApplicantStatusCompletedEventArgs)
    
    ''' <summary>
    ''' The delete-family delegates follow the same pattern, one argument type per call.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub DeleteApplicationQuestionCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteApplicationQuestionCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub DeleteEducationCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteEducationCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub DeleteMilitaryHistoryCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteMilitaryHistoryCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub DeletePreviousEmploymentCompletedEventHandler(ByVal sender As Object, ByVal e As DeletePreviousEmploymentCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub DeleteSecurityClearanceCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteSecurityClearanceCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub DeleteSkillCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteSkillCompletedEventArgs)
    
    ''' <summary>
    ''' Handler signature for the GetApplicantByAbraEmpnoCo completion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub GetApplicantByAbraEmpnoCoCompletedEventHandler(ByVal sender As Object, ByVal e As GetApplicantByAbraEmpnoCoCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub GetApplicantByApplnumCompletedEventHandler(ByVal sender As Object, ByVal e As GetApplicantByApplnumCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub GetApplicantByEmailAndPasswordCompletedEventHandler(ByVal sender As Object, ByVal e As GetApplicantByEmailAndPasswordCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub GetApplicantByEmailCompletedEventHandler(ByVal sender As Object, ByVal e As GetApplicantByEmailCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub GetApplicantNumberByAbraEmpnoCoCompletedEventHandler(ByVal sender As Object, ByVal e As GetApplicantNumberByAbraEmpnoCoCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub GetApplicantNumberBySelfServiceLoginCompletedEventHandler(ByVal sender As Object, ByVal e As GetApplicantNumberBySelfServiceLoginCompletedEventArgs)
    
    ''' <summary>
    ''' Handler signature for the GetApplicantsByReq completion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub GetApplicantsByReqCompletedEventHandler(ByVal sender As Object, ByVal e As GetApplicantsByReqCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub GetApplicantsByStatusCompletedEventHandler(ByVal sender As Object, ByVal e As GetApplicantsByStatusCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub GetApplnumsByStatusDateCompletedEventHandler(ByVal sender As Object, ByVal e As GetApplnumsByStatusDateCompletedEventArgs)
    
    ''' <summary>
    ''' Serializable, and XmlType places the type in the CRVS XML namespace. XmlSerializer writes
    ''' each member by its name, not its number.
    ''' </summary>
    <System.Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="CRVS")>  _
    Public Enum PrimaryPhoneType
        
        ''' <summary>
        ''' Members take the values 0, 1 and 2 in declaration order, so an unset field of this type
        ''' is Home. Reordering the members changes those numbers but not the XML text.
        ''' </summary>
        Home
        
        Work
        
        ''' <summary>
        ''' When XmlSerializer reads text that matches no member name, it throws instead of picking
        ''' a default.
        ''' </summary>
        Cell
    End Enum
    
    ''' <summary>
    ''' Handler signature for the ResetApplicantPasswordByEmail completion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub ResetApplicantPasswordByEmailCompletedEventHandler(ByVal sender As Object, ByVal e As ResetApplicantPasswordByEmailCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub ResetApplicantPasswordCompletedEventHandler(ByVal sender As Object, ByVal e As ResetApplicantPasswordCompletedEventArgs)
    
    ''' <summary>
    ''' The update-family delegates below each pair with their own argument type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub UpdateApplicantCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateApplicantCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub UpdateApplicantDisabilityStatusCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateApplicantDisabilityStatusCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub UpdateApplicantEducationCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateApplicantEducationCompletedEventArgs)
    
    ''' <summary>
    ''' Handler signature for the UpdateApplicantField completion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub UpdateApplicantFieldCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateApplicantFieldCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub UpdateApplicantMilitaryHistoryCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateApplicantMilitaryHistoryCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub UpdateApplicantNoteCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateApplicantNoteCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub UpdateApplicantPreviousEmploymentCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateApplicantPreviousEmploymentCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub UpdateApplicantSecurityClearanceCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateApplicantSecurityClearanceCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub UpdateApplicantSkillCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateApplicantSkillCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub UpdateApplicationQuestionAnswerCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateApplicationQuestionAnswerCompletedEventArgs)
    
    ''' <summary>
    ''' Handler signature for the Withdraw completion, the last delegate here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub WithdrawCompletedEventHandler(ByVal sender As Object, ByVal e As WithdrawCompletedEventArgs)
    
    ''' <summary>
    ''' Mapped to XML in the same CRVS namespace, and written by member name.
    ''' </summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="CRVS"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234")>  _
    Public Enum PrimaryType
        
        ''' <summary>
        ''' Home is 0 and Work is 1, so a default-valued field of this type is Home.
        ''' </summary>
        Home
        
        Work
    End Enum
    
    ''' <summary>
    ''' Yes-or-no choice mapped to the CRVS XML namespace and written as the text Yes or No.
    ''' </summary>
    <System.Serializable(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="CRVS"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234")>  _
    Public Enum YesNo
        
        ''' <summary>
        ''' Yes is declared first, so it is 0 and is the value of any YesNo field that was never
        ''' assigned.
        ''' </summary>
        Yes
        
        ''' <summary>
        ''' No is 1. Swapping the two members would change their numbers but not the XML text.
        ''' </summary>
        No
    End Enum
    
End Namespace
