' Client-side SOAP proxy for the CRApplicants service binding in namespace CRVS. It builds on
' SoapHttpClientProtocol, so each operation is sent as an HTTP SOAP request to Url. The
' constructor reads the endpoint from application settings. The shadowed Url and
' UseDefaultCredentials properties share one private flag: default credentials are switched on
' automatically for a local endpoint and switched off again when the endpoint moves away from it,
' unless a caller chose the credentials. Per-operation callback fields and Completed events
' support the asynchronous calling pattern.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Web.Services.WebServiceBindingAttribute(Name:="CRApplicantsSoap", [Namespace]:="CRVS")>  _
Partial Public Class CRApplicants
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Each operation gets its own SendOrPostCallback, a delegate type that a synchronization
    ''' context invokes for posted work. The constructor assigns none of them, so each starts as
    ''' Nothing.
    ''' </summary>
    Private GetApplicantByApplnumOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetApplicantByAbraEmpnoCoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetApplicantNumberByAbraEmpnoCoOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetApplicantNumberBySelfServiceLoginOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetApplicantByEmailOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetApplicantByEmailAndPasswordOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetApplicantsByStatusOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetApplnumsByStatusDateOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetApplicantsByReqOperationCompleted As System.Threading.SendOrPostCallback
    
    Private UpdateApplicantOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ChangeApplicantStatusOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ChangeApplicantRequisitionStatusOperationCompleted As System.Threading.SendOrPostCallback
    
    Private UpdateApplicantFieldOperationCompleted As System.Threading.SendOrPostCallback
    
    Private UpdateApplicationQuestionAnswerOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ResetApplicantPasswordOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ResetApplicantPasswordByEmailOperationCompleted As System.Threading.SendOrPostCallback
    
    Private UpdateApplicantEducationOperationCompleted As System.Threading.SendOrPostCallback
    
    Private UpdateApplicantPreviousEmploymentOperationCompleted As System.Threading.SendOrPostCallback
    
    Private UpdateApplicantSkillOperationCompleted As System.Threading.SendOrPostCallback
    
    Private UpdateApplicantSecurityClearanceOperationCompleted As System.Threading.SendOrPostCallback
    
    Private UpdateApplicantMilitaryHistoryOperationCompleted As System.Threading.SendOrPostCallback
    
    Private UpdateApplicantNoteOperationCompleted As System.Threading.SendOrPostCallback
    
    Private WithdrawOperationCompleted As System.Threading.SendOrPostCallback
    
    Private UpdateApplicantDisabilityStatusOperationCompleted As System.Threading.SendOrPostCallback
    
    Private AddApplicantOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' AddApplicant1 has a field separate from AddApplicant, so each of the two operation names
    ''' keeps its own completion callback.
    ''' </summary>
    Private AddApplicant1OperationCompleted As System.Threading.SendOrPostCallback
    
    Private AddApplicantRequisitionOperationCompleted As System.Threading.SendOrPostCallback
    
    Private AddApplicantEducationOperationCompleted As System.Threading.SendOrPostCallback
    
    Private AddApplicantPreviousEmploymentOperationCompleted As System.Threading.SendOrPostCallback
    
    Private AddApplicantSkillOperationCompleted As System.Threading.SendOrPostCallback
    
    Private AddApplicantSecurityClearanceOperationCompleted As System.Threading.SendOrPostCallback
    
    Private AddApplicantMilitaryHistoryOperationCompleted As System.Threading.SendOrPostCallback
    
    Private AddApplicantNoteOperationCompleted As System.Threading.SendOrPostCallback
    
    Private AddApplicantHistoryOperationCompleted As System.Threading.SendOrPostCallback
    
    Private DeleteApplicationQuestionOperationCompleted As System.Threading.SendOrPostCallback
    
    Private DeleteEducationOperationCompleted As System.Threading.SendOrPostCallback
    
    Private DeletePreviousEmploymentOperationCompleted As System.Threading.SendOrPostCallback
    
    Private DeleteSkillOperationCompleted As System.Threading.SendOrPostCallback
    
    Private DeleteMilitaryHistoryOperationCompleted As System.Threading.SendOrPostCallback
    
    Private DeleteSecurityClearanceOperationCompleted As System.Threading.SendOrPostCallback
    
    Private DeleteApplicantNoteOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetStatusesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetNoteTypesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetSecurityClearanceAgenciesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetSecurityClearanceTypesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetSchoolsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetMajorsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetDegreesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetSkillCategoriesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetSkillsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetReferralSourceCategoriesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetReferralSourcesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetEthnicOriginsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetStatesOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' True means the Url setter must leave UseDefaultCredentials alone. False, its initial value,
    ''' means the constructor enabled the credentials automatically for a local endpoint and the Url
    ''' setter may undo them.
    ''' </summary>
    Private useDefaultCredentialsSetExplicitly As Boolean
    
    Public Sub New()
        MyBase.New
        ' Assigning Me.Url rather than MyBase.Url runs the shadowed setter below. The flag is
        ' still False here, so that setter's test depends only on the base's current Url and the
        ' settings value.
        Me.Url = My.MySettings.Default.SageESSToCyraNorRemote_CRApplicants_CRApplicants
        ' A non-local endpoint is marked explicit at once, so later Url changes never touch its
        ' credentials.
        If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
            Me.UseDefaultCredentials = true
            ' This line must follow the previous one. The shadowed UseDefaultCredentials setter
            ' has just set the flag to True, and resetting it here marks the choice as automatic.
            ' Without it, moving Url from a local endpoint to a remote one would keep sending
            ' default credentials.
            Me.useDefaultCredentialsSetExplicitly = false
        Else
            Me.useDefaultCredentialsSetExplicitly = true
        End If
    End Sub
    
    ''' <summary>
    ''' Shadows hides the base Url, so only callers holding a CRApplicants reference run this
    ''' credential logic. A call through a SoapHttpClientProtocol reference reaches the base
    ''' property directly.
    ''' </summary>
    Public Shadows Property Url() As String
        Get
            Return MyBase.Url
        End Get
        Set
            ' All three conditions must hold: the current endpoint is local, credentials were set
            ' automatically, and the new endpoint is not local. For example, with a local settings
            ' Url, assigning a remote address switches default credentials off. If the caller had
            ' set UseDefaultCredentials itself, they stay unchanged. MyBase.Url is read before the
            ' assignment below, so the old endpoint is compared with the new one.
            If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                        AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                        AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                ' Writing the base property directly keeps the flag False, because the shadowed
                ' setter would mark the change as explicit.
                MyBase.UseDefaultCredentials = false
            End If
            MyBase.Url = value
        End Set
    End Property
    
    Public Shadows Property UseDefaultCredentials() As Boolean
        Get
            Return MyBase.UseDefaultCredentials
        End Get
        Set
            MyBase.UseDefaultCredentials = value
            ' Any write through this property, even of the current value, counts as explicit and
            ' stops the Url setter from changing credentials afterwards.
            Me.useDefaultCredentialsSetExplicitly = true
        End Set
    End Property
    
    ''' <summary>
    ''' Each operation has one Completed event, typed by its own handler delegate named after that
    ''' operation.
    ''' </summary>
    Public Event GetApplicantByApplnumCompleted As GetApplicantByApplnumCompletedEventHandler
    
    Public Event GetApplicantByAbraEmpnoCoCompleted As GetApplicantByAbraEmpnoCoCompletedEventHandler
    
    Public Event GetApplicantNumberByAbraEmpnoCoCompleted As GetApplicantNumberByAbraEmpnoCoCompletedEventHandler
    
    Public Event GetApplicantNumberBySelfServiceLoginCompleted As GetApplicantNumberBySelfServiceLoginCompletedEventHandler
    
    Public Event GetApplicantByEmailCompleted As GetApplicantByEmailCompletedEventHandler
    
    Public Event GetApplicantByEmailAndPasswordCompleted As GetApplicantByEmailAndPasswordCompletedEventHandler
    
    Public Event GetApplicantsByStatusCompleted As GetApplicantsByStatusCompletedEventHandler
    
    Public Event GetApplnumsByStatusDateCompleted As GetApplnumsByStatusDateCompletedEventHandler
    
    Public Event GetApplicantsByReqCompleted As GetApplicantsByReqCompletedEventHandler
    
    Public Event UpdateApplicantCompleted As UpdateApplicantCompletedEventHandler
    
End Class
