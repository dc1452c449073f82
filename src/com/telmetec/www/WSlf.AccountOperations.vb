' Gives the WSlf SOAP client one blocking method, two asynchronous overloads and one completion
' callback for each remote operation, all built on the same pattern. A blocking method puts its
' arguments into an object array in parameter order, passes that array with the operation name to
' the inherited Invoke, and casts element 0 of the result to String. The short asynchronous
' overload forwards to the overload that takes userState. That overload creates the operation's
' completion delegate the first time it is needed, stores it in a field, and hands it to
' InvokeAsync. When the call finishes, the callback unwraps InvokeCompletedEventArgs and raises
' the matching Completed event, but only if a handler is attached.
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
        ''' InvokeAsync runs this callback when an EmailErrore call ends. It turns the framework's
        ''' generic completion data into the typed arguments that EmailErroreCompleted subscribers
        ''' receive.
        ''' </summary>
        Private Sub OnEmailErroreOperationCompleted(ByVal arg As Object)
            ' EmailErroreCompletedEvent is the hidden delegate field that Visual Basic creates for
            ' the EmailErroreCompleted event. It is Nothing while no handler is attached, and in
            ' that case the outcome of the call, including any error, is dropped without notice.
            If (Not (Me.EmailErroreCompletedEvent) Is Nothing) Then
                ' InvokeAsync passes its completion data as an InvokeCompletedEventArgs boxed in
                ' Object, which is why this cast holds. Results carries the return value at index
                ' 0, and Error is set instead when the call failed.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The four values are passed on unchanged, so a handler can check Cancelled and
                ' Error before it reads the result, and can use UserState to tell which call
                ' finished.
                RaiseEvent EmailErroreCompleted(Me, New EmailErroreCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://telmetec.com//CredOk", RequestNamespace:="http://telmetec.com//", ResponseNamespace:="http://telmetec.com//", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CredOk(ByVal User As String, ByVal Senha As String) As String
            ' Invoke finds this method's SOAP metadata by the name string and writes the array
            ' elements as the request's child elements in the order listed. It then posts the
            ' request to Url and blocks until the reply is parsed. A SOAP fault reaches the caller
            ' as a SoapException, not as a return value.
            Dim results() As Object = Me.Invoke("CredOk", New Object() {User, Senha})
            ' Element 0 of the results array is the operation's return value. If the reply carries
            ' no value, CType turns Nothing into Nothing, so callers must expect a Nothing string
            ' as well as text.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CredOkAsync(ByVal User As String, ByVal Senha As String)
            ' Passing Nothing as userState means the completion handler cannot tell overlapping
            ' CredOk calls apart. Use the three-argument overload to tag each call.
            Me.CredOkAsync(User, Senha, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CredOkAsync(ByVal User As String, ByVal Senha As String, ByVal userState As Object)
            ' The completion delegate is created on the first asynchronous CredOk call and kept in
            ' CredOkOperationCompleted. Later calls reuse that same instance instead of allocating
            ' a new one.
            If (Me.CredOkOperationCompleted Is Nothing) Then
                Me.CredOkOperationCompleted = AddressOf Me.OnCredOkOperationCompleted
            End If
            ' InvokeAsync returns at once and the reply is processed elsewhere. The delegate is
            ' then run through the synchronization context that was current here, so a call
            ' started on a UI thread raises CredOkCompleted on that thread. userState is carried
            ' unchanged to the event arguments.
            Me.InvokeAsync("CredOk", New Object() {User, Senha}, Me.CredOkOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises CredOkCompleted only when a handler is attached, wrapping Results, Error,
        ''' Cancelled and UserState in CredOkCompletedEventArgs.
        ''' </summary>
        Private Sub OnCredOkOperationCompleted(ByVal arg As Object)
            If (Not (Me.CredOkCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is passed as the whole array. The typed event arguments pick the return
                ' value out of it, just as the blocking CredOk reads element 0.
                RaiseEvent CredOkCompleted(Me, New CredOkCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://telmetec.com//CredOkSoftware", RequestNamespace:="http://telmetec.com//", ResponseNamespace:="http://telmetec.com//", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CredOkSoftware(ByVal User As String, ByVal Senha As String) As String
            ' The request has the same shape as CredOk, User followed by Senha. Only the operation
            ' name and the SOAPAction differ, so the server tells the two apart by name, not by
            ' their arguments.
            Dim results() As Object = Me.Invoke("CredOkSoftware", New Object() {User, Senha})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CredOkSoftwareAsync(ByVal User As String, ByVal Senha As String)
            ' Forwards with a Nothing userState. This works for a single outstanding call; use the
            ' longer overload when several may overlap.
            Me.CredOkSoftwareAsync(User, Senha, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CredOkSoftwareAsync(ByVal User As String, ByVal Senha As String, ByVal userState As Object)
            ' Same lazy setup as for CredOk, but with a delegate field of its own. Each
            ' operation's callback raises only its own event, so the fields must not be shared
            ' between operations.
            If (Me.CredOkSoftwareOperationCompleted Is Nothing) Then
                Me.CredOkSoftwareOperationCompleted = AddressOf Me.OnCredOkSoftwareOperationCompleted
            End If
            ' The argument array must match the blocking CredOkSoftware exactly in count and
            ' order. Invoke and InvokeAsync both map the array positions onto the parameters of
            ' the method named by the string.
            Me.InvokeAsync("CredOkSoftware", New Object() {User, Senha}, Me.CredOkSoftwareOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs after InvokeAsync finishes a CredOkSoftware call and raises CredOkSoftwareCompleted
        ''' if anyone is subscribed. Without a subscriber, the result of the asynchronous call
        ''' cannot be seen.
        ''' </summary>
        Private Sub OnCredOkSoftwareOperationCompleted(ByVal arg As Object)
            If (Not (Me.CredOkSoftwareCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CredOkSoftwareCompleted(Me, New CredOkSoftwareCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://telmetec.com//CredOkSoftwareName", RequestNamespace:="http://telmetec.com//", ResponseNamespace:="http://telmetec.com//", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CredOkSoftwareName(ByVal User As String, ByVal Senha As String, ByVal Name As String, ByVal Gioco As String) As String
            ' The four values are sent in the order User, Senha, Name, Gioco. Swapping two String
            ' arguments still compiles, but each value then goes out under the other element's
            ' name. For example, Name "x" and Gioco "y" reversed would send Name "y".
            Dim results() As Object = Me.Invoke("CredOkSoftwareName", New Object() {User, Senha, Name, Gioco})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CredOkSoftwareNameAsync(ByVal User As String, ByVal Senha As String, ByVal Name As String, ByVal Gioco As String)
            ' The fifth argument, Nothing, becomes the userState that
            ' CredOkSoftwareNameCompletedEventArgs later reports.
            Me.CredOkSoftwareNameAsync(User, Senha, Name, Gioco, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CredOkSoftwareNameAsync(ByVal User As String, ByVal Senha As String, ByVal Name As String, ByVal Gioco As String, ByVal userState As Object)
            ' The delegate is assigned only while the field is still Nothing, so every
            ' asynchronous CredOkSoftwareName call on this instance shares one callback.
            If (Me.CredOkSoftwareNameOperationCompleted Is Nothing) Then
                Me.CredOkSoftwareNameOperationCompleted = AddressOf Me.OnCredOkSoftwareNameOperationCompleted
            End If
            ' The same four-element array as the blocking method. Adding a parameter here without
            ' adding it to CredOkSoftwareName breaks the match Invoke relies on.
            Me.InvokeAsync("CredOkSoftwareName", New Object() {User, Senha, Name, Gioco}, Me.CredOkSoftwareNameOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Copies the completion data into CredOkSoftwareNameCompletedEventArgs for subscribers.
        ''' Cancelled is true when the call was stopped before it finished.
        ''' </summary>
        Private Sub OnCredOkSoftwareNameOperationCompleted(ByVal arg As Object)
            If (Not (Me.CredOkSoftwareNameCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CredOkSoftwareNameCompleted(Me, New CredOkSoftwareNameCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://telmetec.com//ControllaUserInAutomatico", RequestNamespace:="http://telmetec.com//", ResponseNamespace:="http://telmetec.com//", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ControllaUserInAutomatico(ByVal User As String, ByVal DataVencimentoDaFile As String) As String
            ' DataVencimentoDaFile is sent as a String, so the caller decides its text format. No
            ' date parsing or checking happens on this side before the request goes out.
            Dim results() As Object = Me.Invoke("ControllaUserInAutomatico", New Object() {User, DataVencimentoDaFile})
            ' The reply is returned as text. Any meaning in it has to be read by the caller,
            ' because this method does not check it.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ControllaUserInAutomaticoAsync(ByVal User As String, ByVal DataVencimentoDaFile As String)
            ' Convenience overload without a state object. The completion handler will see Nothing
            ' in UserState.
            Me.ControllaUserInAutomaticoAsync(User, DataVencimentoDaFile, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ControllaUserInAutomaticoAsync(ByVal User As String, ByVal DataVencimentoDaFile As String, ByVal userState As Object)
            ' Creates the ControllaUserInAutomatico completion delegate once per client instance
            ' and reuses it afterwards.
            If (Me.ControllaUserInAutomaticoOperationCompleted Is Nothing) Then
                Me.ControllaUserInAutomaticoOperationCompleted = AddressOf Me.OnControllaUserInAutomaticoOperationCompleted
            End If
            ' Sends User and DataVencimentoDaFile in that order. The callback stored just above
            ' runs when the reply or an error arrives.
            Me.InvokeAsync("ControllaUserInAutomatico", New Object() {User, DataVencimentoDaFile}, Me.ControllaUserInAutomaticoOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises ControllaUserInAutomaticoCompleted only when a handler is attached. The outcome
        ''' is otherwise discarded.
        ''' </summary>
        Private Sub OnControllaUserInAutomaticoOperationCompleted(ByVal arg As Object)
            If (Not (Me.ControllaUserInAutomaticoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ControllaUserInAutomaticoCompleted(Me, New ControllaUserInAutomaticoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://telmetec.com//ControllaUserInAutomaticoNuovo", RequestNamespace:="http://telmetec.com//", ResponseNamespace:="http://telmetec.com//", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ControllaUserInAutomaticoNuovo(ByVal User As String, ByVal DataVencimentoDaFile As String, ByVal Name As String, ByVal Gioco As String) As String
            ' Sends the same two leading values as ControllaUserInAutomatico, then Name and Gioco,
            ' as four positional elements.
            Dim results() As Object = Me.Invoke("ControllaUserInAutomaticoNuovo", New Object() {User, DataVencimentoDaFile, Name, Gioco})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ControllaUserInAutomaticoNuovoAsync(ByVal User As String, ByVal DataVencimentoDaFile As String, ByVal Name As String, ByVal Gioco As String)
            ' Delegates to the five-argument overload with a Nothing userState.
            Me.ControllaUserInAutomaticoNuovoAsync(User, DataVencimentoDaFile, Name, Gioco, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ControllaUserInAutomaticoNuovoAsync(ByVal User As String, ByVal DataVencimentoDaFile As String, ByVal Name As String, ByVal Gioco As String, ByVal userState As Object)
            ' Lazy, one-time creation of the callback for this operation, stored in its own field.
            If (Me.ControllaUserInAutomaticoNuovoOperationCompleted Is Nothing) Then
                Me.ControllaUserInAutomaticoNuovoOperationCompleted = AddressOf Me.OnControllaUserInAutomaticoNuovoOperationCompleted
            End If
            ' InvokeAsync needs the array to match ControllaUserInAutomaticoNuovo parameter for
            ' parameter, with the same four values in the same order.
            Me.InvokeAsync("ControllaUserInAutomaticoNuovo", New Object() {User, DataVencimentoDaFile, Name, Gioco}, Me.ControllaUserInAutomaticoNuovoOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the generic completion data into ControllaUserInAutomaticoNuovoCompletedEventArgs
        ''' and raises the event for any subscribers.
        ''' </summary>
        Private Sub OnControllaUserInAutomaticoNuovoOperationCompleted(ByVal arg As Object)
            If (Not (Me.ControllaUserInAutomaticoNuovoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ControllaUserInAutomaticoNuovoCompleted(Me, New ControllaUserInAutomaticoNuovoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://telmetec.com//ControllaUserInAutomaticoNuovo_11_12_13", RequestNamespace:="http://telmetec.com//", ResponseNamespace:="http://telmetec.com//", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ControllaUserInAutomaticoNuovo_11_12_13(ByVal User As String, ByVal DataVencimentoDaFile As String, ByVal Name As String, ByVal Gioco As String) As String
            ' The string passed to Invoke must equal this method's name exactly, digits and
            ' underscores included. Invoke looks up the method's serialization metadata by that
            ' name, so renaming the function without changing the string fails at run time.
            Dim results() As Object = Me.Invoke("ControllaUserInAutomaticoNuovo_11_12_13", New Object() {User, DataVencimentoDaFile, Name, Gioco})
            ' Returns element 0 of the reply as a String, the same as the other
            ' ControllaUserInAutomatico variants.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ControllaUserInAutomaticoNuovo_11_12_13Async(ByVal User As String, ByVal DataVencimentoDaFile As String, ByVal Name As String, ByVal Gioco As String)
            ' Short form that passes Nothing as the state object.
            Me.ControllaUserInAutomaticoNuovo_11_12_13Async(User, DataVencimentoDaFile, Name, Gioco, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ControllaUserInAutomaticoNuovo_11_12_13Async(ByVal User As String, ByVal DataVencimentoDaFile As String, ByVal Name As String, ByVal Gioco As String, ByVal userState As Object)
            ' As for the other operations, the callback delegate is built on first use and kept
            ' for later calls.
            If (Me.ControllaUserInAutomaticoNuovo_11_12_13OperationCompleted Is Nothing) Then
                Me.ControllaUserInAutomaticoNuovo_11_12_13OperationCompleted = AddressOf Me.OnControllaUserInAutomaticoNuovo_11_12_13OperationCompleted
            End If
            ' The operation name string and the argument order here must stay in step with the
            ' blocking ControllaUserInAutomaticoNuovo_11_12_13 above.
            Me.InvokeAsync("ControllaUserInAutomaticoNuovo_11_12_13", New Object() {User, DataVencimentoDaFile, Name, Gioco}, Me.ControllaUserInAutomaticoNuovo_11_12_13OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises ControllaUserInAutomaticoNuovo_11_12_13Completed with the reply, error, cancel
        ''' flag and state of the finished call.
        ''' </summary>
        Private Sub OnControllaUserInAutomaticoNuovo_11_12_13OperationCompleted(ByVal arg As Object)
            If (Not (Me.ControllaUserInAutomaticoNuovo_11_12_13CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ControllaUserInAutomaticoNuovo_11_12_13Completed(Me, New ControllaUserInAutomaticoNuovo_11_12_13CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://telmetec.com//FileSetupZip", RequestNamespace:="http://telmetec.com//", ResponseNamespace:="http://telmetec.com//", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function FileSetupZip(ByVal Jogo As String) As String
            ' Sends the single Jogo value and returns the reply text. An empty Jogo is still sent,
            ' because nothing is checked on this side.
            Dim results() As Object = Me.Invoke("FileSetupZip", New Object() {Jogo})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub FileSetupZipAsync(ByVal Jogo As String)
            ' Forwards to the two-argument overload with no state object.
            Me.FileSetupZipAsync(Jogo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub FileSetupZipAsync(ByVal Jogo As String, ByVal userState As Object)
            ' One delegate per instance for FileSetupZip, created when the first asynchronous call
            ' needs it.
            If (Me.FileSetupZipOperationCompleted Is Nothing) Then
                Me.FileSetupZipOperationCompleted = AddressOf Me.OnFileSetupZipOperationCompleted
            End If
            ' The one-element array carries Jogo, and the completion delegate stored above
            ' receives the outcome.
            Me.InvokeAsync("FileSetupZip", New Object() {Jogo}, Me.FileSetupZipOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards the FileSetupZip outcome to FileSetupZipCompleted subscribers, if there are
        ''' any.
        ''' </summary>
        Private Sub OnFileSetupZipOperationCompleted(ByVal arg As Object)
            If (Not (Me.FileSetupZipCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent FileSetupZipCompleted(Me, New FileSetupZipCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://telmetec.com//FileSetupZipW10", RequestNamespace:="http://telmetec.com//", ResponseNamespace:="http://telmetec.com//", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function FileSetupZipW10(ByVal Jogo As String) As String
            ' Same request shape as FileSetupZip, a single Jogo string. Only the operation name
            ' sent to the server differs.
            Dim results() As Object = Me.Invoke("FileSetupZipW10", New Object() {Jogo})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub FileSetupZipW10Async(ByVal Jogo As String)
            ' Starts FileSetupZipW10 with a Nothing userState.
            Me.FileSetupZipW10Async(Jogo, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub FileSetupZipW10Async(ByVal Jogo As String, ByVal userState As Object)
            ' Keeps the FileSetupZipW10 callback in its own field, so the FileSetupZip and
            ' FileSetupZipW10 results raise separate events.
            If (Me.FileSetupZipW10OperationCompleted Is Nothing) Then
                Me.FileSetupZipW10OperationCompleted = AddressOf Me.OnFileSetupZipW10OperationCompleted
            End If
            ' Queues the call and returns without waiting for the reply.
            Me.InvokeAsync("FileSetupZipW10", New Object() {Jogo}, Me.FileSetupZipW10OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Packages the outcome as FileSetupZipW10CompletedEventArgs and raises
        ''' FileSetupZipW10Completed if a handler is attached.
        ''' </summary>
        Private Sub OnFileSetupZipW10OperationCompleted(ByVal arg As Object)
            If (Not (Me.FileSetupZipW10CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent FileSetupZipW10Completed(Me, New FileSetupZipW10CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://telmetec.com//CredOkSoftwareNameVersione", RequestNamespace:="http://telmetec.com//", ResponseNamespace:="http://telmetec.com//", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CredOkSoftwareNameVersione(ByVal User As String, ByVal Senha As String, ByVal Name As String, ByVal Gioco As String, ByVal Versione As Integer) As String
            ' Versione is the only Integer argument among these operations. It is boxed into the
            ' array and written as an integer element, so a value of 3 goes out as the text 3,
            ' after User, Senha, Name and Gioco.
            Dim results() As Object = Me.Invoke("CredOkSoftwareNameVersione", New Object() {User, Senha, Name, Gioco, Versione})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CredOkSoftwareNameVersioneAsync(ByVal User As String, ByVal Senha As String, ByVal Name As String, ByVal Gioco As String, ByVal Versione As Integer)
            ' Passes all five values on with a Nothing userState.
            Me.CredOkSoftwareNameVersioneAsync(User, Senha, Name, Gioco, Versione, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CredOkSoftwareNameVersioneAsync(ByVal User As String, ByVal Senha As String, ByVal Name As String, ByVal Gioco As String, ByVal Versione As Integer, ByVal userState As Object)
            ' The callback for CredOkSoftwareNameVersione is created once and reused.
            If (Me.CredOkSoftwareNameVersioneOperationCompleted Is Nothing) Then
                Me.CredOkSoftwareNameVersioneOperationCompleted = AddressOf Me.OnCredOkSoftwareNameVersioneOperationCompleted
            End If
            ' Versione is boxed here as well. The array must list the five values in the same
            ' order as the blocking method.
            Me.InvokeAsync("CredOkSoftwareNameVersione", New Object() {User, Senha, Name, Gioco, Versione}, Me.CredOkSoftwareNameVersioneOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises CredOkSoftwareNameVersioneCompleted only when someone is listening.
        ''' </summary>
        Private Sub OnCredOkSoftwareNameVersioneOperationCompleted(ByVal arg As Object)
            If (Not (Me.CredOkSoftwareNameVersioneCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CredOkSoftwareNameVersioneCompleted(Me, New CredOkSoftwareNameVersioneCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://telmetec.com//SendSample1", RequestNamespace:="http://telmetec.com//", ResponseNamespace:="http://telmetec.com//", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SendSample1(ByVal p1 As String, ByVal p2 As Integer, ByVal p3 As Double, ByVal p4 As Boolean, ByVal p5 As Date) As String
            ' Five values of different types are boxed in order and serialized by type. p5 is
            ' written as an xs:dateTime value, so the Kind of the Date affects whether a time-zone
            ' offset appears in the request.
            Dim results() As Object = Me.Invoke("SendSample1", New Object() {p1, p2, p3, p4, p5})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SendSample1Async(ByVal p1 As String, ByVal p2 As Integer, ByVal p3 As Double, ByVal p4 As Boolean, ByVal p5 As Date)
            ' Forwards the five values with no state object.
            Me.SendSample1Async(p1, p2, p3, p4, p5, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SendSample1Async(ByVal p1 As String, ByVal p2 As Integer, ByVal p3 As Double, ByVal p4 As Boolean, ByVal p5 As Date, ByVal userState As Object)
            ' Lazy creation of the SendSample1 callback, stored so later calls reuse it.
            If (Me.SendSample1OperationCompleted Is Nothing) Then
                Me.SendSample1OperationCompleted = AddressOf Me.OnSendSample1OperationCompleted
            End If
            ' The array order p1 through p5 must match the method's parameter order.
            Me.InvokeAsync("SendSample1", New Object() {p1, p2, p3, p4, p5}, Me.SendSample1OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises SendSample1Completed with the reply, or with Error set if the call failed.
        ''' </summary>
        Private Sub OnSendSample1OperationCompleted(ByVal arg As Object)
            If (Not (Me.SendSample1CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SendSample1Completed(Me, New SendSample1CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://telmetec.com//SendSample2", RequestNamespace:="http://telmetec.com//", ResponseNamespace:="http://telmetec.com//", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SendSample2(ByVal list() As String) As String
            ' Wrapping list in a new one-element Object array is required. A String() converts to
            ' Object() through array covariance, so passing list directly would make each string a
            ' separate argument. For example, {"a", "b"} would arrive as two parameters instead of
            ' one array.
            Dim results() As Object = Me.Invoke("SendSample2", New Object() {list})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SendSample2Async(ByVal list() As String)
            ' Starts SendSample2 without a state object. The whole array is passed on as one
            ' argument.
            Me.SendSample2Async(list, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SendSample2Async(ByVal list() As String, ByVal userState As Object)
            ' Creates the SendSample2 completion delegate on first use.
            If (Me.SendSample2OperationCompleted Is Nothing) Then
                Me.SendSample2OperationCompleted = AddressOf Me.OnSendSample2OperationCompleted
            End If
            ' The same one-element wrapping as the blocking SendSample2, so the array reaches
            ' InvokeAsync as a single parameter.
            Me.InvokeAsync("SendSample2", New Object() {list}, Me.SendSample2OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises SendSample2Completed for subscribers, wrapping the generic results.
        ''' </summary>
        Private Sub OnSendSample2OperationCompleted(ByVal arg As Object)
            If (Not (Me.SendSample2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SendSample2Completed(Me, New SendSample2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://telmetec.com//SendSample3", RequestNamespace:="http://telmetec.com//", ResponseNamespace:="http://telmetec.com//", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SendSample3(ByVal list() As Integer) As String
            ' An Integer() does not convert to Object() through covariance, but the one-element
            ' wrapping still keeps the array as a single parameter. This matches the pattern of
            ' SendSample2.
            Dim results() As Object = Me.Invoke("SendSample3", New Object() {list})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SendSample3Async(ByVal list() As Integer)
            ' Forwards the array with a Nothing userState.
            Me.SendSample3Async(list, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SendSample3Async(ByVal list() As Integer, ByVal userState As Object)
            ' The SendSample3 callback is built once per instance.
            If (Me.SendSample3OperationCompleted Is Nothing) Then
                Me.SendSample3OperationCompleted = AddressOf Me.OnSendSample3OperationCompleted
            End If
            ' Sends the Integer array as one argument, in the same shape as the blocking call.
            Me.InvokeAsync("SendSample3", New Object() {list}, Me.SendSample3OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises SendSample3Completed when a handler is attached.
        ''' </summary>
        Private Sub OnSendSample3OperationCompleted(ByVal arg As Object)
            If (Not (Me.SendSample3CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SendSample3Completed(Me, New SendSample3CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://telmetec.com//SendSample4", RequestNamespace:="http://telmetec.com//", ResponseNamespace:="http://telmetec.com//", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SendSample4(ByVal user As Object) As String
            ' user is typed Object, so the serializer writes it with an xsi:type taken from its
            ' runtime type. A value whose type the serializer was not prepared for makes the call
            ' throw before the request is sent.
            Dim results() As Object = Me.Invoke("SendSample4", New Object() {user})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SendSample4Async(ByVal user As Object)
            ' Passes user on with no state object.
            Me.SendSample4Async(user, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SendSample4Async(ByVal user As Object, ByVal userState As Object)
            ' Lazily creates and stores the SendSample4 completion delegate.
            If (Me.SendSample4OperationCompleted Is Nothing) Then
                Me.SendSample4OperationCompleted = AddressOf Me.OnSendSample4OperationCompleted
            End If
            ' Boxes user into a one-element array. The runtime-type rule of the blocking
            ' SendSample4 applies here too.
            Me.InvokeAsync("SendSample4", New Object() {user}, Me.SendSample4OperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises SendSample4Completed. With Option Strict Off, the type conversion of the reply is
        ''' left to the typed event arguments.
        ''' </summary>
        Private Sub OnSendSample4OperationCompleted(ByVal arg As Object)
            If (Not (Me.SendSample4CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SendSample4Completed(Me, New SendSample4CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://telmetec.com//Lerpost", RequestNamespace:="http://telmetec.com//", ResponseNamespace:="http://telmetec.com//", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Lerpost(ByVal Path As String, ByVal Data As String) As String
            ' Path and Data are plain strings and are sent exactly as given. Any encoding of Data
            ' is up to the caller.
            Dim results() As Object = Me.Invoke("Lerpost", New Object() {Path, Data})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub LerpostAsync(ByVal Path As String, ByVal Data As String)
            ' Forwards Path and Data with a Nothing userState.
            Me.LerpostAsync(Path, Data, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub LerpostAsync(ByVal Path As String, ByVal Data As String, ByVal userState As Object)
            ' The Lerpost callback is created once and then reused.
            If (Me.LerpostOperationCompleted Is Nothing) Then
                Me.LerpostOperationCompleted = AddressOf Me.OnLerpostOperationCompleted
            End If
            ' Sends Path and then Data, matching the order of the blocking Lerpost.
            Me.InvokeAsync("Lerpost", New Object() {Path, Data}, Me.LerpostOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises LerpostCompleted with the outcome of the finished call.
        ''' </summary>
        Private Sub OnLerpostOperationCompleted(ByVal arg As Object)
            If (Not (Me.LerpostCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent LerpostCompleted(Me, New LerpostCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://telmetec.com//LeggeSenha", RequestNamespace:="http://telmetec.com//", ResponseNamespace:="http://telmetec.com//", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LeggeSenha() As String
            ' New Object(-1) {} is an empty array, because an upper bound of -1 gives zero
            ' elements. This matches LeggeSenha, which takes no parameters, so the request body is
            ' just the wrapper element.
            Dim results() As Object = Me.Invoke("LeggeSenha", New Object(-1) {})
            ' The reply is returned as a String. It may be Nothing if the response carried no
            ' value.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub LeggeSenhaAsync()
            ' The only argument passed on is the Nothing userState, since the operation has no
            ' parameters.
            Me.LeggeSenhaAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub LeggeSenhaAsync(ByVal userState As Object)
            ' Creates the LeggeSenha callback on the first asynchronous call.
            If (Me.LeggeSenhaOperationCompleted Is Nothing) Then
                Me.LeggeSenhaOperationCompleted = AddressOf Me.OnLeggeSenhaOperationCompleted
            End If
            ' The same empty argument array as the blocking LeggeSenha.
            Me.InvokeAsync("LeggeSenha", New Object(-1) {}, Me.LeggeSenhaOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises LeggeSenhaCompleted when a handler is attached.
        ''' </summary>
        Private Sub OnLeggeSenhaOperationCompleted(ByVal arg As Object)
            If (Not (Me.LeggeSenhaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent LeggeSenhaCompleted(Me, New LeggeSenhaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://telmetec.com//LeggeSenhaNuovo", RequestNamespace:="http://telmetec.com//", ResponseNamespace:="http://telmetec.com//", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LeggeSenhaNuovo(ByVal SenhaDigitada As String, ByVal NomePC As String) As String
            ' Sends SenhaDigitada and NomePC in that order. Both strings are forwarded as given,
            ' without trimming or checking.
            Dim results() As Object = Me.Invoke("LeggeSenhaNuovo", New Object() {SenhaDigitada, NomePC})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub LeggeSenhaNuovoAsync(ByVal SenhaDigitada As String, ByVal NomePC As String)
            ' Starts LeggeSenhaNuovo with no state object.
            Me.LeggeSenhaNuovoAsync(SenhaDigitada, NomePC, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub LeggeSenhaNuovoAsync(ByVal SenhaDigitada As String, ByVal NomePC As String, ByVal userState As Object)
            ' The LeggeSenhaNuovo callback is created once per client instance.
            If (Me.LeggeSenhaNuovoOperationCompleted Is Nothing) Then
                Me.LeggeSenhaNuovoOperationCompleted = AddressOf Me.OnLeggeSenhaNuovoOperationCompleted
            End If
            ' The two values go out in the same order as in the blocking LeggeSenhaNuovo.
            Me.InvokeAsync("LeggeSenhaNuovo", New Object() {SenhaDigitada, NomePC}, Me.LeggeSenhaNuovoOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises LeggeSenhaNuovoCompleted with the reply, error, cancel flag and caller state.
        ''' </summary>
        Private Sub OnLeggeSenhaNuovoOperationCompleted(ByVal arg As Object)
            If (Not (Me.LeggeSenhaNuovoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent LeggeSenhaNuovoCompleted(Me, New LeggeSenhaNuovoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
