Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.telmetec.www
    
    Partial Public Class WSlf
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Public Event UserPresenteCompleted As UserPresenteCompletedEventHandler
        
        '''<remarks/>
        Public Event SalvaSistemaCompleted As SalvaSistemaCompletedEventHandler
        
        '''<remarks/>
        Public Event ExcluirSistemaCompleted As ExcluirSistemaCompletedEventHandler
        
        '''<remarks/>
        Public Event LeggeElencoFileCompleted As LeggeElencoFileCompletedEventHandler
        
        '''<remarks/>
        Public Event VersioneFileLotofacilCompleted As VersioneFileLotofacilCompletedEventHandler
        
        '''<remarks/>
        Public Event VersioneFileLotofacilAppCompleted As VersioneFileLotofacilAppCompletedEventHandler
        
        '''<remarks/>
        Public Event CaricaRisultatiLotomaniaCompleted As CaricaRisultatiLotomaniaCompletedEventHandler
        
        '''<remarks/>
        Public Event VersioneFileLotomaniaCompleted As VersioneFileLotomaniaCompletedEventHandler
        
        '''<remarks/>
        Public Event VersioneFileLotomaniaAppCompleted As VersioneFileLotomaniaAppCompletedEventHandler
        
        '''<remarks/>
        Public Event CaricaRisultatiMegasenaCompleted As CaricaRisultatiMegasenaCompletedEventHandler
        
        '''<remarks/>
        Public Event VersioneFileMegasenaAppCompleted As VersioneFileMegasenaAppCompletedEventHandler
        
        '''<remarks/>
        Public Event VersioneFileMegasenaCompleted As VersioneFileMegasenaCompletedEventHandler
        
        '''<remarks/>
        Public Event CaricaRisultatiDuplasenaCompleted As CaricaRisultatiDuplasenaCompletedEventHandler
        
        '''<remarks/>
        Public Event VersioneFileDuplasenaAppCompleted As VersioneFileDuplasenaAppCompletedEventHandler
        
        '''<remarks/>
        Public Event VersioneFileDuplasenaCompleted As VersioneFileDuplasenaCompletedEventHandler
        
        '''<remarks/>
        Public Event CaricaRisultatiQuinaMinMaxCompleted As CaricaRisultatiQuinaMinMaxCompletedEventHandler
        
        '''<remarks/>
        Public Event CaricaRisultatiQuinaCompleted As CaricaRisultatiQuinaCompletedEventHandler
        
        '''<remarks/>
        Public Event VersioneFileQuinaAppCompleted As VersioneFileQuinaAppCompletedEventHandler
        
        '''<remarks/>
        Public Event VersioneFileQuinaCompleted As VersioneFileQuinaCompletedEventHandler
        
        '''<remarks/>
        Public Event CaricaRisultatiLotogolCompleted As CaricaRisultatiLotogolCompletedEventHandler
        
        '''<remarks/>
        Public Event VersioneFileLotogolAppCompleted As VersioneFileLotogolAppCompletedEventHandler
        
    End Class
    
End Namespace
