Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.telmetec.WsAppP
    
    ''' <summary>
    ''' SOAP client for the service. Every operation has a blocking call, two async overloads and a
    ''' Completed event that reports the result, error, cancellation and userState.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="WsAppPSoap", [Namespace]:="http://telmetec.com//")>  _
    Public Class WsAppP
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Each callback field is created on the first async call of its operation and reused by
        ''' every later call of that operation.
        ''' </summary>
        Private ConexaoAtivaOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Like the other callback fields below, this one ends up pointing at its own private
        ''' handler, which converts the raw InvokeCompletedEventArgs into the operation's typed
        ''' event arguments.
        ''' </summary>
        Private LeggeNuovaSenhaSerialLotofacilOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LeggeVersionePlotofacilOperationCompleted As System.Threading.SendOrPostCallback
        
        Private TagCarringoLotofacilComUserOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LeggeNuovaSenhaSerialMegasenaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LeggeVersionePmegasenaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private TagCarringoMegasenaComUserOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This records whether UseDefaultCredentials was chosen by a caller rather than by the
        ''' constructor. Only the Url setter reads it.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        ''' <summary>
        ''' Construction depends on the order of its steps. The base constructor runs first, then
        ''' the endpoint is set, and only then is the credential flag decided.
        ''' </summary>
        Public Sub New()
            ' At this point MyBase.Url is still unset. When Me.Url is assigned on the next lines,
            ' the setter's locality check on the old address returns false, so that first
            ' assignment never changes credentials.
            MyBase.New
            ' The endpoint comes from application settings, so the service address can change
            ' without rebuilding.
            Me.Url = My.MySettings.Default.P_Megasena_com_telmetec_WsAppP_WsAppP
            ' Default credentials are turned on only for a localhost endpoint on port 1024 or
            ' higher. The flag stays false so that a later Url change can take them back.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                ' This goes through the shadowing property, whose setter marks the choice as
                ' explicit. That is why the next line has to come after this one.
                Me.UseDefaultCredentials = true
                ' This line undoes the side effect of the assignment above. If the two lines were
                ' swapped, the flag would end up true, and a later move to a remote host would
                ' keep sending default credentials.
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' For any other endpoint the credential setting counts as chosen, so the Url
                ' setter never changes it.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Shadows only hides the base property and does not override it. Code holding this object
        ''' as a SoapHttpClientProtocol reaches the base Url directly and skips the credential check
        ''' below.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                ' The getter adds nothing and returns the address the base class uses for
                ' requests.
                Return MyBase.Url
            End Get
            Set
                ' When the endpoint moves away from a localhost address, default credentials that
                ' the constructor turned on by itself are switched off, so the Windows identity is
                ' not sent to the new host. A caller who set UseDefaultCredentials directly keeps
                ' that choice.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' This writes MyBase directly instead of Me.UseDefaultCredentials, so the flag
                    ' stays false. For example, an object built for a localhost endpoint on port
                    ' 8080 has credentials on; when it is repointed to any other host they are
                    ' switched off, and the flag still shows the choice was never made by a
                    ' caller.
                    MyBase.UseDefaultCredentials = false
                End If
                ' This is assigned only after the check above, because the check needs the old
                ' address in MyBase.Url.
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' This is shadowed for the same reason as Url. Assigning through a base-class reference
        ''' skips the flag update, so the Url setter would still treat credentials as its own to
        ''' switch off.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                ' It reports the base setting, whether the constructor, the Url setter or a caller
                ' last changed it.
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                ' The base value is set before the flag. The Url setter only reads the flag when
                ' it runs, so the order here has no effect on a request already in flight.
                MyBase.UseDefaultCredentials = value
                ' Any assignment counts as an explicit choice, even false. After it, Url changes
                ' leave credentials alone.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        ''' <summary>
        ''' Each event is raised only from its matching private completion handler, and only for
        ''' calls started through the async methods. Blocking calls never raise it.
        ''' </summary>
        Public Event ConexaoAtivaCompleted As ConexaoAtivaCompletedEventHandler
        
        ''' <summary>
        ''' For a given operation, every async call raises the same event. Handlers tell concurrent
        ''' calls apart by the userState carried in the arguments.
        ''' </summary>
        Public Event LeggeNuovaSenhaSerialLotofacilCompleted As LeggeNuovaSenhaSerialLotofacilCompletedEventHandler
        
        Public Event LeggeVersionePlotofacilCompleted As LeggeVersionePlotofacilCompletedEventHandler
        
        Public Event TagCarringoLotofacilComUserCompleted As TagCarringoLotofacilComUserCompletedEventHandler
        
        Public Event LeggeNuovaSenhaSerialMegasenaCompleted As LeggeNuovaSenhaSerialMegasenaCompletedEventHandler
        
        Public Event LeggeVersionePmegasenaCompleted As LeggeVersionePmegasenaCompletedEventHandler
        
        ''' <summary>
        ''' Subscribing after an async call has already completed does not replay its result.
        ''' </summary>
        Public Event TagCarringoMegasenaComUserCompleted As TagCarringoMegasenaComUserCompletedEventHandler
        
        ''' <summary>
        ''' With literal use and the wrapped style, the request body is an element named after the
        ''' method, holding one child per parameter named after that parameter. Renaming the method
        ''' or a parameter changes the XML the service receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://telmetec.com//ConexaoAtiva", RequestNamespace:="http://telmetec.com//", ResponseNamespace:="http://telmetec.com//", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ConexaoAtiva(ByVal Pw As String) As Boolean
            ' Invoke blocks until the reply arrives and throws if the service returns a SOAP fault
            ' or the request fails. With the wrapped parameter style, results(0) holds the single
            ' return value.
            Dim results() As Object = Me.Invoke("ConexaoAtiva", New Object() {Pw})
            ' Option Strict is off, so CType does a runtime conversion. If the reply holds no
            ' value, results(0) is Nothing and CType turns it into False, so "no answer" and a
            ' real False look the same to the caller.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' This overload passes Nothing as userState. Its Completed event then reports Nothing as
        ''' UserState, and calls started this way cannot be told apart from one another.
        ''' </summary>
        Public Overloads Sub ConexaoAtivaAsync(ByVal Pw As String)
            Me.ConexaoAtivaAsync(Pw, Nothing)
        End Sub
        
        Public Overloads Sub ConexaoAtivaAsync(ByVal Pw As String, ByVal userState As Object)
            ' The delegate is built once and kept for the life of the object, so later calls skip
            ' the allocation. The field is never reset.
            If (Me.ConexaoAtivaOperationCompleted Is Nothing) Then
                ' InvokeAsync returns at once. Under the base class's event-based async pattern,
                ' the callback is posted to the synchronization context that was current when the
                ' call started, such as a Windows Forms UI thread.
                Me.ConexaoAtivaOperationCompleted = AddressOf Me.OnConexaoAtivaOperationCompleted
            End If
            ' The userState given here comes back in the Completed event and is the key
            ' CancelAsync uses. Concurrent calls need distinct userState objects for one of them
            ' to be cancelled alone.
            Me.InvokeAsync("ConexaoAtiva", New Object() {Pw}, Me.ConexaoAtivaOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This runs on that captured context, so a handler can touch UI controls when the call was
        ''' started from the UI thread.
        ''' </summary>
        Private Sub OnConexaoAtivaOperationCompleted(ByVal arg As Object)
            ' With no handler subscribed, the result and any error of the async call are dropped.
            If (Not (Me.ConexaoAtivaCompletedEvent) Is Nothing) Then
                ' The base class always passes InvokeCompletedEventArgs here, so this cast holds.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is passed through as the whole array. When Error is set or Cancelled is
                ' True, the array carries no usable reply.
                RaiseEvent ConexaoAtivaCompleted(Me, New ConexaoAtivaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The string given to Invoke on the next line has to match this method's name exactly,
        ''' because the base class looks up the method's SOAP attribute by that name through
        ''' reflection.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://telmetec.com//LeggeNuovaSenhaSerialLotofacil", RequestNamespace:="http://telmetec.com//", ResponseNamespace:="http://telmetec.com//", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LeggeNuovaSenhaSerialLotofacil(ByVal SenhaDigitada As String, ByVal Mac As String, ByVal Serial As String, ByVal NomePc As String) As String
            ' The values are sent in the array's order, which has to follow the declared parameter
            ' order. Swapping two entries sends each value under the wrong element name.
            Dim results() As Object = Me.Invoke("LeggeNuovaSenhaSerialLotofacil", New Object() {SenhaDigitada, Mac, Serial, NomePc})
            ' If the reply holds no value, CType of Nothing to String gives Nothing rather than an
            ' empty string, so callers need to check for Nothing.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' This overload passes Nothing as userState, in the same way as the other single-state
        ''' overloads.
        ''' </summary>
        Public Overloads Sub LeggeNuovaSenhaSerialLotofacilAsync(ByVal SenhaDigitada As String, ByVal Mac As String, ByVal Serial As String, ByVal NomePc As String)
            Me.LeggeNuovaSenhaSerialLotofacilAsync(SenhaDigitada, Mac, Serial, NomePc, Nothing)
        End Sub
        
        ''' <summary>
        ''' The argument array built here has to match the one in the blocking method, or the async
        ''' and blocking calls send different requests.
        ''' </summary>
        Public Overloads Sub LeggeNuovaSenhaSerialLotofacilAsync(ByVal SenhaDigitada As String, ByVal Mac As String, ByVal Serial As String, ByVal NomePc As String, ByVal userState As Object)
            ' The callback is created lazily, in the same way as for ConexaoAtiva.
            If (Me.LeggeNuovaSenhaSerialLotofacilOperationCompleted Is Nothing) Then
                Me.LeggeNuovaSenhaSerialLotofacilOperationCompleted = AddressOf Me.OnLeggeNuovaSenhaSerialLotofacilOperationCompleted
            End If
            Me.InvokeAsync("LeggeNuovaSenhaSerialLotofacil", New Object() {SenhaDigitada, Mac, Serial, NomePc}, Me.LeggeNuovaSenhaSerialLotofacilOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' When no handler is subscribed, the result and any error of the call are lost.
        ''' </summary>
        Private Sub OnLeggeNuovaSenhaSerialLotofacilOperationCompleted(ByVal arg As Object)
            If (Not (Me.LeggeNuovaSenhaSerialLotofacilCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event arguments keep Results untyped until the typed args class reads them.
                RaiseEvent LeggeNuovaSenhaSerialLotofacilCompleted(Me, New LeggeNuovaSenhaSerialLotofacilCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This operation takes a single string and returns a string, wrapped like the others.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://telmetec.com//LeggeVersionePlotofacil", RequestNamespace:="http://telmetec.com//", ResponseNamespace:="http://telmetec.com//", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LeggeVersionePlotofacil(ByVal Pwws As String) As String
            Dim results() As Object = Me.Invoke("LeggeVersionePlotofacil", New Object() {Pwws})
            ' If the service returns an empty element, this yields Nothing.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' This overload passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub LeggeVersionePlotofacilAsync(ByVal Pwws As String)
            Me.LeggeVersionePlotofacilAsync(Pwws, Nothing)
        End Sub
        
        Public Overloads Sub LeggeVersionePlotofacilAsync(ByVal Pwws As String, ByVal userState As Object)
            ' Only the first async call of this operation assigns the delegate.
            If (Me.LeggeVersionePlotofacilOperationCompleted Is Nothing) Then
                Me.LeggeVersionePlotofacilOperationCompleted = AddressOf Me.OnLeggeVersionePlotofacilOperationCompleted
            End If
            Me.InvokeAsync("LeggeVersionePlotofacil", New Object() {Pwws}, Me.LeggeVersionePlotofacilOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This is called through the delegate stored in LeggeVersionePlotofacilOperationCompleted,
        ''' and it follows the same guard-then-raise pattern as the other handlers.
        ''' </summary>
        Private Sub OnLeggeVersionePlotofacilOperationCompleted(ByVal arg As Object)
            If (Not (Me.LeggeVersionePlotofacilCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent LeggeVersionePlotofacilCompleted(Me, New LeggeVersionePlotofacilCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The return type comes from another namespace of this program. XmlSerializer builds it
        ''' from the reply, so that type's public members and XML attributes have to match the
        ''' service's response schema.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://telmetec.com//TagCarringoLotofacilComUser", RequestNamespace:="http://telmetec.com//", ResponseNamespace:="http://telmetec.com//", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TagCarringoLotofacilComUser(ByVal UserName As String) As Global.P.Megasena.com.telmetec.sorteios.TipoCarrinhoLotofacil
            Dim results() As Object = Me.Invoke("TagCarringoLotofacilComUser", New Object() {UserName})
            ' A reply with no payload gives Nothing here rather than an empty object.
            Return CType(results(0),Global.P.Megasena.com.telmetec.sorteios.TipoCarrinhoLotofacil)
        End Function
        
        ''' <summary>
        ''' This overload passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub TagCarringoLotofacilComUserAsync(ByVal UserName As String)
            Me.TagCarringoLotofacilComUserAsync(UserName, Nothing)
        End Sub
        
        ''' <summary>
        ''' The single UserName argument is sent as the only child of the request element.
        ''' </summary>
        Public Overloads Sub TagCarringoLotofacilComUserAsync(ByVal UserName As String, ByVal userState As Object)
            If (Me.TagCarringoLotofacilComUserOperationCompleted Is Nothing) Then
                Me.TagCarringoLotofacilComUserOperationCompleted = AddressOf Me.OnTagCarringoLotofacilComUserOperationCompleted
            End If
            Me.InvokeAsync("TagCarringoLotofacilComUser", New Object() {UserName}, Me.TagCarringoLotofacilComUserOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Results handed on here hold the deserialized object built by XmlSerializer, not raw XML.
        ''' </summary>
        Private Sub OnTagCarringoLotofacilComUserOperationCompleted(ByVal arg As Object)
            If (Not (Me.TagCarringoLotofacilComUserCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent TagCarringoLotofacilComUserCompleted(Me, New TagCarringoLotofacilComUserCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The shape matches LeggeNuovaSenhaSerialLotofacil. Only the SOAP action and element name
        ''' differ, so the service tells the two apart by those alone.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://telmetec.com//LeggeNuovaSenhaSerialMegasena", RequestNamespace:="http://telmetec.com//", ResponseNamespace:="http://telmetec.com//", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LeggeNuovaSenhaSerialMegasena(ByVal SenhaDigitada As String, ByVal Mac As String, ByVal Serial As String, ByVal NomePc As String) As String
            ' The four strings go out in the same order as in the Lotofacil variant.
            Dim results() As Object = Me.Invoke("LeggeNuovaSenhaSerialMegasena", New Object() {SenhaDigitada, Mac, Serial, NomePc})
            ' A reply with no value gives Nothing.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' This overload passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub LeggeNuovaSenhaSerialMegasenaAsync(ByVal SenhaDigitada As String, ByVal Mac As String, ByVal Serial As String, ByVal NomePc As String)
            Me.LeggeNuovaSenhaSerialMegasenaAsync(SenhaDigitada, Mac, Serial, NomePc, Nothing)
        End Sub
        
        ''' <summary>
        ''' The delegate field here is separate from the Lotofacil one, so each operation's
        ''' completions go to their own handler.
        ''' </summary>
        Public Overloads Sub LeggeNuovaSenhaSerialMegasenaAsync(ByVal SenhaDigitada As String, ByVal Mac As String, ByVal Serial As String, ByVal NomePc As String, ByVal userState As Object)
            If (Me.LeggeNuovaSenhaSerialMegasenaOperationCompleted Is Nothing) Then
                Me.LeggeNuovaSenhaSerialMegasenaOperationCompleted = AddressOf Me.OnLeggeNuovaSenhaSerialMegasenaOperationCompleted
            End If
            Me.InvokeAsync("LeggeNuovaSenhaSerialMegasena", New Object() {SenhaDigitada, Mac, Serial, NomePc}, Me.LeggeNuovaSenhaSerialMegasenaOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The event is raised only when at least one handler is subscribed.
        ''' </summary>
        Private Sub OnLeggeNuovaSenhaSerialMegasenaOperationCompleted(ByVal arg As Object)
            If (Not (Me.LeggeNuovaSenhaSerialMegasenaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent LeggeNuovaSenhaSerialMegasenaCompleted(Me, New LeggeNuovaSenhaSerialMegasenaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This operation takes a single string and returns a string, like LeggeVersionePlotofacil.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://telmetec.com//LeggeVersionePmegasena", RequestNamespace:="http://telmetec.com//", ResponseNamespace:="http://telmetec.com//", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LeggeVersionePmegasena(ByVal Pwws As String) As String
            ' Invoke throws on a SOAP fault or a transport failure. Nothing is caught here.
            Dim results() As Object = Me.Invoke("LeggeVersionePmegasena", New Object() {Pwws})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' This overload passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub LeggeVersionePmegasenaAsync(ByVal Pwws As String)
            Me.LeggeVersionePmegasenaAsync(Pwws, Nothing)
        End Sub
        
        Public Overloads Sub LeggeVersionePmegasenaAsync(ByVal Pwws As String, ByVal userState As Object)
            ' The delegate is created on first use.
            If (Me.LeggeVersionePmegasenaOperationCompleted Is Nothing) Then
                Me.LeggeVersionePmegasenaOperationCompleted = AddressOf Me.OnLeggeVersionePmegasenaOperationCompleted
            End If
            Me.InvokeAsync("LeggeVersionePmegasena", New Object() {Pwws}, Me.LeggeVersionePmegasenaOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This runs on the context captured when LeggeVersionePmegasenaAsync was called.
        ''' </summary>
        Private Sub OnLeggeVersionePmegasenaOperationCompleted(ByVal arg As Object)
            If (Not (Me.LeggeVersionePmegasenaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent LeggeVersionePmegasenaCompleted(Me, New LeggeVersionePmegasenaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The return type lives in a different namespace from the Lotofacil cart type. The two are
        ''' not interchangeable, even if their XML shapes look alike.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://telmetec.com//TagCarringoMegasenaComUser", RequestNamespace:="http://telmetec.com//", ResponseNamespace:="http://telmetec.com//", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TagCarringoMegasenaComUser(ByVal UserName As String) As Global.P.Megasena.NavegadorWv.TipoCarrinhoMegasena
            Dim results() As Object = Me.Invoke("TagCarringoMegasenaComUser", New Object() {UserName})
            ' A reply with no payload gives Nothing.
            Return CType(results(0),Global.P.Megasena.NavegadorWv.TipoCarrinhoMegasena)
        End Function
        
        ''' <summary>
        ''' This overload passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub TagCarringoMegasenaComUserAsync(ByVal UserName As String)
            Me.TagCarringoMegasenaComUserAsync(UserName, Nothing)
        End Sub
        
        ''' <summary>
        ''' The argument array has to stay in step with the blocking TagCarringoMegasenaComUser.
        ''' </summary>
        Public Overloads Sub TagCarringoMegasenaComUserAsync(ByVal UserName As String, ByVal userState As Object)
            If (Me.TagCarringoMegasenaComUserOperationCompleted Is Nothing) Then
                Me.TagCarringoMegasenaComUserOperationCompleted = AddressOf Me.OnTagCarringoMegasenaComUserOperationCompleted
            End If
            Me.InvokeAsync("TagCarringoMegasenaComUser", New Object() {UserName}, Me.TagCarringoMegasenaComUserOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This is the last of the per-operation handlers. Each one reads the event's backing
        ''' field, which VB generates with the Event suffix.
        ''' </summary>
        Private Sub OnTagCarringoMegasenaComUserOperationCompleted(ByVal arg As Object)
            If (Not (Me.TagCarringoMegasenaComUserCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Cancelled and Error are copied through unchanged, so handlers have to check them
                ' before reading any result.
                RaiseEvent TagCarringoMegasenaComUserCompleted(Me, New TagCarringoMegasenaComUserCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This cancels the pending async call started with the same userState. Its Completed event
        ''' still fires, with Cancelled set to True.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            ' It only forwards to the base class. Because the method is shadowed rather than
            ' overridden, calling it through a base reference behaves the same.
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Despite the name, no file path is checked. Only the host and port of the parsed address
        ''' are tested.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' A null or empty address is never treated as local, so it never turns on default
            ' credentials.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' System.Uri throws UriFormatException for a relative or malformed string, so a bad
            ' setting makes the constructor or the Url setter throw.
            Dim wsUri As System.Uri = New System.Uri(url)
            ' For example, a localhost address on port 8080 gives true. A localhost address with
            ' no port uses HTTP's default of 80 and gives false. A loopback IP address gives
            ' false, because its Host is the number, not the name.
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                ' The host match ignores case, so any casing of localhost counts.
                Return true
            End If
            ' Any other host, or a localhost port below 1024, lands here.
            Return false
        End Function
    End Class
    
End Namespace
