' Exposes a set of remote SOAP operations as ordinary methods on a client proxy, so callers can
' run each operation either blocking or in the background. Each operation follows the same shape.
' A synchronous function packs its arguments into an object array, sends them through the base
' class's Invoke and casts the first returned value. A short Async overload forwards to a longer
' one that also takes userState. The longer one caches a completion delegate and calls
' InvokeAsync, whose callback wraps InvokeCompletedEventArgs into an operation-specific args
' object and raises that operation's completed event, but only when a handler is attached.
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
        
        ''' <summary>
        ''' Starts the call without blocking and returns at once, so the outcome is available only
        ''' through the completed event. The single string goes out as the only child of the request
        ''' wrapper element. userState is carried unchanged to the event's UserState, which lets a
        ''' caller with several calls in flight match each completion to its request.
        ''' </summary>
        Public Overloads Sub CaricaRisultatiLotecaAsync(ByVal a As String, ByVal userState As Object)
            ' The completion delegate is built on first use and stored in a field, so later calls
            ' reuse one SendOrPostCallback instead of allocating a new one. The check and the
            ' assignment are not locked, so two threads racing here can both assign, but each
            ' stores a delegate to the same handler.
            If (Me.CaricaRisultatiLotecaOperationCompleted Is Nothing) Then
                Me.CaricaRisultatiLotecaOperationCompleted = AddressOf Me.OnCaricaRisultatiLotecaOperationCompleted
            End If
            ' InvokeAsync creates an AsyncOperation, which captures the caller's synchronization
            ' context. The callback, and therefore the event, is then posted back to that context,
            ' for example the UI thread of a forms application, rather than running on a worker
            ' thread. A non-null userState also identifies this call to CancelAsync.
            Me.InvokeAsync("CaricaRisultatiLoteca", New Object() {a}, Me.CaricaRisultatiLotecaOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The parameter is typed Object because it must fit the SendOrPostCallback signature. The
        ''' base class passes an InvokeCompletedEventArgs that holds the deserialized results, any
        ''' exception, the cancel flag and the userState.
        ''' </summary>
        Private Sub OnCaricaRisultatiLotecaOperationCompleted(ByVal arg As Object)
            ' CaricaRisultatiLotecaCompletedEvent is the backing field VB creates for the
            ' CaricaRisultatiLotecaCompleted event, and it is Nothing while no handler is
            ' attached. In that case the result and any error are dropped without notice, so a
            ' caller must add its handler before starting the call.
            If (Not (Me.CaricaRisultatiLotecaCompletedEvent) Is Nothing) Then
                ' This cast throws InvalidCastException for any other argument type, so the
                ' handler is meant to be called only through InvokeAsync.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Results array, Error, Cancelled and UserState are passed on unchanged. A
                ' handler must check Error and Cancelled before trusting the result, because the
                ' call may have failed after this point was reached.
                RaiseEvent CaricaRisultatiLotecaCompleted(Me, New CaricaRisultatiLotecaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The first argument becomes the SOAPAction header. With Literal use and Wrapped style,
        ''' the body is one element named after the operation in the given namespace, with one child
        ''' element per parameter, named after the VB parameter. Renaming a parameter therefore
        ''' changes the XML the server receives. The namespace text, including its doubled slash,
        ''' must match the service's exactly.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://telmetec.com//SalvaSistemaLoteca", RequestNamespace:="http://telmetec.com//", ResponseNamespace:="http://telmetec.com//", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SalvaSistemaLoteca(ByVal a As String, ByVal UserName As String, ByVal nomefile As String, ByVal Stringa As String) As String
            ' Invoke blocks until the response arrives. It maps the array items to the method's
            ' parameters by position, so the array must list them in signature order. A SOAP fault
            ' comes back as SoapException, and transport problems come back as WebException, both
            ' thrown to the caller.
            Dim results() As Object = Me.Invoke("SalvaSistemaLoteca", New Object() {a, UserName, nomefile, Stringa})
            ' Slot 0 holds the operation's return value, and any ByRef results would follow it,
            ' though this method has none. With Option Strict Off, a Nothing in slot 0 converts to
            ' a Nothing string rather than throwing.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing userState. The completed event then reports UserState as
        ''' Nothing, so a caller cannot tell overlapping calls of this operation apart by state.
        ''' </summary>
        Public Overloads Sub SalvaSistemaLotecaAsync(ByVal a As String, ByVal UserName As String, ByVal nomefile As String, ByVal Stringa As String)
            Me.SalvaSistemaLotecaAsync(a, UserName, nomefile, Stringa, Nothing)
        End Sub
        
        ''' <summary>
        ''' Sends the four strings in signature order, the same as the synchronous version.
        ''' </summary>
        Public Overloads Sub SalvaSistemaLotecaAsync(ByVal a As String, ByVal UserName As String, ByVal nomefile As String, ByVal Stringa As String, ByVal userState As Object)
            If (Me.SalvaSistemaLotecaOperationCompleted Is Nothing) Then
                Me.SalvaSistemaLotecaOperationCompleted = AddressOf Me.OnSalvaSistemaLotecaOperationCompleted
            End If
            ' Keep this array in the same order as the one in SalvaSistemaLoteca, because both
            ' feed the same wire parameters and the base class binds them by position. Reordering
            ' only one would send values under the wrong element names.
            Me.InvokeAsync("SalvaSistemaLoteca", New Object() {a, UserName, nomefile, Stringa}, Me.SalvaSistemaLotecaOperationCompleted, userState)
        End Sub
        
        Private Sub OnSalvaSistemaLotecaOperationCompleted(ByVal arg As Object)
            If (Not (Me.SalvaSistemaLotecaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The string result is not read here. The event args object receives the raw
                ' Results array and exposes the value to the handler.
                RaiseEvent SalvaSistemaLotecaCompleted(Me, New SalvaSistemaLotecaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Index and Count are sent as integer elements with no range check on this side. Negative
        ''' or zero values, such as Index -1 and Count 0, reach the server exactly as given.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://telmetec.com//OpenSistemaLoteca", RequestNamespace:="http://telmetec.com//", ResponseNamespace:="http://telmetec.com//", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function OpenSistemaLoteca(ByVal a As String, ByVal UserName As String, ByVal NomeFile As String, ByVal Index As Integer, ByVal Count As Integer) As String
            ' The two Integer values are boxed into the Object array, and the serializer writes
            ' them as xsd:int from their runtime type.
            Dim results() As Object = Me.Invoke("OpenSistemaLoteca", New Object() {a, UserName, NomeFile, Index, Count})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub OpenSistemaLotecaAsync(ByVal a As String, ByVal UserName As String, ByVal NomeFile As String, ByVal Index As Integer, ByVal Count As Integer)
            Me.OpenSistemaLotecaAsync(a, UserName, NomeFile, Index, Count, Nothing)
        End Sub
        
        Public Overloads Sub OpenSistemaLotecaAsync(ByVal a As String, ByVal UserName As String, ByVal NomeFile As String, ByVal Index As Integer, ByVal Count As Integer, ByVal userState As Object)
            If (Me.OpenSistemaLotecaOperationCompleted Is Nothing) Then
                Me.OpenSistemaLotecaOperationCompleted = AddressOf Me.OnOpenSistemaLotecaOperationCompleted
            End If
            ' The same five values in the same order as in the synchronous call. A caller that
            ' needs several slices, for example Index 0 and then Index 50 with Count 50, can run
            ' them in parallel only if each call gets its own userState.
            Me.InvokeAsync("OpenSistemaLoteca", New Object() {a, UserName, NomeFile, Index, Count}, Me.OpenSistemaLotecaOperationCompleted, userState)
        End Sub
        
        Private Sub OnOpenSistemaLotecaOperationCompleted(ByVal arg As Object)
            If (Not (Me.OpenSistemaLotecaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent OpenSistemaLotecaCompleted(Me, New OpenSistemaLotecaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The parameter list is identical to OpenSistemaLoteca's, and only the SOAPAction and
        ''' wrapper element name differ. Calling one in place of the other compiles without
        ''' complaint, so the method name alone picks which server operation runs.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://telmetec.com//OpenSistemaTempLoteca", RequestNamespace:="http://telmetec.com//", ResponseNamespace:="http://telmetec.com//", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function OpenSistemaTempLoteca(ByVal a As String, ByVal UserName As String, ByVal NomeFile As String, ByVal Index As Integer, ByVal Count As Integer) As String
            ' The array order follows the signature: three strings, then Index and Count.
            Dim results() As Object = Me.Invoke("OpenSistemaTempLoteca", New Object() {a, UserName, NomeFile, Index, Count})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub OpenSistemaTempLotecaAsync(ByVal a As String, ByVal UserName As String, ByVal NomeFile As String, ByVal Index As Integer, ByVal Count As Integer)
            Me.OpenSistemaTempLotecaAsync(a, UserName, NomeFile, Index, Count, Nothing)
        End Sub
        
        Public Overloads Sub OpenSistemaTempLotecaAsync(ByVal a As String, ByVal UserName As String, ByVal NomeFile As String, ByVal Index As Integer, ByVal Count As Integer, ByVal userState As Object)
            If (Me.OpenSistemaTempLotecaOperationCompleted Is Nothing) Then
                Me.OpenSistemaTempLotecaOperationCompleted = AddressOf Me.OnOpenSistemaTempLotecaOperationCompleted
            End If
            Me.InvokeAsync("OpenSistemaTempLoteca", New Object() {a, UserName, NomeFile, Index, Count}, Me.OpenSistemaTempLotecaOperationCompleted, userState)
        End Sub
        
        Private Sub OnOpenSistemaTempLotecaOperationCompleted(ByVal arg As Object)
            If (Not (Me.OpenSistemaTempLotecaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent OpenSistemaTempLotecaCompleted(Me, New OpenSistemaTempLotecaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes the same three strings as OpenSistemaWLoteca and OpenSistemaExemploLoteca, and
        ''' returns the server's reply text as is. Nothing in this method interprets that reply, so
        ''' deciding whether the operation succeeded is left to the caller.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://telmetec.com//ExcluirSistemaLoteca", RequestNamespace:="http://telmetec.com//", ResponseNamespace:="http://telmetec.com//", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ExcluirSistemaLoteca(ByVal a As String, ByVal UserName As String, ByVal NomeFile As String) As String
            ' Any exception from Invoke propagates out of this method, so no reply string is
            ' returned on failure.
            Dim results() As Object = Me.Invoke("ExcluirSistemaLoteca", New Object() {a, UserName, NomeFile})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub ExcluirSistemaLotecaAsync(ByVal a As String, ByVal UserName As String, ByVal NomeFile As String)
            Me.ExcluirSistemaLotecaAsync(a, UserName, NomeFile, Nothing)
        End Sub
        
        Public Overloads Sub ExcluirSistemaLotecaAsync(ByVal a As String, ByVal UserName As String, ByVal NomeFile As String, ByVal userState As Object)
            If (Me.ExcluirSistemaLotecaOperationCompleted Is Nothing) Then
                Me.ExcluirSistemaLotecaOperationCompleted = AddressOf Me.OnExcluirSistemaLotecaOperationCompleted
            End If
            Me.InvokeAsync("ExcluirSistemaLoteca", New Object() {a, UserName, NomeFile}, Me.ExcluirSistemaLotecaOperationCompleted, userState)
        End Sub
        
        Private Sub OnExcluirSistemaLotecaOperationCompleted(ByVal arg As Object)
            If (Not (Me.ExcluirSistemaLotecaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ExcluirSistemaLotecaCompleted(Me, New ExcluirSistemaLotecaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same three-string shape as the surrounding operations, differing only in the action and
        ''' element name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://telmetec.com//OpenSistemaWLoteca", RequestNamespace:="http://telmetec.com//", ResponseNamespace:="http://telmetec.com//", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function OpenSistemaWLoteca(ByVal a As String, ByVal UserName As String, ByVal NomeFile As String) As String
            Dim results() As Object = Me.Invoke("OpenSistemaWLoteca", New Object() {a, UserName, NomeFile})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub OpenSistemaWLotecaAsync(ByVal a As String, ByVal UserName As String, ByVal NomeFile As String)
            Me.OpenSistemaWLotecaAsync(a, UserName, NomeFile, Nothing)
        End Sub
        
        Public Overloads Sub OpenSistemaWLotecaAsync(ByVal a As String, ByVal UserName As String, ByVal NomeFile As String, ByVal userState As Object)
            If (Me.OpenSistemaWLotecaOperationCompleted Is Nothing) Then
                Me.OpenSistemaWLotecaOperationCompleted = AddressOf Me.OnOpenSistemaWLotecaOperationCompleted
            End If
            Me.InvokeAsync("OpenSistemaWLoteca", New Object() {a, UserName, NomeFile}, Me.OpenSistemaWLotecaOperationCompleted, userState)
        End Sub
        
        Private Sub OnOpenSistemaWLotecaOperationCompleted(ByVal arg As Object)
            If (Not (Me.OpenSistemaWLotecaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent OpenSistemaWLotecaCompleted(Me, New OpenSistemaWLotecaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same request shape as OpenSistemaWLoteca. Only the SOAPAction and wrapper element name
        ''' decide which server operation answers.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://telmetec.com//OpenSistemaExemploLoteca", RequestNamespace:="http://telmetec.com//", ResponseNamespace:="http://telmetec.com//", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function OpenSistemaExemploLoteca(ByVal a As String, ByVal UserName As String, ByVal NomeFile As String) As String
            Dim results() As Object = Me.Invoke("OpenSistemaExemploLoteca", New Object() {a, UserName, NomeFile})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub OpenSistemaExemploLotecaAsync(ByVal a As String, ByVal UserName As String, ByVal NomeFile As String)
            Me.OpenSistemaExemploLotecaAsync(a, UserName, NomeFile, Nothing)
        End Sub
        
        Public Overloads Sub OpenSistemaExemploLotecaAsync(ByVal a As String, ByVal UserName As String, ByVal NomeFile As String, ByVal userState As Object)
            If (Me.OpenSistemaExemploLotecaOperationCompleted Is Nothing) Then
                Me.OpenSistemaExemploLotecaOperationCompleted = AddressOf Me.OnOpenSistemaExemploLotecaOperationCompleted
            End If
            Me.InvokeAsync("OpenSistemaExemploLoteca", New Object() {a, UserName, NomeFile}, Me.OpenSistemaExemploLotecaOperationCompleted, userState)
        End Sub
        
        Private Sub OnOpenSistemaExemploLotecaOperationCompleted(ByVal arg As Object)
            If (Not (Me.OpenSistemaExemploLotecaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent OpenSistemaExemploLotecaCompleted(Me, New OpenSistemaExemploLotecaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The only parameter is named User, not UserName as elsewhere, so the request child
        ''' element is User. Renaming it to match the other methods would change the XML the server
        ''' receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://telmetec.com//LeggeElencoFileLoteca", RequestNamespace:="http://telmetec.com//", ResponseNamespace:="http://telmetec.com//", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LeggeElencoFileLoteca(ByVal User As String) As String
            ' One-item array carrying the User string.
            Dim results() As Object = Me.Invoke("LeggeElencoFileLoteca", New Object() {User})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub LeggeElencoFileLotecaAsync(ByVal User As String)
            Me.LeggeElencoFileLotecaAsync(User, Nothing)
        End Sub
        
        Public Overloads Sub LeggeElencoFileLotecaAsync(ByVal User As String, ByVal userState As Object)
            If (Me.LeggeElencoFileLotecaOperationCompleted Is Nothing) Then
                Me.LeggeElencoFileLotecaOperationCompleted = AddressOf Me.OnLeggeElencoFileLotecaOperationCompleted
            End If
            Me.InvokeAsync("LeggeElencoFileLoteca", New Object() {User}, Me.LeggeElencoFileLotecaOperationCompleted, userState)
        End Sub
        
        Private Sub OnLeggeElencoFileLotecaOperationCompleted(ByVal arg As Object)
            If (Not (Me.LeggeElencoFileLotecaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent LeggeElencoFileLotecaCompleted(Me, New LeggeElencoFileLotecaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes no arguments and returns an Integer rather than a string.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://telmetec.com//VersioneFileLoteca", RequestNamespace:="http://telmetec.com//", ResponseNamespace:="http://telmetec.com//", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function VersioneFileLoteca() As Integer
            ' New Object(-1) {} is a zero-length array, because its upper bound is -1. The request
            ' wrapper element is therefore sent with no children.
            Dim results() As Object = Me.Invoke("VersioneFileLoteca", New Object(-1) {})
            ' The deserialized Integer is unboxed here. Under Option Strict Off, CType turns a
            ' Nothing in slot 0 into 0, so that case would look the same as a real 0 reply.
            Return CType(results(0),Integer)
        End Function
        
        Public Overloads Sub VersioneFileLotecaAsync()
            Me.VersioneFileLotecaAsync(Nothing)
        End Sub
        
        ''' <summary>
        ''' Also sends the zero-length argument array. The Integer result reaches the handler only
        ''' through the event args.
        ''' </summary>
        Public Overloads Sub VersioneFileLotecaAsync(ByVal userState As Object)
            If (Me.VersioneFileLotecaOperationCompleted Is Nothing) Then
                Me.VersioneFileLotecaOperationCompleted = AddressOf Me.OnVersioneFileLotecaOperationCompleted
            End If
            Me.InvokeAsync("VersioneFileLoteca", New Object(-1) {}, Me.VersioneFileLotecaOperationCompleted, userState)
        End Sub
        
        Private Sub OnVersioneFileLotecaOperationCompleted(ByVal arg As Object)
            If (Not (Me.VersioneFileLotecaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent VersioneFileLotecaCompleted(Me, New VersioneFileLotecaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same parameterless, Integer-returning shape as VersioneFileLoteca, under a different
        ''' action name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://telmetec.com//VersioneFileLotecaApp", RequestNamespace:="http://telmetec.com//", ResponseNamespace:="http://telmetec.com//", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function VersioneFileLotecaApp() As Integer
            Dim results() As Object = Me.Invoke("VersioneFileLotecaApp", New Object(-1) {})
            ' Same unboxing as in VersioneFileLoteca, including the Nothing-to-0 case.
            Return CType(results(0),Integer)
        End Function
        
        Public Overloads Sub VersioneFileLotecaAppAsync()
            Me.VersioneFileLotecaAppAsync(Nothing)
        End Sub
        
        Public Overloads Sub VersioneFileLotecaAppAsync(ByVal userState As Object)
            If (Me.VersioneFileLotecaAppOperationCompleted Is Nothing) Then
                Me.VersioneFileLotecaAppOperationCompleted = AddressOf Me.OnVersioneFileLotecaAppOperationCompleted
            End If
            Me.InvokeAsync("VersioneFileLotecaApp", New Object(-1) {}, Me.VersioneFileLotecaAppOperationCompleted, userState)
        End Sub
        
        Private Sub OnVersioneFileLotecaAppOperationCompleted(ByVal arg As Object)
            If (Not (Me.VersioneFileLotecaAppCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent VersioneFileLotecaAppCompleted(Me, New VersioneFileLotecaAppCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Min and Max are sent as given, and nothing here checks that Min is not greater than Max.
        ''' For example, Min 10 and Max 5 still reach the server unchanged.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://telmetec.com//CaricaRisultatiLotofacilMinMax", RequestNamespace:="http://telmetec.com//", ResponseNamespace:="http://telmetec.com//", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CaricaRisultatiLotofacilMinMax(ByVal a As String, ByVal Min As Integer, ByVal Max As Integer) As String
            ' Order matters: a, then Min, then Max. Swapping the last two would send each value
            ' under the other's element name.
            Dim results() As Object = Me.Invoke("CaricaRisultatiLotofacilMinMax", New Object() {a, Min, Max})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub CaricaRisultatiLotofacilMinMaxAsync(ByVal a As String, ByVal Min As Integer, ByVal Max As Integer)
            Me.CaricaRisultatiLotofacilMinMaxAsync(a, Min, Max, Nothing)
        End Sub
        
        Public Overloads Sub CaricaRisultatiLotofacilMinMaxAsync(ByVal a As String, ByVal Min As Integer, ByVal Max As Integer, ByVal userState As Object)
            If (Me.CaricaRisultatiLotofacilMinMaxOperationCompleted Is Nothing) Then
                Me.CaricaRisultatiLotofacilMinMaxOperationCompleted = AddressOf Me.OnCaricaRisultatiLotofacilMinMaxOperationCompleted
            End If
            ' Same three values, same order as the synchronous call.
            Me.InvokeAsync("CaricaRisultatiLotofacilMinMax", New Object() {a, Min, Max}, Me.CaricaRisultatiLotofacilMinMaxOperationCompleted, userState)
        End Sub
        
        Private Sub OnCaricaRisultatiLotofacilMinMaxOperationCompleted(ByVal arg As Object)
            If (Not (Me.CaricaRisultatiLotofacilMinMaxCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CaricaRisultatiLotofacilMinMaxCompleted(Me, New CaricaRisultatiLotofacilMinMaxCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends one string and one Integer, U, whose value goes out as given with no check here.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://telmetec.com//CaricaRisultatiLotofacil2", RequestNamespace:="http://telmetec.com//", ResponseNamespace:="http://telmetec.com//", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CaricaRisultatiLotofacil2(ByVal a As String, ByVal U As Integer) As String
            ' Two-item array: the string first, then the boxed Integer.
            Dim results() As Object = Me.Invoke("CaricaRisultatiLotofacil2", New Object() {a, U})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub CaricaRisultatiLotofacil2Async(ByVal a As String, ByVal U As Integer)
            Me.CaricaRisultatiLotofacil2Async(a, U, Nothing)
        End Sub
        
        Public Overloads Sub CaricaRisultatiLotofacil2Async(ByVal a As String, ByVal U As Integer, ByVal userState As Object)
            If (Me.CaricaRisultatiLotofacil2OperationCompleted Is Nothing) Then
                Me.CaricaRisultatiLotofacil2OperationCompleted = AddressOf Me.OnCaricaRisultatiLotofacil2OperationCompleted
            End If
            Me.InvokeAsync("CaricaRisultatiLotofacil2", New Object() {a, U}, Me.CaricaRisultatiLotofacil2OperationCompleted, userState)
        End Sub
        
        Private Sub OnCaricaRisultatiLotofacil2OperationCompleted(ByVal arg As Object)
            If (Not (Me.CaricaRisultatiLotofacil2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CaricaRisultatiLotofacil2Completed(Me, New CaricaRisultatiLotofacil2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Single-string operation of the same shape as CaricaRisultatiLotofacil2, without the
        ''' Integer.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://telmetec.com//CaricaRisultatiLotofacil", RequestNamespace:="http://telmetec.com//", ResponseNamespace:="http://telmetec.com//", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CaricaRisultatiLotofacil(ByVal a As String) As String
            ' One-item array, so the wrapper element has exactly one child, named a.
            Dim results() As Object = Me.Invoke("CaricaRisultatiLotofacil", New Object() {a})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub CaricaRisultatiLotofacilAsync(ByVal a As String)
            Me.CaricaRisultatiLotofacilAsync(a, Nothing)
        End Sub
        
        Public Overloads Sub CaricaRisultatiLotofacilAsync(ByVal a As String, ByVal userState As Object)
            If (Me.CaricaRisultatiLotofacilOperationCompleted Is Nothing) Then
                Me.CaricaRisultatiLotofacilOperationCompleted = AddressOf Me.OnCaricaRisultatiLotofacilOperationCompleted
            End If
            Me.InvokeAsync("CaricaRisultatiLotofacil", New Object() {a}, Me.CaricaRisultatiLotofacilOperationCompleted, userState)
        End Sub
        
        Private Sub OnCaricaRisultatiLotofacilOperationCompleted(ByVal arg As Object)
            If (Not (Me.CaricaRisultatiLotofacilCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CaricaRisultatiLotofacilCompleted(Me, New CaricaRisultatiLotofacilCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same three-string shape as the other Open operations. Its action name differs from
        ''' OpenSistemaWLoteca, so the two reach different server operations even though they take
        ''' the same arguments.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://telmetec.com//OpenSistemaW", RequestNamespace:="http://telmetec.com//", ResponseNamespace:="http://telmetec.com//", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function OpenSistemaW(ByVal a As String, ByVal UserName As String, ByVal NomeFile As String) As String
            ' The string reply is returned as is, and any fault surfaces as an exception from
            ' Invoke.
            Dim results() As Object = Me.Invoke("OpenSistemaW", New Object() {a, UserName, NomeFile})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub OpenSistemaWAsync(ByVal a As String, ByVal UserName As String, ByVal NomeFile As String)
            Me.OpenSistemaWAsync(a, UserName, NomeFile, Nothing)
        End Sub
        
        Public Overloads Sub OpenSistemaWAsync(ByVal a As String, ByVal UserName As String, ByVal NomeFile As String, ByVal userState As Object)
            If (Me.OpenSistemaWOperationCompleted Is Nothing) Then
                Me.OpenSistemaWOperationCompleted = AddressOf Me.OnOpenSistemaWOperationCompleted
            End If
            Me.InvokeAsync("OpenSistemaW", New Object() {a, UserName, NomeFile}, Me.OpenSistemaWOperationCompleted, userState)
        End Sub
        
        Private Sub OnOpenSistemaWOperationCompleted(ByVal arg As Object)
            If (Not (Me.OpenSistemaWCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent OpenSistemaWCompleted(Me, New OpenSistemaWCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same parameters as OpenSistemaExemploLoteca, sent under a separate action and wrapper
        ''' element name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://telmetec.com//OpenSistemaExemplo", RequestNamespace:="http://telmetec.com//", ResponseNamespace:="http://telmetec.com//", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function OpenSistemaExemplo(ByVal a As String, ByVal UserName As String, ByVal NomeFile As String) As String
            Dim results() As Object = Me.Invoke("OpenSistemaExemplo", New Object() {a, UserName, NomeFile})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub OpenSistemaExemploAsync(ByVal a As String, ByVal UserName As String, ByVal NomeFile As String)
            Me.OpenSistemaExemploAsync(a, UserName, NomeFile, Nothing)
        End Sub
        
        Public Overloads Sub OpenSistemaExemploAsync(ByVal a As String, ByVal UserName As String, ByVal NomeFile As String, ByVal userState As Object)
            If (Me.OpenSistemaExemploOperationCompleted Is Nothing) Then
                Me.OpenSistemaExemploOperationCompleted = AddressOf Me.OnOpenSistemaExemploOperationCompleted
            End If
            Me.InvokeAsync("OpenSistemaExemplo", New Object() {a, UserName, NomeFile}, Me.OpenSistemaExemploOperationCompleted, userState)
        End Sub
        
        Private Sub OnOpenSistemaExemploOperationCompleted(ByVal arg As Object)
            If (Not (Me.OpenSistemaExemploCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent OpenSistemaExemploCompleted(Me, New OpenSistemaExemploCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Five parameters like OpenSistemaTempLoteca, with Index and Count again sent without
        ''' range checks.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://telmetec.com//OpenSistemaTemp", RequestNamespace:="http://telmetec.com//", ResponseNamespace:="http://telmetec.com//", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function OpenSistemaTemp(ByVal a As String, ByVal UserName As String, ByVal NomeFile As String, ByVal Index As Integer, ByVal Count As Integer) As String
            ' Positional array in signature order: three strings, then Index, then Count.
            Dim results() As Object = Me.Invoke("OpenSistemaTemp", New Object() {a, UserName, NomeFile, Index, Count})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub OpenSistemaTempAsync(ByVal a As String, ByVal UserName As String, ByVal NomeFile As String, ByVal Index As Integer, ByVal Count As Integer)
            Me.OpenSistemaTempAsync(a, UserName, NomeFile, Index, Count, Nothing)
        End Sub
        
        Public Overloads Sub OpenSistemaTempAsync(ByVal a As String, ByVal UserName As String, ByVal NomeFile As String, ByVal Index As Integer, ByVal Count As Integer, ByVal userState As Object)
            If (Me.OpenSistemaTempOperationCompleted Is Nothing) Then
                Me.OpenSistemaTempOperationCompleted = AddressOf Me.OnOpenSistemaTempOperationCompleted
            End If
            ' Uses the same positional order as OpenSistemaTemp, so any change to the parameters
            ' must be made in both arrays together.
            Me.InvokeAsync("OpenSistemaTemp", New Object() {a, UserName, NomeFile, Index, Count}, Me.OpenSistemaTempOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Like every completion handler here, it runs on the context captured by InvokeAsync, and
        ''' it raises nothing when no handler is attached.
        ''' </summary>
        Private Sub OnOpenSistemaTempOperationCompleted(ByVal arg As Object)
            If (Not (Me.OpenSistemaTempCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event is raised with Me as sender, so one handler shared by several proxy
                ' instances can tell which proxy finished.
                RaiseEvent OpenSistemaTempCompleted(Me, New OpenSistemaTempCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
