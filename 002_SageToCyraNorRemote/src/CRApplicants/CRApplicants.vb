Option Strict Off
Option Explicit On


Namespace CRApplicants
    
    ''' <summary>
    ''' SOAP 1.1 client for binding "CRApplicantsSoap" in XML namespace "CRVS". Every operation
    ''' comes as a blocking function, two async overloads, a private completion callback and a
    ''' public Completed event. Every reply is one string, and the Auth value is always the last
    ''' request argument. Option Strict Off at the top of the file lets callers pass mismatched
    ''' types; these are converted implicitly, or fail at run time, rather than being rejected at
    ''' compile time.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.18408"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="CRApplicantsSoap", [Namespace]:="CRVS")>  _
    Public Class CRApplicants
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' One cached callback per operation, created on that operation's first async call and then
        ''' reused. Every call of the same operation shares it, so their results can be told apart
        ''' only by userState.
        ''' </summary>
        Private GetApplicantByApplnumOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Delegate handed to InvokeAsync by GetApplicantByAbraEmpnoCoAsync; it targets
        ''' OnGetApplicantByAbraEmpnoCoOperationCompleted and stays Nothing until the first async
        ''' lookup by that key pair.
        ''' </summary>
        Private GetApplicantByAbraEmpnoCoOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached by GetApplicantNumberByAbraEmpnoCoAsync. It is a separate delegate from the
        ''' full-record lookup above, so the number lookup completes through its own callback and
        ''' event.
        ''' </summary>
        Private GetApplicantNumberByAbraEmpnoCoOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Assigned on the first call of GetApplicantNumberBySelfServiceLoginAsync. No member of
        ''' this class resets it, so one delegate serves that operation for the life of the client.
        ''' </summary>
        Private GetApplicantNumberBySelfServiceLoginOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Backs GetApplicantByEmailAsync; its target raises GetApplicantByEmailCompleted.
        ''' </summary>
        Private GetApplicantByEmailOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Backs GetApplicantByEmailAndPasswordAsync. Kept apart from the email-only callback, so
        ''' the two lookups report to different events.
        ''' </summary>
        Private GetApplicantByEmailAndPasswordOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Backs GetApplicantsByStatusAsync; created on first use and read again on every later
        ''' status-list query.
        ''' </summary>
        Private GetApplicantsByStatusOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Backs GetApplnumsByStatusDateAsync; its target wraps completions in
        ''' GetApplnumsByStatusDateCompletedEventArgs.
        ''' </summary>
        Private GetApplnumsByStatusDateOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Backs GetApplicantsByReqAsync. The only assignment happens in that method's userState
        ''' overload.
        ''' </summary>
        Private GetApplicantsByReqOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Backs the userState overload of UpdateApplicantAsync, which is the only place that
        ''' assigns it.
        ''' </summary>
        Private UpdateApplicantOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Backs ChangeApplicantStatusAsync. It is distinct from the requisition-level status
        ''' callback below, so the two kinds of status change raise different events.
        ''' </summary>
        Private ChangeApplicantStatusOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Backs ChangeApplicantRequisitionStatusAsync and leads to
        ''' ChangeApplicantRequisitionStatusCompleted.
        ''' </summary>
        Private ChangeApplicantRequisitionStatusOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Backs UpdateApplicantFieldAsync; created lazily in the same way as its neighbours.
        ''' </summary>
        Private UpdateApplicantFieldOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Backs UpdateApplicationQuestionAnswerAsync; its target raises
        ''' UpdateApplicationQuestionAnswerCompleted.
        ''' </summary>
        Private UpdateApplicationQuestionAnswerOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Backs ResetApplicantPasswordAsync, the reset keyed by applicant number.
        ''' </summary>
        Private ResetApplicantPasswordOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Backs ResetApplicantPasswordByEmailAsync. A reset started by email reports through its
        ''' own event, not through ResetApplicantPasswordCompleted.
        ''' </summary>
        Private ResetApplicantPasswordByEmailOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Backs UpdateApplicantEducationAsync; its target raises
        ''' UpdateApplicantEducationCompleted.
        ''' </summary>
        Private UpdateApplicantEducationOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Backs UpdateApplicantPreviousEmploymentAsync.
        ''' </summary>
        Private UpdateApplicantPreviousEmploymentOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Backs UpdateApplicantSkillAsync; its target raises UpdateApplicantSkillCompleted.
        ''' </summary>
        Private UpdateApplicantSkillOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Backs UpdateApplicantSecurityClearanceAsync, which is separate from the add operation's
        ''' callback even though both touch clearance rows.
        ''' </summary>
        Private UpdateApplicantSecurityClearanceOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Backs UpdateApplicantMilitaryHistoryAsync.
        ''' </summary>
        Private UpdateApplicantMilitaryHistoryOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Backs UpdateApplicantNoteAsync; its target raises UpdateApplicantNoteCompleted.
        ''' </summary>
        Private UpdateApplicantNoteOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Backs WithdrawAsync; its target raises WithdrawCompleted.
        ''' </summary>
        Private WithdrawOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Backs UpdateApplicantDisabilityStatusAsync.
        ''' </summary>
        Private UpdateApplicantDisabilityStatusOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Backs AddApplicantAsync, the variant that carries DesiredSalary; its target raises
        ''' AddApplicantCompleted.
        ''' </summary>
        Private AddApplicantOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Backs AddApplicant1Async, the variant without DesiredSalary. Because it has its own
        ''' delegate, the two add variants never share a completion path.
        ''' </summary>
        Private AddApplicant1OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Backs AddApplicantRequisitionAsync; its target raises AddApplicantRequisitionCompleted.
        ''' </summary>
        Private AddApplicantRequisitionOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Backs AddApplicantEducationAsync.
        ''' </summary>
        Private AddApplicantEducationOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Backs AddApplicantPreviousEmploymentAsync.
        ''' </summary>
        Private AddApplicantPreviousEmploymentOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Backs AddApplicantSkillAsync; its target raises AddApplicantSkillCompleted.
        ''' </summary>
        Private AddApplicantSkillOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Backs AddApplicantSecurityClearanceAsync.
        ''' </summary>
        Private AddApplicantSecurityClearanceOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Backs AddApplicantMilitaryHistoryAsync.
        ''' </summary>
        Private AddApplicantMilitaryHistoryOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Backs AddApplicantNoteAsync; its target raises AddApplicantNoteCompleted.
        ''' </summary>
        Private AddApplicantNoteOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Backs AddApplicantHistoryAsync.
        ''' </summary>
        Private AddApplicantHistoryOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Backs DeleteApplicationQuestionAsync, the one delete that also takes an applicant
        ''' number.
        ''' </summary>
        Private DeleteApplicationQuestionOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Backs DeleteEducationAsync; its target raises DeleteEducationCompleted.
        ''' </summary>
        Private DeleteEducationOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Backs DeletePreviousEmploymentAsync.
        ''' </summary>
        Private DeletePreviousEmploymentOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Backs DeleteSkillAsync.
        ''' </summary>
        Private DeleteSkillOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Backs DeleteMilitaryHistoryAsync.
        ''' </summary>
        Private DeleteMilitaryHistoryOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Backs DeleteSecurityClearanceAsync.
        ''' </summary>
        Private DeleteSecurityClearanceOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Backs DeleteApplicantNoteAsync; its target raises DeleteApplicantNoteCompleted.
        ''' </summary>
        Private DeleteApplicantNoteOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Backs GetStatusesAsync, the first of the Auth-only lookup lists.
        ''' </summary>
        Private GetStatusesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Backs GetNoteTypesAsync.
        ''' </summary>
        Private GetNoteTypesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Backs GetSecurityClearanceAgenciesAsync.
        ''' </summary>
        Private GetSecurityClearanceAgenciesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Backs GetSecurityClearanceTypesAsync.
        ''' </summary>
        Private GetSecurityClearanceTypesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Backs GetSchoolsAsync.
        ''' </summary>
        Private GetSchoolsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Backs GetMajorsAsync.
        ''' </summary>
        Private GetMajorsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Backs GetDegreesAsync.
        ''' </summary>
        Private GetDegreesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Backs GetSkillCategoriesAsync, whose Auth argument is typed Object rather than String.
        ''' </summary>
        Private GetSkillCategoriesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Backs GetSkillsAsync.
        ''' </summary>
        Private GetSkillsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Backs GetReferralSourceCategoriesAsync, the other lookup whose Auth is typed Object.
        ''' </summary>
        Private GetReferralSourceCategoriesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Backs GetReferralSourcesAsync.
        ''' </summary>
        Private GetReferralSourcesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Backs GetEthnicOriginsAsync.
        ''' </summary>
        Private GetEthnicOriginsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Backs GetStatesAsync.
        ''' </summary>
        Private GetStatesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Backs GetCountriesAsync.
        ''' </summary>
        Private GetCountriesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Backs GetApplicationQuestionsAsync, the last cached callback; its target raises
        ''' GetApplicationQuestionsCompleted.
        ''' </summary>
        Private GetApplicationQuestionsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' False only while default credentials were turned on by the constructor for a local
        ''' address and no caller has written UseDefaultCredentials since. The Url setter reads it
        ''' to decide whether it may clear those credentials.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        ''' <summary>
        ''' The endpoint comes from application settings. A local address (localhost, port 1024 or
        ''' above) gets Windows default credentials automatically; any other address gets none
        ''' unless a caller sets them.
        ''' </summary>
        Public Sub New()
            ' Runs the base SoapHttpClientProtocol setup first, so the shadowing Url setter on the
            ' next line works against an initialised base object.
            MyBase.New
            ' Goes through the shadowing Url setter, which can only clear credentials.
            ' UseDefaultCredentials has not been turned on yet at this point, so nothing changes
            ' except the address.
            Me.Url = My.MySettings.Default.SageToCyraNorRemote_CRApplicants_CRApplicants
            ' Me.Url reads back the address just stored. A settings value that System.Uri cannot
            ' parse makes this test throw, so such a value makes the client fail during
            ' construction rather than on its first call.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                ' This write goes through the shadowing property, which marks it as explicit. The
                ' next line must come after it to undo that mark; swapping the two lines would
                ' leave the flag true and stop a later remote Url from clearing these credentials.
                Me.UseDefaultCredentials = true
                ' With the flag false, a later move to a remote address through the shadowing Url
                ' setter turns these credentials off again.
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' A remote starting address marks credentials as a settled choice even though
                ' nobody set them. Later Url changes on this object therefore never touch
                ' UseDefaultCredentials, not even a move to a local address.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Shadows the base Url so that moving from a local address to a remote one can drop the
        ''' default credentials the constructor turned on. Shadows is not virtual: code that holds
        ''' this object as SoapHttpClientProtocol, or through any base type, calls the base Url
        ''' directly and skips this check.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                ' Returns the stored base value unchanged. Reading through Me.Url or MyBase.Url
                ' gives the same string; the two differ only on the write path.
                Return MyBase.Url
            End Get
            Set
                ' Reads MyBase.Url before it is replaced, so this test must stay ahead of the
                ' assignment below. All three conditions are needed: the old address is local, no
                ' caller has written UseDefaultCredentials, and the new address is not local.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' Writes the base property, not the shadowing one, so the explicit-choice flag
                    ' stays false. Credentials are not switched back on if the address later
                    ' returns to a local one; only the constructor ever turns them on.
                    MyBase.UseDefaultCredentials = false
                End If
                ' The new address is stored whether or not credentials were changed. A value the
                ' Uri constructor rejects never gets here, because the check above throws first.
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Shadows the base property so that any write by a caller, true or false, counts as an
        ''' explicit choice and stops the Url setter from overriding it. As with Url, a write
        ''' through a base-type reference skips this.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                ' Reads straight from the base class, so the value reflects writes made through
                ' either this property or the Url setter.
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                ' The value is stored before the flag is set, and the flag is set whatever the
                ' value is. Writing True when it is already True still counts as an explicit
                ' choice.
                MyBase.UseDefaultCredentials = value
                ' Nothing sets this flag back to false, so after one write the Url setter leaves
                ' UseDefaultCredentials alone for the rest of the object's life.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        ''' <summary>
        ''' Each Completed event is raised from the matching private callback below. If no handler
        ''' is attached, the outcome of an async call, including its error, is dropped without
        ''' notice.
        ''' </summary>
        Public Event GetApplicantByApplnumCompleted As GetApplicantByApplnumCompletedEventHandler
        
        ''' <summary>
        ''' Raised only from OnGetApplicantByAbraEmpnoCoOperationCompleted, so only
        ''' GetApplicantByAbraEmpnoCoAsync leads here; the blocking GetApplicantByAbraEmpnoCo
        ''' returns its result directly and raises nothing.
        ''' </summary>
        Public Event GetApplicantByAbraEmpnoCoCompleted As GetApplicantByAbraEmpnoCoCompletedEventHandler
        
        ''' <summary>
        ''' Raised for GetApplicantNumberByAbraEmpnoCoAsync completions, including failed and
        ''' cancelled ones.
        ''' </summary>
        Public Event GetApplicantNumberByAbraEmpnoCoCompleted As GetApplicantNumberByAbraEmpnoCoCompletedEventHandler
        
        ''' <summary>
        ''' Raised for GetApplicantNumberBySelfServiceLoginAsync completions; attach the handler
        ''' before starting the call, or the outcome is dropped.
        ''' </summary>
        Public Event GetApplicantNumberBySelfServiceLoginCompleted As GetApplicantNumberBySelfServiceLoginCompletedEventHandler
        
        ''' <summary>
        ''' Raised for GetApplicantByEmailAsync completions.
        ''' </summary>
        Public Event GetApplicantByEmailCompleted As GetApplicantByEmailCompletedEventHandler
        
        ''' <summary>
        ''' Raised for GetApplicantByEmailAndPasswordAsync completions; the email-only lookup does
        ''' not raise this one.
        ''' </summary>
        Public Event GetApplicantByEmailAndPasswordCompleted As GetApplicantByEmailAndPasswordCompletedEventHandler
        
        ''' <summary>
        ''' Raised for GetApplicantsByStatusAsync completions.
        ''' </summary>
        Public Event GetApplicantsByStatusCompleted As GetApplicantsByStatusCompletedEventHandler
        
        ''' <summary>
        ''' Raised for GetApplnumsByStatusDateAsync completions.
        ''' </summary>
        Public Event GetApplnumsByStatusDateCompleted As GetApplnumsByStatusDateCompletedEventHandler
        
        ''' <summary>
        ''' Raised for GetApplicantsByReqAsync completions.
        ''' </summary>
        Public Event GetApplicantsByReqCompleted As GetApplicantsByReqCompletedEventHandler
        
        ''' <summary>
        ''' Raised for UpdateApplicantAsync completions; the blocking UpdateApplicant does not raise
        ''' it.
        ''' </summary>
        Public Event UpdateApplicantCompleted As UpdateApplicantCompletedEventHandler
        
        ''' <summary>
        ''' Raised for ChangeApplicantStatusAsync completions only, not for the requisition-level
        ''' change.
        ''' </summary>
        Public Event ChangeApplicantStatusCompleted As ChangeApplicantStatusCompletedEventHandler
        
        ''' <summary>
        ''' Raised for ChangeApplicantRequisitionStatusAsync completions.
        ''' </summary>
        Public Event ChangeApplicantRequisitionStatusCompleted As ChangeApplicantRequisitionStatusCompletedEventHandler
        
        ''' <summary>
        ''' Raised for UpdateApplicantFieldAsync completions.
        ''' </summary>
        Public Event UpdateApplicantFieldCompleted As UpdateApplicantFieldCompletedEventHandler
        
        ''' <summary>
        ''' Raised for UpdateApplicationQuestionAnswerAsync completions.
        ''' </summary>
        Public Event UpdateApplicationQuestionAnswerCompleted As UpdateApplicationQuestionAnswerCompletedEventHandler
        
        ''' <summary>
        ''' Raised for ResetApplicantPasswordAsync completions.
        ''' </summary>
        Public Event ResetApplicantPasswordCompleted As ResetApplicantPasswordCompletedEventHandler
        
        ''' <summary>
        ''' Raised for ResetApplicantPasswordByEmailAsync completions.
        ''' </summary>
        Public Event ResetApplicantPasswordByEmailCompleted As ResetApplicantPasswordByEmailCompletedEventHandler
        
        ''' <summary>
        ''' Raised for UpdateApplicantEducationAsync completions.
        ''' </summary>
        Public Event UpdateApplicantEducationCompleted As UpdateApplicantEducationCompletedEventHandler
        
        ''' <summary>
        ''' Raised for UpdateApplicantPreviousEmploymentAsync completions.
        ''' </summary>
        Public Event UpdateApplicantPreviousEmploymentCompleted As UpdateApplicantPreviousEmploymentCompletedEventHandler
        
        ''' <summary>
        ''' Raised for UpdateApplicantSkillAsync completions.
        ''' </summary>
        Public Event UpdateApplicantSkillCompleted As UpdateApplicantSkillCompletedEventHandler
        
        ''' <summary>
        ''' Raised for UpdateApplicantSecurityClearanceAsync completions.
        ''' </summary>
        Public Event UpdateApplicantSecurityClearanceCompleted As UpdateApplicantSecurityClearanceCompletedEventHandler
        
        ''' <summary>
        ''' Raised for UpdateApplicantMilitaryHistoryAsync completions.
        ''' </summary>
        Public Event UpdateApplicantMilitaryHistoryCompleted As UpdateApplicantMilitaryHistoryCompletedEventHandler
        
        ''' <summary>
        ''' Raised for UpdateApplicantNoteAsync completions.
        ''' </summary>
        Public Event UpdateApplicantNoteCompleted As UpdateApplicantNoteCompletedEventHandler
        
        ''' <summary>
        ''' Raised for WithdrawAsync completions.
        ''' </summary>
        Public Event WithdrawCompleted As WithdrawCompletedEventHandler
        
        ''' <summary>
        ''' Raised for UpdateApplicantDisabilityStatusAsync completions.
        ''' </summary>
        Public Event UpdateApplicantDisabilityStatusCompleted As UpdateApplicantDisabilityStatusCompletedEventHandler
        
        ''' <summary>
        ''' Raised for AddApplicantAsync, the DesiredSalary variant; completions of
        ''' AddApplicant1Async go to the next event instead.
        ''' </summary>
        Public Event AddApplicantCompleted As AddApplicantCompletedEventHandler
        
        ''' <summary>
        ''' Raised for AddApplicant1Async, the variant without DesiredSalary. A handler that watches
        ''' all adds must subscribe to both this event and AddApplicantCompleted.
        ''' </summary>
        Public Event AddApplicant1Completed As AddApplicant1CompletedEventHandler
        
        ''' <summary>
        ''' Raised for AddApplicantRequisitionAsync completions.
        ''' </summary>
        Public Event AddApplicantRequisitionCompleted As AddApplicantRequisitionCompletedEventHandler
        
        ''' <summary>
        ''' Raised for AddApplicantEducationAsync completions.
        ''' </summary>
        Public Event AddApplicantEducationCompleted As AddApplicantEducationCompletedEventHandler
        
        ''' <summary>
        ''' Raised for AddApplicantPreviousEmploymentAsync completions.
        ''' </summary>
        Public Event AddApplicantPreviousEmploymentCompleted As AddApplicantPreviousEmploymentCompletedEventHandler
        
        ''' <summary>
        ''' Raised for AddApplicantSkillAsync completions.
        ''' </summary>
        Public Event AddApplicantSkillCompleted As AddApplicantSkillCompletedEventHandler
        
        ''' <summary>
        ''' Raised for AddApplicantSecurityClearanceAsync completions.
        ''' </summary>
        Public Event AddApplicantSecurityClearanceCompleted As AddApplicantSecurityClearanceCompletedEventHandler
        
        ''' <summary>
        ''' Raised for AddApplicantMilitaryHistoryAsync completions.
        ''' </summary>
        Public Event AddApplicantMilitaryHistoryCompleted As AddApplicantMilitaryHistoryCompletedEventHandler
        
        ''' <summary>
        ''' Raised for AddApplicantNoteAsync completions.
        ''' </summary>
        Public Event AddApplicantNoteCompleted As AddApplicantNoteCompletedEventHandler
        
        ''' <summary>
        ''' Raised for AddApplicantHistoryAsync completions.
        ''' </summary>
        Public Event AddApplicantHistoryCompleted As AddApplicantHistoryCompletedEventHandler
        
        ''' <summary>
        ''' Raised for DeleteApplicationQuestionAsync completions.
        ''' </summary>
        Public Event DeleteApplicationQuestionCompleted As DeleteApplicationQuestionCompletedEventHandler
        
        ''' <summary>
        ''' Raised for DeleteEducationAsync completions.
        ''' </summary>
        Public Event DeleteEducationCompleted As DeleteEducationCompletedEventHandler
        
        ''' <summary>
        ''' Raised for DeletePreviousEmploymentAsync completions.
        ''' </summary>
        Public Event DeletePreviousEmploymentCompleted As DeletePreviousEmploymentCompletedEventHandler
        
        ''' <summary>
        ''' Raised for DeleteSkillAsync completions.
        ''' </summary>
        Public Event DeleteSkillCompleted As DeleteSkillCompletedEventHandler
        
        ''' <summary>
        ''' Raised for DeleteMilitaryHistoryAsync completions.
        ''' </summary>
        Public Event DeleteMilitaryHistoryCompleted As DeleteMilitaryHistoryCompletedEventHandler
        
        ''' <summary>
        ''' Raised for DeleteSecurityClearanceAsync completions.
        ''' </summary>
        Public Event DeleteSecurityClearanceCompleted As DeleteSecurityClearanceCompletedEventHandler
        
        ''' <summary>
        ''' Raised for DeleteApplicantNoteAsync completions.
        ''' </summary>
        Public Event DeleteApplicantNoteCompleted As DeleteApplicantNoteCompletedEventHandler
        
        ''' <summary>
        ''' Raised for GetStatusesAsync completions.
        ''' </summary>
        Public Event GetStatusesCompleted As GetStatusesCompletedEventHandler
        
        ''' <summary>
        ''' Raised for GetNoteTypesAsync completions.
        ''' </summary>
        Public Event GetNoteTypesCompleted As GetNoteTypesCompletedEventHandler
        
        ''' <summary>
        ''' Raised for GetSecurityClearanceAgenciesAsync completions.
        ''' </summary>
        Public Event GetSecurityClearanceAgenciesCompleted As GetSecurityClearanceAgenciesCompletedEventHandler
        
        ''' <summary>
        ''' Raised for GetSecurityClearanceTypesAsync completions.
        ''' </summary>
        Public Event GetSecurityClearanceTypesCompleted As GetSecurityClearanceTypesCompletedEventHandler
        
        ''' <summary>
        ''' Raised for GetSchoolsAsync completions.
        ''' </summary>
        Public Event GetSchoolsCompleted As GetSchoolsCompletedEventHandler
        
        ''' <summary>
        ''' Raised for GetMajorsAsync completions.
        ''' </summary>
        Public Event GetMajorsCompleted As GetMajorsCompletedEventHandler
        
        ''' <summary>
        ''' Raised for GetDegreesAsync completions.
        ''' </summary>
        Public Event GetDegreesCompleted As GetDegreesCompletedEventHandler
        
        ''' <summary>
        ''' Raised for GetSkillCategoriesAsync completions.
        ''' </summary>
        Public Event GetSkillCategoriesCompleted As GetSkillCategoriesCompletedEventHandler
        
        ''' <summary>
        ''' Raised for GetSkillsAsync completions.
        ''' </summary>
        Public Event GetSkillsCompleted As GetSkillsCompletedEventHandler
        
        ''' <summary>
        ''' Raised for GetReferralSourceCategoriesAsync completions.
        ''' </summary>
        Public Event GetReferralSourceCategoriesCompleted As GetReferralSourceCategoriesCompletedEventHandler
        
        ''' <summary>
        ''' Raised for GetReferralSourcesAsync completions.
        ''' </summary>
        Public Event GetReferralSourcesCompleted As GetReferralSourcesCompletedEventHandler
        
        ''' <summary>
        ''' Raised for GetEthnicOriginsAsync completions.
        ''' </summary>
        Public Event GetEthnicOriginsCompleted As GetEthnicOriginsCompletedEventHandler
        
        ''' <summary>
        ''' Raised for GetStatesAsync completions.
        ''' </summary>
        Public Event GetStatesCompleted As GetStatesCompletedEventHandler
        
        ''' <summary>
        ''' Raised for GetCountriesAsync completions.
        ''' </summary>
        Public Event GetCountriesCompleted As GetCountriesCompletedEventHandler
        
        ''' <summary>
        ''' Raised for GetApplicationQuestionsAsync completions, the last event of the class.
        ''' </summary>
        Public Event GetApplicationQuestionsCompleted As GetApplicationQuestionsCompletedEventHandler
        
        ''' <summary>
        ''' This attribute fixes the SOAP action and the element names: literal use, with parameters
        ''' wrapped in an element named after the method. Renaming the method or a parameter, or
        ''' reordering parameters, changes the XML the service receives. Applnum is an Integer here,
        ''' while the other operations take it as a String.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("CRVS/GetApplicantByApplnum", RequestNamespace:="CRVS", ResponseNamespace:="CRVS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetApplicantByApplnum(ByVal Applnum As Integer, ByVal Auth As String) As String
            ' Invoke finds the operation by this method name and writes the array entries in the
            ' order of the declared parameters. A SOAP fault surfaces as SoapException and a
            ' transport failure as WebException; both are thrown on the calling thread.
            Dim results() As Object = Me.Invoke("GetApplicantByApplnum", New Object() {Applnum, Auth})
            ' results(0) is the single return element. If the reply leaves it out, this is
            ' Nothing, and CType passes Nothing through rather than throwing.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Uses Nothing as userState, so the handler cannot tell this call apart from other calls
        ''' of the same operation.
        ''' </summary>
        Public Overloads Sub GetApplicantByApplnumAsync(ByVal Applnum As Integer, ByVal Auth As String)
            ' Applnum arrives here already as an Integer. With Option Strict Off, a caller passing
            ' "42" gets 42, while "4x" throws InvalidCastException and "3000000000" throws
            ' OverflowException, both before any request is built.
            Me.GetApplicantByApplnumAsync(Applnum, Auth, Nothing)
        End Sub
        
        ''' <summary>
        ''' A non-null userState must be unique among calls still running on this instance;
        ''' InvokeAsync throws ArgumentException on a repeat. The completion is posted through the
        ''' synchronization context current when the call starts, so in a UI thread the event
        ''' handler runs on that thread.
        ''' </summary>
        Public Overloads Sub GetApplicantByApplnumAsync(ByVal Applnum As Integer, ByVal Auth As String, ByVal userState As Object)
            ' Lazy and unlocked. Two threads racing here each store an equivalent delegate to the
            ' same method, so the result is the same either way.
            If (Me.GetApplicantByApplnumOperationCompleted Is Nothing) Then
                ' The delegate is stored so that later calls skip this step. Nothing in the class
                ' sets the field back to Nothing.
                Me.GetApplicantByApplnumOperationCompleted = AddressOf Me.OnGetApplicantByApplnumOperationCompleted
            End If
            ' Returns at once. The result, an error or a cancellation arrives only through the
            ' callback passed here.
            Me.InvokeAsync("GetApplicantByApplnum", New Object() {Applnum, Auth}, Me.GetApplicantByApplnumOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' InvokeAsync hands this callback an InvokeCompletedEventArgs, so the cast below does not
        ''' fail for calls started by this class.
        ''' </summary>
        Private Sub OnGetApplicantByApplnumOperationCompleted(ByVal arg As Object)
            ' Reads as Not (event Is Nothing); the hidden ...Event field is the event's backing
            ' delegate. The check skips building event arguments when no handler is attached.
            If (Not (Me.GetApplicantByApplnumCompletedEvent) Is Nothing) Then
                ' The four values read from invokeArgs below come from this cast. Because the
                ' handler check above runs first, nothing is read when nobody is listening.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed on unchanged; an error is
                ' reported to the handler here, not thrown.
                RaiseEvent GetApplicantByApplnumCompleted(Me, New GetApplicantByApplnumCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Looks up an applicant by the Empno and Company pair. Both are sent as given, Nothing
        ''' included; no trimming or checks happen on this side.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("CRVS/GetApplicantByAbraEmpnoCo", RequestNamespace:="CRVS", ResponseNamespace:="CRVS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetApplicantByAbraEmpnoCo(ByVal Empno As String, ByVal Company As String, ByVal Auth As String) As String
            ' Positional: Empno, then Company, then Auth, matching the declaration.
            Dim results() As Object = Me.Invoke("GetApplicantByAbraEmpnoCo", New Object() {Empno, Company, Auth})
            ' A reply without the return element gives Nothing here, so callers must test for
            ' Nothing before calling string members such as Length or Trim.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Starts the same lookup as the blocking call and returns at once; the reply comes only
        ''' through GetApplicantByAbraEmpnoCoCompleted.
        ''' </summary>
        Public Overloads Sub GetApplicantByAbraEmpnoCoAsync(ByVal Empno As String, ByVal Company As String, ByVal Auth As String)
            ' Supplies Nothing as userState. Calls without a state are not checked for uniqueness,
            ' so several can be outstanding at once, but their completions look alike to the
            ' handler.
            Me.GetApplicantByAbraEmpnoCoAsync(Empno, Company, Auth, Nothing)
        End Sub
        
        ''' <summary>
        ''' Give a distinct userState, such as the Empno and Company pair wrapped in an object, when
        ''' several lookups run at once and the handler must match replies to requests.
        ''' </summary>
        Public Overloads Sub GetApplicantByAbraEmpnoCoAsync(ByVal Empno As String, ByVal Company As String, ByVal Auth As String, ByVal userState As Object)
            ' First async use of this operation on this instance creates the delegate; later uses
            ' find it already set.
            If (Me.GetApplicantByAbraEmpnoCoOperationCompleted Is Nothing) Then
                ' Binds to this instance's private callback, so completions are reported by the
                ' same client object that started them.
                Me.GetApplicantByAbraEmpnoCoOperationCompleted = AddressOf Me.OnGetApplicantByAbraEmpnoCoOperationCompleted
            End If
            ' The array carries the same three values in the same order as the blocking call:
            ' Empno, Company, Auth.
            Me.InvokeAsync("GetApplicantByAbraEmpnoCo", New Object() {Empno, Company, Auth}, Me.GetApplicantByAbraEmpnoCoOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the completion from InvokeAsync on the thread chosen by the synchronization
        ''' context captured when the call started.
        ''' </summary>
        Private Sub OnGetApplicantByAbraEmpnoCoOperationCompleted(ByVal arg As Object)
            ' When no handler is attached, the reply, including any error in it, is discarded here
            ' without notice.
            If (Not (Me.GetApplicantByAbraEmpnoCoCompletedEvent) Is Nothing) Then
                ' Converts the untyped callback argument; the event arguments built below need its
                ' Results, Error, Cancelled and UserState.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers run synchronously inside this callback. An exception thrown by a
                ' handler leaves this method and surfaces on the thread the completion was posted
                ' to.
                RaiseEvent GetApplicantByAbraEmpnoCoCompleted(Me, New GetApplicantByAbraEmpnoCoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes the same key pair as the operation above but returns only the applicant number.
        ''' That number comes back as a String, even though GetApplicantByApplnum takes an Integer.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("CRVS/GetApplicantNumberByAbraEmpnoCo", RequestNamespace:="CRVS", ResponseNamespace:="CRVS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetApplicantNumberByAbraEmpnoCo(ByVal Empno As String, ByVal Company As String, ByVal Auth As String) As String
            ' Same argument order as GetApplicantByAbraEmpnoCo: Empno first, Company second, Auth
            ' last.
            Dim results() As Object = Me.Invoke("GetApplicantNumberByAbraEmpnoCo", New Object() {Empno, Company, Auth})
            ' The number comes back as text. Under Option Strict Off it can be passed straight to
            ' GetApplicantByApplnum: "17" becomes 17, Nothing becomes 0, and non-numeric text
            ' throws InvalidCastException at that call.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Async form of the number lookup, reported through
        ''' GetApplicantNumberByAbraEmpnoCoCompleted.
        ''' </summary>
        Public Overloads Sub GetApplicantNumberByAbraEmpnoCoAsync(ByVal Empno As String, ByVal Company As String, ByVal Auth As String)
            ' Forwards with Nothing as userState, so the handler cannot tell concurrent number
            ' lookups apart.
            Me.GetApplicantNumberByAbraEmpnoCoAsync(Empno, Company, Auth, Nothing)
        End Sub
        
        ''' <summary>
        ''' Overload that carries a caller-chosen userState through to the completion event
        ''' unchanged.
        ''' </summary>
        Public Overloads Sub GetApplicantNumberByAbraEmpnoCoAsync(ByVal Empno As String, ByVal Company As String, ByVal Auth As String, ByVal userState As Object)
            ' Checked on every call; the delegate is created on the first async call of this
            ' operation only.
            If (Me.GetApplicantNumberByAbraEmpnoCoOperationCompleted Is Nothing) Then
                ' Ties completions of this operation to
                ' OnGetApplicantNumberByAbraEmpnoCoOperationCompleted.
                Me.GetApplicantNumberByAbraEmpnoCoOperationCompleted = AddressOf Me.OnGetApplicantNumberByAbraEmpnoCoOperationCompleted
            End If
            ' The operation name passed here must match the blocking method's name, because it
            ' selects the same SOAP action and reply shape.
            Me.InvokeAsync("GetApplicantNumberByAbraEmpnoCo", New Object() {Empno, Company, Auth}, Me.GetApplicantNumberByAbraEmpnoCoOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the completion into GetApplicantNumberByAbraEmpnoCoCompleted.
        ''' </summary>
        Private Sub OnGetApplicantNumberByAbraEmpnoCoOperationCompleted(ByVal arg As Object)
            ' Skips all work when no handler is attached.
            If (Not (Me.GetApplicantNumberByAbraEmpnoCoCompletedEvent) Is Nothing) Then
                ' The argument comes from InvokeAsync, which supplies InvokeCompletedEventArgs for
                ' calls started above.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A failed call reaches the handler through the Error value instead of being
                ' thrown here.
                RaiseEvent GetApplicantNumberByAbraEmpnoCoCompleted(Me, New GetApplicantNumberByAbraEmpnoCoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Looks up the applicant number from a self-service login name; the value is sent as
        ''' given.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("CRVS/GetApplicantNumberBySelfServiceLogin", RequestNamespace:="CRVS", ResponseNamespace:="CRVS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetApplicantNumberBySelfServiceLogin(ByVal SelfServiceLogin As String, ByVal Auth As String) As String
            ' SelfServiceLogin goes first and Auth second, matching the parameter order.
            Dim results() As Object = Me.Invoke("GetApplicantNumberBySelfServiceLogin", New Object() {SelfServiceLogin, Auth})
            ' The reply text is returned as is, so a missing return element yields Nothing rather
            ' than an empty string.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Async form of the self-service login lookup.
        ''' </summary>
        Public Overloads Sub GetApplicantNumberBySelfServiceLoginAsync(ByVal SelfServiceLogin As String, ByVal Auth As String)
            ' Supplies Nothing as userState.
            Me.GetApplicantNumberBySelfServiceLoginAsync(SelfServiceLogin, Auth, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState comes back unchanged in the completion event and can carry the login name so
        ''' the handler knows which lookup finished.
        ''' </summary>
        Public Overloads Sub GetApplicantNumberBySelfServiceLoginAsync(ByVal SelfServiceLogin As String, ByVal Auth As String, ByVal userState As Object)
            ' Lazy creation of the shared callback for this operation.
            If (Me.GetApplicantNumberBySelfServiceLoginOperationCompleted Is Nothing) Then
                ' Bound to OnGetApplicantNumberBySelfServiceLoginOperationCompleted.
                Me.GetApplicantNumberBySelfServiceLoginOperationCompleted = AddressOf Me.OnGetApplicantNumberBySelfServiceLoginOperationCompleted
            End If
            ' Returns before the request completes; errors surface only in the completion event.
            Me.InvokeAsync("GetApplicantNumberBySelfServiceLogin", New Object() {SelfServiceLogin, Auth}, Me.GetApplicantNumberBySelfServiceLoginOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once per finished async self-service lookup.
        ''' </summary>
        Private Sub OnGetApplicantNumberBySelfServiceLoginOperationCompleted(ByVal arg As Object)
            ' No handler means the result is dropped here.
            If (Not (Me.GetApplicantNumberBySelfServiceLoginCompletedEvent) Is Nothing) Then
                ' Unpacks the completion so its parts can be copied into the typed event
                ' arguments.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the completion on to subscribers; the sender is this client.
                RaiseEvent GetApplicantNumberBySelfServiceLoginCompleted(Me, New GetApplicantNumberBySelfServiceLoginCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Looks up by one email address. No format check is made on this side.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("CRVS/GetApplicantByEmail", RequestNamespace:="CRVS", ResponseNamespace:="CRVS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetApplicantByEmail(ByVal Email As String, ByVal Auth As String) As String
            ' Email goes first, Auth second.
            Dim results() As Object = Me.Invoke("GetApplicantByEmail", New Object() {Email, Auth})
            ' A missing return element yields Nothing; callers that compare the result with a
            ' string should test for Nothing first.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Async form of the email lookup.
        ''' </summary>
        Public Overloads Sub GetApplicantByEmailAsync(ByVal Email As String, ByVal Auth As String)
            ' Supplies Nothing as userState.
            Me.GetApplicantByEmailAsync(Email, Auth, Nothing)
        End Sub
        
        ''' <summary>
        ''' A non-null userState must not repeat among calls still running on this client, or
        ''' InvokeAsync throws ArgumentException.
        ''' </summary>
        Public Overloads Sub GetApplicantByEmailAsync(ByVal Email As String, ByVal Auth As String, ByVal userState As Object)
            ' Creates the callback for email lookups on first use.
            If (Me.GetApplicantByEmailOperationCompleted Is Nothing) Then
                ' Bound to OnGetApplicantByEmailOperationCompleted.
                Me.GetApplicantByEmailOperationCompleted = AddressOf Me.OnGetApplicantByEmailOperationCompleted
            End If
            ' Email and Auth go in the same order as in the blocking call.
            Me.InvokeAsync("GetApplicantByEmail", New Object() {Email, Auth}, Me.GetApplicantByEmailOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion path for GetApplicantByEmailAsync.
        ''' </summary>
        Private Sub OnGetApplicantByEmailOperationCompleted(ByVal arg As Object)
            ' Without a handler the completion is ignored.
            If (Not (Me.GetApplicantByEmailCompletedEvent) Is Nothing) Then
                ' Recovers the completion details handed over by InvokeAsync.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Subscribers get the result, the error, the cancellation flag and the caller's
                ' userState.
                RaiseEvent GetApplicantByEmailCompleted(Me, New GetApplicantByEmailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The email and password travel inside the SOAP body as plain elements. How they are
        ''' protected in transit depends on the scheme of Url.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("CRVS/GetApplicantByEmailAndPassword", RequestNamespace:="CRVS", ResponseNamespace:="CRVS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetApplicantByEmailAndPassword(ByVal Email As String, ByVal Password As String, ByVal Auth As String) As String
            ' Order is Email, Password, Auth; swapping the first two would put the password under
            ' the Email element.
            Dim results() As Object = Me.Invoke("GetApplicantByEmailAndPassword", New Object() {Email, Password, Auth})
            ' The reply is returned without any check, so the caller decides what the returned
            ' text means.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Async form of the email-and-password lookup.
        ''' </summary>
        Public Overloads Sub GetApplicantByEmailAndPasswordAsync(ByVal Email As String, ByVal Password As String, ByVal Auth As String)
            ' Supplies Nothing as userState.
            Me.GetApplicantByEmailAndPasswordAsync(Email, Password, Auth, Nothing)
        End Sub
        
        ''' <summary>
        ''' The userState object is returned to the handler unchanged; if it holds the password, the
        ''' handler can reach it as well.
        ''' </summary>
        Public Overloads Sub GetApplicantByEmailAndPasswordAsync(ByVal Email As String, ByVal Password As String, ByVal Auth As String, ByVal userState As Object)
            ' Creates the callback on first use.
            If (Me.GetApplicantByEmailAndPasswordOperationCompleted Is Nothing) Then
                ' Bound to OnGetApplicantByEmailAndPasswordOperationCompleted.
                Me.GetApplicantByEmailAndPasswordOperationCompleted = AddressOf Me.OnGetApplicantByEmailAndPasswordOperationCompleted
            End If
            ' Same three values in the same order as the blocking call.
            Me.InvokeAsync("GetApplicantByEmailAndPassword", New Object() {Email, Password, Auth}, Me.GetApplicantByEmailAndPasswordOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion path for GetApplicantByEmailAndPasswordAsync.
        ''' </summary>
        Private Sub OnGetApplicantByEmailAndPasswordOperationCompleted(ByVal arg As Object)
            ' Skips all work when no one has subscribed.
            If (Not (Me.GetApplicantByEmailAndPasswordCompletedEvent) Is Nothing) Then
                ' Recovers the completion details.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the completion on to GetApplicantByEmailAndPasswordCompleted subscribers.
                RaiseEvent GetApplicantByEmailAndPasswordCompleted(Me, New GetApplicantByEmailAndPasswordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' StatusList is one string; how it is split into statuses is up to the service, not this
        ''' class.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("CRVS/GetApplicantsByStatus", RequestNamespace:="CRVS", ResponseNamespace:="CRVS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetApplicantsByStatus(ByVal StatusList As String, ByVal Auth As String) As String
            ' StatusList is sent as one text value; no splitting or trimming happens here.
            Dim results() As Object = Me.Invoke("GetApplicantsByStatus", New Object() {StatusList, Auth})
            ' The list of applicants arrives as one string; any parsing is left to the caller.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Async form of the status-list query.
        ''' </summary>
        Public Overloads Sub GetApplicantsByStatusAsync(ByVal StatusList As String, ByVal Auth As String)
            ' Supplies Nothing as userState.
            Me.GetApplicantsByStatusAsync(StatusList, Auth, Nothing)
        End Sub
        
        ''' <summary>
        ''' Overload that carries a userState through to GetApplicantsByStatusCompleted.
        ''' </summary>
        Public Overloads Sub GetApplicantsByStatusAsync(ByVal StatusList As String, ByVal Auth As String, ByVal userState As Object)
            ' Creates the callback on first use.
            If (Me.GetApplicantsByStatusOperationCompleted Is Nothing) Then
                ' Bound to OnGetApplicantsByStatusOperationCompleted.
                Me.GetApplicantsByStatusOperationCompleted = AddressOf Me.OnGetApplicantsByStatusOperationCompleted
            End If
            ' Starts the request and returns; the result arrives through the callback.
            Me.InvokeAsync("GetApplicantsByStatus", New Object() {StatusList, Auth}, Me.GetApplicantsByStatusOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion path for GetApplicantsByStatusAsync.
        ''' </summary>
        Private Sub OnGetApplicantsByStatusOperationCompleted(ByVal arg As Object)
            ' Without a handler the reply is dropped.
            If (Not (Me.GetApplicantsByStatusCompletedEvent) Is Nothing) Then
                ' Recovers the completion details.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the completion on to GetApplicantsByStatusCompleted.
                RaiseEvent GetApplicantsByStatusCompleted(Me, New GetApplicantsByStatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' StatusDate is sent as text and is not parsed here. Any date format rules are the
        ''' service's.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("CRVS/GetApplnumsByStatusDate", RequestNamespace:="CRVS", ResponseNamespace:="CRVS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetApplnumsByStatusDate(ByVal StatusList As String, ByVal StatusDate As String, ByVal Auth As String) As String
            ' StatusList comes before StatusDate; both are text and go in declaration order.
            Dim results() As Object = Me.Invoke("GetApplnumsByStatusDate", New Object() {StatusList, StatusDate, Auth})
            ' The returned string is passed through untouched.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Async form of the status-and-date query.
        ''' </summary>
        Public Overloads Sub GetApplnumsByStatusDateAsync(ByVal StatusList As String, ByVal StatusDate As String, ByVal Auth As String)
            ' Supplies Nothing as userState.
            Me.GetApplnumsByStatusDateAsync(StatusList, StatusDate, Auth, Nothing)
        End Sub
        
        ''' <summary>
        ''' Overload that carries a userState to the completion event.
        ''' </summary>
        Public Overloads Sub GetApplnumsByStatusDateAsync(ByVal StatusList As String, ByVal StatusDate As String, ByVal Auth As String, ByVal userState As Object)
            ' Creates the callback on first use.
            If (Me.GetApplnumsByStatusDateOperationCompleted Is Nothing) Then
                ' Bound to OnGetApplnumsByStatusDateOperationCompleted.
                Me.GetApplnumsByStatusDateOperationCompleted = AddressOf Me.OnGetApplnumsByStatusDateOperationCompleted
            End If
            ' Same three values, in the same order, as the blocking call.
            Me.InvokeAsync("GetApplnumsByStatusDate", New Object() {StatusList, StatusDate, Auth}, Me.GetApplnumsByStatusDateOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion path for GetApplnumsByStatusDateAsync.
        ''' </summary>
        Private Sub OnGetApplnumsByStatusDateOperationCompleted(ByVal arg As Object)
            ' Without a handler the reply is dropped.
            If (Not (Me.GetApplnumsByStatusDateCompletedEvent) Is Nothing) Then
                ' Recovers the completion details.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the completion on to GetApplnumsByStatusDateCompleted.
                RaiseEvent GetApplnumsByStatusDateCompleted(Me, New GetApplnumsByStatusDateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Req is a string key; an empty or unknown value is passed to the service unchanged.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("CRVS/GetApplicantsByReq", RequestNamespace:="CRVS", ResponseNamespace:="CRVS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetApplicantsByReq(ByVal Req As String, ByVal Auth As String) As String
            ' Req first, Auth second.
            Dim results() As Object = Me.Invoke("GetApplicantsByReq", New Object() {Req, Auth})
            ' Returned as received; Nothing when the reply has no return element.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Async form of the requisition query.
        ''' </summary>
        Public Overloads Sub GetApplicantsByReqAsync(ByVal Req As String, ByVal Auth As String)
            ' Supplies Nothing as userState.
            Me.GetApplicantsByReqAsync(Req, Auth, Nothing)
        End Sub
        
        ''' <summary>
        ''' Overload that carries a userState to the completion event.
        ''' </summary>
        Public Overloads Sub GetApplicantsByReqAsync(ByVal Req As String, ByVal Auth As String, ByVal userState As Object)
            ' Creates the callback on first use.
            If (Me.GetApplicantsByReqOperationCompleted Is Nothing) Then
                ' Bound to OnGetApplicantsByReqOperationCompleted.
                Me.GetApplicantsByReqOperationCompleted = AddressOf Me.OnGetApplicantsByReqOperationCompleted
            End If
            ' Starts the request and returns without waiting.
            Me.InvokeAsync("GetApplicantsByReq", New Object() {Req, Auth}, Me.GetApplicantsByReqOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion path for GetApplicantsByReqAsync.
        ''' </summary>
        Private Sub OnGetApplicantsByReqOperationCompleted(ByVal arg As Object)
            ' Without a handler the reply is dropped.
            If (Not (Me.GetApplicantsByReqCompletedEvent) Is Nothing) Then
                ' Recovers the completion details.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the completion on to GetApplicantsByReqCompleted.
                RaiseEvent GetApplicantsByReqCompleted(Me, New GetApplicantsByReqCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' 31 values in one wrapped request. PrimaryEmail and PrimaryPhone are enums, written by
        ''' XmlSerializer as their XML enum names; every other field, dates included, goes as
        ''' unchecked text. Applnum is a String here.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("CRVS/UpdateApplicant", RequestNamespace:="CRVS", ResponseNamespace:="CRVS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UpdateApplicant( _
                    ByVal Applnum As String,  _
                    ByVal AppDate As String,  _
                    ByVal Status As String,  _
                    ByVal StatusDate As String,  _
                    ByVal FName As String,  _
                    ByVal MName As String,  _
                    ByVal LName As String,  _
                    ByVal Add1 As String,  _
                    ByVal Add2 As String,  _
                    ByVal City As String,  _
                    ByVal State As String,  _
                    ByVal Zip As String,  _
                    ByVal Country As String,  _
                    ByVal HomePhone As String,  _
                    ByVal WorkPhone As String,  _
                    ByVal WorkExt As String,  _
                    ByVal Email As String,  _
                    ByVal WorkEmail As String,  _
                    ByVal PrimaryEmail As PrimaryType,  _
                    ByVal PrimaryPhone As PrimaryPhoneType,  _
                    ByVal CellPhone As String,  _
                    ByVal Hispanic As String,  _
                    ByVal Ethnic As String,  _
                    ByVal Gender As String,  _
                    ByVal SSN As String,  _
                    ByVal xResume As String,  _
                    ByVal xCoverLetter As String,  _
                    ByVal SSLogin As String,  _
                    ByVal PIN As String,  _
                    ByVal ReferralSource As String,  _
                    ByVal Auth As String) As String
            ' The order in this array must match the parameter list exactly. A value that is moved
            ' still serializes, but under the wrong element name.
            Dim results() As Object = Me.Invoke("UpdateApplicant", New Object() {Applnum, AppDate, Status, StatusDate, FName, MName, LName, Add1, Add2, City, State, Zip, Country, HomePhone, WorkPhone, WorkExt, Email, WorkEmail, PrimaryEmail, PrimaryPhone, CellPhone, Hispanic, Ethnic, Gender, SSN, xResume, xCoverLetter, SSLogin, PIN, ReferralSource, Auth})
            ' The service's single return string is handed back unchanged; how success or failure
            ' is reported inside it is up to the service.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Same 31 values as the blocking call, with Nothing as userState.
        ''' </summary>
        Public Overloads Sub UpdateApplicantAsync( _
                    ByVal Applnum As String,  _
                    ByVal AppDate As String,  _
                    ByVal Status As String,  _
                    ByVal StatusDate As String,  _
                    ByVal FName As String,  _
                    ByVal MName As String,  _
                    ByVal LName As String,  _
                    ByVal Add1 As String,  _
                    ByVal Add2 As String,  _
                    ByVal City As String,  _
                    ByVal State As String,  _
                    ByVal Zip As String,  _
                    ByVal Country As String,  _
                    ByVal HomePhone As String,  _
                    ByVal WorkPhone As String,  _
                    ByVal WorkExt As String,  _
                    ByVal Email As String,  _
                    ByVal WorkEmail As String,  _
                    ByVal PrimaryEmail As PrimaryType,  _
                    ByVal PrimaryPhone As PrimaryPhoneType,  _
                    ByVal CellPhone As String,  _
                    ByVal Hispanic As String,  _
                    ByVal Ethnic As String,  _
                    ByVal Gender As String,  _
                    ByVal SSN As String,  _
                    ByVal xResume As String,  _
                    ByVal xCoverLetter As String,  _
                    ByVal SSLogin As String,  _
                    ByVal PIN As String,  _
                    ByVal ReferralSource As String,  _
                    ByVal Auth As String)
            ' Forwards all 31 values plus Nothing as userState, so this call has 32 arguments in
            ' total.
            Me.UpdateApplicantAsync(Applnum, AppDate, Status, StatusDate, FName, MName, LName, Add1, Add2, City, State, Zip, Country, HomePhone, WorkPhone, WorkExt, Email, WorkEmail, PrimaryEmail, PrimaryPhone, CellPhone, Hispanic, Ethnic, Gender, SSN, xResume, xCoverLetter, SSLogin, PIN, ReferralSource, Auth, Nothing)
        End Sub
        
        ''' <summary>
        ''' The userState overload takes 32 arguments: the 31 request values, then userState, which
        ''' stays on the client and is not sent.
        ''' </summary>
        Public Overloads Sub UpdateApplicantAsync( _
                    ByVal Applnum As String,  _
                    ByVal AppDate As String,  _
                    ByVal Status As String,  _
                    ByVal StatusDate As String,  _
                    ByVal FName As String,  _
                    ByVal MName As String,  _
                    ByVal LName As String,  _
                    ByVal Add1 As String,  _
                    ByVal Add2 As String,  _
                    ByVal City As String,  _
                    ByVal State As String,  _
                    ByVal Zip As String,  _
                    ByVal Country As String,  _
                    ByVal HomePhone As String,  _
                    ByVal WorkPhone As String,  _
                    ByVal WorkExt As String,  _
                    ByVal Email As String,  _
                    ByVal WorkEmail As String,  _
                    ByVal PrimaryEmail As PrimaryType,  _
                    ByVal PrimaryPhone As PrimaryPhoneType,  _
                    ByVal CellPhone As String,  _
                    ByVal Hispanic As String,  _
                    ByVal Ethnic As String,  _
                    ByVal Gender As String,  _
                    ByVal SSN As String,  _
                    ByVal xResume As String,  _
                    ByVal xCoverLetter As String,  _
                    ByVal SSLogin As String,  _
                    ByVal PIN As String,  _
                    ByVal ReferralSource As String,  _
                    ByVal Auth As String,  _
                    ByVal userState As Object)
            ' Shares the lazy-callback pattern; one callback serves every UpdateApplicant async
            ' call on this instance.
            If (Me.UpdateApplicantOperationCompleted Is Nothing) Then
                ' Bound to OnUpdateApplicantOperationCompleted.
                Me.UpdateApplicantOperationCompleted = AddressOf Me.OnUpdateApplicantOperationCompleted
            End If
            ' The same array order as in the blocking call applies here.
            Me.InvokeAsync("UpdateApplicant", New Object() {Applnum, AppDate, Status, StatusDate, FName, MName, LName, Add1, Add2, City, State, Zip, Country, HomePhone, WorkPhone, WorkExt, Email, WorkEmail, PrimaryEmail, PrimaryPhone, CellPhone, Hispanic, Ethnic, Gender, SSN, xResume, xCoverLetter, SSLogin, PIN, ReferralSource, Auth}, Me.UpdateApplicantOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises UpdateApplicantCompleted.
        ''' </summary>
        Private Sub OnUpdateApplicantOperationCompleted(ByVal arg As Object)
            ' Without a handler the UpdateApplicant reply is dropped.
            If (Not (Me.UpdateApplicantCompletedEvent) Is Nothing) Then
                ' Recovers the completion details handed over by InvokeAsync.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the completion on to UpdateApplicantCompleted subscribers.
                RaiseEvent UpdateApplicantCompleted(Me, New UpdateApplicantCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Changes the overall status; the requisition-level status has its own operation below.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("CRVS/ChangeApplicantStatus", RequestNamespace:="CRVS", ResponseNamespace:="CRVS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ChangeApplicantStatus(ByVal Applnum As String, ByVal Status As String, ByVal StatusDate As String, ByVal Auth As String) As String
            ' Order is Applnum, Status, StatusDate, Auth; StatusDate is text and is not parsed
            ' here.
            Dim results() As Object = Me.Invoke("ChangeApplicantStatus", New Object() {Applnum, Status, StatusDate, Auth})
            ' Reply text returned unchanged.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Async form of the status change.
        ''' </summary>
        Public Overloads Sub ChangeApplicantStatusAsync(ByVal Applnum As String, ByVal Status As String, ByVal StatusDate As String, ByVal Auth As String)
            ' Supplies Nothing as userState.
            Me.ChangeApplicantStatusAsync(Applnum, Status, StatusDate, Auth, Nothing)
        End Sub
        
        ''' <summary>
        ''' Overload that carries a userState to ChangeApplicantStatusCompleted.
        ''' </summary>
        Public Overloads Sub ChangeApplicantStatusAsync(ByVal Applnum As String, ByVal Status As String, ByVal StatusDate As String, ByVal Auth As String, ByVal userState As Object)
            ' Creates the callback on first use.
            If (Me.ChangeApplicantStatusOperationCompleted Is Nothing) Then
                ' Bound to OnChangeApplicantStatusOperationCompleted.
                Me.ChangeApplicantStatusOperationCompleted = AddressOf Me.OnChangeApplicantStatusOperationCompleted
            End If
            ' Same four values in the same order as the blocking call.
            Me.InvokeAsync("ChangeApplicantStatus", New Object() {Applnum, Status, StatusDate, Auth}, Me.ChangeApplicantStatusOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion path for ChangeApplicantStatusAsync.
        ''' </summary>
        Private Sub OnChangeApplicantStatusOperationCompleted(ByVal arg As Object)
            ' Without a handler the reply is dropped.
            If (Not (Me.ChangeApplicantStatusCompletedEvent) Is Nothing) Then
                ' Recovers the completion details.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the completion on to ChangeApplicantStatusCompleted.
                RaiseEvent ChangeApplicantStatusCompleted(Me, New ChangeApplicantStatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Changes status for one applicant on one requisition, identified by ReqCode.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("CRVS/ChangeApplicantRequisitionStatus", RequestNamespace:="CRVS", ResponseNamespace:="CRVS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ChangeApplicantRequisitionStatus(ByVal Applnum As String, ByVal ReqCode As String, ByVal Status As String, ByVal StatusDate As String, ByVal Auth As String) As String
            ' ReqCode sits second, between Applnum and Status; moving it would shift every later
            ' value onto the wrong element.
            Dim results() As Object = Me.Invoke("ChangeApplicantRequisitionStatus", New Object() {Applnum, ReqCode, Status, StatusDate, Auth})
            ' Reply text returned unchanged.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Async form of the requisition-level status change.
        ''' </summary>
        Public Overloads Sub ChangeApplicantRequisitionStatusAsync(ByVal Applnum As String, ByVal ReqCode As String, ByVal Status As String, ByVal StatusDate As String, ByVal Auth As String)
            ' Supplies Nothing as userState.
            Me.ChangeApplicantRequisitionStatusAsync(Applnum, ReqCode, Status, StatusDate, Auth, Nothing)
        End Sub
        
        ''' <summary>
        ''' Overload that carries a userState through to the completion event.
        ''' </summary>
        Public Overloads Sub ChangeApplicantRequisitionStatusAsync(ByVal Applnum As String, ByVal ReqCode As String, ByVal Status As String, ByVal StatusDate As String, ByVal Auth As String, ByVal userState As Object)
            ' Creates the callback on first use.
            If (Me.ChangeApplicantRequisitionStatusOperationCompleted Is Nothing) Then
                ' Bound to OnChangeApplicantRequisitionStatusOperationCompleted.
                Me.ChangeApplicantRequisitionStatusOperationCompleted = AddressOf Me.OnChangeApplicantRequisitionStatusOperationCompleted
            End If
            ' Five values, in the same order as the blocking call.
            Me.InvokeAsync("ChangeApplicantRequisitionStatus", New Object() {Applnum, ReqCode, Status, StatusDate, Auth}, Me.ChangeApplicantRequisitionStatusOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion path for ChangeApplicantRequisitionStatusAsync.
        ''' </summary>
        Private Sub OnChangeApplicantRequisitionStatusOperationCompleted(ByVal arg As Object)
            ' Without a handler the reply is dropped.
            If (Not (Me.ChangeApplicantRequisitionStatusCompletedEvent) Is Nothing) Then
                ' Recovers the completion details.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the completion on to ChangeApplicantRequisitionStatusCompleted.
                RaiseEvent ChangeApplicantRequisitionStatusCompleted(Me, New ChangeApplicantRequisitionStatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' FieldName and NewValue are free text and are not checked against any list here. Whether
        ''' a field name is accepted is decided by the service.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("CRVS/UpdateApplicantField", RequestNamespace:="CRVS", ResponseNamespace:="CRVS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UpdateApplicantField(ByVal Applnum As String, ByVal FieldName As String, ByVal NewValue As String, ByVal Auth As String) As String
            ' Order is Applnum, FieldName, NewValue, Auth; FieldName and NewValue are both
            ' strings, so swapping them compiles and still sends a request.
            Dim results() As Object = Me.Invoke("UpdateApplicantField", New Object() {Applnum, FieldName, NewValue, Auth})
            ' Reply text returned unchanged.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Async form of the single-field update.
        ''' </summary>
        Public Overloads Sub UpdateApplicantFieldAsync(ByVal Applnum As String, ByVal FieldName As String, ByVal NewValue As String, ByVal Auth As String)
            ' Supplies Nothing as userState.
            Me.UpdateApplicantFieldAsync(Applnum, FieldName, NewValue, Auth, Nothing)
        End Sub
        
        ''' <summary>
        ''' Overload that carries a userState; it can hold the field name so the handler knows which
        ''' update finished.
        ''' </summary>
        Public Overloads Sub UpdateApplicantFieldAsync(ByVal Applnum As String, ByVal FieldName As String, ByVal NewValue As String, ByVal Auth As String, ByVal userState As Object)
            ' Creates the callback on first use.
            If (Me.UpdateApplicantFieldOperationCompleted Is Nothing) Then
                ' Bound to OnUpdateApplicantFieldOperationCompleted.
                Me.UpdateApplicantFieldOperationCompleted = AddressOf Me.OnUpdateApplicantFieldOperationCompleted
            End If
            ' Same four values in the same order as the blocking call.
            Me.InvokeAsync("UpdateApplicantField", New Object() {Applnum, FieldName, NewValue, Auth}, Me.UpdateApplicantFieldOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion path for UpdateApplicantFieldAsync.
        ''' </summary>
        Private Sub OnUpdateApplicantFieldOperationCompleted(ByVal arg As Object)
            ' Without a handler the reply is dropped.
            If (Not (Me.UpdateApplicantFieldCompletedEvent) Is Nothing) Then
                ' Recovers the completion details.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the completion on to UpdateApplicantFieldCompleted.
                RaiseEvent UpdateApplicantFieldCompleted(Me, New UpdateApplicantFieldCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' QuestionSeq is a string key that identifies which answer of this applicant is replaced.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("CRVS/UpdateApplicationQuestionAnswer", RequestNamespace:="CRVS", ResponseNamespace:="CRVS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UpdateApplicationQuestionAnswer(ByVal Applnum As String, ByVal QuestionSeq As String, ByVal Answer As String, ByVal Auth As String) As String
            ' Order is Applnum, QuestionSeq, Answer, Auth.
            Dim results() As Object = Me.Invoke("UpdateApplicationQuestionAnswer", New Object() {Applnum, QuestionSeq, Answer, Auth})
            ' Reply text returned unchanged.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Async form of the answer update.
        ''' </summary>
        Public Overloads Sub UpdateApplicationQuestionAnswerAsync(ByVal Applnum As String, ByVal QuestionSeq As String, ByVal Answer As String, ByVal Auth As String)
            ' Supplies Nothing as userState.
            Me.UpdateApplicationQuestionAnswerAsync(Applnum, QuestionSeq, Answer, Auth, Nothing)
        End Sub
        
        ''' <summary>
        ''' Overload that carries a userState through to the completion event.
        ''' </summary>
        Public Overloads Sub UpdateApplicationQuestionAnswerAsync(ByVal Applnum As String, ByVal QuestionSeq As String, ByVal Answer As String, ByVal Auth As String, ByVal userState As Object)
            ' Creates the callback on first use.
            If (Me.UpdateApplicationQuestionAnswerOperationCompleted Is Nothing) Then
                ' Bound to OnUpdateApplicationQuestionAnswerOperationCompleted.
                Me.UpdateApplicationQuestionAnswerOperationCompleted = AddressOf Me.OnUpdateApplicationQuestionAnswerOperationCompleted
            End If
            ' Same four values in the same order as the blocking call.
            Me.InvokeAsync("UpdateApplicationQuestionAnswer", New Object() {Applnum, QuestionSeq, Answer, Auth}, Me.UpdateApplicationQuestionAnswerOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion path for UpdateApplicationQuestionAnswerAsync.
        ''' </summary>
        Private Sub OnUpdateApplicationQuestionAnswerOperationCompleted(ByVal arg As Object)
            ' Without a handler the reply is dropped.
            If (Not (Me.UpdateApplicationQuestionAnswerCompletedEvent) Is Nothing) Then
                ' Recovers the completion details.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the completion on to UpdateApplicationQuestionAnswerCompleted.
                RaiseEvent UpdateApplicationQuestionAnswerCompleted(Me, New UpdateApplicationQuestionAnswerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes only the applicant number; what the reply string contains is set by the service.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("CRVS/ResetApplicantPassword", RequestNamespace:="CRVS", ResponseNamespace:="CRVS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ResetApplicantPassword(ByVal Applnum As String, ByVal Auth As String) As String
            ' Applnum goes here as a String, unlike the Integer taken by GetApplicantByApplnum.
            Dim results() As Object = Me.Invoke("ResetApplicantPassword", New Object() {Applnum, Auth})
            ' Reply text returned unchanged.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Async form of the reset by applicant number.
        ''' </summary>
        Public Overloads Sub ResetApplicantPasswordAsync(ByVal Applnum As String, ByVal Auth As String)
            ' Supplies Nothing as userState.
            Me.ResetApplicantPasswordAsync(Applnum, Auth, Nothing)
        End Sub
        
        ''' <summary>
        ''' Overload that carries a userState through to ResetApplicantPasswordCompleted.
        ''' </summary>
        Public Overloads Sub ResetApplicantPasswordAsync(ByVal Applnum As String, ByVal Auth As String, ByVal userState As Object)
            ' Creates the callback on first use.
            If (Me.ResetApplicantPasswordOperationCompleted Is Nothing) Then
                ' Bound to OnResetApplicantPasswordOperationCompleted.
                Me.ResetApplicantPasswordOperationCompleted = AddressOf Me.OnResetApplicantPasswordOperationCompleted
            End If
            ' Starts the reset and returns; the outcome arrives only through the event.
            Me.InvokeAsync("ResetApplicantPassword", New Object() {Applnum, Auth}, Me.ResetApplicantPasswordOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion path for ResetApplicantPasswordAsync.
        ''' </summary>
        Private Sub OnResetApplicantPasswordOperationCompleted(ByVal arg As Object)
            ' Without a handler the reply is dropped.
            If (Not (Me.ResetApplicantPasswordCompletedEvent) Is Nothing) Then
                ' Recovers the completion details.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the completion on to ResetApplicantPasswordCompleted.
                RaiseEvent ResetApplicantPasswordCompleted(Me, New ResetApplicantPasswordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same action as ResetApplicantPassword, keyed by email instead of applicant number.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("CRVS/ResetApplicantPasswordByEmail", RequestNamespace:="CRVS", ResponseNamespace:="CRVS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ResetApplicantPasswordByEmail(ByVal Email As String, ByVal Auth As String) As String
            ' Email first, Auth second.
            Dim results() As Object = Me.Invoke("ResetApplicantPasswordByEmail", New Object() {Email, Auth})
            ' Reply text returned unchanged.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Async form of the reset by email.
        ''' </summary>
        Public Overloads Sub ResetApplicantPasswordByEmailAsync(ByVal Email As String, ByVal Auth As String)
            ' Supplies Nothing as userState.
            Me.ResetApplicantPasswordByEmailAsync(Email, Auth, Nothing)
        End Sub
        
        ''' <summary>
        ''' Overload that carries a userState through to the completion event.
        ''' </summary>
        Public Overloads Sub ResetApplicantPasswordByEmailAsync(ByVal Email As String, ByVal Auth As String, ByVal userState As Object)
            ' Creates the callback on first use.
            If (Me.ResetApplicantPasswordByEmailOperationCompleted Is Nothing) Then
                ' Bound to OnResetApplicantPasswordByEmailOperationCompleted.
                Me.ResetApplicantPasswordByEmailOperationCompleted = AddressOf Me.OnResetApplicantPasswordByEmailOperationCompleted
            End If
            ' Starts the reset and returns without waiting.
            Me.InvokeAsync("ResetApplicantPasswordByEmail", New Object() {Email, Auth}, Me.ResetApplicantPasswordByEmailOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion path for ResetApplicantPasswordByEmailAsync.
        ''' </summary>
        Private Sub OnResetApplicantPasswordByEmailOperationCompleted(ByVal arg As Object)
            ' Without a handler the reply is dropped.
            If (Not (Me.ResetApplicantPasswordByEmailCompletedEvent) Is Nothing) Then
                ' Recovers the completion details.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the completion on to ResetApplicantPasswordByEmailCompleted.
                RaiseEvent ResetApplicantPasswordByEmailCompleted(Me, New ResetApplicantPasswordByEmailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Keyed by Seq alone, with no Applnum, so Seq must identify the education row on its own.
        ''' Grad is a YesNo enum; GPA and GradYear are text.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("CRVS/UpdateApplicantEducation", RequestNamespace:="CRVS", ResponseNamespace:="CRVS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UpdateApplicantEducation(ByVal Seq As String, ByVal School As String, ByVal Degree As String, ByVal Major As String, ByVal GPA As String, ByVal Grad As YesNo, ByVal GradYear As String, ByVal YearsAttended As String, ByVal Address1 As String, ByVal Address2 As String, ByVal Note As String, ByVal Auth As String) As String
            ' Grad sits sixth, between GPA and GradYear, in both the declaration and this array.
            Dim results() As Object = Me.Invoke("UpdateApplicantEducation", New Object() {Seq, School, Degree, Major, GPA, Grad, GradYear, YearsAttended, Address1, Address2, Note, Auth})
            ' Reply text returned unchanged.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Async form of the education update; Grad keeps its YesNo type here too.
        ''' </summary>
        Public Overloads Sub UpdateApplicantEducationAsync(ByVal Seq As String, ByVal School As String, ByVal Degree As String, ByVal Major As String, ByVal GPA As String, ByVal Grad As YesNo, ByVal GradYear As String, ByVal YearsAttended As String, ByVal Address1 As String, ByVal Address2 As String, ByVal Note As String, ByVal Auth As String)
            ' Forwards the twelve request values plus Nothing as userState.
            Me.UpdateApplicantEducationAsync(Seq, School, Degree, Major, GPA, Grad, GradYear, YearsAttended, Address1, Address2, Note, Auth, Nothing)
        End Sub
        
        ''' <summary>
        ''' Overload that carries a userState through to UpdateApplicantEducationCompleted.
        ''' </summary>
        Public Overloads Sub UpdateApplicantEducationAsync(ByVal Seq As String, ByVal School As String, ByVal Degree As String, ByVal Major As String, ByVal GPA As String, ByVal Grad As YesNo, ByVal GradYear As String, ByVal YearsAttended As String, ByVal Address1 As String, ByVal Address2 As String, ByVal Note As String, ByVal Auth As String, ByVal userState As Object)
            ' Creates the callback on first use.
            If (Me.UpdateApplicantEducationOperationCompleted Is Nothing) Then
                ' Bound to OnUpdateApplicantEducationOperationCompleted.
                Me.UpdateApplicantEducationOperationCompleted = AddressOf Me.OnUpdateApplicantEducationOperationCompleted
            End If
            ' Grad is sixth here as well, matching the blocking call.
            Me.InvokeAsync("UpdateApplicantEducation", New Object() {Seq, School, Degree, Major, GPA, Grad, GradYear, YearsAttended, Address1, Address2, Note, Auth}, Me.UpdateApplicantEducationOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion path for UpdateApplicantEducationAsync.
        ''' </summary>
        Private Sub OnUpdateApplicantEducationOperationCompleted(ByVal arg As Object)
            ' Without a handler the reply is dropped.
            If (Not (Me.UpdateApplicantEducationCompletedEvent) Is Nothing) Then
                ' Recovers the completion details.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the completion on to UpdateApplicantEducationCompleted.
                RaiseEvent UpdateApplicantEducationCompleted(Me, New UpdateApplicantEducationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Keyed by Seq alone. Salaries and dates are text and are not checked here; CanContact is
        ''' a YesNo enum and comes last before Auth.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("CRVS/UpdateApplicantPreviousEmployment", RequestNamespace:="CRVS", ResponseNamespace:="CRVS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UpdateApplicantPreviousEmployment(ByVal Seq As String, ByVal Employer As String, ByVal JobTitle As String, ByVal Phone As String, ByVal FromDate As String, ByVal ToDate As String, ByVal BeginSalary As String, ByVal EndSalary As String, ByVal Per As String, ByVal Supervisor As String, ByVal BusinessType As String, ByVal Address1 As String, ByVal Address2 As String, ByVal Note As String, ByVal LeaveReason As String, ByVal Responsibilities As String, ByVal CanContact As YesNo, ByVal Auth As String) As String
            ' Eighteen values; CanContact, a YesNo enum, is seventeenth, and Seq is first. A
            ' numeric value cast to YesNo that matches no member cannot be written by
            ' XmlSerializer, so such a call fails on this side.
            Dim results() As Object = Me.Invoke("UpdateApplicantPreviousEmployment", New Object() {Seq, Employer, JobTitle, Phone, FromDate, ToDate, BeginSalary, EndSalary, Per, Supervisor, BusinessType, Address1, Address2, Note, LeaveReason, Responsibilities, CanContact, Auth})
            ' Reply text returned unchanged.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Async form of the previous-employment update.
        ''' </summary>
        Public Overloads Sub UpdateApplicantPreviousEmploymentAsync(ByVal Seq As String, ByVal Employer As String, ByVal JobTitle As String, ByVal Phone As String, ByVal FromDate As String, ByVal ToDate As String, ByVal BeginSalary As String, ByVal EndSalary As String, ByVal Per As String, ByVal Supervisor As String, ByVal BusinessType As String, ByVal Address1 As String, ByVal Address2 As String, ByVal Note As String, ByVal LeaveReason As String, ByVal Responsibilities As String, ByVal CanContact As YesNo, ByVal Auth As String)
            ' Forwards the eighteen values plus Nothing as userState.
            Me.UpdateApplicantPreviousEmploymentAsync(Seq, Employer, JobTitle, Phone, FromDate, ToDate, BeginSalary, EndSalary, Per, Supervisor, BusinessType, Address1, Address2, Note, LeaveReason, Responsibilities, CanContact, Auth, Nothing)
        End Sub
        
        ''' <summary>
        ''' Overload that carries a userState through to the completion event.
        ''' </summary>
        Public Overloads Sub UpdateApplicantPreviousEmploymentAsync(ByVal Seq As String, ByVal Employer As String, ByVal JobTitle As String, ByVal Phone As String, ByVal FromDate As String, ByVal ToDate As String, ByVal BeginSalary As String, ByVal EndSalary As String, ByVal Per As String, ByVal Supervisor As String, ByVal BusinessType As String, ByVal Address1 As String, ByVal Address2 As String, ByVal Note As String, ByVal LeaveReason As String, ByVal Responsibilities As String, ByVal CanContact As YesNo, ByVal Auth As String, ByVal userState As Object)
            ' Creates the callback on first use.
            If (Me.UpdateApplicantPreviousEmploymentOperationCompleted Is Nothing) Then
                ' Bound to OnUpdateApplicantPreviousEmploymentOperationCompleted.
                Me.UpdateApplicantPreviousEmploymentOperationCompleted = AddressOf Me.OnUpdateApplicantPreviousEmploymentOperationCompleted
            End If
            ' Same eighteen values in the same order as the blocking call.
            Me.InvokeAsync("UpdateApplicantPreviousEmployment", New Object() {Seq, Employer, JobTitle, Phone, FromDate, ToDate, BeginSalary, EndSalary, Per, Supervisor, BusinessType, Address1, Address2, Note, LeaveReason, Responsibilities, CanContact, Auth}, Me.UpdateApplicantPreviousEmploymentOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion path for UpdateApplicantPreviousEmploymentAsync.
        ''' </summary>
        Private Sub OnUpdateApplicantPreviousEmploymentOperationCompleted(ByVal arg As Object)
            ' Without a handler the reply is dropped.
            If (Not (Me.UpdateApplicantPreviousEmploymentCompletedEvent) Is Nothing) Then
                ' Recovers the completion details.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the completion on to UpdateApplicantPreviousEmploymentCompleted.
                RaiseEvent UpdateApplicantPreviousEmploymentCompleted(Me, New UpdateApplicantPreviousEmploymentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Years is Decimal and is written in invariant XML form whatever the current culture, so
        ''' 2.5 goes out as "2.5", never "2,5". Seq alone identifies the skill row.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("CRVS/UpdateApplicantSkill", RequestNamespace:="CRVS", ResponseNamespace:="CRVS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UpdateApplicantSkill(ByVal Seq As String, ByVal SkillCode As String, ByVal Years As Decimal, ByVal Note As String, ByVal Auth As String) As String
            ' Years is third. With Option Strict Off, a String passed for Years is converted to
            ' Decimal under the current culture before this line, so the same text can yield
            ' different numbers on machines set up differently.
            Dim results() As Object = Me.Invoke("UpdateApplicantSkill", New Object() {Seq, SkillCode, Years, Note, Auth})
            ' Reply text returned unchanged.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Async form of the skill update.
        ''' </summary>
        Public Overloads Sub UpdateApplicantSkillAsync(ByVal Seq As String, ByVal SkillCode As String, ByVal Years As Decimal, ByVal Note As String, ByVal Auth As String)
            ' Supplies Nothing as userState.
            Me.UpdateApplicantSkillAsync(Seq, SkillCode, Years, Note, Auth, Nothing)
        End Sub
        
        ''' <summary>
        ''' Overload that carries a userState through to UpdateApplicantSkillCompleted.
        ''' </summary>
        Public Overloads Sub UpdateApplicantSkillAsync(ByVal Seq As String, ByVal SkillCode As String, ByVal Years As Decimal, ByVal Note As String, ByVal Auth As String, ByVal userState As Object)
            ' Creates the callback on first use.
            If (Me.UpdateApplicantSkillOperationCompleted Is Nothing) Then
                ' Bound to OnUpdateApplicantSkillOperationCompleted.
                Me.UpdateApplicantSkillOperationCompleted = AddressOf Me.OnUpdateApplicantSkillOperationCompleted
            End If
            ' Same five values in the same order as the blocking call.
            Me.InvokeAsync("UpdateApplicantSkill", New Object() {Seq, SkillCode, Years, Note, Auth}, Me.UpdateApplicantSkillOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion path for UpdateApplicantSkillAsync.
        ''' </summary>
        Private Sub OnUpdateApplicantSkillOperationCompleted(ByVal arg As Object)
            ' Without a handler the reply is dropped.
            If (Not (Me.UpdateApplicantSkillCompletedEvent) Is Nothing) Then
                ' Recovers the completion details.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the completion on to UpdateApplicantSkillCompleted.
                RaiseEvent UpdateApplicantSkillCompleted(Me, New UpdateApplicantSkillCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' IsActive is a String here, while AddApplicantSecurityClearance takes it as the YesNo
        ''' enum. Callers must pass text for updates.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("CRVS/UpdateApplicantSecurityClearance", RequestNamespace:="CRVS", ResponseNamespace:="CRVS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UpdateApplicantSecurityClearance(ByVal Seq As String, ByVal Agency As String, ByVal ClearanceType As String, ByVal IsActive As String, ByVal DateAttained As String, ByVal DateExpires As String, ByVal InvestigationDate As String, ByVal InvestigationType As String, ByVal Note As String, ByVal Auth As String) As String
            ' Ten values; IsActive is fourth and goes as whatever text the caller supplied.
            Dim results() As Object = Me.Invoke("UpdateApplicantSecurityClearance", New Object() {Seq, Agency, ClearanceType, IsActive, DateAttained, DateExpires, InvestigationDate, InvestigationType, Note, Auth})
            ' Reply text returned unchanged.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Async form of the clearance update; IsActive is a String here as well.
        ''' </summary>
        Public Overloads Sub UpdateApplicantSecurityClearanceAsync(ByVal Seq As String, ByVal Agency As String, ByVal ClearanceType As String, ByVal IsActive As String, ByVal DateAttained As String, ByVal DateExpires As String, ByVal InvestigationDate As String, ByVal InvestigationType As String, ByVal Note As String, ByVal Auth As String)
            ' Supplies Nothing as userState.
            Me.UpdateApplicantSecurityClearanceAsync(Seq, Agency, ClearanceType, IsActive, DateAttained, DateExpires, InvestigationDate, InvestigationType, Note, Auth, Nothing)
        End Sub
        
        ''' <summary>
        ''' Overload that carries a userState through to the completion event.
        ''' </summary>
        Public Overloads Sub UpdateApplicantSecurityClearanceAsync(ByVal Seq As String, ByVal Agency As String, ByVal ClearanceType As String, ByVal IsActive As String, ByVal DateAttained As String, ByVal DateExpires As String, ByVal InvestigationDate As String, ByVal InvestigationType As String, ByVal Note As String, ByVal Auth As String, ByVal userState As Object)
            ' Creates the callback on first use.
            If (Me.UpdateApplicantSecurityClearanceOperationCompleted Is Nothing) Then
                ' Bound to OnUpdateApplicantSecurityClearanceOperationCompleted.
                Me.UpdateApplicantSecurityClearanceOperationCompleted = AddressOf Me.OnUpdateApplicantSecurityClearanceOperationCompleted
            End If
            ' Same ten values in the same order as the blocking call.
            Me.InvokeAsync("UpdateApplicantSecurityClearance", New Object() {Seq, Agency, ClearanceType, IsActive, DateAttained, DateExpires, InvestigationDate, InvestigationType, Note, Auth}, Me.UpdateApplicantSecurityClearanceOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion path for UpdateApplicantSecurityClearanceAsync.
        ''' </summary>
        Private Sub OnUpdateApplicantSecurityClearanceOperationCompleted(ByVal arg As Object)
            ' Without a handler the reply is dropped.
            If (Not (Me.UpdateApplicantSecurityClearanceCompletedEvent) Is Nothing) Then
                ' Recovers the completion details.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the completion on to UpdateApplicantSecurityClearanceCompleted.
                RaiseEvent UpdateApplicantSecurityClearanceCompleted(Me, New UpdateApplicantSecurityClearanceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Keyed by Seq alone. Reserves is a YesNo enum; the dates are text.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("CRVS/UpdateApplicantMilitaryHistory", RequestNamespace:="CRVS", ResponseNamespace:="CRVS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UpdateApplicantMilitaryHistory(ByVal Seq As String, ByVal Branch As String, ByVal Rank As String, ByVal DateEntered As String, ByVal DateDischarged As String, ByVal SerialNo As String, ByVal Specialty As String, ByVal Reserves As YesNo, ByVal Note As String, ByVal Auth As String) As String
            ' Ten values; Reserves is eighth, between Specialty and Note.
            Dim results() As Object = Me.Invoke("UpdateApplicantMilitaryHistory", New Object() {Seq, Branch, Rank, DateEntered, DateDischarged, SerialNo, Specialty, Reserves, Note, Auth})
            ' Reply text returned unchanged.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Async form of the military-history update.
        ''' </summary>
        Public Overloads Sub UpdateApplicantMilitaryHistoryAsync(ByVal Seq As String, ByVal Branch As String, ByVal Rank As String, ByVal DateEntered As String, ByVal DateDischarged As String, ByVal SerialNo As String, ByVal Specialty As String, ByVal Reserves As YesNo, ByVal Note As String, ByVal Auth As String)
            ' Supplies Nothing as userState.
            Me.UpdateApplicantMilitaryHistoryAsync(Seq, Branch, Rank, DateEntered, DateDischarged, SerialNo, Specialty, Reserves, Note, Auth, Nothing)
        End Sub
        
        ''' <summary>
        ''' Overload that carries a userState through to the completion event.
        ''' </summary>
        Public Overloads Sub UpdateApplicantMilitaryHistoryAsync(ByVal Seq As String, ByVal Branch As String, ByVal Rank As String, ByVal DateEntered As String, ByVal DateDischarged As String, ByVal SerialNo As String, ByVal Specialty As String, ByVal Reserves As YesNo, ByVal Note As String, ByVal Auth As String, ByVal userState As Object)
            ' Creates the callback on first use.
            If (Me.UpdateApplicantMilitaryHistoryOperationCompleted Is Nothing) Then
                ' Bound to OnUpdateApplicantMilitaryHistoryOperationCompleted.
                Me.UpdateApplicantMilitaryHistoryOperationCompleted = AddressOf Me.OnUpdateApplicantMilitaryHistoryOperationCompleted
            End If
            ' Same ten values in the same order as the blocking call.
            Me.InvokeAsync("UpdateApplicantMilitaryHistory", New Object() {Seq, Branch, Rank, DateEntered, DateDischarged, SerialNo, Specialty, Reserves, Note, Auth}, Me.UpdateApplicantMilitaryHistoryOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion path for UpdateApplicantMilitaryHistoryAsync.
        ''' </summary>
        Private Sub OnUpdateApplicantMilitaryHistoryOperationCompleted(ByVal arg As Object)
            ' Without a handler the reply is dropped.
            If (Not (Me.UpdateApplicantMilitaryHistoryCompletedEvent) Is Nothing) Then
                ' Recovers the completion details.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the completion on to UpdateApplicantMilitaryHistoryCompleted.
                RaiseEvent UpdateApplicantMilitaryHistoryCompleted(Me, New UpdateApplicantMilitaryHistoryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Keyed by Seq alone. NoteDate and Followup are text, and Author is sent as given.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("CRVS/UpdateApplicantNote", RequestNamespace:="CRVS", ResponseNamespace:="CRVS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UpdateApplicantNote(ByVal Seq As String, ByVal NoteType As String, ByVal NoteDate As String, ByVal Followup As String, ByVal Author As String, ByVal Note As String, ByVal Auth As String) As String
            ' Order is Seq, NoteType, NoteDate, Followup, Author, Note, Auth; every value is a
            ' String, so a misordered argument still compiles.
            Dim results() As Object = Me.Invoke("UpdateApplicantNote", New Object() {Seq, NoteType, NoteDate, Followup, Author, Note, Auth})
            ' Reply text returned unchanged.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Async form of the note update.
        ''' </summary>
        Public Overloads Sub UpdateApplicantNoteAsync(ByVal Seq As String, ByVal NoteType As String, ByVal NoteDate As String, ByVal Followup As String, ByVal Author As String, ByVal Note As String, ByVal Auth As String)
            ' Supplies Nothing as userState.
            Me.UpdateApplicantNoteAsync(Seq, NoteType, NoteDate, Followup, Author, Note, Auth, Nothing)
        End Sub
        
        ''' <summary>
        ''' Overload that carries a userState through to UpdateApplicantNoteCompleted.
        ''' </summary>
        Public Overloads Sub UpdateApplicantNoteAsync(ByVal Seq As String, ByVal NoteType As String, ByVal NoteDate As String, ByVal Followup As String, ByVal Author As String, ByVal Note As String, ByVal Auth As String, ByVal userState As Object)
            ' Creates the callback on first use.
            If (Me.UpdateApplicantNoteOperationCompleted Is Nothing) Then
                ' Bound to OnUpdateApplicantNoteOperationCompleted.
                Me.UpdateApplicantNoteOperationCompleted = AddressOf Me.OnUpdateApplicantNoteOperationCompleted
            End If
            ' Same seven values in the same order as the blocking call.
            Me.InvokeAsync("UpdateApplicantNote", New Object() {Seq, NoteType, NoteDate, Followup, Author, Note, Auth}, Me.UpdateApplicantNoteOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion path for UpdateApplicantNoteAsync.
        ''' </summary>
        Private Sub OnUpdateApplicantNoteOperationCompleted(ByVal arg As Object)
            ' Without a handler the reply is dropped.
            If (Not (Me.UpdateApplicantNoteCompletedEvent) Is Nothing) Then
                ' Recovers the completion details.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the completion on to UpdateApplicantNoteCompleted.
                RaiseEvent UpdateApplicantNoteCompleted(Me, New UpdateApplicantNoteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Withdraws one applicant from one requisition: both Applnum and ReqCode are needed.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("CRVS/Withdraw", RequestNamespace:="CRVS", ResponseNamespace:="CRVS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Withdraw(ByVal Applnum As String, ByVal ReqCode As String, ByVal Auth As String) As String
            ' Applnum first, ReqCode second, Auth last.
            Dim results() As Object = Me.Invoke("Withdraw", New Object() {Applnum, ReqCode, Auth})
            ' Reply text returned unchanged.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Async form of the withdrawal.
        ''' </summary>
        Public Overloads Sub WithdrawAsync(ByVal Applnum As String, ByVal ReqCode As String, ByVal Auth As String)
            ' Supplies Nothing as userState.
            Me.WithdrawAsync(Applnum, ReqCode, Auth, Nothing)
        End Sub
        
        ''' <summary>
        ''' Overload that carries a userState through to WithdrawCompleted.
        ''' </summary>
        Public Overloads Sub WithdrawAsync(ByVal Applnum As String, ByVal ReqCode As String, ByVal Auth As String, ByVal userState As Object)
            ' Creates the callback on first use.
            If (Me.WithdrawOperationCompleted Is Nothing) Then
                ' Bound to OnWithdrawOperationCompleted.
                Me.WithdrawOperationCompleted = AddressOf Me.OnWithdrawOperationCompleted
            End If
            ' Starts the withdrawal and returns without waiting.
            Me.InvokeAsync("Withdraw", New Object() {Applnum, ReqCode, Auth}, Me.WithdrawOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion path for WithdrawAsync.
        ''' </summary>
        Private Sub OnWithdrawOperationCompleted(ByVal arg As Object)
            ' Without a handler the reply is dropped.
            If (Not (Me.WithdrawCompletedEvent) Is Nothing) Then
                ' Recovers the completion details.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the completion on to WithdrawCompleted.
                RaiseEvent WithdrawCompleted(Me, New WithdrawCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The form date, signature and answer are all text; none is checked on this side.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("CRVS/UpdateApplicantDisabilityStatus", RequestNamespace:="CRVS", ResponseNamespace:="CRVS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UpdateApplicantDisabilityStatus(ByVal Applnum As String, ByVal DisabilityFormDate As String, ByVal DisabilityFormSignature As String, ByVal DisabilityFormAnswer As String, ByVal Auth As String) As String
            ' Order is Applnum, form date, signature, answer, Auth.
            Dim results() As Object = Me.Invoke("UpdateApplicantDisabilityStatus", New Object() {Applnum, DisabilityFormDate, DisabilityFormSignature, DisabilityFormAnswer, Auth})
            ' Reply text returned unchanged.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Async form of the disability-status update.
        ''' </summary>
        Public Overloads Sub UpdateApplicantDisabilityStatusAsync(ByVal Applnum As String, ByVal DisabilityFormDate As String, ByVal DisabilityFormSignature As String, ByVal DisabilityFormAnswer As String, ByVal Auth As String)
            ' Supplies Nothing as userState.
            Me.UpdateApplicantDisabilityStatusAsync(Applnum, DisabilityFormDate, DisabilityFormSignature, DisabilityFormAnswer, Auth, Nothing)
        End Sub
        
        ''' <summary>
        ''' Overload that carries a userState through to the completion event.
        ''' </summary>
        Public Overloads Sub UpdateApplicantDisabilityStatusAsync(ByVal Applnum As String, ByVal DisabilityFormDate As String, ByVal DisabilityFormSignature As String, ByVal DisabilityFormAnswer As String, ByVal Auth As String, ByVal userState As Object)
            ' Creates the callback on first use.
            If (Me.UpdateApplicantDisabilityStatusOperationCompleted Is Nothing) Then
                ' Bound to OnUpdateApplicantDisabilityStatusOperationCompleted.
                Me.UpdateApplicantDisabilityStatusOperationCompleted = AddressOf Me.OnUpdateApplicantDisabilityStatusOperationCompleted
            End If
            ' Same five values in the same order as the blocking call.
            Me.InvokeAsync("UpdateApplicantDisabilityStatus", New Object() {Applnum, DisabilityFormDate, DisabilityFormSignature, DisabilityFormAnswer, Auth}, Me.UpdateApplicantDisabilityStatusOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion path for UpdateApplicantDisabilityStatusAsync.
        ''' </summary>
        Private Sub OnUpdateApplicantDisabilityStatusOperationCompleted(ByVal arg As Object)
            ' Without a handler the reply is dropped.
            If (Not (Me.UpdateApplicantDisabilityStatusCompletedEvent) Is Nothing) Then
                ' Recovers the completion details.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the completion on to UpdateApplicantDisabilityStatusCompleted.
                RaiseEvent UpdateApplicantDisabilityStatusCompleted(Me, New UpdateApplicantDisabilityStatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This is the first of two members both named AddApplicant. It carries DesiredSalary and
        ''' sends SOAP action "CRVS/AddApplicantWithDesiredSalary", with request and response
        ''' elements named to match. The response's return element must be named
        ''' "AddApplicantWithDesiredSalaryResult", as set on the return type; otherwise results(0)
        ''' comes back as Nothing.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("CRVS/AddApplicantWithDesiredSalary", RequestElementName:="AddApplicantWithDesiredSalary", RequestNamespace:="CRVS", ResponseElementName:="AddApplicantWithDesiredSalaryResponse", ResponseNamespace:="CRVS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddApplicant( _
                    ByVal AppDate As String,  _
                    ByVal Status As String,  _
                    ByVal StatusDate As String,  _
                    ByVal FName As String,  _
                    ByVal MName As String,  _
                    ByVal LName As String,  _
                    ByVal Add1 As String,  _
                    ByVal Add2 As String,  _
                    ByVal City As String,  _
                    ByVal State As String,  _
                    ByVal Zip As String,  _
                    ByVal Country As String,  _
                    ByVal HomePhone As String,  _
                    ByVal WorkPhone As String,  _
                    ByVal WorkExt As String,  _
                    ByVal Email As String,  _
                    ByVal WorkEmail As String,  _
                    ByVal PrimaryEmail As PrimaryType,  _
                    ByVal PrimaryPhone As PrimaryPhoneType,  _
                    ByVal CellPhone As String,  _
                    ByVal Hispanic As String,  _
                    ByVal Ethnic As String,  _
                    ByVal Gender As String,  _
                    ByVal SSN As String,  _
                    ByVal xResume As String,  _
                    ByVal xCoverLetter As String,  _
                    ByVal SSLogin As String,  _
                    ByVal PIN As String,  _
                    ByVal ReferralSource As String,  _
                    ByVal DesiredSalary As String,  _
                    ByVal Req As String,  _
                    ByVal Auth As String) As <System.Xml.Serialization.XmlElementAttribute("AddApplicantWithDesiredSalaryResult")> String
            ' The name "AddApplicant" selects this overload, because the other overload is
            ' registered under MessageName "AddApplicant1". Exchanging the two names would send 32
            ' values to an operation declared with 31, or the reverse.
            Dim results() As Object = Me.Invoke("AddApplicant", New Object() {AppDate, Status, StatusDate, FName, MName, LName, Add1, Add2, City, State, Zip, Country, HomePhone, WorkPhone, WorkExt, Email, WorkEmail, PrimaryEmail, PrimaryPhone, CellPhone, Hispanic, Ethnic, Gender, SSN, xResume, xCoverLetter, SSLogin, PIN, ReferralSource, DesiredSalary, Req, Auth})
            ' results(0) is read from the element named by the attribute on the return type; the
            ' reply text is passed back unchanged.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' AddApplicantAsync and the AddApplicantCompleted event belong to the variant with
        ''' DesiredSalary. The variant without it is reached only through AddApplicant1Async and
        ''' reported through AddApplicant1Completed.
        ''' </summary>
        Public Overloads Sub AddApplicantAsync( _
                    ByVal AppDate As String,  _
                    ByVal Status As String,  _
                    ByVal StatusDate As String,  _
                    ByVal FName As String,  _
                    ByVal MName As String,  _
                    ByVal LName As String,  _
                    ByVal Add1 As String,  _
                    ByVal Add2 As String,  _
                    ByVal City As String,  _
                    ByVal State As String,  _
                    ByVal Zip As String,  _
                    ByVal Country As String,  _
                    ByVal HomePhone As String,  _
                    ByVal WorkPhone As String,  _
                    ByVal WorkExt As String,  _
                    ByVal Email As String,  _
                    ByVal WorkEmail As String,  _
                    ByVal PrimaryEmail As PrimaryType,  _
                    ByVal PrimaryPhone As PrimaryPhoneType,  _
                    ByVal CellPhone As String,  _
                    ByVal Hispanic As String,  _
                    ByVal Ethnic As String,  _
                    ByVal Gender As String,  _
                    ByVal SSN As String,  _
                    ByVal xResume As String,  _
                    ByVal xCoverLetter As String,  _
                    ByVal SSLogin As String,  _
                    ByVal PIN As String,  _
                    ByVal ReferralSource As String,  _
                    ByVal DesiredSalary As String,  _
                    ByVal Req As String,  _
                    ByVal Auth As String)
            ' DesiredSalary and Req sit between ReferralSource and Auth; the array order here must
            ' match the declared parameters exactly.
            Me.AddApplicantAsync(AppDate, Status, StatusDate, FName, MName, LName, Add1, Add2, City, State, Zip, Country, HomePhone, WorkPhone, WorkExt, Email, WorkEmail, PrimaryEmail, PrimaryPhone, CellPhone, Hispanic, Ethnic, Gender, SSN, xResume, xCoverLetter, SSLogin, PIN, ReferralSource, DesiredSalary, Req, Auth, Nothing)
        End Sub
        
        ''' <summary>
        ''' The userState overload of the DesiredSalary variant takes 33 arguments: 32 request
        ''' values, then userState.
        ''' </summary>
        Public Overloads Sub AddApplicantAsync( _
                    ByVal AppDate As String,  _
                    ByVal Status As String,  _
                    ByVal StatusDate As String,  _
                    ByVal FName As String,  _
                    ByVal MName As String,  _
                    ByVal LName As String,  _
                    ByVal Add1 As String,  _
                    ByVal Add2 As String,  _
                    ByVal City As String,  _
                    ByVal State As String,  _
                    ByVal Zip As String,  _
                    ByVal Country As String,  _
                    ByVal HomePhone As String,  _
                    ByVal WorkPhone As String,  _
                    ByVal WorkExt As String,  _
                    ByVal Email As String,  _
                    ByVal WorkEmail As String,  _
                    ByVal PrimaryEmail As PrimaryType,  _
                    ByVal PrimaryPhone As PrimaryPhoneType,  _
                    ByVal CellPhone As String,  _
                    ByVal Hispanic As String,  _
                    ByVal Ethnic As String,  _
                    ByVal Gender As String,  _
                    ByVal SSN As String,  _
                    ByVal xResume As String,  _
                    ByVal xCoverLetter As String,  _
                    ByVal SSLogin As String,  _
                    ByVal PIN As String,  _
                    ByVal ReferralSource As String,  _
                    ByVal DesiredSalary As String,  _
                    ByVal Req As String,  _
                    ByVal Auth As String,  _
                    ByVal userState As Object)
            ' Has its own cached delegate, separate from the one AddApplicant1Async uses.
            If (Me.AddApplicantOperationCompleted Is Nothing) Then
                ' Bound to OnAddApplicantOperationCompleted, which raises AddApplicantCompleted.
                Me.AddApplicantOperationCompleted = AddressOf Me.OnAddApplicantOperationCompleted
            End If
            ' Uses the same operation name as the blocking call at 983, so both share one SOAP
            ' action and one reply shape.
            Me.InvokeAsync("AddApplicant", New Object() {AppDate, Status, StatusDate, FName, MName, LName, Add1, Add2, City, State, Zip, Country, HomePhone, WorkPhone, WorkExt, Email, WorkEmail, PrimaryEmail, PrimaryPhone, CellPhone, Hispanic, Ethnic, Gender, SSN, xResume, xCoverLetter, SSLogin, PIN, ReferralSource, DesiredSalary, Req, Auth}, Me.AddApplicantOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises AddApplicantCompleted, the event for the variant with DesiredSalary.
        ''' </summary>
        Private Sub OnAddApplicantOperationCompleted(ByVal arg As Object)
            ' Without a handler the reply from the DesiredSalary variant is dropped.
            If (Not (Me.AddApplicantCompletedEvent) Is Nothing) Then
                ' Recovers the completion details.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the completion on to AddApplicantCompleted.
                RaiseEvent AddApplicantCompleted(Me, New AddApplicantCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This second AddApplicant has no DesiredSalary and sends SOAP action "CRVS/AddApplicant".
        ''' MessageName "AddApplicant1" gives it a distinct name on the client side only; the XML
        ''' element names stay "AddApplicant" and "AddApplicantResponse".
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("CRVS/AddApplicant", RequestElementName:="AddApplicant", RequestNamespace:="CRVS", ResponseElementName:="AddApplicantResponse", ResponseNamespace:="CRVS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped),  _
         System.Web.Services.WebMethodAttribute(MessageName:="AddApplicant1")>  _
        Public Function AddApplicant( _
                    ByVal AppDate As String,  _
                    ByVal Status As String,  _
                    ByVal StatusDate As String,  _
                    ByVal FName As String,  _
                    ByVal MName As String,  _
                    ByVal LName As String,  _
                    ByVal Add1 As String,  _
                    ByVal Add2 As String,  _
                    ByVal City As String,  _
                    ByVal State As String,  _
                    ByVal Zip As String,  _
                    ByVal Country As String,  _
                    ByVal HomePhone As String,  _
                    ByVal WorkPhone As String,  _
                    ByVal WorkExt As String,  _
                    ByVal Email As String,  _
                    ByVal WorkEmail As String,  _
                    ByVal PrimaryEmail As PrimaryType,  _
                    ByVal PrimaryPhone As PrimaryPhoneType,  _
                    ByVal CellPhone As String,  _
                    ByVal Hispanic As String,  _
                    ByVal Ethnic As String,  _
                    ByVal Gender As String,  _
                    ByVal SSN As String,  _
                    ByVal xResume As String,  _
                    ByVal xCoverLetter As String,  _
                    ByVal SSLogin As String,  _
                    ByVal PIN As String,  _
                    ByVal ReferralSource As String,  _
                    ByVal Req As String,  _
                    ByVal Auth As String) As <System.Xml.Serialization.XmlElementAttribute("AddApplicantResult")> String
            ' Must be "AddApplicant1", the MessageName above; "AddApplicant" would resolve to the
            ' overload with DesiredSalary.
            Dim results() As Object = Me.Invoke("AddApplicant1", New Object() {AppDate, Status, StatusDate, FName, MName, LName, Add1, Add2, City, State, Zip, Country, HomePhone, WorkPhone, WorkExt, Email, WorkEmail, PrimaryEmail, PrimaryPhone, CellPhone, Hispanic, Ethnic, Gender, SSN, xResume, xCoverLetter, SSLogin, PIN, ReferralSource, Req, Auth})
            ' Reads the element named "AddApplicantResult", set on this overload's return type,
            ' and returns its text unchanged.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' This async pair is named AddApplicant1Async after the MessageName, not after the CLR
        ''' method name, because both blocking methods share one name.
        ''' </summary>
        Public Overloads Sub AddApplicant1Async( _
                    ByVal AppDate As String,  _
                    ByVal Status As String,  _
                    ByVal StatusDate As String,  _
                    ByVal FName As String,  _
                    ByVal MName As String,  _
                    ByVal LName As String,  _
                    ByVal Add1 As String,  _
                    ByVal Add2 As String,  _
                    ByVal City As String,  _
                    ByVal State As String,  _
                    ByVal Zip As String,  _
                    ByVal Country As String,  _
                    ByVal HomePhone As String,  _
                    ByVal WorkPhone As String,  _
                    ByVal WorkExt As String,  _
                    ByVal Email As String,  _
                    ByVal WorkEmail As String,  _
                    ByVal PrimaryEmail As PrimaryType,  _
                    ByVal PrimaryPhone As PrimaryPhoneType,  _
                    ByVal CellPhone As String,  _
                    ByVal Hispanic As String,  _
                    ByVal Ethnic As String,  _
                    ByVal Gender As String,  _
                    ByVal SSN As String,  _
                    ByVal xResume As String,  _
                    ByVal xCoverLetter As String,  _
                    ByVal SSLogin As String,  _
                    ByVal PIN As String,  _
                    ByVal ReferralSource As String,  _
                    ByVal Req As String,  _
                    ByVal Auth As String)
            ' Forwards the 31 values of the variant without DesiredSalary, plus Nothing as
            ' userState.
            Me.AddApplicant1Async(AppDate, Status, StatusDate, FName, MName, LName, Add1, Add2, City, State, Zip, Country, HomePhone, WorkPhone, WorkExt, Email, WorkEmail, PrimaryEmail, PrimaryPhone, CellPhone, Hispanic, Ethnic, Gender, SSN, xResume, xCoverLetter, SSLogin, PIN, ReferralSource, Req, Auth, Nothing)
        End Sub
        
        ''' <summary>
        ''' The userState overload takes 32 arguments: 31 request values, then userState.
        ''' </summary>
        Public Overloads Sub AddApplicant1Async( _
                    ByVal AppDate As String,  _
                    ByVal Status As String,  _
                    ByVal StatusDate As String,  _
                    ByVal FName As String,  _
                    ByVal MName As String,  _
                    ByVal LName As String,  _
                    ByVal Add1 As String,  _
                    ByVal Add2 As String,  _
                    ByVal City As String,  _
                    ByVal State As String,  _
                    ByVal Zip As String,  _
                    ByVal Country As String,  _
                    ByVal HomePhone As String,  _
                    ByVal WorkPhone As String,  _
                    ByVal WorkExt As String,  _
                    ByVal Email As String,  _
                    ByVal WorkEmail As String,  _
                    ByVal PrimaryEmail As PrimaryType,  _
                    ByVal PrimaryPhone As PrimaryPhoneType,  _
                    ByVal CellPhone As String,  _
                    ByVal Hispanic As String,  _
                    ByVal Ethnic As String,  _
                    ByVal Gender As String,  _
                    ByVal SSN As String,  _
                    ByVal xResume As String,  _
                    ByVal xCoverLetter As String,  _
                    ByVal SSLogin As String,  _
                    ByVal PIN As String,  _
                    ByVal ReferralSource As String,  _
                    ByVal Req As String,  _
                    ByVal Auth As String,  _
                    ByVal userState As Object)
            ' Uses AddApplicant1OperationCompleted, not the field that AddApplicantAsync fills.
            If (Me.AddApplicant1OperationCompleted Is Nothing) Then
                ' Bound to OnAddApplicant1OperationCompleted.
                Me.AddApplicant1OperationCompleted = AddressOf Me.OnAddApplicant1OperationCompleted
            End If
            ' Uses "AddApplicant1" for the same reason as the blocking call: it selects the
            ' variant without DesiredSalary.
            Me.InvokeAsync("AddApplicant1", New Object() {AppDate, Status, StatusDate, FName, MName, LName, Add1, Add2, City, State, Zip, Country, HomePhone, WorkPhone, WorkExt, Email, WorkEmail, PrimaryEmail, PrimaryPhone, CellPhone, Hispanic, Ethnic, Gender, SSN, xResume, xCoverLetter, SSLogin, PIN, ReferralSource, Req, Auth}, Me.AddApplicant1OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises AddApplicant1Completed; handlers on AddApplicantCompleted never see these
        ''' results.
        ''' </summary>
        Private Sub OnAddApplicant1OperationCompleted(ByVal arg As Object)
            ' Without a handler the reply from the variant without DesiredSalary is dropped.
            If (Not (Me.AddApplicant1CompletedEvent) Is Nothing) Then
                ' Recovers the completion details.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the completion on to AddApplicant1Completed.
                RaiseEvent AddApplicant1Completed(Me, New AddApplicant1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Links an applicant to a requisition with its own assignment date, status and status
        ''' date, all as text.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("CRVS/AddApplicantRequisition", RequestNamespace:="CRVS", ResponseNamespace:="CRVS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddApplicantRequisition(ByVal Applnum As String, ByVal ReqCode As String, ByVal AssignDate As String, ByVal Status As String, ByVal StatusDate As String, ByVal Auth As String) As String
            ' Order is Applnum, ReqCode, AssignDate, Status, StatusDate, Auth.
            Dim results() As Object = Me.Invoke("AddApplicantRequisition", New Object() {Applnum, ReqCode, AssignDate, Status, StatusDate, Auth})
            ' Reply text returned unchanged.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Async form of linking an applicant to a requisition.
        ''' </summary>
        Public Overloads Sub AddApplicantRequisitionAsync(ByVal Applnum As String, ByVal ReqCode As String, ByVal AssignDate As String, ByVal Status As String, ByVal StatusDate As String, ByVal Auth As String)
            ' Supplies Nothing as userState.
            Me.AddApplicantRequisitionAsync(Applnum, ReqCode, AssignDate, Status, StatusDate, Auth, Nothing)
        End Sub
        
        ''' <summary>
        ''' Overload that carries a userState through to AddApplicantRequisitionCompleted.
        ''' </summary>
        Public Overloads Sub AddApplicantRequisitionAsync(ByVal Applnum As String, ByVal ReqCode As String, ByVal AssignDate As String, ByVal Status As String, ByVal StatusDate As String, ByVal Auth As String, ByVal userState As Object)
            ' Creates the callback on first use.
            If (Me.AddApplicantRequisitionOperationCompleted Is Nothing) Then
                ' Bound to OnAddApplicantRequisitionOperationCompleted.
                Me.AddApplicantRequisitionOperationCompleted = AddressOf Me.OnAddApplicantRequisitionOperationCompleted
            End If
            ' Same six values in the same order as the blocking call.
            Me.InvokeAsync("AddApplicantRequisition", New Object() {Applnum, ReqCode, AssignDate, Status, StatusDate, Auth}, Me.AddApplicantRequisitionOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion path for AddApplicantRequisitionAsync.
        ''' </summary>
        Private Sub OnAddApplicantRequisitionOperationCompleted(ByVal arg As Object)
            ' Without a handler the reply is dropped.
            If (Not (Me.AddApplicantRequisitionCompletedEvent) Is Nothing) Then
                ' Recovers the completion details.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the completion on to AddApplicantRequisitionCompleted.
                RaiseEvent AddApplicantRequisitionCompleted(Me, New AddApplicantRequisitionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Add operations take Applnum because the row does not exist yet; the matching Update and
        ''' Delete operations take only the Seq of an existing row.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("CRVS/AddApplicantEducation", RequestNamespace:="CRVS", ResponseNamespace:="CRVS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddApplicantEducation(ByVal Applnum As String, ByVal School As String, ByVal Degree As String, ByVal Major As String, ByVal GPA As String, ByVal Grad As YesNo, ByVal GradYear As String, ByVal YearsAttended As String, ByVal Address1 As String, ByVal Address2 As String, ByVal Note As String, ByVal Auth As String) As String
            ' Same twelve-value layout as UpdateApplicantEducation, with Applnum first and Grad
            ' sixth.
            Dim results() As Object = Me.Invoke("AddApplicantEducation", New Object() {Applnum, School, Degree, Major, GPA, Grad, GradYear, YearsAttended, Address1, Address2, Note, Auth})
            ' Reply text returned unchanged.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Async form of the education add.
        ''' </summary>
        Public Overloads Sub AddApplicantEducationAsync(ByVal Applnum As String, ByVal School As String, ByVal Degree As String, ByVal Major As String, ByVal GPA As String, ByVal Grad As YesNo, ByVal GradYear As String, ByVal YearsAttended As String, ByVal Address1 As String, ByVal Address2 As String, ByVal Note As String, ByVal Auth As String)
            ' Supplies Nothing as userState.
            Me.AddApplicantEducationAsync(Applnum, School, Degree, Major, GPA, Grad, GradYear, YearsAttended, Address1, Address2, Note, Auth, Nothing)
        End Sub
        
        ''' <summary>
        ''' Overload that carries a userState through to the completion event.
        ''' </summary>
        Public Overloads Sub AddApplicantEducationAsync(ByVal Applnum As String, ByVal School As String, ByVal Degree As String, ByVal Major As String, ByVal GPA As String, ByVal Grad As YesNo, ByVal GradYear As String, ByVal YearsAttended As String, ByVal Address1 As String, ByVal Address2 As String, ByVal Note As String, ByVal Auth As String, ByVal userState As Object)
            ' Creates the callback on first use.
            If (Me.AddApplicantEducationOperationCompleted Is Nothing) Then
                ' Bound to OnAddApplicantEducationOperationCompleted.
                Me.AddApplicantEducationOperationCompleted = AddressOf Me.OnAddApplicantEducationOperationCompleted
            End If
            ' Same twelve values in the same order as the blocking call.
            Me.InvokeAsync("AddApplicantEducation", New Object() {Applnum, School, Degree, Major, GPA, Grad, GradYear, YearsAttended, Address1, Address2, Note, Auth}, Me.AddApplicantEducationOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion path for AddApplicantEducationAsync.
        ''' </summary>
        Private Sub OnAddApplicantEducationOperationCompleted(ByVal arg As Object)
            ' Without a handler the reply is dropped.
            If (Not (Me.AddApplicantEducationCompletedEvent) Is Nothing) Then
                ' Recovers the completion details.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the completion on to AddApplicantEducationCompleted.
                RaiseEvent AddApplicantEducationCompleted(Me, New AddApplicantEducationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same field order as UpdateApplicantPreviousEmployment, with Applnum in place of Seq.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("CRVS/AddApplicantPreviousEmployment", RequestNamespace:="CRVS", ResponseNamespace:="CRVS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddApplicantPreviousEmployment(ByVal Applnum As String, ByVal Employer As String, ByVal JobTitle As String, ByVal Phone As String, ByVal FromDate As String, ByVal ToDate As String, ByVal BeginSalary As String, ByVal EndSalary As String, ByVal Per As String, ByVal Supervisor As String, ByVal BusinessType As String, ByVal Address1 As String, ByVal Address2 As String, ByVal Note As String, ByVal LeaveReason As String, ByVal Responsibilities As String, ByVal CanContact As YesNo, ByVal Auth As String) As String
            ' Eighteen values, with CanContact seventeenth as in the update.
            Dim results() As Object = Me.Invoke("AddApplicantPreviousEmployment", New Object() {Applnum, Employer, JobTitle, Phone, FromDate, ToDate, BeginSalary, EndSalary, Per, Supervisor, BusinessType, Address1, Address2, Note, LeaveReason, Responsibilities, CanContact, Auth})
            ' Reply text returned unchanged.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Async form of the previous-employment add.
        ''' </summary>
        Public Overloads Sub AddApplicantPreviousEmploymentAsync(ByVal Applnum As String, ByVal Employer As String, ByVal JobTitle As String, ByVal Phone As String, ByVal FromDate As String, ByVal ToDate As String, ByVal BeginSalary As String, ByVal EndSalary As String, ByVal Per As String, ByVal Supervisor As String, ByVal BusinessType As String, ByVal Address1 As String, ByVal Address2 As String, ByVal Note As String, ByVal LeaveReason As String, ByVal Responsibilities As String, ByVal CanContact As YesNo, ByVal Auth As String)
            ' Forwards the eighteen values plus Nothing as userState.
            Me.AddApplicantPreviousEmploymentAsync(Applnum, Employer, JobTitle, Phone, FromDate, ToDate, BeginSalary, EndSalary, Per, Supervisor, BusinessType, Address1, Address2, Note, LeaveReason, Responsibilities, CanContact, Auth, Nothing)
        End Sub
        
        ''' <summary>
        ''' Overload that carries a userState through to the completion event.
        ''' </summary>
        Public Overloads Sub AddApplicantPreviousEmploymentAsync(ByVal Applnum As String, ByVal Employer As String, ByVal JobTitle As String, ByVal Phone As String, ByVal FromDate As String, ByVal ToDate As String, ByVal BeginSalary As String, ByVal EndSalary As String, ByVal Per As String, ByVal Supervisor As String, ByVal BusinessType As String, ByVal Address1 As String, ByVal Address2 As String, ByVal Note As String, ByVal LeaveReason As String, ByVal Responsibilities As String, ByVal CanContact As YesNo, ByVal Auth As String, ByVal userState As Object)
            ' Creates the callback on first use.
            If (Me.AddApplicantPreviousEmploymentOperationCompleted Is Nothing) Then
                ' Bound to OnAddApplicantPreviousEmploymentOperationCompleted.
                Me.AddApplicantPreviousEmploymentOperationCompleted = AddressOf Me.OnAddApplicantPreviousEmploymentOperationCompleted
            End If
            ' Same eighteen values in the same order as the blocking call.
            Me.InvokeAsync("AddApplicantPreviousEmployment", New Object() {Applnum, Employer, JobTitle, Phone, FromDate, ToDate, BeginSalary, EndSalary, Per, Supervisor, BusinessType, Address1, Address2, Note, LeaveReason, Responsibilities, CanContact, Auth}, Me.AddApplicantPreviousEmploymentOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion path for AddApplicantPreviousEmploymentAsync.
        ''' </summary>
        Private Sub OnAddApplicantPreviousEmploymentOperationCompleted(ByVal arg As Object)
            ' Without a handler the reply is dropped.
            If (Not (Me.AddApplicantPreviousEmploymentCompletedEvent) Is Nothing) Then
                ' Recovers the completion details.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the completion on to AddApplicantPreviousEmploymentCompleted.
                RaiseEvent AddApplicantPreviousEmploymentCompleted(Me, New AddApplicantPreviousEmploymentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Years is Decimal, written in invariant form as in UpdateApplicantSkill.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("CRVS/AddApplicantSkill", RequestNamespace:="CRVS", ResponseNamespace:="CRVS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddApplicantSkill(ByVal Applnum As String, ByVal SkillCode As String, ByVal Years As Decimal, ByVal Note As String, ByVal Auth As String) As String
            ' Order is Applnum, SkillCode, Years, Note, Auth; a String passed for Years is
            ' converted under the current culture, as in UpdateApplicantSkill.
            Dim results() As Object = Me.Invoke("AddApplicantSkill", New Object() {Applnum, SkillCode, Years, Note, Auth})
            ' Reply text returned unchanged.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Async form of the skill add.
        ''' </summary>
        Public Overloads Sub AddApplicantSkillAsync(ByVal Applnum As String, ByVal SkillCode As String, ByVal Years As Decimal, ByVal Note As String, ByVal Auth As String)
            ' Supplies Nothing as userState.
            Me.AddApplicantSkillAsync(Applnum, SkillCode, Years, Note, Auth, Nothing)
        End Sub
        
        ''' <summary>
        ''' Overload that carries a userState through to AddApplicantSkillCompleted.
        ''' </summary>
        Public Overloads Sub AddApplicantSkillAsync(ByVal Applnum As String, ByVal SkillCode As String, ByVal Years As Decimal, ByVal Note As String, ByVal Auth As String, ByVal userState As Object)
            ' Creates the callback on first use.
            If (Me.AddApplicantSkillOperationCompleted Is Nothing) Then
                ' Bound to OnAddApplicantSkillOperationCompleted.
                Me.AddApplicantSkillOperationCompleted = AddressOf Me.OnAddApplicantSkillOperationCompleted
            End If
            ' Same five values in the same order as the blocking call.
            Me.InvokeAsync("AddApplicantSkill", New Object() {Applnum, SkillCode, Years, Note, Auth}, Me.AddApplicantSkillOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion path for AddApplicantSkillAsync.
        ''' </summary>
        Private Sub OnAddApplicantSkillOperationCompleted(ByVal arg As Object)
            ' Without a handler the reply is dropped.
            If (Not (Me.AddApplicantSkillCompletedEvent) Is Nothing) Then
                ' Recovers the completion details.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the completion on to AddApplicantSkillCompleted.
                RaiseEvent AddApplicantSkillCompleted(Me, New AddApplicantSkillCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' IsActive is the YesNo enum here, unlike the String in UpdateApplicantSecurityClearance.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("CRVS/AddApplicantSecurityClearance", RequestNamespace:="CRVS", ResponseNamespace:="CRVS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddApplicantSecurityClearance(ByVal Applnum As String, ByVal Agency As String, ByVal ClearanceType As String, ByVal IsActive As YesNo, ByVal DateAttained As String, ByVal DateExpires As String, ByVal InvestigationDate As String, ByVal InvestigationType As String, ByVal Note As String, ByVal Auth As String) As String
            ' IsActive is fourth. Under Option Strict Off, a value with no matching YesNo member
            ' passes the compiler but cannot be serialized, so the call fails on this side.
            Dim results() As Object = Me.Invoke("AddApplicantSecurityClearance", New Object() {Applnum, Agency, ClearanceType, IsActive, DateAttained, DateExpires, InvestigationDate, InvestigationType, Note, Auth})
            ' Reply text returned unchanged.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Async form of the clearance add; IsActive keeps its YesNo type here.
        ''' </summary>
        Public Overloads Sub AddApplicantSecurityClearanceAsync(ByVal Applnum As String, ByVal Agency As String, ByVal ClearanceType As String, ByVal IsActive As YesNo, ByVal DateAttained As String, ByVal DateExpires As String, ByVal InvestigationDate As String, ByVal InvestigationType As String, ByVal Note As String, ByVal Auth As String)
            ' Supplies Nothing as userState.
            Me.AddApplicantSecurityClearanceAsync(Applnum, Agency, ClearanceType, IsActive, DateAttained, DateExpires, InvestigationDate, InvestigationType, Note, Auth, Nothing)
        End Sub
        
        ''' <summary>
        ''' Overload that carries a userState through to the completion event.
        ''' </summary>
        Public Overloads Sub AddApplicantSecurityClearanceAsync(ByVal Applnum As String, ByVal Agency As String, ByVal ClearanceType As String, ByVal IsActive As YesNo, ByVal DateAttained As String, ByVal DateExpires As String, ByVal InvestigationDate As String, ByVal InvestigationType As String, ByVal Note As String, ByVal Auth As String, ByVal userState As Object)
            ' Creates the callback on first use.
            If (Me.AddApplicantSecurityClearanceOperationCompleted Is Nothing) Then
                ' Bound to OnAddApplicantSecurityClearanceOperationCompleted.
                Me.AddApplicantSecurityClearanceOperationCompleted = AddressOf Me.OnAddApplicantSecurityClearanceOperationCompleted
            End If
            ' Same ten values in the same order as the blocking call.
            Me.InvokeAsync("AddApplicantSecurityClearance", New Object() {Applnum, Agency, ClearanceType, IsActive, DateAttained, DateExpires, InvestigationDate, InvestigationType, Note, Auth}, Me.AddApplicantSecurityClearanceOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion path for AddApplicantSecurityClearanceAsync.
        ''' </summary>
        Private Sub OnAddApplicantSecurityClearanceOperationCompleted(ByVal arg As Object)
            ' Without a handler the reply is dropped.
            If (Not (Me.AddApplicantSecurityClearanceCompletedEvent) Is Nothing) Then
                ' Recovers the completion details.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the completion on to AddApplicantSecurityClearanceCompleted.
                RaiseEvent AddApplicantSecurityClearanceCompleted(Me, New AddApplicantSecurityClearanceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same field order as UpdateApplicantMilitaryHistory, with Applnum in place of Seq.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("CRVS/AddApplicantMilitaryHistory", RequestNamespace:="CRVS", ResponseNamespace:="CRVS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddApplicantMilitaryHistory(ByVal Applnum As String, ByVal Branch As String, ByVal Rank As String, ByVal DateEntered As String, ByVal DateDischarged As String, ByVal SerialNo As String, ByVal Specialty As String, ByVal Reserves As YesNo, ByVal Note As String, ByVal Auth As String) As String
            ' Ten values, with Reserves eighth as in the update.
            Dim results() As Object = Me.Invoke("AddApplicantMilitaryHistory", New Object() {Applnum, Branch, Rank, DateEntered, DateDischarged, SerialNo, Specialty, Reserves, Note, Auth})
            ' Reply text returned unchanged.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Async form of the military-history add.
        ''' </summary>
        Public Overloads Sub AddApplicantMilitaryHistoryAsync(ByVal Applnum As String, ByVal Branch As String, ByVal Rank As String, ByVal DateEntered As String, ByVal DateDischarged As String, ByVal SerialNo As String, ByVal Specialty As String, ByVal Reserves As YesNo, ByVal Note As String, ByVal Auth As String)
            ' Supplies Nothing as userState.
            Me.AddApplicantMilitaryHistoryAsync(Applnum, Branch, Rank, DateEntered, DateDischarged, SerialNo, Specialty, Reserves, Note, Auth, Nothing)
        End Sub
        
        ''' <summary>
        ''' Overload that carries a userState through to the completion event.
        ''' </summary>
        Public Overloads Sub AddApplicantMilitaryHistoryAsync(ByVal Applnum As String, ByVal Branch As String, ByVal Rank As String, ByVal DateEntered As String, ByVal DateDischarged As String, ByVal SerialNo As String, ByVal Specialty As String, ByVal Reserves As YesNo, ByVal Note As String, ByVal Auth As String, ByVal userState As Object)
            ' Creates the callback on first use.
            If (Me.AddApplicantMilitaryHistoryOperationCompleted Is Nothing) Then
                ' Bound to OnAddApplicantMilitaryHistoryOperationCompleted.
                Me.AddApplicantMilitaryHistoryOperationCompleted = AddressOf Me.OnAddApplicantMilitaryHistoryOperationCompleted
            End If
            ' Same ten values in the same order as the blocking call.
            Me.InvokeAsync("AddApplicantMilitaryHistory", New Object() {Applnum, Branch, Rank, DateEntered, DateDischarged, SerialNo, Specialty, Reserves, Note, Auth}, Me.AddApplicantMilitaryHistoryOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion path for AddApplicantMilitaryHistoryAsync.
        ''' </summary>
        Private Sub OnAddApplicantMilitaryHistoryOperationCompleted(ByVal arg As Object)
            ' Without a handler the reply is dropped.
            If (Not (Me.AddApplicantMilitaryHistoryCompletedEvent) Is Nothing) Then
                ' Recovers the completion details.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the completion on to AddApplicantMilitaryHistoryCompleted.
                RaiseEvent AddApplicantMilitaryHistoryCompleted(Me, New AddApplicantMilitaryHistoryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same field order as UpdateApplicantNote, with Applnum in place of Seq.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("CRVS/AddApplicantNote", RequestNamespace:="CRVS", ResponseNamespace:="CRVS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddApplicantNote(ByVal Applnum As String, ByVal NoteType As String, ByVal NoteDate As String, ByVal Followup As String, ByVal Author As String, ByVal Note As String, ByVal Auth As String) As String
            ' Seven values, all strings; order is Applnum, NoteType, NoteDate, Followup, Author,
            ' Note, Auth.
            Dim results() As Object = Me.Invoke("AddApplicantNote", New Object() {Applnum, NoteType, NoteDate, Followup, Author, Note, Auth})
            ' Reply text returned unchanged.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Async form of the note add.
        ''' </summary>
        Public Overloads Sub AddApplicantNoteAsync(ByVal Applnum As String, ByVal NoteType As String, ByVal NoteDate As String, ByVal Followup As String, ByVal Author As String, ByVal Note As String, ByVal Auth As String)
            ' Supplies Nothing as userState.
            Me.AddApplicantNoteAsync(Applnum, NoteType, NoteDate, Followup, Author, Note, Auth, Nothing)
        End Sub
        
        ''' <summary>
        ''' Overload that carries a userState through to AddApplicantNoteCompleted.
        ''' </summary>
        Public Overloads Sub AddApplicantNoteAsync(ByVal Applnum As String, ByVal NoteType As String, ByVal NoteDate As String, ByVal Followup As String, ByVal Author As String, ByVal Note As String, ByVal Auth As String, ByVal userState As Object)
            ' Creates the callback on first use.
            If (Me.AddApplicantNoteOperationCompleted Is Nothing) Then
                ' Bound to OnAddApplicantNoteOperationCompleted.
                Me.AddApplicantNoteOperationCompleted = AddressOf Me.OnAddApplicantNoteOperationCompleted
            End If
            ' Same seven values in the same order as the blocking call.
            Me.InvokeAsync("AddApplicantNote", New Object() {Applnum, NoteType, NoteDate, Followup, Author, Note, Auth}, Me.AddApplicantNoteOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion path for AddApplicantNoteAsync.
        ''' </summary>
        Private Sub OnAddApplicantNoteOperationCompleted(ByVal arg As Object)
            ' Without a handler the reply is dropped.
            If (Not (Me.AddApplicantNoteCompletedEvent) Is Nothing) Then
                ' Recovers the completion details.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the completion on to AddApplicantNoteCompleted.
                RaiseEvent AddApplicantNoteCompleted(Me, New AddApplicantNoteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Adds a history entry tied to an applicant and a requisition. HistDate and HistItem are
        ''' text.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("CRVS/AddApplicantHistory", RequestNamespace:="CRVS", ResponseNamespace:="CRVS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddApplicantHistory(ByVal Applnum As String, ByVal Req As String, ByVal Status As String, ByVal HistDate As String, ByVal HistItem As String, ByVal Auth As String) As String
            ' Order is Applnum, Req, Status, HistDate, HistItem, Auth.
            Dim results() As Object = Me.Invoke("AddApplicantHistory", New Object() {Applnum, Req, Status, HistDate, HistItem, Auth})
            ' Reply text returned unchanged.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Async form of the history add.
        ''' </summary>
        Public Overloads Sub AddApplicantHistoryAsync(ByVal Applnum As String, ByVal Req As String, ByVal Status As String, ByVal HistDate As String, ByVal HistItem As String, ByVal Auth As String)
            ' Supplies Nothing as userState.
            Me.AddApplicantHistoryAsync(Applnum, Req, Status, HistDate, HistItem, Auth, Nothing)
        End Sub
        
        ''' <summary>
        ''' Overload that carries a userState through to the completion event.
        ''' </summary>
        Public Overloads Sub AddApplicantHistoryAsync(ByVal Applnum As String, ByVal Req As String, ByVal Status As String, ByVal HistDate As String, ByVal HistItem As String, ByVal Auth As String, ByVal userState As Object)
            ' Creates the callback on first use.
            If (Me.AddApplicantHistoryOperationCompleted Is Nothing) Then
                ' Bound to OnAddApplicantHistoryOperationCompleted.
                Me.AddApplicantHistoryOperationCompleted = AddressOf Me.OnAddApplicantHistoryOperationCompleted
            End If
            ' Same six values in the same order as the blocking call.
            Me.InvokeAsync("AddApplicantHistory", New Object() {Applnum, Req, Status, HistDate, HistItem, Auth}, Me.AddApplicantHistoryOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion path for AddApplicantHistoryAsync.
        ''' </summary>
        Private Sub OnAddApplicantHistoryOperationCompleted(ByVal arg As Object)
            ' Without a handler the reply is dropped.
            If (Not (Me.AddApplicantHistoryCompletedEvent) Is Nothing) Then
                ' Recovers the completion details.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the completion on to AddApplicantHistoryCompleted.
                RaiseEvent AddApplicantHistoryCompleted(Me, New AddApplicantHistoryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike the other deletes, this one needs both Applnum and QuestionSeq.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("CRVS/DeleteApplicationQuestion", RequestNamespace:="CRVS", ResponseNamespace:="CRVS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeleteApplicationQuestion(ByVal Applnum As String, ByVal QuestionSeq As String, ByVal Auth As String) As String
            ' Applnum first, QuestionSeq second, Auth last.
            Dim results() As Object = Me.Invoke("DeleteApplicationQuestion", New Object() {Applnum, QuestionSeq, Auth})
            ' Reply text returned unchanged.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Async form of the question delete.
        ''' </summary>
        Public Overloads Sub DeleteApplicationQuestionAsync(ByVal Applnum As String, ByVal QuestionSeq As String, ByVal Auth As String)
            ' Supplies Nothing as userState.
            Me.DeleteApplicationQuestionAsync(Applnum, QuestionSeq, Auth, Nothing)
        End Sub
        
        ''' <summary>
        ''' Overload that carries a userState through to DeleteApplicationQuestionCompleted.
        ''' </summary>
        Public Overloads Sub DeleteApplicationQuestionAsync(ByVal Applnum As String, ByVal QuestionSeq As String, ByVal Auth As String, ByVal userState As Object)
            ' Creates the callback on first use.
            If (Me.DeleteApplicationQuestionOperationCompleted Is Nothing) Then
                ' Bound to OnDeleteApplicationQuestionOperationCompleted.
                Me.DeleteApplicationQuestionOperationCompleted = AddressOf Me.OnDeleteApplicationQuestionOperationCompleted
            End If
            ' Same three values in the same order as the blocking call.
            Me.InvokeAsync("DeleteApplicationQuestion", New Object() {Applnum, QuestionSeq, Auth}, Me.DeleteApplicationQuestionOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion path for DeleteApplicationQuestionAsync.
        ''' </summary>
        Private Sub OnDeleteApplicationQuestionOperationCompleted(ByVal arg As Object)
            ' Without a handler the reply is dropped.
            If (Not (Me.DeleteApplicationQuestionCompletedEvent) Is Nothing) Then
                ' Recovers the completion details.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the completion on to DeleteApplicationQuestionCompleted.
                RaiseEvent DeleteApplicationQuestionCompleted(Me, New DeleteApplicationQuestionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Deletes by Seq alone; no applicant number is sent, so Seq must identify the row on its
        ''' own.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("CRVS/DeleteEducation", RequestNamespace:="CRVS", ResponseNamespace:="CRVS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeleteEducation(ByVal Seq As String, ByVal Auth As String) As String
            ' Seq first, Auth second.
            Dim results() As Object = Me.Invoke("DeleteEducation", New Object() {Seq, Auth})
            ' Reply text returned unchanged.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Async form of the education delete.
        ''' </summary>
        Public Overloads Sub DeleteEducationAsync(ByVal Seq As String, ByVal Auth As String)
            ' Supplies Nothing as userState.
            Me.DeleteEducationAsync(Seq, Auth, Nothing)
        End Sub
        
        ''' <summary>
        ''' Overload that carries a userState; it can hold the Seq so the handler knows which row
        ''' was removed.
        ''' </summary>
        Public Overloads Sub DeleteEducationAsync(ByVal Seq As String, ByVal Auth As String, ByVal userState As Object)
            ' Creates the callback on first use.
            If (Me.DeleteEducationOperationCompleted Is Nothing) Then
                ' Bound to OnDeleteEducationOperationCompleted.
                Me.DeleteEducationOperationCompleted = AddressOf Me.OnDeleteEducationOperationCompleted
            End If
            ' Starts the delete and returns without waiting.
            Me.InvokeAsync("DeleteEducation", New Object() {Seq, Auth}, Me.DeleteEducationOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion path for DeleteEducationAsync.
        ''' </summary>
        Private Sub OnDeleteEducationOperationCompleted(ByVal arg As Object)
            ' Without a handler the reply is dropped.
            If (Not (Me.DeleteEducationCompletedEvent) Is Nothing) Then
                ' Recovers the completion details.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the completion on to DeleteEducationCompleted.
                RaiseEvent DeleteEducationCompleted(Me, New DeleteEducationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Deletes by Seq alone, like DeleteEducation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("CRVS/DeletePreviousEmployment", RequestNamespace:="CRVS", ResponseNamespace:="CRVS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeletePreviousEmployment(ByVal Seq As String, ByVal Auth As String) As String
            ' Seq first, Auth second.
            Dim results() As Object = Me.Invoke("DeletePreviousEmployment", New Object() {Seq, Auth})
            ' Reply text returned unchanged.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Async form of the previous-employment delete.
        ''' </summary>
        Public Overloads Sub DeletePreviousEmploymentAsync(ByVal Seq As String, ByVal Auth As String)
            ' Supplies Nothing as userState.
            Me.DeletePreviousEmploymentAsync(Seq, Auth, Nothing)
        End Sub
        
        ''' <summary>
        ''' Overload that carries a userState through to the completion event.
        ''' </summary>
        Public Overloads Sub DeletePreviousEmploymentAsync(ByVal Seq As String, ByVal Auth As String, ByVal userState As Object)
            ' Creates the callback on first use.
            If (Me.DeletePreviousEmploymentOperationCompleted Is Nothing) Then
                ' Bound to OnDeletePreviousEmploymentOperationCompleted.
                Me.DeletePreviousEmploymentOperationCompleted = AddressOf Me.OnDeletePreviousEmploymentOperationCompleted
            End If
            ' Starts the delete and returns without waiting.
            Me.InvokeAsync("DeletePreviousEmployment", New Object() {Seq, Auth}, Me.DeletePreviousEmploymentOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion path for DeletePreviousEmploymentAsync.
        ''' </summary>
        Private Sub OnDeletePreviousEmploymentOperationCompleted(ByVal arg As Object)
            ' Without a handler the reply is dropped.
            If (Not (Me.DeletePreviousEmploymentCompletedEvent) Is Nothing) Then
                ' Recovers the completion details.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the completion on to DeletePreviousEmploymentCompleted.
                RaiseEvent DeletePreviousEmploymentCompleted(Me, New DeletePreviousEmploymentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Deletes by Seq alone.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("CRVS/DeleteSkill", RequestNamespace:="CRVS", ResponseNamespace:="CRVS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeleteSkill(ByVal Seq As String, ByVal Auth As String) As String
            ' Seq first, Auth second.
            Dim results() As Object = Me.Invoke("DeleteSkill", New Object() {Seq, Auth})
            ' Reply text returned unchanged.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Async form of the skill delete.
        ''' </summary>
        Public Overloads Sub DeleteSkillAsync(ByVal Seq As String, ByVal Auth As String)
            ' Supplies Nothing as userState.
            Me.DeleteSkillAsync(Seq, Auth, Nothing)
        End Sub
        
        ''' <summary>
        ''' Overload that carries a userState through to DeleteSkillCompleted.
        ''' </summary>
        Public Overloads Sub DeleteSkillAsync(ByVal Seq As String, ByVal Auth As String, ByVal userState As Object)
            ' Creates the callback on first use.
            If (Me.DeleteSkillOperationCompleted Is Nothing) Then
                ' Bound to OnDeleteSkillOperationCompleted.
                Me.DeleteSkillOperationCompleted = AddressOf Me.OnDeleteSkillOperationCompleted
            End If
            ' Starts the delete and returns without waiting.
            Me.InvokeAsync("DeleteSkill", New Object() {Seq, Auth}, Me.DeleteSkillOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion path for DeleteSkillAsync.
        ''' </summary>
        Private Sub OnDeleteSkillOperationCompleted(ByVal arg As Object)
            ' Without a handler the reply is dropped.
            If (Not (Me.DeleteSkillCompletedEvent) Is Nothing) Then
                ' Recovers the completion details.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the completion on to DeleteSkillCompleted.
                RaiseEvent DeleteSkillCompleted(Me, New DeleteSkillCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Deletes by Seq alone.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("CRVS/DeleteMilitaryHistory", RequestNamespace:="CRVS", ResponseNamespace:="CRVS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeleteMilitaryHistory(ByVal Seq As String, ByVal Auth As String) As String
            ' Seq first, Auth second.
            Dim results() As Object = Me.Invoke("DeleteMilitaryHistory", New Object() {Seq, Auth})
            ' Reply text returned unchanged.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Async form of the military-history delete.
        ''' </summary>
        Public Overloads Sub DeleteMilitaryHistoryAsync(ByVal Seq As String, ByVal Auth As String)
            ' Supplies Nothing as userState.
            Me.DeleteMilitaryHistoryAsync(Seq, Auth, Nothing)
        End Sub
        
        ''' <summary>
        ''' Overload that carries a userState through to the completion event.
        ''' </summary>
        Public Overloads Sub DeleteMilitaryHistoryAsync(ByVal Seq As String, ByVal Auth As String, ByVal userState As Object)
            ' Creates the callback on first use.
            If (Me.DeleteMilitaryHistoryOperationCompleted Is Nothing) Then
                ' Bound to OnDeleteMilitaryHistoryOperationCompleted.
                Me.DeleteMilitaryHistoryOperationCompleted = AddressOf Me.OnDeleteMilitaryHistoryOperationCompleted
            End If
            ' Starts the delete and returns without waiting.
            Me.InvokeAsync("DeleteMilitaryHistory", New Object() {Seq, Auth}, Me.DeleteMilitaryHistoryOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion path for DeleteMilitaryHistoryAsync.
        ''' </summary>
        Private Sub OnDeleteMilitaryHistoryOperationCompleted(ByVal arg As Object)
            ' Without a handler the reply is dropped.
            If (Not (Me.DeleteMilitaryHistoryCompletedEvent) Is Nothing) Then
                ' Recovers the completion details.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the completion on to DeleteMilitaryHistoryCompleted.
                RaiseEvent DeleteMilitaryHistoryCompleted(Me, New DeleteMilitaryHistoryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Deletes by Seq alone.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("CRVS/DeleteSecurityClearance", RequestNamespace:="CRVS", ResponseNamespace:="CRVS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeleteSecurityClearance(ByVal Seq As String, ByVal Auth As String) As String
            ' Seq first, Auth second.
            Dim results() As Object = Me.Invoke("DeleteSecurityClearance", New Object() {Seq, Auth})
            ' Reply text returned unchanged.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Async form of the clearance delete.
        ''' </summary>
        Public Overloads Sub DeleteSecurityClearanceAsync(ByVal Seq As String, ByVal Auth As String)
            ' Supplies Nothing as userState.
            Me.DeleteSecurityClearanceAsync(Seq, Auth, Nothing)
        End Sub
        
        ''' <summary>
        ''' Overload that carries a userState through to the completion event.
        ''' </summary>
        Public Overloads Sub DeleteSecurityClearanceAsync(ByVal Seq As String, ByVal Auth As String, ByVal userState As Object)
            ' Creates the callback on first use.
            If (Me.DeleteSecurityClearanceOperationCompleted Is Nothing) Then
                ' Bound to OnDeleteSecurityClearanceOperationCompleted.
                Me.DeleteSecurityClearanceOperationCompleted = AddressOf Me.OnDeleteSecurityClearanceOperationCompleted
            End If
            ' Starts the delete and returns without waiting.
            Me.InvokeAsync("DeleteSecurityClearance", New Object() {Seq, Auth}, Me.DeleteSecurityClearanceOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion path for DeleteSecurityClearanceAsync.
        ''' </summary>
        Private Sub OnDeleteSecurityClearanceOperationCompleted(ByVal arg As Object)
            ' Without a handler the reply is dropped.
            If (Not (Me.DeleteSecurityClearanceCompletedEvent) Is Nothing) Then
                ' Recovers the completion details.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the completion on to DeleteSecurityClearanceCompleted.
                RaiseEvent DeleteSecurityClearanceCompleted(Me, New DeleteSecurityClearanceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Deletes by Seq alone.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("CRVS/DeleteApplicantNote", RequestNamespace:="CRVS", ResponseNamespace:="CRVS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeleteApplicantNote(ByVal Seq As String, ByVal Auth As String) As String
            ' Seq first, Auth second.
            Dim results() As Object = Me.Invoke("DeleteApplicantNote", New Object() {Seq, Auth})
            ' Reply text returned unchanged.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Async form of the note delete.
        ''' </summary>
        Public Overloads Sub DeleteApplicantNoteAsync(ByVal Seq As String, ByVal Auth As String)
            ' Supplies Nothing as userState.
            Me.DeleteApplicantNoteAsync(Seq, Auth, Nothing)
        End Sub
        
        ''' <summary>
        ''' Overload that carries a userState through to DeleteApplicantNoteCompleted.
        ''' </summary>
        Public Overloads Sub DeleteApplicantNoteAsync(ByVal Seq As String, ByVal Auth As String, ByVal userState As Object)
            ' Creates the callback on first use.
            If (Me.DeleteApplicantNoteOperationCompleted Is Nothing) Then
                ' Bound to OnDeleteApplicantNoteOperationCompleted.
                Me.DeleteApplicantNoteOperationCompleted = AddressOf Me.OnDeleteApplicantNoteOperationCompleted
            End If
            ' Starts the delete and returns without waiting.
            Me.InvokeAsync("DeleteApplicantNote", New Object() {Seq, Auth}, Me.DeleteApplicantNoteOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion path for DeleteApplicantNoteAsync.
        ''' </summary>
        Private Sub OnDeleteApplicantNoteOperationCompleted(ByVal arg As Object)
            ' Without a handler the reply is dropped.
            If (Not (Me.DeleteApplicantNoteCompletedEvent) Is Nothing) Then
                ' Recovers the completion details.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the completion on to DeleteApplicantNoteCompleted.
                RaiseEvent DeleteApplicantNoteCompleted(Me, New DeleteApplicantNoteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The lookup-list operations from here on take only Auth and return the list as one
        ''' string.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("CRVS/GetStatuses", RequestNamespace:="CRVS", ResponseNamespace:="CRVS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetStatuses(ByVal Auth As String) As String
            ' The array holds Auth alone, so the request element carries one child.
            Dim results() As Object = Me.Invoke("GetStatuses", New Object() {Auth})
            ' Reply text returned unchanged; no caching happens here, so every call goes to the
            ' service.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Async form of the status list.
        ''' </summary>
        Public Overloads Sub GetStatusesAsync(ByVal Auth As String)
            ' Supplies Nothing as userState.
            Me.GetStatusesAsync(Auth, Nothing)
        End Sub
        
        ''' <summary>
        ''' Overload that carries a userState through to GetStatusesCompleted.
        ''' </summary>
        Public Overloads Sub GetStatusesAsync(ByVal Auth As String, ByVal userState As Object)
            ' Creates the callback on first use.
            If (Me.GetStatusesOperationCompleted Is Nothing) Then
                ' Bound to OnGetStatusesOperationCompleted.
                Me.GetStatusesOperationCompleted = AddressOf Me.OnGetStatusesOperationCompleted
            End If
            ' Starts the request and returns without waiting.
            Me.InvokeAsync("GetStatuses", New Object() {Auth}, Me.GetStatusesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion path for GetStatusesAsync.
        ''' </summary>
        Private Sub OnGetStatusesOperationCompleted(ByVal arg As Object)
            ' Without a handler the reply is dropped.
            If (Not (Me.GetStatusesCompletedEvent) Is Nothing) Then
                ' Recovers the completion details.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the completion on to GetStatusesCompleted.
                RaiseEvent GetStatusesCompleted(Me, New GetStatusesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Note-type lookup list; like GetStatuses it takes a String Auth and nothing else.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("CRVS/GetNoteTypes", RequestNamespace:="CRVS", ResponseNamespace:="CRVS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetNoteTypes(ByVal Auth As String) As String
            ' Auth is the only value sent.
            Dim results() As Object = Me.Invoke("GetNoteTypes", New Object() {Auth})
            ' Reply text returned unchanged; repeated calls each reach the service.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Async form of the note-type list.
        ''' </summary>
        Public Overloads Sub GetNoteTypesAsync(ByVal Auth As String)
            ' Supplies Nothing as userState.
            Me.GetNoteTypesAsync(Auth, Nothing)
        End Sub
        
        ''' <summary>
        ''' Overload that carries a userState through to GetNoteTypesCompleted.
        ''' </summary>
        Public Overloads Sub GetNoteTypesAsync(ByVal Auth As String, ByVal userState As Object)
            ' Creates the callback on first use.
            If (Me.GetNoteTypesOperationCompleted Is Nothing) Then
                ' Bound to OnGetNoteTypesOperationCompleted.
                Me.GetNoteTypesOperationCompleted = AddressOf Me.OnGetNoteTypesOperationCompleted
            End If
            ' Starts the request and returns without waiting.
            Me.InvokeAsync("GetNoteTypes", New Object() {Auth}, Me.GetNoteTypesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion path for GetNoteTypesAsync.
        ''' </summary>
        Private Sub OnGetNoteTypesOperationCompleted(ByVal arg As Object)
            ' Without a handler the reply is dropped.
            If (Not (Me.GetNoteTypesCompletedEvent) Is Nothing) Then
                ' Recovers the completion details.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the completion on to GetNoteTypesCompleted.
                RaiseEvent GetNoteTypesCompleted(Me, New GetNoteTypesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Clearance-agency lookup list, taking a String Auth only.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("CRVS/GetSecurityClearanceAgencies", RequestNamespace:="CRVS", ResponseNamespace:="CRVS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetSecurityClearanceAgencies(ByVal Auth As String) As String
            ' Auth is the only value sent.
            Dim results() As Object = Me.Invoke("GetSecurityClearanceAgencies", New Object() {Auth})
            ' Reply text returned unchanged.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Async form of the agency list.
        ''' </summary>
        Public Overloads Sub GetSecurityClearanceAgenciesAsync(ByVal Auth As String)
            ' Supplies Nothing as userState.
            Me.GetSecurityClearanceAgenciesAsync(Auth, Nothing)
        End Sub
        
        ''' <summary>
        ''' Overload that carries a userState through to GetSecurityClearanceAgenciesCompleted.
        ''' </summary>
        Public Overloads Sub GetSecurityClearanceAgenciesAsync(ByVal Auth As String, ByVal userState As Object)
            ' Creates the callback on first use.
            If (Me.GetSecurityClearanceAgenciesOperationCompleted Is Nothing) Then
                ' Bound to OnGetSecurityClearanceAgenciesOperationCompleted.
                Me.GetSecurityClearanceAgenciesOperationCompleted = AddressOf Me.OnGetSecurityClearanceAgenciesOperationCompleted
            End If
            ' Starts the request and returns without waiting.
            Me.InvokeAsync("GetSecurityClearanceAgencies", New Object() {Auth}, Me.GetSecurityClearanceAgenciesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion path for GetSecurityClearanceAgenciesAsync.
        ''' </summary>
        Private Sub OnGetSecurityClearanceAgenciesOperationCompleted(ByVal arg As Object)
            ' Without a handler the reply is dropped.
            If (Not (Me.GetSecurityClearanceAgenciesCompletedEvent) Is Nothing) Then
                ' Recovers the completion details.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the completion on to GetSecurityClearanceAgenciesCompleted.
                RaiseEvent GetSecurityClearanceAgenciesCompleted(Me, New GetSecurityClearanceAgenciesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Clearance-type lookup list, taking a String Auth only.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("CRVS/GetSecurityClearanceTypes", RequestNamespace:="CRVS", ResponseNamespace:="CRVS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetSecurityClearanceTypes(ByVal Auth As String) As String
            ' Auth is the only value sent.
            Dim results() As Object = Me.Invoke("GetSecurityClearanceTypes", New Object() {Auth})
            ' Reply text returned unchanged.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Async form of the clearance-type list.
        ''' </summary>
        Public Overloads Sub GetSecurityClearanceTypesAsync(ByVal Auth As String)
            ' Supplies Nothing as userState.
            Me.GetSecurityClearanceTypesAsync(Auth, Nothing)
        End Sub
        
        ''' <summary>
        ''' Overload that carries a userState through to GetSecurityClearanceTypesCompleted.
        ''' </summary>
        Public Overloads Sub GetSecurityClearanceTypesAsync(ByVal Auth As String, ByVal userState As Object)
            ' Creates the callback on first use.
            If (Me.GetSecurityClearanceTypesOperationCompleted Is Nothing) Then
                ' Bound to OnGetSecurityClearanceTypesOperationCompleted.
                Me.GetSecurityClearanceTypesOperationCompleted = AddressOf Me.OnGetSecurityClearanceTypesOperationCompleted
            End If
            ' Starts the request and returns without waiting.
            Me.InvokeAsync("GetSecurityClearanceTypes", New Object() {Auth}, Me.GetSecurityClearanceTypesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion path for GetSecurityClearanceTypesAsync.
        ''' </summary>
        Private Sub OnGetSecurityClearanceTypesOperationCompleted(ByVal arg As Object)
            ' Without a handler the reply is dropped.
            If (Not (Me.GetSecurityClearanceTypesCompletedEvent) Is Nothing) Then
                ' Recovers the completion details.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the completion on to GetSecurityClearanceTypesCompleted.
                RaiseEvent GetSecurityClearanceTypesCompleted(Me, New GetSecurityClearanceTypesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' School lookup list, taking a String Auth only.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("CRVS/GetSchools", RequestNamespace:="CRVS", ResponseNamespace:="CRVS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetSchools(ByVal Auth As String) As String
            ' Auth is the only value sent.
            Dim results() As Object = Me.Invoke("GetSchools", New Object() {Auth})
            ' Reply text returned unchanged.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Async form of the school list.
        ''' </summary>
        Public Overloads Sub GetSchoolsAsync(ByVal Auth As String)
            ' Supplies Nothing as userState.
            Me.GetSchoolsAsync(Auth, Nothing)
        End Sub
        
        ''' <summary>
        ''' Overload that carries a userState through to GetSchoolsCompleted.
        ''' </summary>
        Public Overloads Sub GetSchoolsAsync(ByVal Auth As String, ByVal userState As Object)
            ' Creates the callback on first use.
            If (Me.GetSchoolsOperationCompleted Is Nothing) Then
                ' Bound to OnGetSchoolsOperationCompleted.
                Me.GetSchoolsOperationCompleted = AddressOf Me.OnGetSchoolsOperationCompleted
            End If
            ' Starts the request and returns without waiting.
            Me.InvokeAsync("GetSchools", New Object() {Auth}, Me.GetSchoolsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion path for GetSchoolsAsync.
        ''' </summary>
        Private Sub OnGetSchoolsOperationCompleted(ByVal arg As Object)
            ' Without a handler the reply is dropped.
            If (Not (Me.GetSchoolsCompletedEvent) Is Nothing) Then
                ' Recovers the completion details.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the completion on to GetSchoolsCompleted.
                RaiseEvent GetSchoolsCompleted(Me, New GetSchoolsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Major lookup list, taking a String Auth only.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("CRVS/GetMajors", RequestNamespace:="CRVS", ResponseNamespace:="CRVS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetMajors(ByVal Auth As String) As String
            ' Auth is the only value sent.
            Dim results() As Object = Me.Invoke("GetMajors", New Object() {Auth})
            ' Reply text returned unchanged.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Async form of the major list.
        ''' </summary>
        Public Overloads Sub GetMajorsAsync(ByVal Auth As String)
            ' Supplies Nothing as userState.
            Me.GetMajorsAsync(Auth, Nothing)
        End Sub
        
        ''' <summary>
        ''' Overload that carries a userState through to GetMajorsCompleted.
        ''' </summary>
        Public Overloads Sub GetMajorsAsync(ByVal Auth As String, ByVal userState As Object)
            ' Creates the callback on first use.
            If (Me.GetMajorsOperationCompleted Is Nothing) Then
                ' Bound to OnGetMajorsOperationCompleted.
                Me.GetMajorsOperationCompleted = AddressOf Me.OnGetMajorsOperationCompleted
            End If
            ' Starts the request and returns without waiting.
            Me.InvokeAsync("GetMajors", New Object() {Auth}, Me.GetMajorsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion path for GetMajorsAsync.
        ''' </summary>
        Private Sub OnGetMajorsOperationCompleted(ByVal arg As Object)
            ' Without a handler the reply is dropped.
            If (Not (Me.GetMajorsCompletedEvent) Is Nothing) Then
                ' Recovers the completion details.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the completion on to GetMajorsCompleted.
                RaiseEvent GetMajorsCompleted(Me, New GetMajorsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Degree lookup list, taking a String Auth only.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("CRVS/GetDegrees", RequestNamespace:="CRVS", ResponseNamespace:="CRVS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetDegrees(ByVal Auth As String) As String
            ' Auth is the only value sent.
            Dim results() As Object = Me.Invoke("GetDegrees", New Object() {Auth})
            ' Reply text returned unchanged.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Async form of the degree list.
        ''' </summary>
        Public Overloads Sub GetDegreesAsync(ByVal Auth As String)
            ' Supplies Nothing as userState.
            Me.GetDegreesAsync(Auth, Nothing)
        End Sub
        
        ''' <summary>
        ''' Overload that carries a userState through to GetDegreesCompleted.
        ''' </summary>
        Public Overloads Sub GetDegreesAsync(ByVal Auth As String, ByVal userState As Object)
            ' Creates the callback on first use.
            If (Me.GetDegreesOperationCompleted Is Nothing) Then
                ' Bound to OnGetDegreesOperationCompleted.
                Me.GetDegreesOperationCompleted = AddressOf Me.OnGetDegreesOperationCompleted
            End If
            ' Starts the request and returns without waiting.
            Me.InvokeAsync("GetDegrees", New Object() {Auth}, Me.GetDegreesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion path for GetDegreesAsync.
        ''' </summary>
        Private Sub OnGetDegreesOperationCompleted(ByVal arg As Object)
            ' Without a handler the reply is dropped.
            If (Not (Me.GetDegreesCompletedEvent) Is Nothing) Then
                ' Recovers the completion details.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the completion on to GetDegreesCompleted.
                RaiseEvent GetDegreesCompleted(Me, New GetDegreesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Auth is typed Object here, unlike the String in the other lookups. XmlSerializer writes
        ''' the value according to its runtime type, and Option Strict Off lets any value through at
        ''' compile time.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("CRVS/GetSkillCategories", RequestNamespace:="CRVS", ResponseNamespace:="CRVS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetSkillCategories(ByVal Auth As Object) As String
            ' Whatever is passed as Auth goes into the array unchanged; no conversion to String
            ' happens on this side.
            Dim results() As Object = Me.Invoke("GetSkillCategories", New Object() {Auth})
            ' Reply text returned unchanged, whatever type Auth had.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Auth is Object here as well, so a String, a number or Nothing all compile without
        ''' conversion.
        ''' </summary>
        Public Overloads Sub GetSkillCategoriesAsync(ByVal Auth As Object)
            ' Supplies Nothing as userState; the Object-typed Auth is forwarded as received.
            Me.GetSkillCategoriesAsync(Auth, Nothing)
        End Sub
        
        ''' <summary>
        ''' Both Auth and userState are Object in this overload, so swapping them compiles silently
        ''' and sends the userState value as Auth.
        ''' </summary>
        Public Overloads Sub GetSkillCategoriesAsync(ByVal Auth As Object, ByVal userState As Object)
            ' Creates the callback on first use.
            If (Me.GetSkillCategoriesOperationCompleted Is Nothing) Then
                ' Bound to OnGetSkillCategoriesOperationCompleted.
                Me.GetSkillCategoriesOperationCompleted = AddressOf Me.OnGetSkillCategoriesOperationCompleted
            End If
            ' The Object-typed Auth goes into the array unchanged, as in the blocking call.
            Me.InvokeAsync("GetSkillCategories", New Object() {Auth}, Me.GetSkillCategoriesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion path for GetSkillCategoriesAsync.
        ''' </summary>
        Private Sub OnGetSkillCategoriesOperationCompleted(ByVal arg As Object)
            ' Without a handler the reply is dropped.
            If (Not (Me.GetSkillCategoriesCompletedEvent) Is Nothing) Then
                ' Recovers the completion details.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the completion on to GetSkillCategoriesCompleted.
                RaiseEvent GetSkillCategoriesCompleted(Me, New GetSkillCategoriesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Skill lookup list; here Auth is a String again, unlike GetSkillCategories.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("CRVS/GetSkills", RequestNamespace:="CRVS", ResponseNamespace:="CRVS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetSkills(ByVal Auth As String) As String
            ' Auth is the only value sent.
            Dim results() As Object = Me.Invoke("GetSkills", New Object() {Auth})
            ' Reply text returned unchanged.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Async form of the skill list.
        ''' </summary>
        Public Overloads Sub GetSkillsAsync(ByVal Auth As String)
            ' Supplies Nothing as userState.
            Me.GetSkillsAsync(Auth, Nothing)
        End Sub
        
        ''' <summary>
        ''' Overload that carries a userState through to GetSkillsCompleted.
        ''' </summary>
        Public Overloads Sub GetSkillsAsync(ByVal Auth As String, ByVal userState As Object)
            ' Creates the callback on first use.
            If (Me.GetSkillsOperationCompleted Is Nothing) Then
                ' Bound to OnGetSkillsOperationCompleted.
                Me.GetSkillsOperationCompleted = AddressOf Me.OnGetSkillsOperationCompleted
            End If
            ' Starts the request and returns without waiting.
            Me.InvokeAsync("GetSkills", New Object() {Auth}, Me.GetSkillsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion path for GetSkillsAsync.
        ''' </summary>
        Private Sub OnGetSkillsOperationCompleted(ByVal arg As Object)
            ' Without a handler the reply is dropped.
            If (Not (Me.GetSkillsCompletedEvent) Is Nothing) Then
                ' Recovers the completion details.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the completion on to GetSkillsCompleted.
                RaiseEvent GetSkillsCompleted(Me, New GetSkillsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Auth is typed Object here too, with the same effect as in GetSkillCategories.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("CRVS/GetReferralSourceCategories", RequestNamespace:="CRVS", ResponseNamespace:="CRVS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetReferralSourceCategories(ByVal Auth As Object) As String
            ' The Object-typed Auth goes into the array as received; no conversion to String
            ' happens.
            Dim results() As Object = Me.Invoke("GetReferralSourceCategories", New Object() {Auth})
            ' Reply text returned unchanged.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Auth is Object in this overload as well.
        ''' </summary>
        Public Overloads Sub GetReferralSourceCategoriesAsync(ByVal Auth As Object)
            ' Supplies Nothing as userState.
            Me.GetReferralSourceCategoriesAsync(Auth, Nothing)
        End Sub
        
        ''' <summary>
        ''' As in GetSkillCategoriesAsync, Auth and userState are both Object, so the compiler
        ''' cannot catch them being swapped.
        ''' </summary>
        Public Overloads Sub GetReferralSourceCategoriesAsync(ByVal Auth As Object, ByVal userState As Object)
            ' Creates the callback on first use.
            If (Me.GetReferralSourceCategoriesOperationCompleted Is Nothing) Then
                ' Bound to OnGetReferralSourceCategoriesOperationCompleted.
                Me.GetReferralSourceCategoriesOperationCompleted = AddressOf Me.OnGetReferralSourceCategoriesOperationCompleted
            End If
            ' Starts the request and returns without waiting.
            Me.InvokeAsync("GetReferralSourceCategories", New Object() {Auth}, Me.GetReferralSourceCategoriesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion path for GetReferralSourceCategoriesAsync.
        ''' </summary>
        Private Sub OnGetReferralSourceCategoriesOperationCompleted(ByVal arg As Object)
            ' Without a handler the reply is dropped.
            If (Not (Me.GetReferralSourceCategoriesCompletedEvent) Is Nothing) Then
                ' Recovers the completion details.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the completion on to GetReferralSourceCategoriesCompleted.
                RaiseEvent GetReferralSourceCategoriesCompleted(Me, New GetReferralSourceCategoriesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Referral-source lookup list, with a String Auth, unlike the category list above.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("CRVS/GetReferralSources", RequestNamespace:="CRVS", ResponseNamespace:="CRVS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetReferralSources(ByVal Auth As String) As String
            ' Auth is the only value sent.
            Dim results() As Object = Me.Invoke("GetReferralSources", New Object() {Auth})
            ' Reply text returned unchanged.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Async form of the referral-source list.
        ''' </summary>
        Public Overloads Sub GetReferralSourcesAsync(ByVal Auth As String)
            ' Supplies Nothing as userState.
            Me.GetReferralSourcesAsync(Auth, Nothing)
        End Sub
        
        ''' <summary>
        ''' Overload that carries a userState through to GetReferralSourcesCompleted.
        ''' </summary>
        Public Overloads Sub GetReferralSourcesAsync(ByVal Auth As String, ByVal userState As Object)
            ' Creates the callback on first use.
            If (Me.GetReferralSourcesOperationCompleted Is Nothing) Then
                ' Bound to OnGetReferralSourcesOperationCompleted.
                Me.GetReferralSourcesOperationCompleted = AddressOf Me.OnGetReferralSourcesOperationCompleted
            End If
            ' Starts the request and returns without waiting.
            Me.InvokeAsync("GetReferralSources", New Object() {Auth}, Me.GetReferralSourcesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion path for GetReferralSourcesAsync.
        ''' </summary>
        Private Sub OnGetReferralSourcesOperationCompleted(ByVal arg As Object)
            ' Without a handler the reply is dropped.
            If (Not (Me.GetReferralSourcesCompletedEvent) Is Nothing) Then
                ' Recovers the completion details.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the completion on to GetReferralSourcesCompleted.
                RaiseEvent GetReferralSourcesCompleted(Me, New GetReferralSourcesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Ethnic-origin lookup list, taking a String Auth only.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("CRVS/GetEthnicOrigins", RequestNamespace:="CRVS", ResponseNamespace:="CRVS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetEthnicOrigins(ByVal Auth As String) As String
            ' Auth is the only value sent.
            Dim results() As Object = Me.Invoke("GetEthnicOrigins", New Object() {Auth})
            ' Reply text returned unchanged.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Async form of the ethnic-origin list.
        ''' </summary>
        Public Overloads Sub GetEthnicOriginsAsync(ByVal Auth As String)
            ' Supplies Nothing as userState.
            Me.GetEthnicOriginsAsync(Auth, Nothing)
        End Sub
        
        ''' <summary>
        ''' Overload that carries a userState through to GetEthnicOriginsCompleted.
        ''' </summary>
        Public Overloads Sub GetEthnicOriginsAsync(ByVal Auth As String, ByVal userState As Object)
            ' Creates the callback on first use.
            If (Me.GetEthnicOriginsOperationCompleted Is Nothing) Then
                ' Bound to OnGetEthnicOriginsOperationCompleted.
                Me.GetEthnicOriginsOperationCompleted = AddressOf Me.OnGetEthnicOriginsOperationCompleted
            End If
            ' Starts the request and returns without waiting.
            Me.InvokeAsync("GetEthnicOrigins", New Object() {Auth}, Me.GetEthnicOriginsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion path for GetEthnicOriginsAsync.
        ''' </summary>
        Private Sub OnGetEthnicOriginsOperationCompleted(ByVal arg As Object)
            ' Without a handler the reply is dropped.
            If (Not (Me.GetEthnicOriginsCompletedEvent) Is Nothing) Then
                ' Recovers the completion details.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the completion on to GetEthnicOriginsCompleted.
                RaiseEvent GetEthnicOriginsCompleted(Me, New GetEthnicOriginsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' State lookup list, taking a String Auth only.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("CRVS/GetStates", RequestNamespace:="CRVS", ResponseNamespace:="CRVS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetStates(ByVal Auth As String) As String
            ' Auth is the only value sent.
            Dim results() As Object = Me.Invoke("GetStates", New Object() {Auth})
            ' Reply text returned unchanged.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Async form of the state list.
        ''' </summary>
        Public Overloads Sub GetStatesAsync(ByVal Auth As String)
            ' Supplies Nothing as userState.
            Me.GetStatesAsync(Auth, Nothing)
        End Sub
        
        ''' <summary>
        ''' Overload that carries a userState through to GetStatesCompleted.
        ''' </summary>
        Public Overloads Sub GetStatesAsync(ByVal Auth As String, ByVal userState As Object)
            ' Creates the callback on first use.
            If (Me.GetStatesOperationCompleted Is Nothing) Then
                ' Bound to OnGetStatesOperationCompleted.
                Me.GetStatesOperationCompleted = AddressOf Me.OnGetStatesOperationCompleted
            End If
            ' Starts the request and returns without waiting.
            Me.InvokeAsync("GetStates", New Object() {Auth}, Me.GetStatesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion path for GetStatesAsync.
        ''' </summary>
        Private Sub OnGetStatesOperationCompleted(ByVal arg As Object)
            ' Without a handler the reply is dropped.
            If (Not (Me.GetStatesCompletedEvent) Is Nothing) Then
                ' Recovers the completion details.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the completion on to GetStatesCompleted.
                RaiseEvent GetStatesCompleted(Me, New GetStatesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Country lookup list, taking a String Auth only.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("CRVS/GetCountries", RequestNamespace:="CRVS", ResponseNamespace:="CRVS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetCountries(ByVal Auth As String) As String
            ' Auth is the only value sent.
            Dim results() As Object = Me.Invoke("GetCountries", New Object() {Auth})
            ' Reply text returned unchanged.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Async form of the country list.
        ''' </summary>
        Public Overloads Sub GetCountriesAsync(ByVal Auth As String)
            ' Supplies Nothing as userState.
            Me.GetCountriesAsync(Auth, Nothing)
        End Sub
        
        ''' <summary>
        ''' Overload that carries a userState through to GetCountriesCompleted.
        ''' </summary>
        Public Overloads Sub GetCountriesAsync(ByVal Auth As String, ByVal userState As Object)
            ' Creates the callback on first use.
            If (Me.GetCountriesOperationCompleted Is Nothing) Then
                ' Bound to OnGetCountriesOperationCompleted.
                Me.GetCountriesOperationCompleted = AddressOf Me.OnGetCountriesOperationCompleted
            End If
            ' Starts the request and returns without waiting.
            Me.InvokeAsync("GetCountries", New Object() {Auth}, Me.GetCountriesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion path for GetCountriesAsync.
        ''' </summary>
        Private Sub OnGetCountriesOperationCompleted(ByVal arg As Object)
            ' Without a handler the reply is dropped.
            If (Not (Me.GetCountriesCompletedEvent) Is Nothing) Then
                ' Recovers the completion details.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the completion on to GetCountriesCompleted.
                RaiseEvent GetCountriesCompleted(Me, New GetCountriesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Application-question lookup list, taking a String Auth only;
        ''' UpdateApplicationQuestionAnswer and DeleteApplicationQuestion act on single answers by
        ''' QuestionSeq.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("CRVS/GetApplicationQuestions", RequestNamespace:="CRVS", ResponseNamespace:="CRVS", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetApplicationQuestions(ByVal Auth As String) As String
            ' Auth is the only value sent.
            Dim results() As Object = Me.Invoke("GetApplicationQuestions", New Object() {Auth})
            ' Reply text returned unchanged.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Async form of the question list.
        ''' </summary>
        Public Overloads Sub GetApplicationQuestionsAsync(ByVal Auth As String)
            ' Supplies Nothing as userState.
            Me.GetApplicationQuestionsAsync(Auth, Nothing)
        End Sub
        
        ''' <summary>
        ''' Overload that carries a userState through to GetApplicationQuestionsCompleted.
        ''' </summary>
        Public Overloads Sub GetApplicationQuestionsAsync(ByVal Auth As String, ByVal userState As Object)
            ' Creates the callback on first use.
            If (Me.GetApplicationQuestionsOperationCompleted Is Nothing) Then
                ' Bound to OnGetApplicationQuestionsOperationCompleted.
                Me.GetApplicationQuestionsOperationCompleted = AddressOf Me.OnGetApplicationQuestionsOperationCompleted
            End If
            ' Starts the request and returns without waiting.
            Me.InvokeAsync("GetApplicationQuestions", New Object() {Auth}, Me.GetApplicationQuestionsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion path for GetApplicationQuestionsAsync.
        ''' </summary>
        Private Sub OnGetApplicationQuestionsOperationCompleted(ByVal arg As Object)
            ' Without a handler the reply is dropped.
            If (Not (Me.GetApplicationQuestionsCompletedEvent) Is Nothing) Then
                ' Recovers the completion details.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the completion on to GetApplicationQuestionsCompleted.
                RaiseEvent GetApplicationQuestionsCompleted(Me, New GetApplicationQuestionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards to the base class. The userState must be the same object that was given to an
        ''' async call; calls started with Nothing as userState cannot be picked out here.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            ' Declared Public Shadows, so outside code can cancel through this class; a caller
            ' holding the object as a base type reaches the base member instead.
            MyBase.CancelAsync(userState)
        End Sub
        
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' "Is" compares references here. Only Nothing, or the very String.Empty instance,
            ' returns early; any other string goes on to the Uri constructor.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                ' An absent address counts as not local, so neither the constructor nor the Url
                ' setter treats it as a reason to change credentials.
                Return false
            End If
            ' System.Uri throws UriFormatException for a relative or malformed address. The
            ' constructor and the Url setter therefore throw on such a value rather than getting
            ' false back.
            Dim wsUri As System.Uri = New System.Uri(url)
            ' Both tests must pass. A localhost address on a port below 1024 counts as remote, and
            ' so does any other host on any port.
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                ' The host comparison ignores case, so "LOCALHOST" and "localhost" both match.
                Return true
            End If
            ' Reached for any parsed address that is not localhost on a port of 1024 or above.
            Return false
        End Function
    End Class
    
End Namespace
