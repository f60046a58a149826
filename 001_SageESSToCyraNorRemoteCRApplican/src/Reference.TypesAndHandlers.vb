' Declares three enums that XmlSerializer maps into the CRVS namespace, a set of handler delegates
' for completed asynchronous operations, and the event-argument classes that carry each
' operation's outcome. When an operation finishes, the code that owns it builds one of these
' argument objects from an object array of results plus an exception, a cancelled flag and a user
' state. It then invokes the matching delegate with a sender and those arguments. A handler reads
' Result, which first rethrows any stored failure or cancellation and only then returns element
' zero of the array as a String. Each argument object keeps its own array and shares no state with
' the others, so a handler should inspect Error and Cancelled before touching Result.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' With the XmlType namespace CRVS, XmlSerializer writes and reads each member by its name, so Yes
''' travels as the text Yes. Renaming a member changes the XML that is produced and accepted, and a
''' name that matches no member fails deserialization. The underlying values are the VB defaults:
''' Yes is 0 and No is 1. PrimaryPhoneType and PrimaryType below follow the same pattern, with Home
''' as 0 in both.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="CRVS")>  _
Public Enum YesNo
    
    '''<remarks/>
    Yes
    
    '''<remarks/>
    No
End Enum

'''<remarks/>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="CRVS")>  _
Public Enum PrimaryPhoneType
    
    '''<remarks/>
    Home
    
    '''<remarks/>
    Work
    
    '''<remarks/>
    Cell
End Enum

'''<remarks/>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34234"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="CRVS")>  _
Public Enum PrimaryType
    
    '''<remarks/>
    Home
    
    '''<remarks/>
    Work
End Enum

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
Public Delegate Sub AddApplicant1CompletedEventHandler(ByVal sender As Object, ByVal e As AddApplicant1CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
Public Delegate Sub AddApplicantCompletedEventHandler(ByVal sender As Object, ByVal e As AddApplicantCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
Public Delegate Sub AddApplicantEducationCompletedEventHandler(ByVal sender As Object, ByVal e As AddApplicantEducationCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
Public Delegate Sub AddApplicantHistoryCompletedEventHandler(ByVal sender As Object, ByVal e As AddApplicantHistoryCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
Public Delegate Sub AddApplicantMilitaryHistoryCompletedEventHandler(ByVal sender As Object, ByVal e As AddApplicantMilitaryHistoryCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
Public Delegate Sub AddApplicantNoteCompletedEventHandler(ByVal sender As Object, ByVal e As AddApplicantNoteCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
Public Delegate Sub AddApplicantPreviousEmploymentCompletedEventHandler(ByVal sender As Object, ByVal e As AddApplicantPreviousEmploymentCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
Public Delegate Sub AddApplicantRequisitionCompletedEventHandler(ByVal sender As Object, ByVal e As AddApplicantRequisitionCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
Public Delegate Sub AddApplicantSecurityClearanceCompletedEventHandler(ByVal sender As Object, ByVal e As AddApplicantSecurityClearanceCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
Public Delegate Sub AddApplicantSkillCompletedEventHandler(ByVal sender As Object, ByVal e As AddApplicantSkillCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
Public Delegate Sub ChangeApplicantRequisitionStatusCompletedEventHandler(ByVal sender As Object, ByVal e As ChangeApplicantRequisitionStatusCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
Public Delegate Sub ChangeApplicantStatusCompletedEventHandler(ByVal sender As Object, ByVal e As ChangeApplicantStatusCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
Public Delegate Sub DeleteApplicantNoteCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteApplicantNoteCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class DeleteApplicantNoteCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the raw return values of the completed operation, and only element 0 is ever read, by
    ''' Result. The array is stored as given, so later writes into the caller's array stay visible
    ''' through Result.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend scope limits construction to code in the same assembly, so handlers elsewhere only
    ''' receive instances. The exception, cancelled flag and user state go to
    ''' AsyncCompletedEventArgs, which exposes them as Error, Cancelled and UserState.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        ' VB requires the base constructor call to be the first statement, so the inherited
        ' outcome state is set before the results field.
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' Throws before any value is returned. If Error is set, it throws a
            ' TargetInvocationException wrapping Error; otherwise, if Cancelled is True, it throws
            ' an InvalidOperationException. A failed or cancelled operation therefore never yields
            ' a Result.
            Me.RaiseExceptionIfNecessary
            ' CType from Object to String returns Nothing when element 0 is Nothing and converts
            ' primitives, so a boxed Integer 42 reads as "42". When this line is reached, an empty
            ' array raises IndexOutOfRangeException and a Nothing array raises
            ' NullReferenceException.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
Public Delegate Sub DeleteApplicationQuestionCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteApplicationQuestionCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
Public Delegate Sub DeleteEducationCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteEducationCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class DeleteEducationCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Set once in the constructor and never reassigned, so every read of Result indexes the same
    ''' array.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' When cancelled is True or an exception is passed, results is never indexed, because Result
    ''' throws first. Results may therefore be Nothing in those cases without causing a
    ''' NullReferenceException.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' Every read repeats this check, so reading Result twice after a failure throws twice.
            ' A handler that wants to branch without exceptions should test Error and Cancelled
            ' first.
            Me.RaiseExceptionIfNecessary
            ' Only the first element matters: results of {"ok", 3} gives "ok", and the 3 is
            ' ignored.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
Public Delegate Sub DeleteMilitaryHistoryCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteMilitaryHistoryCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class DeleteMilitaryHistoryCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    ''' <summary>
    ''' The userState value is passed through untouched, letting one handler tell apart several
    ''' operations started with different state objects.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' Error takes priority over Cancelled. With both an exception and cancelled True, the
            ' TargetInvocationException is thrown, and its InnerException holds the original
            ' exception.
            Me.RaiseExceptionIfNecessary
            ' The conversion runs on every read rather than once. An element with no conversion to
            ' String raises InvalidCastException here, after the outcome checks have passed.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
Public Delegate Sub DeletePreviousEmploymentCompletedEventHandler(ByVal sender As Object, ByVal e As DeletePreviousEmploymentCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class DeletePreviousEmploymentCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Typed as Object so the same shape can carry whatever the operation returned; a type is
    ''' applied only when Result converts element 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Nothing here validates results. An empty or Nothing array is accepted and only fails later,
    ''' when Result is read on a completion that has neither error nor cancellation.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' Reading Error, Cancelled or UserState directly never throws; only this property
            ' does, so those are the points where handlers should branch.
            Me.RaiseExceptionIfNecessary
            ' Example: results {Nothing} with no error and no cancellation yields Nothing, so
            ' callers should test for Nothing before using the text.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
Public Delegate Sub DeleteSecurityClearanceCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteSecurityClearanceCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class DeleteSecurityClearanceCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Private, with Result as its only reader, so outside code can reach only element 0 of this
    ''' array.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The four arguments arrive as results, exception, cancelled and userState, and the last three
    ''' are forwarded in the same order to the base constructor.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        ' Storing the array after MyBase.New means the inherited state is complete first, though
        ' nothing reads either until a handler runs.
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' With Error set, the thrown TargetInvocationException wraps it, so a handler catching
            ' here must look at InnerException for the original failure.
            Me.RaiseExceptionIfNecessary
            ' Example: results {"done"} on a clean completion returns "done" unchanged, because a
            ' String element is returned as is.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
Public Delegate Sub DeleteSkillCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteSkillCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class DeleteSkillCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Not exposed except through Result, so the array's length and any trailing elements are
    ''' invisible to handlers.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend access plus a ReadOnly Result mean a handler cannot change the recorded outcome after
    ''' construction. The exception is the array contents, which are shared through the stored
    ''' reference.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' DebuggerStepThrough on the class makes step-into skip this getter, so an exception
            ' thrown here appears at the handler line that read Result.
            Me.RaiseExceptionIfNecessary
            ' Element 0 is statically Object, so this conversion is decided at run time from the
            ' element's actual type, not at compile time.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
Public Delegate Sub GetApplicantByAbraEmpnoCoCompletedEventHandler(ByVal sender As Object, ByVal e As GetApplicantByAbraEmpnoCoCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
Public Delegate Sub GetApplicantByApplnumCompletedEventHandler(ByVal sender As Object, ByVal e As GetApplicantByApplnumCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
Public Delegate Sub GetApplicantByEmailCompletedEventHandler(ByVal sender As Object, ByVal e As GetApplicantByEmailCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
Public Delegate Sub GetApplicantByEmailAndPasswordCompletedEventHandler(ByVal sender As Object, ByVal e As GetApplicantByEmailAndPasswordCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
Public Delegate Sub GetApplicantNumberByAbraEmpnoCoCompletedEventHandler(ByVal sender As Object, ByVal e As GetApplicantNumberByAbraEmpnoCoCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
Public Delegate Sub GetApplicantNumberBySelfServiceLoginCompletedEventHandler(ByVal sender As Object, ByVal e As GetApplicantNumberBySelfServiceLoginCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
Public Delegate Sub GetApplicantsByReqCompletedEventHandler(ByVal sender As Object, ByVal e As GetApplicantsByReqCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
Public Delegate Sub GetApplicantsByStatusCompletedEventHandler(ByVal sender As Object, ByVal e As GetApplicantsByStatusCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
Public Delegate Sub GetApplnumsByStatusDateCompletedEventHandler(ByVal sender As Object, ByVal e As GetApplnumsByStatusDateCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
Public Delegate Sub GetApplicationQuestionsCompletedEventHandler(ByVal sender As Object, ByVal e As GetApplicationQuestionsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetApplicationQuestionsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' One array per instance; instances share an array only if their creator passes the same one
    ''' to each.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Construction never throws for a bad exception or missing results, because every check is
    ''' deferred to the Result getter.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' A cancelled completion produces InvalidOperationException here, even when index 0
            ' holds a usable value.
            Me.RaiseExceptionIfNecessary
            ' Example: results {"A", "B"} returns "A"; the second element cannot be reached
            ' through this class.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
Public Delegate Sub GetCountriesCompletedEventHandler(ByVal sender As Object, ByVal e As GetCountriesCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetCountriesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' The parentheses after the name make this a one-dimensional array of Object, so any mix of
    ''' element types is allowed.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' On a successful completion the exception argument is Nothing. A non-Nothing value makes
    ''' every later Result read throw, whatever results holds.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' The order matters: checking the outcome before indexing keeps a failed operation's
            ' missing or partial array from surfacing as an indexing error instead of the real
            ' failure.
            Me.RaiseExceptionIfNecessary
            ' A boxed Boolean True in element 0 converts to "True", so a non-string element still
            ' produces text rather than an error.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
Public Delegate Sub GetDegreesCompletedEventHandler(ByVal sender As Object, ByVal e As GetDegreesCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetDegreesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Element 0 carries the value handed to handlers; other indices are ignored by this class.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The cancelled flag is stored by the base class and exposed as Cancelled; this class adds no
    ''' state beyond the results array.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' Read Result only after confirming that Error is Nothing and Cancelled is False.
            ' Otherwise, wrap the read in a Try that catches TargetInvocationException and
            ' InvalidOperationException.
            Me.RaiseExceptionIfNecessary
            ' Example: results {Nothing, "x"} returns Nothing, because only index 0 is consulted.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
Public Delegate Sub GetEthnicOriginsCompletedEventHandler(ByVal sender As Object, ByVal e As GetEthnicOriginsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetEthnicOriginsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Stays the same after construction except through the shared reference; the class holds no
    ''' lock and performs no updates of its own.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The sender given to the handler delegate is separate from these arguments; only the outcome
    ''' and userState are carried here.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' An exception thrown by this check inside a handler propagates to whatever code
            ' invoked the handler, unless the handler catches it.
            Me.RaiseExceptionIfNecessary
            ' Returns Nothing when element 0 is Nothing, so a Nothing result and a missing value
            ' look the same to the handler.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
Public Delegate Sub GetMajorsCompletedEventHandler(ByVal sender As Object, ByVal e As GetMajorsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetMajorsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' This array is the only data the class adds to the base outcome, so only index 0 carries a
    ''' value to GetMajorsCompletedEventHandler subscribers.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Every argument is kept as passed, and no default is substituted for a Nothing exception,
    ''' results or userState.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' UserState stays readable even when this check throws, so a handler can still
            ' identify which operation failed.
            Me.RaiseExceptionIfNecessary
            ' If element 0 is already a String, the same string reference is returned, with no
            ' copy or trimming.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
Public Delegate Sub GetNoteTypesCompletedEventHandler(ByVal sender As Object, ByVal e As GetNoteTypesCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetNoteTypesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Holds the values that GetNoteTypesCompletedEventHandler subscribers reach through Result.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Callers outside the assembly cannot build this type, so handlers receive it only from the
    ''' code that raises the completion event.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' The base class decides what to throw from Error and Cancelled, so this getter adds
            ' no outcome logic of its own.
            Me.RaiseExceptionIfNecessary
            ' On a clean completion with results {"n"}, each read returns "n"; no caching is
            ' involved, so each read indexes the array again.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
Public Delegate Sub GetReferralSourceCategoriesCompletedEventHandler(ByVal sender As Object, ByVal e As GetReferralSourceCategoriesCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetReferralSourceCategoriesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Kept private so GetReferralSourceCategoriesCompletedEventHandler subscribers see only the
    ''' converted first element.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' A Nothing userState is valid and simply makes UserState return Nothing.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' Handlers that ignore Error and call Result directly get the failure as an exception
            ' here, not as a Nothing result.
            Me.RaiseExceptionIfNecessary
            ' The element is converted, not merely cast, so numeric or Boolean values become text
            ' instead of raising an error.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
Public Delegate Sub GetReferralSourcesCompletedEventHandler(ByVal sender As Object, ByVal e As GetReferralSourcesCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetReferralSourcesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' One array per completion event; it is never resized or cleared by this class.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Exception and cancellation are recorded before results, matching the order the base
    ''' constructor requires.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' Cancelled alone, with Error Nothing, leads to InvalidOperationException rather than
            ' TargetInvocationException.
            Me.RaiseExceptionIfNecessary
            ' Example: results {"r1"} returns "r1"; results {} reaches this line and raises
            ' IndexOutOfRangeException.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
Public Delegate Sub GetSchoolsCompletedEventHandler(ByVal sender As Object, ByVal e As GetSchoolsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetSchoolsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Only index 0 is read, so a producer may place extra values after it without affecting
    ''' handlers.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' No argument is copied; the array and the user state object are kept by reference.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' Stops a failed operation from returning a value at all, so handlers never see stale
            ' data from a partially filled array.
            Me.RaiseExceptionIfNecessary
            ' A String element comes back as is; a boxed Integer 7 comes back as "7".
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
Public Delegate Sub GetSecurityClearanceAgenciesCompletedEventHandler(ByVal sender As Object, ByVal e As GetSecurityClearanceAgenciesCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetSecurityClearanceAgenciesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Reached by handlers only through Result, which reads its first element.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Construction does no work beyond storing the arguments, so the cost of the outcome checks
    ''' falls on each Result read.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' After a failure this throws on each read, so repeated reads inside a loop will throw
            ' repeatedly.
            Me.RaiseExceptionIfNecessary
            ' Element 0 set to Nothing on success yields Nothing, not an exception.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
Public Delegate Sub GetSecurityClearanceTypesCompletedEventHandler(ByVal sender As Object, ByVal e As GetSecurityClearanceTypesCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetSecurityClearanceTypesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Unread until Result is accessed; an array that would fail indexing goes unnoticed if no
    ''' handler reads Result.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Takes the same four arguments in the same order as every other completion class here, so one
    ''' producer pattern fits all of them.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' Throwing here rather than returning Nothing keeps a failed operation distinguishable
            ' from a successful one whose value is Nothing.
            Me.RaiseExceptionIfNecessary
            ' For results {"x", Nothing}, the result is "x", and the trailing Nothing is never
            ' examined.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
Public Delegate Sub GetSkillCategoriesCompletedEventHandler(ByVal sender As Object, ByVal e As GetSkillCategoriesCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetSkillCategoriesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' The same single-array layout as the other argument classes, read only at index 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' Friend visibility keeps subscribers of GetSkillCategoriesCompletedEventHandler from
    ''' constructing their own instances.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' The original exception stays available through Error, and InnerException of the
            ' thrown wrapper holds the same exception.
            Me.RaiseExceptionIfNecessary
            ' Returns text only after the checks above pass, so reaching this line means Error is
            ' Nothing and Cancelled is False.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
Public Delegate Sub GetSkillsCompletedEventHandler(ByVal sender As Object, ByVal e As GetSkillsCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetSkillsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Stored by reference, so if the producer reuses one array for several completions, earlier
    ''' argument objects see the newest contents.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' No argument is checked for Nothing here, so every failure mode appears later, in Result.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' A handler can avoid this throw by reading Error first; reading Error never raises.
            Me.RaiseExceptionIfNecessary
            ' Element 0 holding a boxed Boolean False reads as "False".
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
Public Delegate Sub GetStatusesCompletedEventHandler(ByVal sender As Object, ByVal e As GetStatusesCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetStatusesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' Only the first slot of this array reaches GetStatusesCompletedEventHandler subscribers.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The userState object is forwarded unchanged and is returned by UserState for matching the
    ''' event to its request.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' Runs on each access, before any indexing, so outcome errors always take precedence
            ' over array errors.
            Me.RaiseExceptionIfNecessary
            ' With results {"s"} and a clean completion, this returns "s".
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
Public Delegate Sub GetStatesCompletedEventHandler(ByVal sender As Object, ByVal e As GetStatesCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class GetStatesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    ''' <summary>
    ''' The last argument class here, with the same layout: an Object array read only at index 0.
    ''' </summary>
    Private results() As Object
    
    ''' <summary>
    ''' The base class keeps the exception, cancellation flag and user state, and this class keeps
    ''' only the array.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' Either exception thrown here leaves the object unchanged, so a later read throws the
            ' same way again.
            Me.RaiseExceptionIfNecessary
            ' An element of a type with no String conversion raises InvalidCastException; Nothing
            ' in element 0 yields Nothing.
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
Public Delegate Sub ResetApplicantPasswordCompletedEventHandler(ByVal sender As Object, ByVal e As ResetApplicantPasswordCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
Public Delegate Sub ResetApplicantPasswordByEmailCompletedEventHandler(ByVal sender As Object, ByVal e As ResetApplicantPasswordByEmailCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
Public Delegate Sub UpdateApplicantCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateApplicantCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
Public Delegate Sub UpdateApplicantDisabilityStatusCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateApplicantDisabilityStatusCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
Public Delegate Sub UpdateApplicantEducationCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateApplicantEducationCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
Public Delegate Sub UpdateApplicantFieldCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateApplicantFieldCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
Public Delegate Sub UpdateApplicantMilitaryHistoryCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateApplicantMilitaryHistoryCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
Public Delegate Sub UpdateApplicantNoteCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateApplicantNoteCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
Public Delegate Sub UpdateApplicantPreviousEmploymentCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateApplicantPreviousEmploymentCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
Public Delegate Sub UpdateApplicantSecurityClearanceCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateApplicantSecurityClearanceCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
Public Delegate Sub UpdateApplicantSkillCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateApplicantSkillCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
Public Delegate Sub UpdateApplicationQuestionAnswerCompletedEventHandler(ByVal sender As Object, ByVal e As UpdateApplicationQuestionAnswerCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
Public Delegate Sub WithdrawCompletedEventHandler(ByVal sender As Object, ByVal e As WithdrawCompletedEventArgs)
