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
    ''' Declares the handler delegates for the completion events of the sorteios calls. Each
    ''' delegate takes the raising object and an args object of its own type, and any method
    ''' attached to one of these events must fit that signature. No state or logic lives here; the
    ''' args type named in each signature decides what a handler can read.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub StringJogoCompletedEventHandler(ByVal sender As Object, ByVal e As StringJogoCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub StringJogoProgrammiCompletedEventHandler(ByVal sender As Object, ByVal e As StringJogoProgrammiCompletedEventArgs)
    
    ''' <summary>
    ''' The four TagCarringo delegates each name a different args type, so one strongly typed
    ''' handler cannot serve them all; a method taking (Object, Object) can, through relaxed
    ''' delegate conversion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub TagCarringoLotecaCompletedEventHandler(ByVal sender As Object, ByVal e As TagCarringoLotecaCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub TagCarringoLotofacilCompletedEventHandler(ByVal sender As Object, ByVal e As TagCarringoLotofacilCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub TagCarringoLotomaniaCompletedEventHandler(ByVal sender As Object, ByVal e As TagCarringoLotomaniaCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub TagCarringoMegasenaCompletedEventHandler(ByVal sender As Object, ByVal e As TagCarringoMegasenaCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub TagSeparatoriGiochiCompletedEventHandler(ByVal sender As Object, ByVal e As TagSeparatoriGiochiCompletedEventArgs)
    
    ''' <summary>
    ''' The Atual and Prossimo delegates for Lotogol, like those for Loteca below, are separate
    ''' delegate types even though their signatures have the same shape.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub TagAtualLotogolCompletedEventHandler(ByVal sender As Object, ByVal e As TagAtualLotogolCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub TagProssimoLotogolCompletedEventHandler(ByVal sender As Object, ByVal e As TagProssimoLotogolCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub TagAtualLotecaCompletedEventHandler(ByVal sender As Object, ByVal e As TagAtualLotecaCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub TagProssimoLotecaCompletedEventHandler(ByVal sender As Object, ByVal e As TagProssimoLotecaCompletedEventArgs)
    
    ''' <summary>
    ''' com.telmetec.www also declares an EmailMsgCompletedEventHandler; the namespace a reference
    ''' resolves to decides which one applies, and the two cannot be assigned to each other.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub EmailMsgCompletedEventHandler(ByVal sender As Object, ByVal e As EmailMsgCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ProvaAndroidCompletedEventHandler(ByVal sender As Object, ByVal e As ProvaAndroidCompletedEventArgs)
    
    ''' <summary>
    ''' Handlers written for StringJogo do not fit these three delegates without a matching args
    ''' type, since each signature names its own args class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub StringJogoAndroidCompletedEventHandler(ByVal sender As Object, ByVal e As StringJogoAndroidCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub StringJogo2CompletedEventHandler(ByVal sender As Object, ByVal e As StringJogo2CompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub StringJogo2BCompletedEventHandler(ByVal sender As Object, ByVal e As StringJogo2BCompletedEventArgs)
End Namespace
