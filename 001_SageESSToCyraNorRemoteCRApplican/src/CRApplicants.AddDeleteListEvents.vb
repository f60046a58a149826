Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


Partial Public Class CRApplicants
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    '''<remarks/>
    Public Event AddApplicantMilitaryHistoryCompleted As AddApplicantMilitaryHistoryCompletedEventHandler
    
    '''<remarks/>
    Public Event AddApplicantNoteCompleted As AddApplicantNoteCompletedEventHandler
    
    '''<remarks/>
    Public Event AddApplicantHistoryCompleted As AddApplicantHistoryCompletedEventHandler
    
    '''<remarks/>
    Public Event DeleteApplicationQuestionCompleted As DeleteApplicationQuestionCompletedEventHandler
    
    '''<remarks/>
    Public Event DeleteEducationCompleted As DeleteEducationCompletedEventHandler
    
    '''<remarks/>
    Public Event DeletePreviousEmploymentCompleted As DeletePreviousEmploymentCompletedEventHandler
    
    '''<remarks/>
    Public Event DeleteSkillCompleted As DeleteSkillCompletedEventHandler
    
    '''<remarks/>
    Public Event DeleteMilitaryHistoryCompleted As DeleteMilitaryHistoryCompletedEventHandler
    
    '''<remarks/>
    Public Event DeleteSecurityClearanceCompleted As DeleteSecurityClearanceCompletedEventHandler
    
    '''<remarks/>
    Public Event DeleteApplicantNoteCompleted As DeleteApplicantNoteCompletedEventHandler
    
    '''<remarks/>
    Public Event GetStatusesCompleted As GetStatusesCompletedEventHandler
    
    '''<remarks/>
    Public Event GetNoteTypesCompleted As GetNoteTypesCompletedEventHandler
    
    '''<remarks/>
    Public Event GetSecurityClearanceAgenciesCompleted As GetSecurityClearanceAgenciesCompletedEventHandler
    
    '''<remarks/>
    Public Event GetSecurityClearanceTypesCompleted As GetSecurityClearanceTypesCompletedEventHandler
    
    '''<remarks/>
    Public Event GetSchoolsCompleted As GetSchoolsCompletedEventHandler
    
    '''<remarks/>
    Public Event GetMajorsCompleted As GetMajorsCompletedEventHandler
    
    '''<remarks/>
    Public Event GetDegreesCompleted As GetDegreesCompletedEventHandler
    
    '''<remarks/>
    Public Event GetSkillCategoriesCompleted As GetSkillCategoriesCompletedEventHandler
    
    '''<remarks/>
    Public Event GetSkillsCompleted As GetSkillsCompletedEventHandler
    
    '''<remarks/>
    Public Event GetReferralSourceCategoriesCompleted As GetReferralSourceCategoriesCompletedEventHandler
    
    '''<remarks/>
    Public Event GetReferralSourcesCompleted As GetReferralSourcesCompletedEventHandler
    
    '''<remarks/>
    Public Event GetEthnicOriginsCompleted As GetEthnicOriginsCompletedEventHandler
End Class
