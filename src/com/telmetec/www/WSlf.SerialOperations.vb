' Client-side SOAP proxy operations: each remote web method gets a blocking function, two
' asynchronous overloads and a private completion handler. The blocking function sends its
' arguments through the inherited Invoke and returns the first result as a String. Each
' asynchronous pair funnels into the overload that takes userState, which creates a cached
' SendOrPostCallback once and hands it to InvokeAsync. When the reply arrives, that callback turns
' the generic InvokeCompletedEventArgs into an operation-specific args object and raises the
' matching Completed event, but only when a handler is attached. Option Strict Off allows implicit
' late-bound conversions, although every result conversion below uses an explicit CType.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.telmetec.www
    
    Partial Public Class WSlf
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Each OperationCompleted field holds one delegate per remote operation. It stays Nothing
        ''' until the first asynchronous call of that operation, and then the same instance is
        ''' reused for every later call on this proxy. One proxy instance therefore shares a single
        ''' delegate across all of its concurrent calls to the same operation. Individual calls are
        ''' told apart only by the userState they pass in.
        ''' </summary>
        Private LeggeNuovaSenhaSerialLotofacilOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LeggeVersionePlotofacilOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LeggeSenhaSerialLotomaniaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LeggeNuovaSenhaSerialLotomaniaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LeggeVersionePlotomaniaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LeggeNuovaSenhaSerialMegasenaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LeggeVersionePmegasenaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private EmailElencoVariabiliOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LeggeLocalizadorOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The CaricaRisultatiLoteca2 callback is kept apart from any callback for
        ''' CaricaRisultatiLoteca, because the two are separate remote operations with different
        ''' argument lists.
        ''' </summary>
        Private CaricaRisultatiLoteca2OperationCompleted As System.Threading.SendOrPostCallback
        
        '''<remarks/>
        Public Event SendSample2Completed As SendSample2CompletedEventHandler
        
        '''<remarks/>
        Public Event SendSample3Completed As SendSample3CompletedEventHandler
        
        '''<remarks/>
        Public Event SendSample4Completed As SendSample4CompletedEventHandler
        
        '''<remarks/>
        Public Event LerpostCompleted As LerpostCompletedEventHandler
        
        '''<remarks/>
        Public Event LeggeSenhaCompleted As LeggeSenhaCompletedEventHandler
        
        '''<remarks/>
        Public Event LeggeSenhaNuovoCompleted As LeggeSenhaNuovoCompletedEventHandler
        
        '''<remarks/>
        Public Event LeggeSenhaSerialCompleted As LeggeSenhaSerialCompletedEventHandler
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://telmetec.com//LeggeNuovaSenhaSerialLotofacil", RequestNamespace:="http://telmetec.com//", ResponseNamespace:="http://telmetec.com//", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LeggeNuovaSenhaSerialLotofacil(ByVal SenhaDigitada As String, ByVal Mac As String, ByVal Serial As String, ByVal NomePc As String) As String
            ' Invoke finds the SOAP metadata by looking up a proxy method with this exact name, so
            ' the string must match the name of the enclosing function, and the array must list
            ' the arguments in declaration order. If the function is renamed without changing the
            ' string, or the arguments are reordered, the request will not be serialized
            ' correctly. Server faults come back as a SoapException and transport failures as a
            ' WebException; nothing here catches either.
            Dim results() As Object = Me.Invoke("LeggeNuovaSenhaSerialLotofacil", New Object() {SenhaDigitada, Mac, Serial, NomePc})
            ' Element 0 of the returned array is the wrapped return value. If the response carries
            ' no value, CType leaves Nothing as Nothing instead of producing an empty string.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub LeggeNuovaSenhaSerialLotofacilAsync(ByVal SenhaDigitada As String, ByVal Mac As String, ByVal Serial As String, ByVal NomePc As String)
            ' Passing Nothing as userState means the caller cannot tell overlapping calls apart in
            ' the Completed event, nor cancel one of them by its state.
            Me.LeggeNuovaSenhaSerialLotofacilAsync(SenhaDigitada, Mac, Serial, NomePc, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub LeggeNuovaSenhaSerialLotofacilAsync(ByVal SenhaDigitada As String, ByVal Mac As String, ByVal Serial As String, ByVal NomePc As String, ByVal userState As Object)
            ' The delegate is created lazily on the first call and then cached, so repeated
            ' asynchronous calls do not allocate a new delegate each time.
            If (Me.LeggeNuovaSenhaSerialLotofacilOperationCompleted Is Nothing) Then
                Me.LeggeNuovaSenhaSerialLotofacilOperationCompleted = AddressOf Me.OnLeggeNuovaSenhaSerialLotofacilOperationCompleted
            End If
            ' InvokeAsync returns at once. When the operation ends, it posts the callback through
            ' the synchronization context captured at this call. In a UI application, the
            ' Completed event therefore fires on the thread that started the request. userState is
            ' carried through unchanged to the event args.
            Me.InvokeAsync("LeggeNuovaSenhaSerialLotofacil", New Object() {SenhaDigitada, Mac, Serial, NomePc}, Me.LeggeNuovaSenhaSerialLotofacilOperationCompleted, userState)
        End Sub
        
        Private Sub OnLeggeNuovaSenhaSerialLotofacilOperationCompleted(ByVal arg As Object)
            ' LeggeNuovaSenhaSerialLotofacilCompletedEvent is the hidden delegate field that
            ' Visual Basic generates behind the event. It is Nothing while no handler is attached,
            ' and in that case the result is silently dropped and no args object is built.
            If (Not (Me.LeggeNuovaSenhaSerialLotofacilCompletedEvent) Is Nothing) Then
                ' InvokeAsync always passes an InvokeCompletedEventArgs to this callback, so the
                ' narrowing cast cannot fail for calls started through the overload above.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied into the operation-specific
                ' args so handlers get a typed wrapper. When Error is set, handlers should check
                ' it before reading any result.
                RaiseEvent LeggeNuovaSenhaSerialLotofacilCompleted(Me, New LeggeNuovaSenhaSerialLotofacilCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://telmetec.com//LeggeVersionePlotofacil", RequestNamespace:="http://telmetec.com//", ResponseNamespace:="http://telmetec.com//", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LeggeVersionePlotofacil(ByVal Pwws As String) As String
            ' Pwws is sent as the operation's single string parameter; the same request shape is
            ' repeated for the other LeggeVersione operations below.
            Dim results() As Object = Me.Invoke("LeggeVersionePlotofacil", New Object() {Pwws})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub LeggeVersionePlotofacilAsync(ByVal Pwws As String)
            ' The short overload delegates to the userState overload with Nothing, so both
            ' overloads share one code path.
            Me.LeggeVersionePlotofacilAsync(Pwws, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub LeggeVersionePlotofacilAsync(ByVal Pwws As String, ByVal userState As Object)
            If (Me.LeggeVersionePlotofacilOperationCompleted Is Nothing) Then
                Me.LeggeVersionePlotofacilOperationCompleted = AddressOf Me.OnLeggeVersionePlotofacilOperationCompleted
            End If
            ' The operation name passed here must match the one used in the synchronous
            ' LeggeVersionePlotofacil. Otherwise the asynchronous and synchronous forms would bind
            ' to different metadata.
            Me.InvokeAsync("LeggeVersionePlotofacil", New Object() {Pwws}, Me.LeggeVersionePlotofacilOperationCompleted, userState)
        End Sub
        
        Private Sub OnLeggeVersionePlotofacilOperationCompleted(ByVal arg As Object)
            ' As in the other handlers, no handler means no event, and nothing else observes the
            ' completed call.
            If (Not (Me.LeggeVersionePlotofacilCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent LeggeVersionePlotofacilCompleted(Me, New LeggeVersionePlotofacilCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://telmetec.com//LeggeSenhaSerialLotomania", RequestNamespace:="http://telmetec.com//", ResponseNamespace:="http://telmetec.com//", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LeggeSenhaSerialLotomania(ByVal SenhaDigitada As String, ByVal Mac As String, ByVal Serial As String, ByVal NomePc As String) As String
            ' LeggeSenhaSerialLotomania and LeggeNuovaSenhaSerialLotomania take the same four
            ' strings but call two distinct remote operations. Only the name string sent to Invoke
            ' decides which one the server runs.
            Dim results() As Object = Me.Invoke("LeggeSenhaSerialLotomania", New Object() {SenhaDigitada, Mac, Serial, NomePc})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub LeggeSenhaSerialLotomaniaAsync(ByVal SenhaDigitada As String, ByVal Mac As String, ByVal Serial As String, ByVal NomePc As String)
            Me.LeggeSenhaSerialLotomaniaAsync(SenhaDigitada, Mac, Serial, NomePc, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub LeggeSenhaSerialLotomaniaAsync(ByVal SenhaDigitada As String, ByVal Mac As String, ByVal Serial As String, ByVal NomePc As String, ByVal userState As Object)
            If (Me.LeggeSenhaSerialLotomaniaOperationCompleted Is Nothing) Then
                Me.LeggeSenhaSerialLotomaniaOperationCompleted = AddressOf Me.OnLeggeSenhaSerialLotomaniaOperationCompleted
            End If
            ' The argument array must keep the order SenhaDigitada, Mac, Serial, NomePc to line up
            ' with the parameters of LeggeSenhaSerialLotomania.
            Me.InvokeAsync("LeggeSenhaSerialLotomania", New Object() {SenhaDigitada, Mac, Serial, NomePc}, Me.LeggeSenhaSerialLotomaniaOperationCompleted, userState)
        End Sub
        
        Private Sub OnLeggeSenhaSerialLotomaniaOperationCompleted(ByVal arg As Object)
            If (Not (Me.LeggeSenhaSerialLotomaniaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The args type is specific to this operation, so a handler for another
                ' operation's event cannot receive it by mistake.
                RaiseEvent LeggeSenhaSerialLotomaniaCompleted(Me, New LeggeSenhaSerialLotomaniaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://telmetec.com//LeggeNuovaSenhaSerialLotomania", RequestNamespace:="http://telmetec.com//", ResponseNamespace:="http://telmetec.com//", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LeggeNuovaSenhaSerialLotomania(ByVal SenhaDigitada As String, ByVal Mac As String, ByVal Serial As String, ByVal NomePc As String) As String
            ' The same four-string request shape as the Lotofacil and Megasena variants, sent
            ' under its own operation name.
            Dim results() As Object = Me.Invoke("LeggeNuovaSenhaSerialLotomania", New Object() {SenhaDigitada, Mac, Serial, NomePc})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub LeggeNuovaSenhaSerialLotomaniaAsync(ByVal SenhaDigitada As String, ByVal Mac As String, ByVal Serial As String, ByVal NomePc As String)
            Me.LeggeNuovaSenhaSerialLotomaniaAsync(SenhaDigitada, Mac, Serial, NomePc, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub LeggeNuovaSenhaSerialLotomaniaAsync(ByVal SenhaDigitada As String, ByVal Mac As String, ByVal Serial As String, ByVal NomePc As String, ByVal userState As Object)
            If (Me.LeggeNuovaSenhaSerialLotomaniaOperationCompleted Is Nothing) Then
                Me.LeggeNuovaSenhaSerialLotomaniaOperationCompleted = AddressOf Me.OnLeggeNuovaSenhaSerialLotomaniaOperationCompleted
            End If
            ' The callback passed here is the one cached for this operation, not the one for
            ' LeggeSenhaSerialLotomania. Mixing them up would raise the wrong Completed event.
            Me.InvokeAsync("LeggeNuovaSenhaSerialLotomania", New Object() {SenhaDigitada, Mac, Serial, NomePc}, Me.LeggeNuovaSenhaSerialLotomaniaOperationCompleted, userState)
        End Sub
        
        Private Sub OnLeggeNuovaSenhaSerialLotomaniaOperationCompleted(ByVal arg As Object)
            If (Not (Me.LeggeNuovaSenhaSerialLotomaniaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent LeggeNuovaSenhaSerialLotomaniaCompleted(Me, New LeggeNuovaSenhaSerialLotomaniaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://telmetec.com//LeggeVersionePlotomania", RequestNamespace:="http://telmetec.com//", ResponseNamespace:="http://telmetec.com//", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LeggeVersionePlotomania(ByVal Pwws As String) As String
            ' This is the Lotomania counterpart of LeggeVersionePlotofacil; it differs only in the
            ' operation name.
            Dim results() As Object = Me.Invoke("LeggeVersionePlotomania", New Object() {Pwws})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub LeggeVersionePlotomaniaAsync(ByVal Pwws As String)
            Me.LeggeVersionePlotomaniaAsync(Pwws, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub LeggeVersionePlotomaniaAsync(ByVal Pwws As String, ByVal userState As Object)
            If (Me.LeggeVersionePlotomaniaOperationCompleted Is Nothing) Then
                Me.LeggeVersionePlotomaniaOperationCompleted = AddressOf Me.OnLeggeVersionePlotomaniaOperationCompleted
            End If
            ' A second asynchronous call made before the first completes reuses the same cached
            ' delegate. Each completion still raises its own event carrying its own userState.
            Me.InvokeAsync("LeggeVersionePlotomania", New Object() {Pwws}, Me.LeggeVersionePlotomaniaOperationCompleted, userState)
        End Sub
        
        Private Sub OnLeggeVersionePlotomaniaOperationCompleted(ByVal arg As Object)
            If (Not (Me.LeggeVersionePlotomaniaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent LeggeVersionePlotomaniaCompleted(Me, New LeggeVersionePlotomaniaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://telmetec.com//LeggeNuovaSenhaSerialMegasena", RequestNamespace:="http://telmetec.com//", ResponseNamespace:="http://telmetec.com//", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LeggeNuovaSenhaSerialMegasena(ByVal SenhaDigitada As String, ByVal Mac As String, ByVal Serial As String, ByVal NomePc As String) As String
            ' The Megasena variant of the four-string request. Its result is read from element 0,
            ' as in every other synchronous method here.
            Dim results() As Object = Me.Invoke("LeggeNuovaSenhaSerialMegasena", New Object() {SenhaDigitada, Mac, Serial, NomePc})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub LeggeNuovaSenhaSerialMegasenaAsync(ByVal SenhaDigitada As String, ByVal Mac As String, ByVal Serial As String, ByVal NomePc As String)
            Me.LeggeNuovaSenhaSerialMegasenaAsync(SenhaDigitada, Mac, Serial, NomePc, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub LeggeNuovaSenhaSerialMegasenaAsync(ByVal SenhaDigitada As String, ByVal Mac As String, ByVal Serial As String, ByVal NomePc As String, ByVal userState As Object)
            If (Me.LeggeNuovaSenhaSerialMegasenaOperationCompleted Is Nothing) Then
                Me.LeggeNuovaSenhaSerialMegasenaOperationCompleted = AddressOf Me.OnLeggeNuovaSenhaSerialMegasenaOperationCompleted
            End If
            ' The request, callback and userState follow the same path as the other serial
            ' operations, so a handler must use the userState to match replies to requests.
            Me.InvokeAsync("LeggeNuovaSenhaSerialMegasena", New Object() {SenhaDigitada, Mac, Serial, NomePc}, Me.LeggeNuovaSenhaSerialMegasenaOperationCompleted, userState)
        End Sub
        
        Private Sub OnLeggeNuovaSenhaSerialMegasenaOperationCompleted(ByVal arg As Object)
            If (Not (Me.LeggeNuovaSenhaSerialMegasenaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent LeggeNuovaSenhaSerialMegasenaCompleted(Me, New LeggeNuovaSenhaSerialMegasenaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://telmetec.com//LeggeVersionePmegasena", RequestNamespace:="http://telmetec.com//", ResponseNamespace:="http://telmetec.com//", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LeggeVersionePmegasena(ByVal Pwws As String) As String
            ' This is the third LeggeVersione variant; it is a one-string request with the string
            ' result read from element 0.
            Dim results() As Object = Me.Invoke("LeggeVersionePmegasena", New Object() {Pwws})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub LeggeVersionePmegasenaAsync(ByVal Pwws As String)
            Me.LeggeVersionePmegasenaAsync(Pwws, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub LeggeVersionePmegasenaAsync(ByVal Pwws As String, ByVal userState As Object)
            If (Me.LeggeVersionePmegasenaOperationCompleted Is Nothing) Then
                Me.LeggeVersionePmegasenaOperationCompleted = AddressOf Me.OnLeggeVersionePmegasenaOperationCompleted
            End If
            ' The callback is routed to OnLeggeVersionePmegasenaOperationCompleted, whose cached
            ' delegate was set just above.
            Me.InvokeAsync("LeggeVersionePmegasena", New Object() {Pwws}, Me.LeggeVersionePmegasenaOperationCompleted, userState)
        End Sub
        
        Private Sub OnLeggeVersionePmegasenaOperationCompleted(ByVal arg As Object)
            If (Not (Me.LeggeVersionePmegasenaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent LeggeVersionePmegasenaCompleted(Me, New LeggeVersionePmegasenaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://telmetec.com//EmailElencoVariabili", RequestNamespace:="http://telmetec.com//", ResponseNamespace:="http://telmetec.com//", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function EmailElencoVariabili(ByVal elenco As String) As String
            ' elenco is sent as a single string, so any structure inside it must be encoded by the
            ' caller before this call.
            Dim results() As Object = Me.Invoke("EmailElencoVariabili", New Object() {elenco})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub EmailElencoVariabiliAsync(ByVal elenco As String)
            Me.EmailElencoVariabiliAsync(elenco, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub EmailElencoVariabiliAsync(ByVal elenco As String, ByVal userState As Object)
            If (Me.EmailElencoVariabiliOperationCompleted Is Nothing) Then
                Me.EmailElencoVariabiliOperationCompleted = AddressOf Me.OnEmailElencoVariabiliOperationCompleted
            End If
            ' Even when the caller ignores the result, a failed request still only surfaces
            ' through the Error property of the Completed event.
            Me.InvokeAsync("EmailElencoVariabili", New Object() {elenco}, Me.EmailElencoVariabiliOperationCompleted, userState)
        End Sub
        
        Private Sub OnEmailElencoVariabiliOperationCompleted(ByVal arg As Object)
            If (Not (Me.EmailElencoVariabiliCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent EmailElencoVariabiliCompleted(Me, New EmailElencoVariabiliCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://telmetec.com//LeggeLocalizador", RequestNamespace:="http://telmetec.com//", ResponseNamespace:="http://telmetec.com//", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LeggeLocalizador(ByVal NomePC As String) As String
            ' NomePC is the only argument; unlike the serial operations, neither Mac nor Serial is
            ' sent.
            Dim results() As Object = Me.Invoke("LeggeLocalizador", New Object() {NomePC})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub LeggeLocalizadorAsync(ByVal NomePC As String)
            Me.LeggeLocalizadorAsync(NomePC, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub LeggeLocalizadorAsync(ByVal NomePC As String, ByVal userState As Object)
            If (Me.LeggeLocalizadorOperationCompleted Is Nothing) Then
                Me.LeggeLocalizadorOperationCompleted = AddressOf Me.OnLeggeLocalizadorOperationCompleted
            End If
            ' The parameter name NomePC differs in case from the NomePc used elsewhere. Only the
            ' argument order matters to the array passed here.
            Me.InvokeAsync("LeggeLocalizador", New Object() {NomePC}, Me.LeggeLocalizadorOperationCompleted, userState)
        End Sub
        
        Private Sub OnLeggeLocalizadorOperationCompleted(ByVal arg As Object)
            If (Not (Me.LeggeLocalizadorCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent LeggeLocalizadorCompleted(Me, New LeggeLocalizadorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://telmetec.com//CaricaRisultatiLoteca2", RequestNamespace:="http://telmetec.com//", ResponseNamespace:="http://telmetec.com//", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CaricaRisultatiLoteca2(ByVal a As String, ByVal U As Integer) As String
            ' U is an Integer, so it is boxed into the Object array and serialized as an XML
            ' integer rather than as a string.
            Dim results() As Object = Me.Invoke("CaricaRisultatiLoteca2", New Object() {a, U})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CaricaRisultatiLoteca2Async(ByVal a As String, ByVal U As Integer)
            ' Integer arguments are passed by value, so the caller's U cannot be changed by the
            ' call.
            Me.CaricaRisultatiLoteca2Async(a, U, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CaricaRisultatiLoteca2Async(ByVal a As String, ByVal U As Integer, ByVal userState As Object)
            If (Me.CaricaRisultatiLoteca2OperationCompleted Is Nothing) Then
                Me.CaricaRisultatiLoteca2OperationCompleted = AddressOf Me.OnCaricaRisultatiLoteca2OperationCompleted
            End If
            ' The array order a, U must match the declaration of CaricaRisultatiLoteca2 so that
            ' Invoke pairs each value with the right parameter.
            Me.InvokeAsync("CaricaRisultatiLoteca2", New Object() {a, U}, Me.CaricaRisultatiLoteca2OperationCompleted, userState)
        End Sub
        
        Private Sub OnCaricaRisultatiLoteca2OperationCompleted(ByVal arg As Object)
            If (Not (Me.CaricaRisultatiLoteca2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' This handler is tied to CaricaRisultatiLoteca2 only; CaricaRisultatiLoteca
                ' completions arrive through their own handler and event.
                RaiseEvent CaricaRisultatiLoteca2Completed(Me, New CaricaRisultatiLoteca2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://telmetec.com//CaricaRisultatiLoteca", RequestNamespace:="http://telmetec.com//", ResponseNamespace:="http://telmetec.com//", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CaricaRisultatiLoteca(ByVal a As String) As String
            ' This is the one-argument form of the CaricaRisultatiLoteca2 request, without U, and
            ' it is sent as a different remote operation.
            Dim results() As Object = Me.Invoke("CaricaRisultatiLoteca", New Object() {a})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CaricaRisultatiLotecaAsync(ByVal a As String)
            ' This overload forwards Nothing as userState to the userState overload of
            ' CaricaRisultatiLotecaAsync, following the same pattern as the other short overloads.
            Me.CaricaRisultatiLotecaAsync(a, Nothing)
        End Sub
        
    End Class
    
End Namespace
