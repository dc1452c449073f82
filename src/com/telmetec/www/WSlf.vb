' Declares part of a partial SOAP-over-HTTP client class: a set of public events, each typed by
' its own handler delegate whose name matches the event's. A handler attached to one event is not
' called for any other, since every event here is distinct. Option Strict Off permits late binding
' and implicit narrowing conversions, while Option Explicit On still requires variables to be
' declared.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.telmetec.www
    
    Partial Public Class WSlf
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Callers attach with AddHandler, or with a WithEvents field and a Handles clause, and the
        ''' handler must match this delegate's signature.
        ''' </summary>
        Public Event LeggeVersionePmegasenaCompleted As LeggeVersionePmegasenaCompletedEventHandler
        
        Public Event EmailElencoVariabiliCompleted As EmailElencoVariabiliCompletedEventHandler
        
        Public Event LeggeLocalizadorCompleted As LeggeLocalizadorCompletedEventHandler
        
        Public Event CaricaRisultatiLoteca2Completed As CaricaRisultatiLoteca2CompletedEventHandler
        
        Public Event CaricaRisultatiLotecaCompleted As CaricaRisultatiLotecaCompletedEventHandler
        
        Public Event SalvaSistemaLotecaCompleted As SalvaSistemaLotecaCompletedEventHandler
        
        Public Event OpenSistemaLotecaCompleted As OpenSistemaLotecaCompletedEventHandler
        
        Public Event OpenSistemaTempLotecaCompleted As OpenSistemaTempLotecaCompletedEventHandler
        
        Public Event ExcluirSistemaLotecaCompleted As ExcluirSistemaLotecaCompletedEventHandler
        
        Public Event OpenSistemaWLotecaCompleted As OpenSistemaWLotecaCompletedEventHandler
        
        Public Event OpenSistemaExemploLotecaCompleted As OpenSistemaExemploLotecaCompletedEventHandler
        
        Public Event LeggeElencoFileLotecaCompleted As LeggeElencoFileLotecaCompletedEventHandler
        
        Public Event VersioneFileLotecaCompleted As VersioneFileLotecaCompletedEventHandler
        
        Public Event VersioneFileLotecaAppCompleted As VersioneFileLotecaAppCompletedEventHandler
        
        Public Event CaricaRisultatiLotofacilMinMaxCompleted As CaricaRisultatiLotofacilMinMaxCompletedEventHandler
        
        ''' <summary>
        ''' This event and CaricaRisultatiLotofacilCompleted below are separate, so each needs its
        ''' own subscription.
        ''' </summary>
        Public Event CaricaRisultatiLotofacil2Completed As CaricaRisultatiLotofacil2CompletedEventHandler
        
        Public Event CaricaRisultatiLotofacilCompleted As CaricaRisultatiLotofacilCompletedEventHandler
        
        Public Event OpenSistemaWCompleted As OpenSistemaWCompletedEventHandler
        
        Public Event OpenSistemaExemploCompleted As OpenSistemaExemploCompletedEventHandler
        
        Public Event OpenSistemaTempCompleted As OpenSistemaTempCompletedEventHandler
        
        ''' <summary>
        ''' This event is distinct from the Temp, Exemplo and W variants above; subscribing here
        ''' does not attach to those.
        ''' </summary>
        Public Event OpenSistemaCompleted As OpenSistemaCompletedEventHandler
        
    End Class
    
End Namespace
