Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.telmetec.www
    
    Partial Public Class WSlf
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Public Event VersioneFileLotogolCompleted As VersioneFileLotogolCompletedEventHandler
        
        '''<remarks/>
        Public Event LeggeVersioneAplicacoesLotofacilXPCompleted As LeggeVersioneAplicacoesLotofacilXPCompletedEventHandler
        
        '''<remarks/>
        Public Event LeggeVersioneAplicacoesLotofacilW10Completed As LeggeVersioneAplicacoesLotofacilW10CompletedEventHandler
        
        '''<remarks/>
        Public Event VersioneFileApplicazioni2019Completed As VersioneFileApplicazioni2019CompletedEventHandler
        
        '''<remarks/>
        Public Event VersioneFileApplicazioniCompleted As VersioneFileApplicazioniCompletedEventHandler
        
        '''<remarks/>
        Public Event CaricamentoSoftwareCompleted As CaricamentoSoftwareCompletedEventHandler
        
        '''<remarks/>
        Public Event CaricamentoSoftware2Completed As CaricamentoSoftware2CompletedEventHandler
        
        '''<remarks/>
        Public Event EmailErroreComFechamentoCompleted As EmailErroreComFechamentoCompletedEventHandler
        
        '''<remarks/>
        Public Event EmailErroreComFechamentoNewCompleted As EmailErroreComFechamentoNewCompletedEventHandler
        
        '''<remarks/>
        Public Event EmailMsgCompleted As EmailMsgCompletedEventHandler
        
        '''<remarks/>
        Public Event EmailErroreCompleted As EmailErroreCompletedEventHandler
        
        '''<remarks/>
        Public Event CredOkCompleted As CredOkCompletedEventHandler
        
        '''<remarks/>
        Public Event CredOkSoftwareCompleted As CredOkSoftwareCompletedEventHandler
        
        '''<remarks/>
        Public Event CredOkSoftwareNameCompleted As CredOkSoftwareNameCompletedEventHandler
        
        '''<remarks/>
        Public Event ControllaUserInAutomaticoCompleted As ControllaUserInAutomaticoCompletedEventHandler
        
        '''<remarks/>
        Public Event ControllaUserInAutomaticoNuovoCompleted As ControllaUserInAutomaticoNuovoCompletedEventHandler
        
        '''<remarks/>
        Public Event ControllaUserInAutomaticoNuovo_11_12_13Completed As ControllaUserInAutomaticoNuovo_11_12_13CompletedEventHandler
        
        '''<remarks/>
        Public Event FileSetupZipCompleted As FileSetupZipCompletedEventHandler
        
        '''<remarks/>
        Public Event FileSetupZipW10Completed As FileSetupZipW10CompletedEventHandler
        
        '''<remarks/>
        Public Event CredOkSoftwareNameVersioneCompleted As CredOkSoftwareNameVersioneCompletedEventHandler
        
        '''<remarks/>
        Public Event SendSample1Completed As SendSample1CompletedEventHandler
        
    End Class
    
End Namespace
