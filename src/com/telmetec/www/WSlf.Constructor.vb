Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.telmetec.www
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="WSlfSoap", [Namespace]:="http://telmetec.com//")>  _
    Partial Public Class WSlf
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Fields of SendOrPostCallback, the delegate type that SynchronizationContext.Post and
        ''' AsyncOperation.PostOperationCompleted accept; each is named for one operation of the
        ''' service, from CaricaRisultatiLoteca to LeggeSenhaNuovo.
        ''' </summary>
        Private CaricaRisultatiLotecaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SalvaSistemaLotecaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private OpenSistemaLotecaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private OpenSistemaTempLotecaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ExcluirSistemaLotecaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private OpenSistemaWLotecaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private OpenSistemaExemploLotecaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LeggeElencoFileLotecaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private VersioneFileLotecaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private VersioneFileLotecaAppOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CaricaRisultatiLotofacilMinMaxOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CaricaRisultatiLotofacil2OperationCompleted As System.Threading.SendOrPostCallback
        
        Private CaricaRisultatiLotofacilOperationCompleted As System.Threading.SendOrPostCallback
        
        Private OpenSistemaWOperationCompleted As System.Threading.SendOrPostCallback
        
        Private OpenSistemaExemploOperationCompleted As System.Threading.SendOrPostCallback
        
        Private OpenSistemaTempOperationCompleted As System.Threading.SendOrPostCallback
        
        Private OpenSistemaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UserPresenteOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SalvaSistemaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ExcluirSistemaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LeggeElencoFileOperationCompleted As System.Threading.SendOrPostCallback
        
        Private VersioneFileLotofacilOperationCompleted As System.Threading.SendOrPostCallback
        
        Private VersioneFileLotofacilAppOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CaricaRisultatiLotomaniaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private VersioneFileLotomaniaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private VersioneFileLotomaniaAppOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CaricaRisultatiMegasenaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private VersioneFileMegasenaAppOperationCompleted As System.Threading.SendOrPostCallback
        
        Private VersioneFileMegasenaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CaricaRisultatiDuplasenaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private VersioneFileDuplasenaAppOperationCompleted As System.Threading.SendOrPostCallback
        
        Private VersioneFileDuplasenaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CaricaRisultatiQuinaMinMaxOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CaricaRisultatiQuinaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private VersioneFileQuinaAppOperationCompleted As System.Threading.SendOrPostCallback
        
        Private VersioneFileQuinaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CaricaRisultatiLotogolOperationCompleted As System.Threading.SendOrPostCallback
        
        Private VersioneFileLotogolAppOperationCompleted As System.Threading.SendOrPostCallback
        
        Private VersioneFileLotogolOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LeggeVersioneAplicacoesLotofacilXPOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LeggeVersioneAplicacoesLotofacilW10OperationCompleted As System.Threading.SendOrPostCallback
        
        Private VersioneFileApplicazioni2019OperationCompleted As System.Threading.SendOrPostCallback
        
        Private VersioneFileApplicazioniOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CaricamentoSoftwareOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CaricamentoSoftware2OperationCompleted As System.Threading.SendOrPostCallback
        
        Private EmailErroreComFechamentoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private EmailErroreComFechamentoNewOperationCompleted As System.Threading.SendOrPostCallback
        
        Private EmailMsgOperationCompleted As System.Threading.SendOrPostCallback
        
        Private EmailErroreOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CredOkOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CredOkSoftwareOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CredOkSoftwareNameOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ControllaUserInAutomaticoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ControllaUserInAutomaticoNuovoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ControllaUserInAutomaticoNuovo_11_12_13OperationCompleted As System.Threading.SendOrPostCallback
        
        Private FileSetupZipOperationCompleted As System.Threading.SendOrPostCallback
        
        Private FileSetupZipW10OperationCompleted As System.Threading.SendOrPostCallback
        
        Private CredOkSoftwareNameVersioneOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SendSample1OperationCompleted As System.Threading.SendOrPostCallback
        
        Private SendSample2OperationCompleted As System.Threading.SendOrPostCallback
        
        Private SendSample3OperationCompleted As System.Threading.SendOrPostCallback
        
        Private SendSample4OperationCompleted As System.Threading.SendOrPostCallback
        
        Private LerpostOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LeggeSenhaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LeggeSenhaNuovoOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' False only while the constructor itself turned default credentials on for a localhost
        ''' address. It becomes True when the constructor sees any other address, or when a caller
        ''' assigns UseDefaultCredentials through this class. The Url setter reads it before undoing
        ''' the automatic choice.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        ''' <summary>
        ''' Takes the address from the application's settings and then decides credentials. A
        ''' localhost address on port 1024 or above gets the process's default credentials, marked
        ''' as automatic. Any other address leaves the credentials as the base class holds them and
        ''' marks the choice as explicit.
        ''' </summary>
        Public Sub New()
            MyBase.New
            ' Goes through the shadowing Url property, so its setter runs while
            ' useDefaultCredentialsSetExplicitly still holds its default of False.
            Me.Url = My.MySettings.Default.P_Megasena_com_telmetec_www_WSlf_WSlf
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                ' The shadowing setter sets the flag to True, so the reset on the next line must
                ' come after it. In the other order the flag would end True, and a later switch to
                ' a remote Url would keep sending default credentials.
                Me.UseDefaultCredentials = true
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' A remote, empty or Nothing address counts as an explicit choice. Only the
                ' constructor ever sets the flag back to False, so the Url setter never touches
                ' UseDefaultCredentials on this instance afterwards.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Declared Shadows, not Overrides, so only calls made through a WSlf-typed reference run
        ''' this setter. Code holding the object as SoapHttpClientProtocol sets the base Url
        ''' directly and skips the credential check.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' Undoes only the automatic choice: the old address must be local, the flag False
                ' and the new address not local. Built with localhost on port 8080 and then given
                ' a remote host, the object drops default credentials. Moved from that address to
                ' localhost on port 9090, it keeps them.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' Writes MyBase rather than Me, so the flag stays False and the change is not
                    ' recorded as the caller's own choice.
                    MyBase.UseDefaultCredentials = false
                End If
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Any assignment through this property, True or False, marks the setting as the caller's
        ''' own, and later Url changes then leave it alone.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        Public Event LeggeNuovaSenhaSerialLotofacilCompleted As LeggeNuovaSenhaSerialLotofacilCompletedEventHandler
        
        Public Event LeggeVersionePlotofacilCompleted As LeggeVersionePlotofacilCompletedEventHandler
        
        Public Event LeggeSenhaSerialLotomaniaCompleted As LeggeSenhaSerialLotomaniaCompletedEventHandler
        
        Public Event LeggeNuovaSenhaSerialLotomaniaCompleted As LeggeNuovaSenhaSerialLotomaniaCompletedEventHandler
        
        Public Event LeggeVersionePlotomaniaCompleted As LeggeVersionePlotomaniaCompletedEventHandler
        
        Public Event LeggeNuovaSenhaSerialMegasenaCompleted As LeggeNuovaSenhaSerialMegasenaCompletedEventHandler
        
        ''' <summary>
        ''' Forwards to the base class, which cancels a pending asynchronous call that was started
        ''' with the same userState object.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
        
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' System.Uri throws UriFormatException for a relative or malformed address, so such a
            ' Url raises an exception here instead of returning False.
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
End Namespace
