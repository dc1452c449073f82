' Stand-in for the maker's WsAppP SOAP service (licence, version and the online cart's page
' identifiers), served on this machine by Mono's ASP.NET (Debian's fastcgi-mono-server4, from
' xsp) behind nginx: see up and nginx.conf. The licence operation always refuses.
Imports System.Configuration
Imports System.Web
Imports System.Web.Services

''' <summary>
''' What NavegadorWv.TipoCarrinhoMegasena reads, member for member.
''' </summary>
Public Class TipoCarrinhoMegasena
    Public NomeJogo As String
    Public NomeJogoVirada As String
    Public H1NomeJogo As String
    Public DimScreen As String
    Public Hidden As String
    Public Alert As String
    Public FecharModalAlerta As String
    Public Aumentarnumero As String
    Public Aumentarteimosinha As String
    Public ClassDataSelecionarNumero As String
    Public Colocarnocarrinho As String
    Public IdNumero As String
    Public Suaconta As String
    Public Navigate As String
    Public IdDivAlert As String
    Public NomeAttributoDivAlert As String
    Public TextAttributoDivAlert As String
    Public TagClass As String
    Public TextClassSuaConta As String
    Public TextStyleDisplay As String
End Class

<WebService(Namespace:="http://telmetec.com//")>
<WebServiceBinding(Name:="WsAppPSoap", ConformsTo:=WsiProfiles.BasicProfile1_1)>
Public Class WsAppP
    Inherits WebService

    ''' <summary>The licence server: no password is recognised here.</summary>
    <WebMethod()>
    Public Function LeggeNuovaSenhaSerialMegasena(SenhaDigitada As String, Mac As String, Serial As String, NomePc As String) As String
        Return If(String.IsNullOrEmpty(NomePc), "usuario", NomePc) & "|senhaerrada"
    End Function

    ''' <summary>
    ''' The published version as the program compares it, its digits without dots, from the
    ''' setting VersionePublicada of Web.config; "vazio" when that is empty.
    ''' </summary>
    <WebMethod()>
    Public Function LeggeVersionePmegasena(Pwws As String) As String
        Dim versione As String = ConfigurationManager.AppSettings("VersionePublicada")
        If String.IsNullOrEmpty(versione) Then Return "vazio"
        Return versione.Replace(".", "")
    End Function

    <WebMethod()>
    Public Function ConexaoAtiva(Pw As String) As Boolean
        Return True
    End Function

    ''' <summary>
    ''' The identifiers of the stand-in bet page, megasena.html, served beside this service.
    ''' </summary>
    <WebMethod()>
    Public Function TagCarringoMegasenaComUser(UserName As String) As TipoCarrinhoMegasena
        Dim pagina As New Uri(HttpContext.Current.Request.Url, VirtualPathUtility.ToAbsolute("~/megasena.html"))
        Return New TipoCarrinhoMegasena With {
            .NomeJogo = "Mega-sena", .NomeJogoVirada = "Mega da Virada", .H1NomeJogo = "h1",
            .DimScreen = "dimScreen", .Hidden = "hidden", .Alert = "alert",
            .FecharModalAlerta = "fecharModalAlerta", .Aumentarnumero = "aumentarnumero",
            .Aumentarteimosinha = "aumentarteimosinha", .ClassDataSelecionarNumero = "ng-binding selected",
            .Colocarnocarrinho = "colocarnocarrinho", .IdNumero = "n", .Suaconta = "suaconta",
            .Navigate = pagina.AbsoluteUri, .IdDivAlert = "div_alert", .NomeAttributoDivAlert = "ng-if",
            .TextAttributoDivAlert = "alertas.length > 0", .TagClass = "class",
            .TextClassSuaConta = "dropdown-toggle data-sua-conta-logado", .TextStyleDisplay = "block"}
    End Function
End Class
