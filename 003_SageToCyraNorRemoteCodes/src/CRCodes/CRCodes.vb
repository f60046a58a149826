' Declares the client-side types for calling a remote code-table web service asynchronously:
' callback delegates for each operation's completion, the enumerations sent over XML as table and
' setting identifiers, and an event-arguments class that carries the outcome of a deactivation
' call. When a call completes, its raw result array and any error or cancellation are packed into
' the event arguments and passed to the matching delegate. The handler then reads Result, which
' raises any failure before returning the first array element as a string. Both enumerations
' travel as XML text in the CRVS namespace.
Option Strict On
Option Explicit On


Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace CRCodes

    ''' <summary>
    ''' Each CompletedEventHandler delegate receives the sender and a typed event-arguments object
    ''' once the matching asynchronous operation finishes, so handlers for different operations
    ''' cannot be mixed up.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub AddCodeCompletedEventHandler(ByVal sender As Object, ByVal e As AddCodeCompletedEventArgs)

    ''' <summary>
    ''' XmlSerializer writes enum members by name, so renaming a member changes the text exchanged
    ''' with the service, while reordering members does not.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="CRVS")>  _
    Public Enum CRSetting

        ValidateDegree

        ValidateMajor

        ValidateSchool
    End Enum

    ''' <summary>
    ''' The same name-based XML mapping in the CRVS namespace applies here, and a table name
    ''' returned by the service that is not listed makes deserialization throw.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="CRVS")>  _
    Public Enum CRTableCode

        ApplicantNoteType

        RequisitionNoteType

        ApplicantAttachmentType

        RequisitionAttachmentType

        PositionDesired

        ReferralSource

        ReferralCategory

        RequisitionType

        Skill

        USState

        FTPT

        RequisitionReason

        ReqFunctionalTitle

        SkillCategory

        RequisitionStatus

        Country

        ReqCostItem

        ApplicantStatus

        Degree

        Major

        School

        EEOClass

        EthnicOrigin

        OrgLevel1

        OrgLevel2

        OrgLevel3

        OrgLevel4

        OrgLevel5

        SecurityClearanceAgency

        SecurityClearanceType

        AppMisc1

        AppMisc2

        AppMisc3

        AppMisc4

        AppMisc5

        AppMisc6

        AppMisc7

        AppMisc8

        AppMisc9

        AppMisc10

        AppMisc11

        AppMisc12

        AppMisc13

        AppMisc14

        AppMisc15

        AppMisc16

        AppMisc17

        AppMisc18

        AppMisc19

        AppMisc20

        ReqMisc1

        ReqMisc2

        ReqMisc3

        ReqMisc4

        ReqMisc5

        ReqMisc6

        ReqMisc7

        ReqMisc8

        ReqMisc9

        ReqMisc10

        ReqMisc11

        ReqMisc12

        ReqMisc13

        ReqMisc14

        ReqMisc15

        ReqMisc16

        ReqMisc17

        ReqMisc18

        ReqMisc19

        ReqMisc20
    End Enum

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub CodeExistsCompletedEventHandler(ByVal sender As Object, ByVal e As CodeExistsCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub DeactivateCodeCompletedEventHandler(ByVal sender As Object, ByVal e As DeactivateCodeCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub DeleteCodeCompletedEventHandler(ByVal sender As Object, ByVal e As DeleteCodeCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub EditCodeCompletedEventHandler(ByVal sender As Object, ByVal e As EditCodeCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub GetCodeDescriptionCompletedEventHandler(ByVal sender As Object, ByVal e As GetCodeDescriptionCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub GetSettingCompletedEventHandler(ByVal sender As Object, ByVal e As GetSettingCompletedEventArgs)

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408")>  _
    Public Delegate Sub GetTablesCompletedEventHandler(ByVal sender As Object, ByVal e As GetTablesCompletedEventArgs)

    ''' <summary>
    ''' Wraps the outcome of a completed deactivation call so the handler gets a typed string
    ''' instead of the raw object array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class DeactivateCodeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Holds the raw values returned by the service call, of which only element 0 is read.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' Only code in the same assembly can build these. The base class keeps the exception,
        ''' cancellation flag and caller's state token for later checks and for UserState.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As String
            Get
                ' When the call failed, this throws a TargetInvocationException wrapping the
                ' error; when it was cancelled, it throws an InvalidOperationException. Either way
                ' a failure is never mistaken for a Nothing result.
                Me.RaiseExceptionIfNecessary
                ' Option Strict requires this explicit cast. A Nothing element yields Nothing, and
                ' a non-string element throws InvalidCastException.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
End Namespace
