Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class CRApplicants
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    '''<remarks/>
    Public Event ChangeApplicantStatusCompleted As ChangeApplicantStatusCompletedEventHandler
    
    '''<remarks/>
    Public Event ChangeApplicantRequisitionStatusCompleted As ChangeApplicantRequisitionStatusCompletedEventHandler
    
    '''<remarks/>
    Public Event UpdateApplicantFieldCompleted As UpdateApplicantFieldCompletedEventHandler
    
    '''<remarks/>
    Public Event UpdateApplicationQuestionAnswerCompleted As UpdateApplicationQuestionAnswerCompletedEventHandler
    
    '''<remarks/>
    Public Event ResetApplicantPasswordCompleted As ResetApplicantPasswordCompletedEventHandler
    
    '''<remarks/>
    Public Event ResetApplicantPasswordByEmailCompleted As ResetApplicantPasswordByEmailCompletedEventHandler
    
    '''<remarks/>
    Public Event UpdateApplicantEducationCompleted As UpdateApplicantEducationCompletedEventHandler
    
    '''<remarks/>
    Public Event UpdateApplicantPreviousEmploymentCompleted As UpdateApplicantPreviousEmploymentCompletedEventHandler
    
    '''<remarks/>
    Public Event UpdateApplicantSkillCompleted As UpdateApplicantSkillCompletedEventHandler
    
    '''<remarks/>
    Public Event UpdateApplicantSecurityClearanceCompleted As UpdateApplicantSecurityClearanceCompletedEventHandler
    
    '''<remarks/>
    Public Event UpdateApplicantMilitaryHistoryCompleted As UpdateApplicantMilitaryHistoryCompletedEventHandler
    
    '''<remarks/>
    Public Event UpdateApplicantNoteCompleted As UpdateApplicantNoteCompletedEventHandler
    
    '''<remarks/>
    Public Event WithdrawCompleted As WithdrawCompletedEventHandler
    
    '''<remarks/>
    Public Event UpdateApplicantDisabilityStatusCompleted As UpdateApplicantDisabilityStatusCompletedEventHandler
    
    '''<remarks/>
    Public Event AddApplicantCompleted As AddApplicantCompletedEventHandler
    
    '''<remarks/>
    Public Event AddApplicant1Completed As AddApplicant1CompletedEventHandler
    
    '''<remarks/>
    Public Event AddApplicantRequisitionCompleted As AddApplicantRequisitionCompletedEventHandler
    
    '''<remarks/>
    Public Event AddApplicantEducationCompleted As AddApplicantEducationCompletedEventHandler
    
    '''<remarks/>
    Public Event AddApplicantPreviousEmploymentCompleted As AddApplicantPreviousEmploymentCompletedEventHandler
    
    '''<remarks/>
    Public Event AddApplicantSkillCompleted As AddApplicantSkillCompletedEventHandler
    
    '''<remarks/>
    Public Event AddApplicantSecurityClearanceCompleted As AddApplicantSecurityClearanceCompletedEventHandler
End Class
