' Exposes remote SOAP operations as .NET methods on a client proxy, most of them in three forms: a
' blocking function, a short async overload, and a full async overload that takes a userState. The
' blocking function passes the operation name and an ordered argument array to the inherited
' Invoke, then casts the first returned value to the declared type. The async overloads start the
' same exchange through InvokeAsync, using a per-operation callback delegate that is created on
' first use and cached in a field. When that callback runs, it repackages the library's
' InvokeCompletedEventArgs into the operation's own Completed event, but only if a handler is
' attached. The operations share this pattern, so the name string, the argument order, the method
' signature and the SOAP attribute must all stay in step when one is changed or added.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.telmetec.www
    
    Partial Public Class WSlf
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://telmetec.com//OpenSistema", RequestNamespace:="http://telmetec.com//", ResponseNamespace:="http://telmetec.com//", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function OpenSistema(ByVal a As String, ByVal UserName As String, ByVal NomeFile As String, ByVal Index As Integer, ByVal Count As Integer) As String
            ' Invoke looks up the proxy method whose name matches this string and reads its SOAP
            ' attribute from it, so renaming the function without changing the string breaks the
            ' call. The array is matched to the parameters by position and serialized as child
            ' elements of the wrapped request, so for Index 10 and Count 5 it must read {a,
            ' UserName, NomeFile, 10, 5} in exactly this order. The call blocks until the response
            ' arrives or fails.
            Dim results() As Object = Me.Invoke("OpenSistema", New Object() {a, UserName, NomeFile, Index, Count})
            ' Invoke puts the return value at index 0, followed by any ByRef values; this
            ' operation has none, so only index 0 is read. If the deserialized value is Nothing,
            ' CType to String passes Nothing through to the caller rather than raising an error.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub OpenSistemaAsync(ByVal a As String, ByVal UserName As String, ByVal NomeFile As String, ByVal Index As Integer, ByVal Count As Integer)
            ' Forwards Nothing as userState, so the completion event cannot tell this call apart
            ' from other calls by its state object. Callers that start several of these calls at
            ' once should use the overload below and pass a distinct object for each call.
            Me.OpenSistemaAsync(a, UserName, NomeFile, Index, Count, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub OpenSistemaAsync(ByVal a As String, ByVal UserName As String, ByVal NomeFile As String, ByVal Index As Integer, ByVal Count As Integer, ByVal userState As Object)
            ' The callback delegate is built only on the first async call and kept in the field,
            ' so later calls hand InvokeAsync the same SendOrPostCallback instead of creating a
            ' new one each time.
            If (Me.OpenSistemaOperationCompleted Is Nothing) Then
                Me.OpenSistemaOperationCompleted = AddressOf Me.OnOpenSistemaOperationCompleted
            End If
            ' InvokeAsync returns at once. When the exchange ends, whether it succeeds, fails or
            ' is cancelled, the library calls the cached callback with an InvokeCompletedEventArgs
            ' through the synchronization context captured here, so a call started on a UI thread
            ' completes on that thread. The same userState object is returned in those args, and
            ' it can be passed to CancelAsync to stop this particular call.
            Me.InvokeAsync("OpenSistema", New Object() {a, UserName, NomeFile, Index, Count}, Me.OpenSistemaOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Reached only through the delegate that OpenSistemaAsync caches. The library passes an
        ''' InvokeCompletedEventArgs as arg, which is why the cast below needs no type check.
        ''' </summary>
        Private Sub OnOpenSistemaOperationCompleted(ByVal arg As Object)
            ' OpenSistemaCompletedEvent is the backing field Visual Basic creates for the
            ' OpenSistemaCompleted event, and it is Nothing while no handler is attached. In that
            ' case the outcome, including any error, is not reported anywhere.
            If (Not (Me.OpenSistemaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is passed on as the raw object array together with Error, Cancelled and
                ' UserState. A handler therefore has to check Error and Cancelled before it relies
                ' on the returned value.
                RaiseEvent OpenSistemaCompleted(Me, New OpenSistemaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://telmetec.com//UserPresente", RequestNamespace:="http://telmetec.com//", ResponseNamespace:="http://telmetec.com//", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UserPresente(ByVal Us As String) As Boolean
            ' Sends a single element built from Us. The method name string must still match this
            ' function's name, because Invoke finds the SOAP attribute through it.
            Dim results() As Object = Me.Invoke("UserPresente", New Object() {Us})
            ' CType of Nothing to Boolean yields False, so a response with no value cannot be told
            ' apart from a genuine False at this point.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub UserPresenteAsync(ByVal Us As String)
            ' Same shape as the other short overloads: Nothing goes in as userState, so the
            ' completion handler receives Nothing back in UserState.
            Me.UserPresenteAsync(Us, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UserPresenteAsync(ByVal Us As String, ByVal userState As Object)
            ' The cached delegate ties this operation's completions to
            ' OnUserPresenteOperationCompleted. Only that handler raises UserPresenteCompleted, so
            ' a different operation's callback must never be stored here.
            If (Me.UserPresenteOperationCompleted Is Nothing) Then
                Me.UserPresenteOperationCompleted = AddressOf Me.OnUserPresenteOperationCompleted
            End If
            ' A one-element array matches the single parameter. Adding a parameter to the service
            ' call means changing this array, the array in UserPresente and both signatures
            ' together.
            Me.InvokeAsync("UserPresente", New Object() {Us}, Me.UserPresenteOperationCompleted, userState)
        End Sub
        
        Private Sub OnUserPresenteOperationCompleted(ByVal arg As Object)
            ' With no subscriber, the Boolean result is discarded and no event args object is
            ' created.
            If (Not (Me.UserPresenteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The UserState that went into UserPresenteAsync comes back unchanged here,
                ' letting a handler pair this answer with the request that produced it.
                RaiseEvent UserPresenteCompleted(Me, New UserPresenteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://telmetec.com//SalvaSistema", RequestNamespace:="http://telmetec.com//", ResponseNamespace:="http://telmetec.com//", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SalvaSistema(ByVal a As String, ByVal UserName As String, ByVal nomefile As String, ByVal Stringa As String) As String
            ' Four strings go out in signature order: a, UserName, nomefile, Stringa. Invoke binds
            ' them by position, so swapping two arguments of the same type would not be caught at
            ' compile time.
            Dim results() As Object = Me.Invoke("SalvaSistema", New Object() {a, UserName, nomefile, Stringa})
            ' The String return is cast from index 0, and Nothing passes through unchanged.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SalvaSistemaAsync(ByVal a As String, ByVal UserName As String, ByVal nomefile As String, ByVal Stringa As String)
            ' Forwards Nothing as userState, so the completion handler gets no way to identify
            ' this call by its state.
            Me.SalvaSistemaAsync(a, UserName, nomefile, Stringa, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SalvaSistemaAsync(ByVal a As String, ByVal UserName As String, ByVal nomefile As String, ByVal Stringa As String, ByVal userState As Object)
            ' This field is assigned once per proxy instance. It keeps SalvaSistema completions
            ' routed to their own handler even when other operations are running on the same
            ' instance.
            If (Me.SalvaSistemaOperationCompleted Is Nothing) Then
                Me.SalvaSistemaOperationCompleted = AddressOf Me.OnSalvaSistemaOperationCompleted
            End If
            ' The argument array must match the one SalvaSistema builds, so that the blocking and
            ' async paths send identical requests.
            Me.InvokeAsync("SalvaSistema", New Object() {a, UserName, nomefile, Stringa}, Me.SalvaSistemaOperationCompleted, userState)
        End Sub
        
        Private Sub OnSalvaSistemaOperationCompleted(ByVal arg As Object)
            ' If no handler is attached to SalvaSistemaCompleted, any failure on this path goes
            ' unobserved.
            If (Not (Me.SalvaSistemaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event args are built on the captured synchronization context, so handlers
                ' for this event may touch UI state when the call was started from a UI thread.
                RaiseEvent SalvaSistemaCompleted(Me, New SalvaSistemaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://telmetec.com//ExcluirSistema", RequestNamespace:="http://telmetec.com//", ResponseNamespace:="http://telmetec.com//", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ExcluirSistema(ByVal a As String, ByVal UserName As String, ByVal NomeFile As String) As String
            ' Three arguments are sent in the order a, UserName, NomeFile. The returned String is
            ' read from index 0 on the next line.
            Dim results() As Object = Me.Invoke("ExcluirSistema", New Object() {a, UserName, NomeFile})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ExcluirSistemaAsync(ByVal a As String, ByVal UserName As String, ByVal NomeFile As String)
            ' Nothing is passed as userState here. The cancel-by-state form of CancelAsync
            ' therefore has no object with which to single out this call.
            Me.ExcluirSistemaAsync(a, UserName, NomeFile, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ExcluirSistemaAsync(ByVal a As String, ByVal UserName As String, ByVal NomeFile As String, ByVal userState As Object)
            ' Lazy creation means the delegate field stays Nothing until ExcluirSistemaAsync is
            ' first called, and this check is what fills it.
            If (Me.ExcluirSistemaOperationCompleted Is Nothing) Then
                Me.ExcluirSistemaOperationCompleted = AddressOf Me.OnExcluirSistemaOperationCompleted
            End If
            ' The request carries the same three values, in the same order, as the blocking
            ' ExcluirSistema call.
            Me.InvokeAsync("ExcluirSistema", New Object() {a, UserName, NomeFile}, Me.ExcluirSistemaOperationCompleted, userState)
        End Sub
        
        Private Sub OnExcluirSistemaOperationCompleted(ByVal arg As Object)
            ' The handler list is checked before the args are cast, so nothing is built when the
            ' event has no listeners.
            If (Not (Me.ExcluirSistemaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error holds any exception from the exchange, and Cancelled is True when the call
                ' was stopped through CancelAsync.
                RaiseEvent ExcluirSistemaCompleted(Me, New ExcluirSistemaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://telmetec.com//LeggeElencoFile", RequestNamespace:="http://telmetec.com//", ResponseNamespace:="http://telmetec.com//", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LeggeElencoFile(ByVal User As String) As String
            ' One argument, User, is sent, and the result comes back as a single String at index
            ' 0.
            Dim results() As Object = Me.Invoke("LeggeElencoFile", New Object() {User})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub LeggeElencoFileAsync(ByVal User As String)
            ' Delegates to the two-argument overload with Nothing as userState.
            Me.LeggeElencoFileAsync(User, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub LeggeElencoFileAsync(ByVal User As String, ByVal userState As Object)
            If (Me.LeggeElencoFileOperationCompleted Is Nothing) Then
                ' The delegate assigned here is reused for every later LeggeElencoFileAsync call
                ' on this proxy instance.
                Me.LeggeElencoFileOperationCompleted = AddressOf Me.OnLeggeElencoFileOperationCompleted
            End If
            ' The array holds only User. If this operation's signature changes, this array must
            ' change together with the one used in the blocking call.
            Me.InvokeAsync("LeggeElencoFile", New Object() {User}, Me.LeggeElencoFileOperationCompleted, userState)
        End Sub
        
        Private Sub OnLeggeElencoFileOperationCompleted(ByVal arg As Object)
            ' Without a subscriber, the completed call produces no visible effect on the client
            ' side.
            If (Not (Me.LeggeElencoFileCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The raw Results array is wrapped together with the error and cancellation flags,
                ' and the UserState from the starting call is echoed back.
                RaiseEvent LeggeElencoFileCompleted(Me, New LeggeElencoFileCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://telmetec.com//VersioneFileLotofacil", RequestNamespace:="http://telmetec.com//", ResponseNamespace:="http://telmetec.com//", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function VersioneFileLotofacil() As Integer
            ' New Object(-1) {} is a zero-length array, because an upper bound of -1 gives no
            ' elements. It matches an operation with no parameters, so the wrapped request
            ' contains only its wrapper element.
            Dim results() As Object = Me.Invoke("VersioneFileLotofacil", New Object(-1) {})
            ' CType of Nothing to Integer yields 0, so a missing value arrives as version 0 rather
            ' than raising an error.
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub VersioneFileLotofacilAsync()
            ' The parameterless async form simply supplies Nothing as userState.
            Me.VersioneFileLotofacilAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub VersioneFileLotofacilAsync(ByVal userState As Object)
            ' Each operation has its own cached delegate, so this one does not affect the
            ' callbacks of the other version queries.
            If (Me.VersioneFileLotofacilOperationCompleted Is Nothing) Then
                Me.VersioneFileLotofacilOperationCompleted = AddressOf Me.OnVersioneFileLotofacilOperationCompleted
            End If
            ' An empty argument array is sent here as well, matching the parameterless blocking
            ' version.
            Me.InvokeAsync("VersioneFileLotofacil", New Object(-1) {}, Me.VersioneFileLotofacilOperationCompleted, userState)
        End Sub
        
        Private Sub OnVersioneFileLotofacilOperationCompleted(ByVal arg As Object)
            If (Not (Me.VersioneFileLotofacilCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Integer result stays inside Results as a boxed value until the handler reads
                ' it.
                RaiseEvent VersioneFileLotofacilCompleted(Me, New VersioneFileLotofacilCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://telmetec.com//VersioneFileLotofacilApp", RequestNamespace:="http://telmetec.com//", ResponseNamespace:="http://telmetec.com//", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function VersioneFileLotofacilApp() As Integer
            ' A separate operation name from the query above. The string must match this
            ' function's name exactly, because Invoke uses it to find the attribute.
            Dim results() As Object = Me.Invoke("VersioneFileLotofacilApp", New Object(-1) {})
            ' Nothing converts to 0 here too, so callers comparing version numbers see 0 when the
            ' service returns no value.
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub VersioneFileLotofacilAppAsync()
            ' Starts the call with Nothing as its userState.
            Me.VersioneFileLotofacilAppAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub VersioneFileLotofacilAppAsync(ByVal userState As Object)
            ' Assigned only while the field is still Nothing, so the first call fixes the callback
            ' for the life of the instance.
            If (Me.VersioneFileLotofacilAppOperationCompleted Is Nothing) Then
                Me.VersioneFileLotofacilAppOperationCompleted = AddressOf Me.OnVersioneFileLotofacilAppOperationCompleted
            End If
            ' A zero-length array is sent, and completion goes through the delegate cached just
            ' above.
            Me.InvokeAsync("VersioneFileLotofacilApp", New Object(-1) {}, Me.VersioneFileLotofacilAppOperationCompleted, userState)
        End Sub
        
        Private Sub OnVersioneFileLotofacilAppOperationCompleted(ByVal arg As Object)
            ' The event is raised only if something has subscribed; otherwise the returned number
            ' is lost.
            If (Not (Me.VersioneFileLotofacilAppCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent VersioneFileLotofacilAppCompleted(Me, New VersioneFileLotofacilAppCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://telmetec.com//CaricaRisultatiLotomania", RequestNamespace:="http://telmetec.com//", ResponseNamespace:="http://telmetec.com//", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CaricaRisultatiLotomania(ByVal a As String, ByVal U As Integer) As String
            ' Sends a String and then an Integer, in that order, so for U equal to 3 the array is
            ' {a, 3}, with 3 boxed as an Integer.
            Dim results() As Object = Me.Invoke("CaricaRisultatiLotomania", New Object() {a, U})
            ' The String result is read from index 0, and Nothing passes through unchanged.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CaricaRisultatiLotomaniaAsync(ByVal a As String, ByVal U As Integer)
            ' Supplies Nothing as userState, so the two-argument caller cannot be identified in
            ' the completion event.
            Me.CaricaRisultatiLotomaniaAsync(a, U, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CaricaRisultatiLotomaniaAsync(ByVal a As String, ByVal U As Integer, ByVal userState As Object)
            If (Me.CaricaRisultatiLotomaniaOperationCompleted Is Nothing) Then
                ' Caching the delegate keeps a single callback instance for every async call of
                ' this operation on this proxy.
                Me.CaricaRisultatiLotomaniaOperationCompleted = AddressOf Me.OnCaricaRisultatiLotomaniaOperationCompleted
            End If
            ' The async request carries the same {a, U} pair as the blocking call.
            Me.InvokeAsync("CaricaRisultatiLotomania", New Object() {a, U}, Me.CaricaRisultatiLotomaniaOperationCompleted, userState)
        End Sub
        
        Private Sub OnCaricaRisultatiLotomaniaOperationCompleted(ByVal arg As Object)
            If (Not (Me.CaricaRisultatiLotomaniaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' UserState is returned unchanged, so a caller that started several loads with
                ' distinct state objects can tell which one finished.
                RaiseEvent CaricaRisultatiLotomaniaCompleted(Me, New CaricaRisultatiLotomaniaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://telmetec.com//VersioneFileLotomania", RequestNamespace:="http://telmetec.com//", ResponseNamespace:="http://telmetec.com//", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function VersioneFileLotomania() As Integer
            ' Another parameterless query, which again sends an empty array built with an upper
            ' bound of -1.
            Dim results() As Object = Me.Invoke("VersioneFileLotomania", New Object(-1) {})
            ' Yields 0 when the deserialized value is Nothing.
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub VersioneFileLotomaniaAsync()
            Me.VersioneFileLotomaniaAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub VersioneFileLotomaniaAsync(ByVal userState As Object)
            If (Me.VersioneFileLotomaniaOperationCompleted Is Nothing) Then
                ' Filled only on the first async call, like the other completion fields.
                Me.VersioneFileLotomaniaOperationCompleted = AddressOf Me.OnVersioneFileLotomaniaOperationCompleted
            End If
            ' Completion for this request is routed only to
            ' OnVersioneFileLotomaniaOperationCompleted, through the field set above.
            Me.InvokeAsync("VersioneFileLotomania", New Object(-1) {}, Me.VersioneFileLotomaniaOperationCompleted, userState)
        End Sub
        
        Private Sub OnVersioneFileLotomaniaOperationCompleted(ByVal arg As Object)
            ' With no handler attached, the version number from the async call is discarded.
            If (Not (Me.VersioneFileLotomaniaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent VersioneFileLotomaniaCompleted(Me, New VersioneFileLotomaniaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://telmetec.com//VersioneFileLotomaniaApp", RequestNamespace:="http://telmetec.com//", ResponseNamespace:="http://telmetec.com//", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function VersioneFileLotomaniaApp() As Integer
            ' The string passed to Invoke must match this function's name, so it differs from the
            ' one used by VersioneFileLotomania.
            Dim results() As Object = Me.Invoke("VersioneFileLotomaniaApp", New Object(-1) {})
            ' Returns 0 if the service supplies no value.
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub VersioneFileLotomaniaAppAsync()
            ' Calls the other overload with Nothing as userState.
            Me.VersioneFileLotomaniaAppAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub VersioneFileLotomaniaAppAsync(ByVal userState As Object)
            If (Me.VersioneFileLotomaniaAppOperationCompleted Is Nothing) Then
                Me.VersioneFileLotomaniaAppOperationCompleted = AddressOf Me.OnVersioneFileLotomaniaAppOperationCompleted
            End If
            ' Sends an empty array and returns immediately; the result arrives later through the
            ' cached callback.
            Me.InvokeAsync("VersioneFileLotomaniaApp", New Object(-1) {}, Me.VersioneFileLotomaniaAppOperationCompleted, userState)
        End Sub
        
        Private Sub OnVersioneFileLotomaniaAppOperationCompleted(ByVal arg As Object)
            If (Not (Me.VersioneFileLotomaniaAppCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The args pass on the error and cancellation status as well as the results, so
                ' handlers must inspect them before using the value.
                RaiseEvent VersioneFileLotomaniaAppCompleted(Me, New VersioneFileLotomaniaAppCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://telmetec.com//CaricaRisultatiMegasena", RequestNamespace:="http://telmetec.com//", ResponseNamespace:="http://telmetec.com//", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CaricaRisultatiMegasena(ByVal a As String, ByVal U As Integer) As String
            ' Sends a String and an Integer, and the order must match the parameter order in the
            ' signature.
            Dim results() As Object = Me.Invoke("CaricaRisultatiMegasena", New Object() {a, U})
            ' The String result at index 0 is returned as is.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CaricaRisultatiMegasenaAsync(ByVal a As String, ByVal U As Integer)
            ' Nothing becomes the userState of this call.
            Me.CaricaRisultatiMegasenaAsync(a, U, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CaricaRisultatiMegasenaAsync(ByVal a As String, ByVal U As Integer, ByVal userState As Object)
            If (Me.CaricaRisultatiMegasenaOperationCompleted Is Nothing) Then
                ' Created once per proxy instance and reused afterwards.
                Me.CaricaRisultatiMegasenaOperationCompleted = AddressOf Me.OnCaricaRisultatiMegasenaOperationCompleted
            End If
            ' The same {a, U} pair is sent as in the blocking call.
            Me.InvokeAsync("CaricaRisultatiMegasena", New Object() {a, U}, Me.CaricaRisultatiMegasenaOperationCompleted, userState)
        End Sub
        
        Private Sub OnCaricaRisultatiMegasenaOperationCompleted(ByVal arg As Object)
            If (Not (Me.CaricaRisultatiMegasenaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The handler receives the original userState, which is Nothing when the short
                ' overload started the call.
                RaiseEvent CaricaRisultatiMegasenaCompleted(Me, New CaricaRisultatiMegasenaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://telmetec.com//VersioneFileMegasenaApp", RequestNamespace:="http://telmetec.com//", ResponseNamespace:="http://telmetec.com//", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function VersioneFileMegasenaApp() As Integer
            ' A parameterless call, so an empty array is sent.
            Dim results() As Object = Me.Invoke("VersioneFileMegasenaApp", New Object(-1) {})
            ' Nothing converts to 0.
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub VersioneFileMegasenaAppAsync()
            Me.VersioneFileMegasenaAppAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub VersioneFileMegasenaAppAsync(ByVal userState As Object)
            If (Me.VersioneFileMegasenaAppOperationCompleted Is Nothing) Then
                Me.VersioneFileMegasenaAppOperationCompleted = AddressOf Me.OnVersioneFileMegasenaAppOperationCompleted
            End If
            ' Routes completion to this operation's own handler through the field cached above.
            Me.InvokeAsync("VersioneFileMegasenaApp", New Object(-1) {}, Me.VersioneFileMegasenaAppOperationCompleted, userState)
        End Sub
        
        Private Sub OnVersioneFileMegasenaAppOperationCompleted(ByVal arg As Object)
            ' Skipped when there are no subscribers.
            If (Not (Me.VersioneFileMegasenaAppCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent VersioneFileMegasenaAppCompleted(Me, New VersioneFileMegasenaAppCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://telmetec.com//VersioneFileMegasena", RequestNamespace:="http://telmetec.com//", ResponseNamespace:="http://telmetec.com//", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function VersioneFileMegasena() As Integer
            ' Parameterless, with a name distinct from the App variant above.
            Dim results() As Object = Me.Invoke("VersioneFileMegasena", New Object(-1) {})
            ' A missing value becomes 0.
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub VersioneFileMegasenaAsync()
            Me.VersioneFileMegasenaAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub VersioneFileMegasenaAsync(ByVal userState As Object)
            If (Me.VersioneFileMegasenaOperationCompleted Is Nothing) Then
                Me.VersioneFileMegasenaOperationCompleted = AddressOf Me.OnVersioneFileMegasenaOperationCompleted
            End If
            ' Starts the exchange with an empty argument list.
            Me.InvokeAsync("VersioneFileMegasena", New Object(-1) {}, Me.VersioneFileMegasenaOperationCompleted, userState)
        End Sub
        
        Private Sub OnVersioneFileMegasenaOperationCompleted(ByVal arg As Object)
            If (Not (Me.VersioneFileMegasenaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The raw results and status flags are handed to subscribers of
                ' VersioneFileMegasenaCompleted.
                RaiseEvent VersioneFileMegasenaCompleted(Me, New VersioneFileMegasenaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://telmetec.com//CaricaRisultatiDuplasena", RequestNamespace:="http://telmetec.com//", ResponseNamespace:="http://telmetec.com//", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CaricaRisultatiDuplasena(ByVal a As String, ByVal U As Integer) As String
            ' The array {a, U} follows the signature order, and Invoke binds it by position.
            Dim results() As Object = Me.Invoke("CaricaRisultatiDuplasena", New Object() {a, U})
            ' Returns the String from index 0.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CaricaRisultatiDuplasenaAsync(ByVal a As String, ByVal U As Integer)
            Me.CaricaRisultatiDuplasenaAsync(a, U, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CaricaRisultatiDuplasenaAsync(ByVal a As String, ByVal U As Integer, ByVal userState As Object)
            If (Me.CaricaRisultatiDuplasenaOperationCompleted Is Nothing) Then
                Me.CaricaRisultatiDuplasenaOperationCompleted = AddressOf Me.OnCaricaRisultatiDuplasenaOperationCompleted
            End If
            ' Sends the same pair as the blocking call and returns at once.
            Me.InvokeAsync("CaricaRisultatiDuplasena", New Object() {a, U}, Me.CaricaRisultatiDuplasenaOperationCompleted, userState)
        End Sub
        
        Private Sub OnCaricaRisultatiDuplasenaOperationCompleted(ByVal arg As Object)
            If (Not (Me.CaricaRisultatiDuplasenaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The userState supplied at the start is echoed back to the handler.
                RaiseEvent CaricaRisultatiDuplasenaCompleted(Me, New CaricaRisultatiDuplasenaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://telmetec.com//VersioneFileDuplasenaApp", RequestNamespace:="http://telmetec.com//", ResponseNamespace:="http://telmetec.com//", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function VersioneFileDuplasenaApp() As Integer
            ' Parameterless, so an empty array is passed.
            Dim results() As Object = Me.Invoke("VersioneFileDuplasenaApp", New Object(-1) {})
            ' Nothing converts to 0.
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub VersioneFileDuplasenaAppAsync()
            Me.VersioneFileDuplasenaAppAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub VersioneFileDuplasenaAppAsync(ByVal userState As Object)
            If (Me.VersioneFileDuplasenaAppOperationCompleted Is Nothing) Then
                Me.VersioneFileDuplasenaAppOperationCompleted = AddressOf Me.OnVersioneFileDuplasenaAppOperationCompleted
            End If
            ' The empty argument array matches the blocking form.
            Me.InvokeAsync("VersioneFileDuplasenaApp", New Object(-1) {}, Me.VersioneFileDuplasenaAppOperationCompleted, userState)
        End Sub
        
        Private Sub OnVersioneFileDuplasenaAppOperationCompleted(ByVal arg As Object)
            If (Not (Me.VersioneFileDuplasenaAppCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised only when a handler is attached.
                RaiseEvent VersioneFileDuplasenaAppCompleted(Me, New VersioneFileDuplasenaAppCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://telmetec.com//VersioneFileDuplasena", RequestNamespace:="http://telmetec.com//", ResponseNamespace:="http://telmetec.com//", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function VersioneFileDuplasena() As Integer
            ' Parameterless; only the method name string separates this call from the App variant.
            Dim results() As Object = Me.Invoke("VersioneFileDuplasena", New Object(-1) {})
            ' A missing value becomes 0.
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub VersioneFileDuplasenaAsync()
            Me.VersioneFileDuplasenaAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub VersioneFileDuplasenaAsync(ByVal userState As Object)
            If (Me.VersioneFileDuplasenaOperationCompleted Is Nothing) Then
                Me.VersioneFileDuplasenaOperationCompleted = AddressOf Me.OnVersioneFileDuplasenaOperationCompleted
            End If
            ' Sends an empty array and completes through the cached delegate.
            Me.InvokeAsync("VersioneFileDuplasena", New Object(-1) {}, Me.VersioneFileDuplasenaOperationCompleted, userState)
        End Sub
        
        Private Sub OnVersioneFileDuplasenaOperationCompleted(ByVal arg As Object)
            If (Not (Me.VersioneFileDuplasenaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the error, cancellation status and userState to the handler together with
                ' the results.
                RaiseEvent VersioneFileDuplasenaCompleted(Me, New VersioneFileDuplasenaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://telmetec.com//CaricaRisultatiQuinaMinMax", RequestNamespace:="http://telmetec.com//", ResponseNamespace:="http://telmetec.com//", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CaricaRisultatiQuinaMinMax(ByVal a As String, ByVal Min As Integer, ByVal Max As Integer) As String
            ' Three values are sent in the order a, Min, Max, so a call with Min 1 and Max 10
            ' sends {a, 1, 10}. The two Integers are forwarded unchanged, and no range check
            ' between them is done on this side.
            Dim results() As Object = Me.Invoke("CaricaRisultatiQuinaMinMax", New Object() {a, Min, Max})
            ' The String result at index 0 is returned, and Nothing passes through unchanged.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CaricaRisultatiQuinaMinMaxAsync(ByVal a As String, ByVal Min As Integer, ByVal Max As Integer)
            ' Supplies Nothing as userState to the four-argument overload.
            Me.CaricaRisultatiQuinaMinMaxAsync(a, Min, Max, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CaricaRisultatiQuinaMinMaxAsync(ByVal a As String, ByVal Min As Integer, ByVal Max As Integer, ByVal userState As Object)
            ' Caches this operation's callback delegate on first use, like the other operations.
            If (Me.CaricaRisultatiQuinaMinMaxOperationCompleted Is Nothing) Then
                Me.CaricaRisultatiQuinaMinMaxOperationCompleted = AddressOf Me.OnCaricaRisultatiQuinaMinMaxOperationCompleted
            End If
            ' Sends the same {a, Min, Max} order as the blocking call, so both paths produce
            ' identical requests.
            Me.InvokeAsync("CaricaRisultatiQuinaMinMax", New Object() {a, Min, Max}, Me.CaricaRisultatiQuinaMinMaxOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
