' Sorteios is a SOAP client proxy: each remote operation is a blocking function that calls Invoke
' and casts the first result, plus a pair of ...Async overloads that call InvokeAsync and later
' raise a matching ...Completed event. On the asynchronous path, the caller reaches XAsync, which
' calls InvokeAsync with a cached SendOrPostCallback; the base class then calls
' OnXOperationCompleted, which repackages the base InvokeCompletedEventArgs into an
' operation-specific args object and raises the event. The only shared state is those lazily
' created callback fields and one flag that records whether UseDefaultCredentials was chosen by
' the caller. The constructor, the shadowed Url setter and IsLocalFileSystemWebService use that
' flag to switch default credentials on for a localhost endpoint and back off when the URL moves
' elsewhere, unless the caller chose them.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace com.telmetec.sorteios
    
    ''' <summary>
    ''' The binding name and namespace here must match the binding the endpoint publishes, or the
    ''' SOAP requests will not be recognised. DebuggerStepThrough makes the debugger step over these
    ''' members rather than into them. DesignerCategory("code") makes the designer open the class as
    ''' plain code instead of a component surface.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="SorteiosSoap", [Namespace]:="http://telmetec2.com/")>  _
    Public Class Sorteios
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Each ...OperationCompleted field caches the delegate handed to InvokeAsync for one
        ''' operation. It starts as Nothing and is filled on the first asynchronous call of that
        ''' operation, so later calls reuse one delegate instead of allocating a new one each time.
        ''' </summary>
        Private StringJogoOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Same lazy cache, read and written only by the StringJogoProgrammiAsync overload that
        ''' takes userState.
        ''' </summary>
        Private StringJogoProgrammiOperationCompleted As System.Threading.SendOrPostCallback
        
        Private TagCarringoLotecaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private TagCarringoLotofacilOperationCompleted As System.Threading.SendOrPostCallback
        
        Private TagCarringoLotomaniaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private TagCarringoMegasenaOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cache for the TagSeparatoriGiochi callback; like the others, nothing clears it once set.
        ''' </summary>
        Private TagSeparatoriGiochiOperationCompleted As System.Threading.SendOrPostCallback
        
        Private TagAtualLotogolOperationCompleted As System.Threading.SendOrPostCallback
        
        Private TagProssimoLotogolOperationCompleted As System.Threading.SendOrPostCallback
        
        Private TagAtualLotecaOperationCompleted As System.Threading.SendOrPostCallback
        
        Private TagProssimoLotecaOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cache for the EmailMsg completion callback.
        ''' </summary>
        Private EmailMsgOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ProvaAndroidOperationCompleted As System.Threading.SendOrPostCallback
        
        Private StringJogoAndroidOperationCompleted As System.Threading.SendOrPostCallback
        
        Private StringJogo2OperationCompleted As System.Threading.SendOrPostCallback
        
        Private StringJogo2BOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' True when UseDefaultCredentials should be treated as chosen by the caller and left
        ''' untouched by the Url setter. False only while the proxy itself turned credentials on for
        ''' a local endpoint.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        ''' <summary>
        ''' The order inside matters: the URL is assigned first so the local check can read it, and
        ''' the flag is fixed last so that the property setter's side effect does not stick.
        ''' </summary>
        Public Sub New()
            MyBase.New
            ' Assigning through Me.Url runs the shadowed setter below, not the base property
            ' directly. The address comes from an application setting rather than being fixed in
            ' this class.
            Me.Url = Global.P.Megasena.My.MySettings.Default.P_Megasena_com_telmetec_sorteios_Sorteios
            ' For a localhost endpoint on port 1024 or above, the proxy sends the current Windows
            ' identity's credentials.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                Me.UseDefaultCredentials = true
                ' Setting the shadowed UseDefaultCredentials just before this marks the flag True,
                ' so it must be reset here. Otherwise the credentials would look caller-chosen and
                ' the Url setter would never switch them off again.
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' For any other address the flag is set True even though the caller chose nothing.
                ' From then on the Url setter leaves UseDefaultCredentials alone, whatever address
                ' is assigned later.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Shadows hides the base Url only for code that holds a Sorteios reference. A call made
        ''' through a SoapHttpClientProtocol-typed variable goes straight to the base property and
        ''' skips the credential logic below.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' Credentials are turned off only when all three hold: the old address is local,
                ' the proxy set credentials itself, and the new address is not local. For example,
                ' a proxy built on localhost port 8080 with credentials on, then pointed at a
                ' remote host, loses its default credentials. If the caller had set
                ' UseDefaultCredentials, the flag is True and that choice survives the move.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' This writes the base property directly so the flag stays False. Going
                    ' through the shadowed setter would mark the credentials as caller-chosen.
                    MyBase.UseDefaultCredentials = false
                End If
                ' The test above reads MyBase.Url before this assignment, so it compares the old
                ' address with the new one. Swapping the order would compare the new address with
                ' itself.
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Like Url, this shadows the base member, so only writes through a Sorteios reference
        ''' update the flag.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                ' Any write from outside counts as an explicit choice, even one that stores the
                ' value already present. After that, the Url setter never changes credentials
                ' again.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        ''' <summary>
        ''' Each ...Completed event fires for finished asynchronous calls of the matching operation,
        ''' from its On...OperationCompleted handler; synchronous calls never raise it.
        ''' </summary>
        Public Event StringJogoCompleted As StringJogoCompletedEventHandler
        
        Public Event StringJogoProgrammiCompleted As StringJogoProgrammiCompletedEventHandler
        
        Public Event TagCarringoLotecaCompleted As TagCarringoLotecaCompletedEventHandler
        
        Public Event TagCarringoLotofacilCompleted As TagCarringoLotofacilCompletedEventHandler
        
        Public Event TagCarringoLotomaniaCompleted As TagCarringoLotomaniaCompletedEventHandler
        
        Public Event TagCarringoMegasenaCompleted As TagCarringoMegasenaCompletedEventHandler
        
        Public Event TagSeparatoriGiochiCompleted As TagSeparatoriGiochiCompletedEventHandler
        
        Public Event TagAtualLotogolCompleted As TagAtualLotogolCompletedEventHandler
        
        Public Event TagProssimoLotogolCompleted As TagProssimoLotogolCompletedEventHandler
        
        Public Event TagAtualLotecaCompleted As TagAtualLotecaCompletedEventHandler
        
        Public Event TagProssimoLotecaCompleted As TagProssimoLotecaCompletedEventHandler
        
        Public Event EmailMsgCompleted As EmailMsgCompletedEventHandler
        
        Public Event ProvaAndroidCompleted As ProvaAndroidCompletedEventHandler
        
        Public Event StringJogoAndroidCompleted As StringJogoAndroidCompletedEventHandler
        
        Public Event StringJogo2Completed As StringJogo2CompletedEventHandler
        
        Public Event StringJogo2BCompleted As StringJogo2BCompletedEventHandler
        
        ''' <summary>
        ''' With literal, wrapped document style, the request element is named after the operation
        ''' and each parameter becomes a child element named after the Visual Basic parameter.
        ''' Renaming S changes what is sent over the wire. The first argument is the SOAPAction
        ''' value the server dispatches on.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://telmetec2.com/StringJogo", RequestNamespace:="http://telmetec2.com/", ResponseNamespace:="http://telmetec2.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function StringJogo(ByVal S() As String) As String
            ' Invoke serialises the arguments, blocks until the reply arrives, and returns the
            ' deserialised return value and any out values as an array. A SOAP fault from the
            ' server surfaces as a SoapException.
            Dim results() As Object = Me.Invoke("StringJogo", New Object() {S})
            ' Element 0 is the function's return value. CType on a Nothing result yields Nothing
            ' rather than throwing.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Shorthand overload: passes Nothing as userState, so the completed event receives no
        ''' caller token.
        ''' </summary>
        Public Overloads Sub StringJogoAsync(ByVal S() As String)
            Me.StringJogoAsync(S, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState is carried through to the completed event and is the key CancelAsync uses to
        ''' cancel this particular call.
        ''' </summary>
        Public Overloads Sub StringJogoAsync(ByVal S() As String, ByVal userState As Object)
            ' The delegate is created once and cached in the field, so every later call of this
            ' operation reuses it.
            If (Me.StringJogoOperationCompleted Is Nothing) Then
                Me.StringJogoOperationCompleted = AddressOf Me.OnStringJogoOperationCompleted
            End If
            ' InvokeAsync returns at once; when the call finishes, the base class calls the cached
            ' callback with an InvokeCompletedEventArgs.
            Me.InvokeAsync("StringJogo", New Object() {S}, Me.StringJogoOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' arg is always the InvokeCompletedEventArgs built by the base class, which is why the
        ''' CType below is expected to succeed.
        ''' </summary>
        Private Sub OnStringJogoOperationCompleted(ByVal arg As Object)
            ' Visual Basic exposes the event's delegate as a private field with an Event suffix.
            ' When nobody has subscribed, the handler does nothing and the result, including any
            ' error, is dropped unseen.
            If (Not (Me.StringJogoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The raw Results array, Error, Cancelled flag and UserState are handed unchanged
                ' to the operation-specific args type, which presents them to subscribers.
                RaiseEvent StringJogoCompleted(Me, New StringJogoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Three parameters are sent as three child elements, in declaration order, inside the
        ''' wrapped request element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://telmetec2.com/StringJogoProgrammi", RequestNamespace:="http://telmetec2.com/", ResponseNamespace:="http://telmetec2.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function StringJogoProgrammi(ByVal S() As String, ByVal Jogo As String, ByVal Username As String) As String
            ' The argument array is matched to this method's parameters by position, so its order
            ' must stay S, Jogo, Username. Swapping two entries sends each value under the other's
            ' element name.
            Dim results() As Object = Me.Invoke("StringJogoProgrammi", New Object() {S, Jogo, Username})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub StringJogoProgrammiAsync(ByVal S() As String, ByVal Jogo As String, ByVal Username As String)
            Me.StringJogoProgrammiAsync(S, Jogo, Username, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same flow as StringJogoAsync, with the three arguments packed in the same order as the
        ''' synchronous call.
        ''' </summary>
        Public Overloads Sub StringJogoProgrammiAsync(ByVal S() As String, ByVal Jogo As String, ByVal Username As String, ByVal userState As Object)
            If (Me.StringJogoProgrammiOperationCompleted Is Nothing) Then
                Me.StringJogoProgrammiOperationCompleted = AddressOf Me.OnStringJogoProgrammiOperationCompleted
            End If
            Me.InvokeAsync("StringJogoProgrammi", New Object() {S, Jogo, Username}, Me.StringJogoProgrammiOperationCompleted, userState)
        End Sub
        
        Private Sub OnStringJogoProgrammiOperationCompleted(ByVal arg As Object)
            If (Not (Me.StringJogoProgrammiCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent StringJogoProgrammiCompleted(Me, New StringJogoProgrammiCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The operation takes no arguments, so the request element carries only its wrapper.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://telmetec2.com/TagCarringoLoteca", RequestNamespace:="http://telmetec2.com/", ResponseNamespace:="http://telmetec2.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TagCarringoLoteca() As TipoCarrinhoLoteca
            ' New Object(-1) {} is an array with upper bound -1, that is, zero elements, matching
            ' the empty parameter list.
            Dim results() As Object = Me.Invoke("TagCarringoLoteca", New Object(-1) {})
            ' The reply is cast to the class type the attributed signature declares. If the
            ' returned object has another runtime type, CType throws InvalidCastException.
            Return CType(results(0),TipoCarrinhoLoteca)
        End Function
        
        Public Overloads Sub TagCarringoLotecaAsync()
            Me.TagCarringoLotecaAsync(Nothing)
        End Sub
        
        Public Overloads Sub TagCarringoLotecaAsync(ByVal userState As Object)
            If (Me.TagCarringoLotecaOperationCompleted Is Nothing) Then
                Me.TagCarringoLotecaOperationCompleted = AddressOf Me.OnTagCarringoLotecaOperationCompleted
            End If
            ' The asynchronous form sends the same empty argument array as the blocking call.
            Me.InvokeAsync("TagCarringoLoteca", New Object(-1) {}, Me.TagCarringoLotecaOperationCompleted, userState)
        End Sub
        
        Private Sub OnTagCarringoLotecaOperationCompleted(ByVal arg As Object)
            If (Not (Me.TagCarringoLotecaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent TagCarringoLotecaCompleted(Me, New TagCarringoLotecaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same shape as TagCarringoLoteca. Only the action, the name string passed to Invoke and
        ''' the cast type differ, and these three must agree when an operation is added or renamed.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://telmetec2.com/TagCarringoLotofacil", RequestNamespace:="http://telmetec2.com/", ResponseNamespace:="http://telmetec2.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TagCarringoLotofacil() As TipoCarrinhoLotofacil
            ' The string passed to Invoke must equal this function's own name, because the base
            ' class finds the SOAP metadata by looking up the method with that name.
            Dim results() As Object = Me.Invoke("TagCarringoLotofacil", New Object(-1) {})
            Return CType(results(0),TipoCarrinhoLotofacil)
        End Function
        
        Public Overloads Sub TagCarringoLotofacilAsync()
            Me.TagCarringoLotofacilAsync(Nothing)
        End Sub
        
        Public Overloads Sub TagCarringoLotofacilAsync(ByVal userState As Object)
            If (Me.TagCarringoLotofacilOperationCompleted Is Nothing) Then
                Me.TagCarringoLotofacilOperationCompleted = AddressOf Me.OnTagCarringoLotofacilOperationCompleted
            End If
            ' Passing a different operation name here than in the synchronous call would send the
            ' request under another operation's metadata.
            Me.InvokeAsync("TagCarringoLotofacil", New Object(-1) {}, Me.TagCarringoLotofacilOperationCompleted, userState)
        End Sub
        
        Private Sub OnTagCarringoLotofacilOperationCompleted(ByVal arg As Object)
            If (Not (Me.TagCarringoLotofacilCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent TagCarringoLotofacilCompleted(Me, New TagCarringoLotofacilCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns TipoCarrinhoLotomania through the same parameterless request and cast as the
        ''' other Tag... operations.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://telmetec2.com/TagCarringoLotomania", RequestNamespace:="http://telmetec2.com/", ResponseNamespace:="http://telmetec2.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TagCarringoLotomania() As TipoCarrinhoLotomania
            Dim results() As Object = Me.Invoke("TagCarringoLotomania", New Object(-1) {})
            Return CType(results(0),TipoCarrinhoLotomania)
        End Function
        
        Public Overloads Sub TagCarringoLotomaniaAsync()
            Me.TagCarringoLotomaniaAsync(Nothing)
        End Sub
        
        Public Overloads Sub TagCarringoLotomaniaAsync(ByVal userState As Object)
            ' As elsewhere, the check-then-assign on the cache field is not synchronised. Two
            ' threads starting this call at once may both create a delegate, and either one works.
            If (Me.TagCarringoLotomaniaOperationCompleted Is Nothing) Then
                Me.TagCarringoLotomaniaOperationCompleted = AddressOf Me.OnTagCarringoLotomaniaOperationCompleted
            End If
            Me.InvokeAsync("TagCarringoLotomania", New Object(-1) {}, Me.TagCarringoLotomaniaOperationCompleted, userState)
        End Sub
        
        Private Sub OnTagCarringoLotomaniaOperationCompleted(ByVal arg As Object)
            If (Not (Me.TagCarringoLotomaniaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent TagCarringoLotomaniaCompleted(Me, New TagCarringoLotomaniaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Parameterless operation returning TipoCarrinhoMegasena.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://telmetec2.com/TagCarringoMegasena", RequestNamespace:="http://telmetec2.com/", ResponseNamespace:="http://telmetec2.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TagCarringoMegasena() As TipoCarrinhoMegasena
            Dim results() As Object = Me.Invoke("TagCarringoMegasena", New Object(-1) {})
            Return CType(results(0),TipoCarrinhoMegasena)
        End Function
        
        Public Overloads Sub TagCarringoMegasenaAsync()
            Me.TagCarringoMegasenaAsync(Nothing)
        End Sub
        
        Public Overloads Sub TagCarringoMegasenaAsync(ByVal userState As Object)
            If (Me.TagCarringoMegasenaOperationCompleted Is Nothing) Then
                Me.TagCarringoMegasenaOperationCompleted = AddressOf Me.OnTagCarringoMegasenaOperationCompleted
            End If
            Me.InvokeAsync("TagCarringoMegasena", New Object(-1) {}, Me.TagCarringoMegasenaOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when a TagCarringoMegasenaAsync call finishes, and raises
        ''' TagCarringoMegasenaCompleted only if a handler is attached.
        ''' </summary>
        Private Sub OnTagCarringoMegasenaOperationCompleted(ByVal arg As Object)
            If (Not (Me.TagCarringoMegasenaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent TagCarringoMegasenaCompleted(Me, New TagCarringoMegasenaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Parameterless operation whose reply is deserialised as TipoObj.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://telmetec2.com/TagSeparatoriGiochi", RequestNamespace:="http://telmetec2.com/", ResponseNamespace:="http://telmetec2.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TagSeparatoriGiochi() As TipoObj
            Dim results() As Object = Me.Invoke("TagSeparatoriGiochi", New Object(-1) {})
            ' The cast target here is TipoObj, not one of the Tipo... types used by the other Tag
            ' operations; the declared return type and this cast must change together.
            Return CType(results(0),TipoObj)
        End Function
        
        Public Overloads Sub TagSeparatoriGiochiAsync()
            Me.TagSeparatoriGiochiAsync(Nothing)
        End Sub
        
        Public Overloads Sub TagSeparatoriGiochiAsync(ByVal userState As Object)
            If (Me.TagSeparatoriGiochiOperationCompleted Is Nothing) Then
                Me.TagSeparatoriGiochiOperationCompleted = AddressOf Me.OnTagSeparatoriGiochiOperationCompleted
            End If
            Me.InvokeAsync("TagSeparatoriGiochi", New Object(-1) {}, Me.TagSeparatoriGiochiOperationCompleted, userState)
        End Sub
        
        Private Sub OnTagSeparatoriGiochiOperationCompleted(ByVal arg As Object)
            If (Not (Me.TagSeparatoriGiochiCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent TagSeparatoriGiochiCompleted(Me, New TagSeparatoriGiochiCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Parameterless operation whose reply is cast to TipoJatualLotogol.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://telmetec2.com/TagAtualLotogol", RequestNamespace:="http://telmetec2.com/", ResponseNamespace:="http://telmetec2.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TagAtualLotogol() As TipoJatualLotogol
            Dim results() As Object = Me.Invoke("TagAtualLotogol", New Object(-1) {})
            Return CType(results(0),TipoJatualLotogol)
        End Function
        
        Public Overloads Sub TagAtualLotogolAsync()
            Me.TagAtualLotogolAsync(Nothing)
        End Sub
        
        Public Overloads Sub TagAtualLotogolAsync(ByVal userState As Object)
            If (Me.TagAtualLotogolOperationCompleted Is Nothing) Then
                Me.TagAtualLotogolOperationCompleted = AddressOf Me.OnTagAtualLotogolOperationCompleted
            End If
            ' Starts the call without blocking; the outcome arrives through
            ' TagAtualLotogolCompleted.
            Me.InvokeAsync("TagAtualLotogol", New Object(-1) {}, Me.TagAtualLotogolOperationCompleted, userState)
        End Sub
        
        Private Sub OnTagAtualLotogolOperationCompleted(ByVal arg As Object)
            If (Not (Me.TagAtualLotogolCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent TagAtualLotogolCompleted(Me, New TagAtualLotogolCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Parameterless operation whose reply is cast to TipoProssimoLotogol.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://telmetec2.com/TagProssimoLotogol", RequestNamespace:="http://telmetec2.com/", ResponseNamespace:="http://telmetec2.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TagProssimoLotogol() As TipoProssimoLotogol
            Dim results() As Object = Me.Invoke("TagProssimoLotogol", New Object(-1) {})
            Return CType(results(0),TipoProssimoLotogol)
        End Function
        
        Public Overloads Sub TagProssimoLotogolAsync()
            Me.TagProssimoLotogolAsync(Nothing)
        End Sub
        
        Public Overloads Sub TagProssimoLotogolAsync(ByVal userState As Object)
            If (Me.TagProssimoLotogolOperationCompleted Is Nothing) Then
                Me.TagProssimoLotogolOperationCompleted = AddressOf Me.OnTagProssimoLotogolOperationCompleted
            End If
            Me.InvokeAsync("TagProssimoLotogol", New Object(-1) {}, Me.TagProssimoLotogolOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' A call cancelled through CancelAsync still arrives here, with Cancelled set in the args
        ''' passed on to subscribers.
        ''' </summary>
        Private Sub OnTagProssimoLotogolOperationCompleted(ByVal arg As Object)
            If (Not (Me.TagProssimoLotogolCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent TagProssimoLotogolCompleted(Me, New TagProssimoLotogolCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Parameterless operation whose reply is cast to TipoAtualLoteca.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://telmetec2.com/TagAtualLoteca", RequestNamespace:="http://telmetec2.com/", ResponseNamespace:="http://telmetec2.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TagAtualLoteca() As TipoAtualLoteca
            Dim results() As Object = Me.Invoke("TagAtualLoteca", New Object(-1) {})
            Return CType(results(0),TipoAtualLoteca)
        End Function
        
        Public Overloads Sub TagAtualLotecaAsync()
            Me.TagAtualLotecaAsync(Nothing)
        End Sub
        
        Public Overloads Sub TagAtualLotecaAsync(ByVal userState As Object)
            If (Me.TagAtualLotecaOperationCompleted Is Nothing) Then
                Me.TagAtualLotecaOperationCompleted = AddressOf Me.OnTagAtualLotecaOperationCompleted
            End If
            Me.InvokeAsync("TagAtualLoteca", New Object(-1) {}, Me.TagAtualLotecaOperationCompleted, userState)
        End Sub
        
        Private Sub OnTagAtualLotecaOperationCompleted(ByVal arg As Object)
            If (Not (Me.TagAtualLotecaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent TagAtualLotecaCompleted(Me, New TagAtualLotecaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Parameterless operation whose reply is cast to TipoProssimoLoteca.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://telmetec2.com/TagProssimoLoteca", RequestNamespace:="http://telmetec2.com/", ResponseNamespace:="http://telmetec2.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TagProssimoLoteca() As TipoProssimoLoteca
            Dim results() As Object = Me.Invoke("TagProssimoLoteca", New Object(-1) {})
            Return CType(results(0),TipoProssimoLoteca)
        End Function
        
        Public Overloads Sub TagProssimoLotecaAsync()
            Me.TagProssimoLotecaAsync(Nothing)
        End Sub
        
        Public Overloads Sub TagProssimoLotecaAsync(ByVal userState As Object)
            If (Me.TagProssimoLotecaOperationCompleted Is Nothing) Then
                Me.TagProssimoLotecaOperationCompleted = AddressOf Me.OnTagProssimoLotecaOperationCompleted
            End If
            Me.InvokeAsync("TagProssimoLoteca", New Object(-1) {}, Me.TagProssimoLotecaOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' As with every handler here, subscribers receive the error inside the event args rather
        ''' than as a thrown exception.
        ''' </summary>
        Private Sub OnTagProssimoLotecaOperationCompleted(ByVal arg As Object)
            If (Not (Me.TagProssimoLotecaCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent TagProssimoLotecaCompleted(Me, New TagProssimoLotecaCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends one string as the Msg element and returns the string the service replies with.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://telmetec2.com/EmailMsg", RequestNamespace:="http://telmetec2.com/", ResponseNamespace:="http://telmetec2.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function EmailMsg(ByVal Msg As String) As String
            Dim results() As Object = Me.Invoke("EmailMsg", New Object() {Msg})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub EmailMsgAsync(ByVal Msg As String)
            Me.EmailMsgAsync(Msg, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState lets a caller that starts several EmailMsg calls tell their completions apart,
        ''' since all of them raise the same event.
        ''' </summary>
        Public Overloads Sub EmailMsgAsync(ByVal Msg As String, ByVal userState As Object)
            If (Me.EmailMsgOperationCompleted Is Nothing) Then
                Me.EmailMsgOperationCompleted = AddressOf Me.OnEmailMsgOperationCompleted
            End If
            Me.InvokeAsync("EmailMsg", New Object() {Msg}, Me.EmailMsgOperationCompleted, userState)
        End Sub
        
        Private Sub OnEmailMsgOperationCompleted(ByVal arg As Object)
            If (Not (Me.EmailMsgCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent EmailMsgCompleted(Me, New EmailMsgCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes one string sent under the element name Stringa and returns a string.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://telmetec2.com/ProvaAndroid", RequestNamespace:="http://telmetec2.com/", ResponseNamespace:="http://telmetec2.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ProvaAndroid(ByVal Stringa As String) As String
            Dim results() As Object = Me.Invoke("ProvaAndroid", New Object() {Stringa})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub ProvaAndroidAsync(ByVal Stringa As String)
            Me.ProvaAndroidAsync(Stringa, Nothing)
        End Sub
        
        Public Overloads Sub ProvaAndroidAsync(ByVal Stringa As String, ByVal userState As Object)
            If (Me.ProvaAndroidOperationCompleted Is Nothing) Then
                Me.ProvaAndroidOperationCompleted = AddressOf Me.OnProvaAndroidOperationCompleted
            End If
            Me.InvokeAsync("ProvaAndroid", New Object() {Stringa}, Me.ProvaAndroidOperationCompleted, userState)
        End Sub
        
        Private Sub OnProvaAndroidOperationCompleted(ByVal arg As Object)
            If (Not (Me.ProvaAndroidCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ProvaAndroidCompleted(Me, New ProvaAndroidCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same single-string signature as ProvaAndroid, but dispatched under its own SOAPAction
        ''' and operation name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://telmetec2.com/StringJogoAndroid", RequestNamespace:="http://telmetec2.com/", ResponseNamespace:="http://telmetec2.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function StringJogoAndroid(ByVal Stringa As String) As String
            Dim results() As Object = Me.Invoke("StringJogoAndroid", New Object() {Stringa})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub StringJogoAndroidAsync(ByVal Stringa As String)
            Me.StringJogoAndroidAsync(Stringa, Nothing)
        End Sub
        
        Public Overloads Sub StringJogoAndroidAsync(ByVal Stringa As String, ByVal userState As Object)
            If (Me.StringJogoAndroidOperationCompleted Is Nothing) Then
                Me.StringJogoAndroidOperationCompleted = AddressOf Me.OnStringJogoAndroidOperationCompleted
            End If
            ' The argument array wraps the single string; passing Stringa without the array would
            ' break the positional match with the parameters.
            Me.InvokeAsync("StringJogoAndroid", New Object() {Stringa}, Me.StringJogoAndroidOperationCompleted, userState)
        End Sub
        
        Private Sub OnStringJogoAndroidOperationCompleted(ByVal arg As Object)
            If (Not (Me.StringJogoAndroidCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent StringJogoAndroidCompleted(Me, New StringJogoAndroidCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same argument and return shape as StringJogo, but a different operation on the server.
        ''' Which one is called depends only on the action and name strings.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://telmetec2.com/StringJogo2", RequestNamespace:="http://telmetec2.com/", ResponseNamespace:="http://telmetec2.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function StringJogo2(ByVal S() As String) As String
            Dim results() As Object = Me.Invoke("StringJogo2", New Object() {S})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub StringJogo2Async(ByVal S() As String)
            Me.StringJogo2Async(S, Nothing)
        End Sub
        
        ''' <summary>
        ''' Mirrors StringJogoAsync but raises StringJogo2Completed, so a handler attached to
        ''' StringJogoCompleted never sees these results.
        ''' </summary>
        Public Overloads Sub StringJogo2Async(ByVal S() As String, ByVal userState As Object)
            If (Me.StringJogo2OperationCompleted Is Nothing) Then
                Me.StringJogo2OperationCompleted = AddressOf Me.OnStringJogo2OperationCompleted
            End If
            Me.InvokeAsync("StringJogo2", New Object() {S}, Me.StringJogo2OperationCompleted, userState)
        End Sub
        
        Private Sub OnStringJogo2OperationCompleted(ByVal arg As Object)
            If (Not (Me.StringJogo2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent StringJogo2Completed(Me, New StringJogo2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same three parameters and order as StringJogoProgrammi, sent as a separate operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://telmetec2.com/StringJogo2B", RequestNamespace:="http://telmetec2.com/", ResponseNamespace:="http://telmetec2.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function StringJogo2B(ByVal S() As String, ByVal Jogo As String, ByVal Username As String) As String
            ' The positional order S, Jogo, Username must match the declared parameters, exactly
            ' as in StringJogoProgrammi.
            Dim results() As Object = Me.Invoke("StringJogo2B", New Object() {S, Jogo, Username})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub StringJogo2BAsync(ByVal S() As String, ByVal Jogo As String, ByVal Username As String)
            Me.StringJogo2BAsync(S, Jogo, Username, Nothing)
        End Sub
        
        Public Overloads Sub StringJogo2BAsync(ByVal S() As String, ByVal Jogo As String, ByVal Username As String, ByVal userState As Object)
            If (Me.StringJogo2BOperationCompleted Is Nothing) Then
                Me.StringJogo2BOperationCompleted = AddressOf Me.OnStringJogo2BOperationCompleted
            End If
            ' Starts the call without blocking; the outcome arrives through StringJogo2BCompleted.
            Me.InvokeAsync("StringJogo2B", New Object() {S, Jogo, Username}, Me.StringJogo2BOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Last of the completion handlers; like the others, it raises its event only when a
        ''' subscriber is attached.
        ''' </summary>
        Private Sub OnStringJogo2BOperationCompleted(ByVal arg As Object)
            If (Not (Me.StringJogo2BCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent StringJogo2BCompleted(Me, New StringJogo2BCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Cancels the pending asynchronous call that was started with this same userState object.
        ''' That call's completed event then reports Cancelled.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Decides whether an address counts as a local development endpoint. The constructor and
        ''' the Url setter call it to choose whether the proxy manages default credentials.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' Guard before parsing, because System.Uri cannot be built from Nothing. A missing
            ' address is reported as non-local.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' The System.Uri constructor throws UriFormatException for a relative or malformed
            ' address, so such a URL makes the constructor or the Url setter throw.
            Dim wsUri As System.Uri = New System.Uri(url)
            ' Both conditions must hold. For example, localhost on port 8080 gives True; localhost
            ' with no port resolves to the scheme default of 80 and gives False; a remote host on
            ' port 8080 gives False. The host comparison ignores case, so LOCALHOST also matches.
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
End Namespace
