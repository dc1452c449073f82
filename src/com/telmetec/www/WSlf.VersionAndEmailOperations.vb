' Wraps a set of remote SOAP operations so the rest of the program can call them as ordinary
' methods, either blocking or in the background: version-number queries, result and software
' loading, and error or message mailing. Each operation comes as a trio. A synchronous function
' passes its arguments by operation name to the inherited Invoke and casts the first returned
' value. An Async pair has a short form that forwards a Nothing state to the long form, which
' fills a per-operation delegate field on first use and hands it to InvokeAsync. A private
' completion callback, reached only through that delegate, turns the inherited completion data
' into a typed event. The base protocol finds each operation's serialization metadata by its name
' string, so that string, the attributed synchronous method and its parameter order must stay in
' step.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.telmetec.www
    
    Partial Public Class WSlf
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Private Sub OnCaricaRisultatiQuinaMinMaxOperationCompleted(ByVal arg As Object)
            ' The hidden event backing field is Nothing while no handler is attached, so with no
            ' subscribers the typed argument object is never built and the finished call is
            ' silently dropped.
            If (Not (Me.CaricaRisultatiQuinaMinMaxCompletedEvent) Is Nothing) Then
                ' arg is typed Object because it arrives through a SendOrPostCallback delegate;
                ' the base protocol hands in an InvokeCompletedEventArgs, and this cast only
                ' recovers that type.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied unchanged. A server fault or
                ' transport failure reaches handlers through Error rather than as an exception
                ' thrown here, so handlers should check Error and Cancelled before reading any
                ' result.
                RaiseEvent CaricaRisultatiQuinaMinMaxCompleted(Me, New CaricaRisultatiQuinaMinMaxCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://telmetec.com//CaricaRisultatiQuina", RequestNamespace:="http://telmetec.com//", ResponseNamespace:="http://telmetec.com//", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CaricaRisultatiQuina(ByVal a As String, ByVal U As Integer) As String
            ' Invoke looks up this operation's SOAP metadata by the name string, so it has to
            ' equal the name of this attributed function. The order {a, U} must match the
            ' parameter order, because the wrapped literal request writes the values as child
            ' elements in that sequence. Server faults and network failures surface as exceptions
            ' thrown from Invoke.
            Dim results() As Object = Me.Invoke("CaricaRisultatiQuina", New Object() {a, U})
            ' The response wraps a single return value, which sits in slot 0 and is converted to
            ' String; an absent value converts to Nothing rather than throwing.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CaricaRisultatiQuinaAsync(ByVal a As String, ByVal U As Integer)
            ' Forwards a Nothing user state, so the completion event carries no per-call tag to
            ' tell this call apart from others started on the same proxy instance.
            Me.CaricaRisultatiQuinaAsync(a, U, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CaricaRisultatiQuinaAsync(ByVal a As String, ByVal U As Integer, ByVal userState As Object)
            ' The callback delegate is created on the first asynchronous call of this operation on
            ' this instance and reused for every later call, so repeated calls don't allocate a
            ' new delegate.
            If (Me.CaricaRisultatiQuinaOperationCompleted Is Nothing) Then
                Me.CaricaRisultatiQuinaOperationCompleted = AddressOf Me.OnCaricaRisultatiQuinaOperationCompleted
            End If
            ' Returns at once while the request runs in the background. On completion the delegate
            ' is invoked through the synchronization context captured when the call started, so a
            ' call begun on a UI thread raises its event back on that thread. userState travels
            ' unchanged into the event arguments.
            Me.InvokeAsync("CaricaRisultatiQuina", New Object() {a, U}, Me.CaricaRisultatiQuinaOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for the result-loading call, reached only through the delegate
        ''' registered just above. It has the same no-subscriber guard as the callback at the top of
        ''' the class.
        ''' </summary>
        Private Sub OnCaricaRisultatiQuinaOperationCompleted(ByVal arg As Object)
            If (Not (Me.CaricaRisultatiQuinaCompletedEvent) Is Nothing) Then
                ' The cast recovers the completion data the base protocol passed in as Object.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Any failure is handed on inside Error, not rethrown, so nothing escapes this
                ' callback onto the posting thread.
                RaiseEvent CaricaRisultatiQuinaCompleted(Me, New CaricaRisultatiQuinaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://telmetec.com//VersioneFileQuinaApp", RequestNamespace:="http://telmetec.com//", ResponseNamespace:="http://telmetec.com//", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function VersioneFileQuinaApp() As Integer
            ' New Object(-1) {} is a zero-length array, because a VB array bound names the upper
            ' index: -1 means no elements. This matches an operation that takes no parameters.
            Dim results() As Object = Me.Invoke("VersioneFileQuinaApp", New Object(-1) {})
            ' The boxed Integer in slot 0 is unboxed. CType on a Nothing value would give 0, which
            ' a caller could not tell apart from a real version of 0.
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub VersioneFileQuinaAppAsync()
            ' Short form with no caller tag; the handler sees Nothing as UserState.
            Me.VersioneFileQuinaAppAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub VersioneFileQuinaAppAsync(ByVal userState As Object)
            ' The delegate field is filled once per instance and reused afterwards.
            If (Me.VersioneFileQuinaAppOperationCompleted Is Nothing) Then
                Me.VersioneFileQuinaAppOperationCompleted = AddressOf Me.OnVersioneFileQuinaAppOperationCompleted
            End If
            ' The same empty argument array as the blocking call keeps the background request
            ' identical on the wire.
            Me.InvokeAsync("VersioneFileQuinaApp", New Object(-1) {}, Me.VersioneFileQuinaAppOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Reached from the delegate stored by the long Async overload above; it raises a typed
        ''' event only when a handler is attached.
        ''' </summary>
        Private Sub OnVersioneFileQuinaAppOperationCompleted(ByVal arg As Object)
            If (Not (Me.VersioneFileQuinaAppCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The integer result stays inside Results until the typed event arguments read it,
                ' so a failed call yields no number here, only Error.
                RaiseEvent VersioneFileQuinaAppCompleted(Me, New VersioneFileQuinaAppCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://telmetec.com//VersioneFileQuina", RequestNamespace:="http://telmetec.com//", ResponseNamespace:="http://telmetec.com//", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function VersioneFileQuina() As Integer
            ' Same parameterless pattern as the app version query; only the operation name string
            ' differs, and it must match this function's name for the metadata lookup.
            Dim results() As Object = Me.Invoke("VersioneFileQuina", New Object(-1) {})
            ' Slot 0 holds the single integer the wrapped response returns.
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub VersioneFileQuinaAsync()
            ' Passes Nothing as the state tag.
            Me.VersioneFileQuinaAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub VersioneFileQuinaAsync(ByVal userState As Object)
            ' Lazy creation means the first Async call on an instance also sets up the callback
            ' route used by every later call of this operation.
            If (Me.VersioneFileQuinaOperationCompleted Is Nothing) Then
                Me.VersioneFileQuinaOperationCompleted = AddressOf Me.OnVersioneFileQuinaOperationCompleted
            End If
            ' Non-blocking; the outcome is reported only through the completion event, never as a
            ' return value.
            Me.InvokeAsync("VersioneFileQuina", New Object(-1) {}, Me.VersioneFileQuinaOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Callback for the background version query; skipped entirely when nobody subscribes.
        ''' </summary>
        Private Sub OnVersioneFileQuinaOperationCompleted(ByVal arg As Object)
            If (Not (Me.VersioneFileQuinaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Cancelled and Error are forwarded as received so handlers can tell a cancelled
                ' or failed query from a real result.
                RaiseEvent VersioneFileQuinaCompleted(Me, New VersioneFileQuinaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://telmetec.com//CaricaRisultatiLotogol", RequestNamespace:="http://telmetec.com//", ResponseNamespace:="http://telmetec.com//", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CaricaRisultatiLotogol(ByVal a As String, ByVal U As Integer) As String
            ' Same two-argument shape as the other result-loading call: a string then an integer,
            ' in this order, under a different operation name.
            Dim results() As Object = Me.Invoke("CaricaRisultatiLotogol", New Object() {a, U})
            ' The string result is read from slot 0; Nothing if the response holds no value.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CaricaRisultatiLotogolAsync(ByVal a As String, ByVal U As Integer)
            ' Forwards with no state tag.
            Me.CaricaRisultatiLotogolAsync(a, U, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CaricaRisultatiLotogolAsync(ByVal a As String, ByVal U As Integer, ByVal userState As Object)
            ' One delegate per operation per instance, created on first use.
            If (Me.CaricaRisultatiLotogolOperationCompleted Is Nothing) Then
                Me.CaricaRisultatiLotogolOperationCompleted = AddressOf Me.OnCaricaRisultatiLotogolOperationCompleted
            End If
            ' The argument array must list a before U, the same order as the blocking call, or the
            ' server receives the values in the wrong elements.
            Me.InvokeAsync("CaricaRisultatiLotogol", New Object() {a, U}, Me.CaricaRisultatiLotogolOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for the background result-loading call.
        ''' </summary>
        Private Sub OnCaricaRisultatiLotogolOperationCompleted(ByVal arg As Object)
            If (Not (Me.CaricaRisultatiLotogolCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The raw Results array is wrapped, not unpacked, so the typed event arguments
                ' decide how slot 0 is exposed.
                RaiseEvent CaricaRisultatiLotogolCompleted(Me, New CaricaRisultatiLotogolCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://telmetec.com//VersioneFileLotogolApp", RequestNamespace:="http://telmetec.com//", ResponseNamespace:="http://telmetec.com//", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function VersioneFileLotogolApp() As Integer
            ' A parameterless version query; the zero-length array still has to be passed because
            ' Invoke expects an argument array.
            Dim results() As Object = Me.Invoke("VersioneFileLotogolApp", New Object(-1) {})
            ' Unboxes the returned version number from slot 0.
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub VersioneFileLotogolAppAsync()
            ' Short overload with a Nothing state.
            Me.VersioneFileLotogolAppAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub VersioneFileLotogolAppAsync(ByVal userState As Object)
            ' Fills the delegate field only when it is still Nothing.
            If (Me.VersioneFileLotogolAppOperationCompleted Is Nothing) Then
                Me.VersioneFileLotogolAppOperationCompleted = AddressOf Me.OnVersioneFileLotogolAppOperationCompleted
            End If
            ' Starts the request and returns without waiting.
            Me.InvokeAsync("VersioneFileLotogolApp", New Object(-1) {}, Me.VersioneFileLotogolAppOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the typed event for the background version query when a handler is attached.
        ''' </summary>
        Private Sub OnVersioneFileLotogolAppOperationCompleted(ByVal arg As Object)
            If (Not (Me.VersioneFileLotogolAppCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent VersioneFileLotogolAppCompleted(Me, New VersioneFileLotogolAppCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://telmetec.com//VersioneFileLotogol", RequestNamespace:="http://telmetec.com//", ResponseNamespace:="http://telmetec.com//", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function VersioneFileLotogol() As Integer
            ' Another zero-argument call; only the operation name distinguishes it from its
            ' sibling version query.
            Dim results() As Object = Me.Invoke("VersioneFileLotogol", New Object(-1) {})
            ' Slot 0 is unboxed to Integer.
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub VersioneFileLotogolAsync()
            ' Forwards with a Nothing state tag.
            Me.VersioneFileLotogolAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub VersioneFileLotogolAsync(ByVal userState As Object)
            ' Reuses the per-instance delegate after the first call.
            If (Me.VersioneFileLotogolOperationCompleted Is Nothing) Then
                Me.VersioneFileLotogolOperationCompleted = AddressOf Me.OnVersioneFileLotogolOperationCompleted
            End If
            ' Non-blocking; the result arrives through the completed event.
            Me.InvokeAsync("VersioneFileLotogol", New Object(-1) {}, Me.VersioneFileLotogolOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Repackages completion data for the background version query.
        ''' </summary>
        Private Sub OnVersioneFileLotogolOperationCompleted(ByVal arg As Object)
            If (Not (Me.VersioneFileLotogolCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent VersioneFileLotogolCompleted(Me, New VersioneFileLotogolCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://telmetec.com//LeggeVersioneAplicacoesLotofacilXP", RequestNamespace:="http://telmetec.com//", ResponseNamespace:="http://telmetec.com//", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LeggeVersioneAplicacoesLotofacilXP(ByVal Pwws As String) As String
            ' The single string argument is sent as the only child element of the wrapped request,
            ' under the parameter name Pwws.
            Dim results() As Object = Me.Invoke("LeggeVersioneAplicacoesLotofacilXP", New Object() {Pwws})
            ' The returned string, possibly Nothing, comes from slot 0.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub LeggeVersioneAplicacoesLotofacilXPAsync(ByVal Pwws As String)
            ' No state tag is supplied.
            Me.LeggeVersioneAplicacoesLotofacilXPAsync(Pwws, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub LeggeVersioneAplicacoesLotofacilXPAsync(ByVal Pwws As String, ByVal userState As Object)
            ' The delegate is created once and cached in the field.
            If (Me.LeggeVersioneAplicacoesLotofacilXPOperationCompleted Is Nothing) Then
                Me.LeggeVersioneAplicacoesLotofacilXPOperationCompleted = AddressOf Me.OnLeggeVersioneAplicacoesLotofacilXPOperationCompleted
            End If
            ' Sends the same one-element argument array as the blocking form.
            Me.InvokeAsync("LeggeVersioneAplicacoesLotofacilXP", New Object() {Pwws}, Me.LeggeVersioneAplicacoesLotofacilXPOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Callback for the background version-string read; it does nothing without subscribers.
        ''' </summary>
        Private Sub OnLeggeVersioneAplicacoesLotofacilXPOperationCompleted(ByVal arg As Object)
            If (Not (Me.LeggeVersioneAplicacoesLotofacilXPCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent LeggeVersioneAplicacoesLotofacilXPCompleted(Me, New LeggeVersioneAplicacoesLotofacilXPCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://telmetec.com//LeggeVersioneAplicacoesLotofacilW10", RequestNamespace:="http://telmetec.com//", ResponseNamespace:="http://telmetec.com//", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LeggeVersioneAplicacoesLotofacilW10(ByVal Pwws As String) As String
            ' Same single-string pattern as the sibling version read above; only the operation
            ' name differs.
            Dim results() As Object = Me.Invoke("LeggeVersioneAplicacoesLotofacilW10", New Object() {Pwws})
            ' Slot 0 holds the version string.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub LeggeVersioneAplicacoesLotofacilW10Async(ByVal Pwws As String)
            ' Forwards with Nothing as the state.
            Me.LeggeVersioneAplicacoesLotofacilW10Async(Pwws, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub LeggeVersioneAplicacoesLotofacilW10Async(ByVal Pwws As String, ByVal userState As Object)
            ' The cached delegate routes every background call of this operation to the callback
            ' below.
            If (Me.LeggeVersioneAplicacoesLotofacilW10OperationCompleted Is Nothing) Then
                Me.LeggeVersioneAplicacoesLotofacilW10OperationCompleted = AddressOf Me.OnLeggeVersioneAplicacoesLotofacilW10OperationCompleted
            End If
            ' Returns immediately; the outcome is delivered only by event.
            Me.InvokeAsync("LeggeVersioneAplicacoesLotofacilW10", New Object() {Pwws}, Me.LeggeVersioneAplicacoesLotofacilW10OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the typed event with the completion data when a handler is attached.
        ''' </summary>
        Private Sub OnLeggeVersioneAplicacoesLotofacilW10OperationCompleted(ByVal arg As Object)
            If (Not (Me.LeggeVersioneAplicacoesLotofacilW10CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent LeggeVersioneAplicacoesLotofacilW10Completed(Me, New LeggeVersioneAplicacoesLotofacilW10CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://telmetec.com//VersioneFileApplicazioni2019", RequestNamespace:="http://telmetec.com//", ResponseNamespace:="http://telmetec.com//", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function VersioneFileApplicazioni2019(ByVal Gioco As String) As Integer
            ' Gioco is the single argument; the server's integer answer is the only value the
            ' response carries.
            Dim results() As Object = Me.Invoke("VersioneFileApplicazioni2019", New Object() {Gioco})
            ' Unboxes slot 0; a Nothing value would become 0.
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub VersioneFileApplicazioni2019Async(ByVal Gioco As String)
            ' Short form with no state tag.
            Me.VersioneFileApplicazioni2019Async(Gioco, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub VersioneFileApplicazioni2019Async(ByVal Gioco As String, ByVal userState As Object)
            ' Lazily creates the delegate for this operation.
            If (Me.VersioneFileApplicazioni2019OperationCompleted Is Nothing) Then
                Me.VersioneFileApplicazioni2019OperationCompleted = AddressOf Me.OnVersioneFileApplicazioni2019OperationCompleted
            End If
            ' Starts the background request with the one-element argument array.
            Me.InvokeAsync("VersioneFileApplicazioni2019", New Object() {Gioco}, Me.VersioneFileApplicazioni2019OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for the background integer query.
        ''' </summary>
        Private Sub OnVersioneFileApplicazioni2019OperationCompleted(ByVal arg As Object)
            If (Not (Me.VersioneFileApplicazioni2019CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent VersioneFileApplicazioni2019Completed(Me, New VersioneFileApplicazioni2019CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://telmetec.com//VersioneFileApplicazioni", RequestNamespace:="http://telmetec.com//", ResponseNamespace:="http://telmetec.com//", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function VersioneFileApplicazioni(ByVal Gioco As String) As Integer()
            ' Same request shape as the single-integer query above, but the response declares an
            ' array of integers.
            Dim results() As Object = Me.Invoke("VersioneFileApplicazioni", New Object() {Gioco})
            ' CType here is a reference cast of the deserialized Integer() array, with no
            ' element-by-element conversion; if the response holds no array the function returns
            ' Nothing, so callers should test for Nothing before reading Length.
            Return CType(results(0),Integer())
        End Function
        
        '''<remarks/>
        Public Overloads Sub VersioneFileApplicazioniAsync(ByVal Gioco As String)
            ' Forwards with no state tag.
            Me.VersioneFileApplicazioniAsync(Gioco, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub VersioneFileApplicazioniAsync(ByVal Gioco As String, ByVal userState As Object)
            ' Creates the delegate on the first Async call only.
            If (Me.VersioneFileApplicazioniOperationCompleted Is Nothing) Then
                Me.VersioneFileApplicazioniOperationCompleted = AddressOf Me.OnVersioneFileApplicazioniOperationCompleted
            End If
            ' The array result is delivered later inside the event's Results.
            Me.InvokeAsync("VersioneFileApplicazioni", New Object() {Gioco}, Me.VersioneFileApplicazioniOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the typed event; the event arguments, not this callback, expose the integer
        ''' array.
        ''' </summary>
        Private Sub OnVersioneFileApplicazioniOperationCompleted(ByVal arg As Object)
            If (Not (Me.VersioneFileApplicazioniCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent VersioneFileApplicazioniCompleted(Me, New VersioneFileApplicazioniCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://telmetec.com//CaricamentoSoftware", RequestNamespace:="http://telmetec.com//", ResponseNamespace:="http://telmetec.com//", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CaricamentoSoftware(ByVal a As String, ByVal NomeG As String) As String
            ' a and NomeG are sent as two string elements, in that order.
            Dim results() As Object = Me.Invoke("CaricamentoSoftware", New Object() {a, NomeG})
            ' The string answer is read from slot 0.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CaricamentoSoftwareAsync(ByVal a As String, ByVal NomeG As String)
            ' Nothing is passed as the state tag.
            Me.CaricamentoSoftwareAsync(a, NomeG, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CaricamentoSoftwareAsync(ByVal a As String, ByVal NomeG As String, ByVal userState As Object)
            ' The cached delegate is reused for later calls.
            If (Me.CaricamentoSoftwareOperationCompleted Is Nothing) Then
                Me.CaricamentoSoftwareOperationCompleted = AddressOf Me.OnCaricamentoSoftwareOperationCompleted
            End If
            ' The argument order must match the blocking form, a before NomeG.
            Me.InvokeAsync("CaricamentoSoftware", New Object() {a, NomeG}, Me.CaricamentoSoftwareOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Callback for the background software-loading call; skipped when no handler is attached.
        ''' </summary>
        Private Sub OnCaricamentoSoftwareOperationCompleted(ByVal arg As Object)
            If (Not (Me.CaricamentoSoftwareCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CaricamentoSoftwareCompleted(Me, New CaricamentoSoftwareCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://telmetec.com//CaricamentoSoftware2", RequestNamespace:="http://telmetec.com//", ResponseNamespace:="http://telmetec.com//", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CaricamentoSoftware2(ByVal Ip As String, ByVal Azione() As String) As String
            ' The whole Azione string array occupies one slot of the argument array, so the server
            ' receives it as one parameter element containing the strings, not as separate
            ' parameters.
            Dim results() As Object = Me.Invoke("CaricamentoSoftware2", New Object() {Ip, Azione})
            ' Slot 0 holds the string reply.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CaricamentoSoftware2Async(ByVal Ip As String, ByVal Azione() As String)
            ' Forwards with no state tag.
            Me.CaricamentoSoftware2Async(Ip, Azione, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CaricamentoSoftware2Async(ByVal Ip As String, ByVal Azione() As String, ByVal userState As Object)
            ' The delegate is created once per instance.
            If (Me.CaricamentoSoftware2OperationCompleted Is Nothing) Then
                Me.CaricamentoSoftware2OperationCompleted = AddressOf Me.OnCaricamentoSoftware2OperationCompleted
            End If
            ' Ip and the Azione array are passed in the same two-slot layout as the blocking call.
            Me.InvokeAsync("CaricamentoSoftware2", New Object() {Ip, Azione}, Me.CaricamentoSoftware2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the typed completion event when a handler is attached.
        ''' </summary>
        Private Sub OnCaricamentoSoftware2OperationCompleted(ByVal arg As Object)
            If (Not (Me.CaricamentoSoftware2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CaricamentoSoftware2Completed(Me, New CaricamentoSoftware2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://telmetec.com//EmailErroreComFechamento", RequestNamespace:="http://telmetec.com//", ResponseNamespace:="http://telmetec.com//", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function EmailErroreComFechamento(ByVal ex As String, ByVal Dove As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal Fechamento() As Byte, ByVal NomeFile As String) As String
            ' The base64Binary attribute makes Fechamento travel as base64 text, which grows the
            ' payload by about a third: 3000 bytes become 4000 characters. The Async overloads
            ' lack the attribute, yet InvokeAsync resolves the same metadata by this name, so they
            ' encode the bytes the same way.
            Dim results() As Object = Me.Invoke("EmailErroreComFechamento", New Object() {ex, Dove, Fechamento, NomeFile})
            ' The reply string comes from slot 0.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub EmailErroreComFechamentoAsync(ByVal ex As String, ByVal Dove As String, ByVal Fechamento() As Byte, ByVal NomeFile As String)
            ' Forwards all four arguments with a Nothing state.
            Me.EmailErroreComFechamentoAsync(ex, Dove, Fechamento, NomeFile, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub EmailErroreComFechamentoAsync(ByVal ex As String, ByVal Dove As String, ByVal Fechamento() As Byte, ByVal NomeFile As String, ByVal userState As Object)
            ' Caches the delegate on first use.
            If (Me.EmailErroreComFechamentoOperationCompleted Is Nothing) Then
                Me.EmailErroreComFechamentoOperationCompleted = AddressOf Me.OnEmailErroreComFechamentoOperationCompleted
            End If
            ' The four values keep the order ex, Dove, Fechamento, NomeFile to match the request
            ' elements.
            Me.InvokeAsync("EmailErroreComFechamento", New Object() {ex, Dove, Fechamento, NomeFile}, Me.EmailErroreComFechamentoOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Callback for the background error mail with the attached bytes.
        ''' </summary>
        Private Sub OnEmailErroreComFechamentoOperationCompleted(ByVal arg As Object)
            If (Not (Me.EmailErroreComFechamentoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Delivery failure appears only in Error; nothing is thrown from here.
                RaiseEvent EmailErroreComFechamentoCompleted(Me, New EmailErroreComFechamentoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://telmetec.com//EmailErroreComFechamentoNew", RequestNamespace:="http://telmetec.com//", ResponseNamespace:="http://telmetec.com//", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function EmailErroreComFechamentoNew(ByVal ex As String, ByVal Dove As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal Fechamento() As Byte, ByVal NomeFile As String, ByVal Jogo As String) As String
            ' Jogo is appended as a fifth element after the four values of the older mailing call;
            ' the byte array gets the same base64 encoding.
            Dim results() As Object = Me.Invoke("EmailErroreComFechamentoNew", New Object() {ex, Dove, Fechamento, NomeFile, Jogo})
            ' The reply string is read from slot 0.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub EmailErroreComFechamentoNewAsync(ByVal ex As String, ByVal Dove As String, ByVal Fechamento() As Byte, ByVal NomeFile As String, ByVal Jogo As String)
            ' Forwards all five arguments with no state tag.
            Me.EmailErroreComFechamentoNewAsync(ex, Dove, Fechamento, NomeFile, Jogo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub EmailErroreComFechamentoNewAsync(ByVal ex As String, ByVal Dove As String, ByVal Fechamento() As Byte, ByVal NomeFile As String, ByVal Jogo As String, ByVal userState As Object)
            ' Lazily creates this operation's delegate.
            If (Me.EmailErroreComFechamentoNewOperationCompleted Is Nothing) Then
                Me.EmailErroreComFechamentoNewOperationCompleted = AddressOf Me.OnEmailErroreComFechamentoNewOperationCompleted
            End If
            ' Five values in the same order as the blocking form.
            Me.InvokeAsync("EmailErroreComFechamentoNew", New Object() {ex, Dove, Fechamento, NomeFile, Jogo}, Me.EmailErroreComFechamentoNewOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises the typed event for the background mailing call when a handler is attached.
        ''' </summary>
        Private Sub OnEmailErroreComFechamentoNewOperationCompleted(ByVal arg As Object)
            If (Not (Me.EmailErroreComFechamentoNewCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent EmailErroreComFechamentoNewCompleted(Me, New EmailErroreComFechamentoNewCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://telmetec.com//EmailMsg", RequestNamespace:="http://telmetec.com//", ResponseNamespace:="http://telmetec.com//", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function EmailMsg(ByVal Msg As String) As String
            ' Sends a single string message as the only request element.
            Dim results() As Object = Me.Invoke("EmailMsg", New Object() {Msg})
            ' Returns the server's reply string from slot 0.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub EmailMsgAsync(ByVal Msg As String)
            ' Forwards with a Nothing state.
            Me.EmailMsgAsync(Msg, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub EmailMsgAsync(ByVal Msg As String, ByVal userState As Object)
            ' The delegate field is filled only on the first background call.
            If (Me.EmailMsgOperationCompleted Is Nothing) Then
                Me.EmailMsgOperationCompleted = AddressOf Me.OnEmailMsgOperationCompleted
            End If
            ' Non-blocking; the reply arrives later through the completed event.
            Me.InvokeAsync("EmailMsg", New Object() {Msg}, Me.EmailMsgOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for the background message call.
        ''' </summary>
        Private Sub OnEmailMsgOperationCompleted(ByVal arg As Object)
            If (Not (Me.EmailMsgCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Copies the completion data into the typed event arguments unchanged.
                RaiseEvent EmailMsgCompleted(Me, New EmailMsgCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://telmetec.com//EmailErrore", RequestNamespace:="http://telmetec.com//", ResponseNamespace:="http://telmetec.com//", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function EmailErrore(ByVal ex As String, ByVal Dove As String) As String
            ' Two string arguments, ex then Dove, form the wrapped request for the plain error
            ' mail without attachment.
            Dim results() As Object = Me.Invoke("EmailErrore", New Object() {ex, Dove})
            ' The reply string is read from slot 0.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub EmailErroreAsync(ByVal ex As String, ByVal Dove As String)
            ' Forwards with no state tag.
            Me.EmailErroreAsync(ex, Dove, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub EmailErroreAsync(ByVal ex As String, ByVal Dove As String, ByVal userState As Object)
            ' Creates the completion delegate on the first background call of this operation and
            ' reuses it afterwards.
            If (Me.EmailErroreOperationCompleted Is Nothing) Then
                Me.EmailErroreOperationCompleted = AddressOf Me.OnEmailErroreOperationCompleted
            End If
            ' Starts the background call with the same two-value layout as the blocking form and
            ' returns at once.
            Me.InvokeAsync("EmailErrore", New Object() {ex, Dove}, Me.EmailErroreOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
