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
    ''' Supplies typed completion results for a set of asynchronous calls. Each call has a handler
    ''' delegate and an AsyncCompletedEventArgs subclass that keeps the call's raw object array and
    ''' exposes its first element as Result, converted to the call's return type. Code in this
    ''' assembly builds each args object from that array, the error, the cancel flag and the user
    ''' state, then passes it to handlers of the matching delegate. Reading Result first calls
    ''' RaiseExceptionIfNecessary, so a failed or cancelled call throws instead of converting, and
    ''' handlers should test Error and Cancelled before touching Result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ConexaoAtivaCompletedEventHandler(ByVal sender As Object, ByVal e As ConexaoAtivaCompletedEventArgs)
    
    ''' <summary>
    ''' Boolean-valued args for ConexaoAtiva: the base class supplies Error, Cancelled and
    ''' UserState, and this class adds only the results array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ConexaoAtivaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Only element 0 is ever read, and the array reference is kept as passed rather than
        ''' copied.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend, so only this assembly can create instances; handlers receive them and read them.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Boolean
            Get
                ' Throws TargetInvocationException wrapping Error if the call failed, or else
                ' InvalidOperationException if it was cancelled, so a bad result is never
                ' converted.
                Me.RaiseExceptionIfNecessary
                ' Nothing gives False, a boxed 0 gives False and any other number gives True; an
                ' empty array throws IndexOutOfRangeException instead.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' A delegate and an args class with these names also exist in com.telmetec.www; they are
    ''' distinct types and do not interchange.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub LeggeNuovaSenhaSerialLotofacilCompletedEventHandler(ByVal sender As Object, ByVal e As LeggeNuovaSenhaSerialLotofacilCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class LeggeNuovaSenhaSerialLotofacilCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' A String element is returned as the same reference and Nothing stays Nothing, so
                ' callers need a null check.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub LeggeVersionePlotofacilCompletedEventHandler(ByVal sender As Object, ByVal e As LeggeVersionePlotofacilCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class LeggeVersionePlotofacilCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                ' Each read of Result repeats the error check and the conversion; nothing is
                ' cached between reads.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub TagCarringoLotofacilComUserCompletedEventHandler(ByVal sender As Object, ByVal e As TagCarringoLotofacilComUserCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class TagCarringoLotofacilComUserCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' The result type is qualified from Global, so name lookup starts at the root namespace
        ''' and a nested namespace named P cannot shadow it.
        ''' </summary>
        Public ReadOnly Property Result() As Global.P.Megasena.com.telmetec.sorteios.TipoCarrinhoLotofacil
            Get
                Me.RaiseExceptionIfNecessary
                ' Conversion to this type from the sorteios namespace happens only after the error
                ' check; an element of some other type throws InvalidCastException.
                Return CType(Me.results(0),Global.P.Megasena.com.telmetec.sorteios.TipoCarrinhoLotofacil)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub LeggeNuovaSenhaSerialMegasenaCompletedEventHandler(ByVal sender As Object, ByVal e As LeggeNuovaSenhaSerialMegasenaCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class LeggeNuovaSenhaSerialMegasenaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' CType is explicit, so this conversion behaves the same whether or not Option
                ' Strict is on.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub LeggeVersionePmegasenaCompletedEventHandler(ByVal sender As Object, ByVal e As LeggeVersionePmegasenaCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class LeggeVersionePmegasenaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' UserState returns whatever object was supplied with the call, which lets one handler
            ' match the completions of several overlapping LeggeVersionePmegasena calls.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub TagCarringoMegasenaComUserCompletedEventHandler(ByVal sender As Object, ByVal e As TagCarringoMegasenaComUserCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class TagCarringoMegasenaComUserCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' This result type is declared in the NavegadorWv namespace, while the Lotofacil
        ''' counterpart above takes its type from sorteios.
        ''' </summary>
        Public ReadOnly Property Result() As Global.P.Megasena.NavegadorWv.TipoCarrinhoMegasena
            Get
                Me.RaiseExceptionIfNecessary
                ' As with the other results, an empty or Nothing results array fails here with
                ' IndexOutOfRangeException or NullReferenceException.
                Return CType(Me.results(0),Global.P.Megasena.NavegadorWv.TipoCarrinhoMegasena)
            End Get
        End Property
    End Class
End Namespace
