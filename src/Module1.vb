' Holds the program's shared state for number bets (the loaded columns, the numbers-per-bet
' setting, prices and the web-service client) along with helpers that price bets, check the
' service connection and open links. The pricing functions read CostoColonna, ValoreAposta6 and
' DezPerAposta from module fields rather than taking them as arguments, so callers must set these
' first.
Imports P.Megasena.com.telmetec.WsAppP
Imports System.Net
Module Module1

    ''' <summary>
    ''' One bet column, holding the chosen numbers as bytes, one per element.
    ''' </summary>
    Public Structure TipoColonna
        Public Colonna As Byte()
    End Structure

    Public ListaColonne As New List(Of TipoColonna)

    Public PercorsoCartellaTxt As String
    Public CostoColonna As Single
    Public ValoreAposta6 As Single
    Public ApostasCarregadas As Integer
    Public nomeUsuario As String
    Public UsuarioAtivo As Boolean

    ''' <summary>
    ''' Risultato, ArrayDez and ArrayFisse each have 60 slots, indexed 0 to 59.
    ''' </summary>
    Public Risultato(59) As Byte
    ''' <summary>
    ''' Each ApostasN equals C(N,6), the number of 6-number combinations inside a bet of N numbers;
    ''' for example, 10 numbers give 210.
    ''' </summary>
    Public Apostas6 As Integer = 1
    Public Apostas7 As Integer = 7
    Public Apostas8 As Integer = 28
    Public Apostas9 As Integer = 84
    Public Apostas10 As Integer = 210
    Public Apostas11 As Integer = 462
    Public Apostas12 As Integer = 924
    Public Apostas13 As Integer = 1716
    Public Apostas14 As Integer = 3003
    Public Apostas15 As Integer = 5005

    Public DezPerAposta As Byte = 6

    Public ArrayDez(59) As Byte
    Public ArrayFisse(59) As Byte

    Public PathNomeSistema As String = ""
    Public NomeJogo As String = ""

    Public WsAppP As New WsAppP()
    Public AlturaLinhasBolao As Single = 15.0

    Public StringaReg As String = ""
    Public PassWordWs As String = "YOUR_WS_PASSWORD"

    Public pathRegistro As String = "Software\Microsoft\KKV"
    Public nomeChave As String = "KeyVersion2"
    Public chaveNullValue As String = "4482710"
    Public senhaAtivarFormOculto As String = "YOUR_HIDDEN_FORM_PASSWORD"

    ''' <summary>
    ''' Each string is read with Val, so text that does not start with a number becomes 0, and each
    ''' result is stored as a Byte.
    ''' </summary>
    Function AddColonnaExeclListString(Ar() As String) As TipoColonna
        Dim Col As TipoColonna
        ReDim Col.Colonna(Ar.Length - 1)
        For I As Byte = 0 To Ar.Length - 1
            Col.Colonna(I) = Val(Ar(I))
        Next
        Return Col
    End Function

    ''' <summary>
    ''' Multiplies N by CostoColonna and formats the product with two decimals in the current
    ''' culture, so N = 3 at a cost of 2.5 gives 7.50 or 7,50. Only the plain number is returned.
    ''' </summary>
    Function CalcolaCusto(ByVal N As Integer) As String
        Dim Ris As String = Format((N * CostoColonna), "0.00")
        Dim RisVir As String = "R$ " + Format((N * CostoColonna), "0.00")
        Return Ris
    End Function

    Public Function CalcolaCostoAposta() As Single
        Dim Ris As Single
        ' DezPerAposta picks which combination count to multiply by ValoreAposta6, so 8 numbers at
        ' a base price of 5 give 5 * 28 = 140. Any value outside 6 to 14 uses the 15-number count.
        Select Case DezPerAposta
            Case 6
                Ris = ValoreAposta6 * Apostas6
            Case 7
                Ris = ValoreAposta6 * Apostas7
            Case 8
                Ris = ValoreAposta6 * Apostas8
            Case 9
                Ris = ValoreAposta6 * Apostas9
            Case 10
                Ris = ValoreAposta6 * Apostas10
            Case 11
                Ris = ValoreAposta6 * Apostas11
            Case 12
                Ris = ValoreAposta6 * Apostas12
            Case 13
                Ris = ValoreAposta6 * Apostas13
            Case 14
                Ris = ValoreAposta6 * Apostas14
            Case Else
                Ris = ValoreAposta6 * Apostas15
        End Select
        Return Ris
    End Function

    Public Function ConnessioneConWebException() As Boolean
        Dim IsOk As Boolean
        Try
            Dim url As Uri = New Uri(WsAppP.Url)
            ' The 10-second timeout is set before any call, which bounds how long ConexaoAtiva can
            ' wait. A localhost address is accepted without contacting the service.
            WsAppP.Timeout = 10000
            If url.Host = "localhost" Then
                IsOk = True
                Return IsOk
            End If
            If My.Computer.Network.IsAvailable Then
                If WsAppP.ConexaoAtiva("YOUR_CONNECTION_KEY") Then
                    IsOk = True
                    Return IsOk
                Else
                    IsOk = False
                    Return IsOk
                End If
            Else
                IsOk = False
            End If
        Catch e As WebException

            Try
                ' An access-denied socket error behind the web failure adds a firewall hint. Every
                ' web failure is shown in a message box, while other exceptions, such as a
                ' malformed Url, return False silently.
                If TypeOf e.InnerException Is System.Net.Sockets.SocketException AndAlso CType(e.InnerException, System.Net.Sockets.SocketException).SocketErrorCode = System.Net.Sockets.SocketError.AccessDenied Then

                    MsgBox("Mensagem de erro:" + vbCrLf + e.Message + vbCrLf + vbCrLf + "Provavelmente um firewall está bloqueando o acesso à rede!", MsgBoxStyle.Critical)
                Else

                    MsgBox("Mensagem de erro:" + vbCrLf + e.Message, MsgBoxStyle.Critical)
                End If

            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End Try
            Return False
        Catch ex As Exception
            Return False
        End Try
        Return IsOk
    End Function

    ''' <summary>
    ''' Opens the address in the default browser. Off Windows it goes through the desktop's opener
    ''' xdg-open, because Mono's Process.Start of an address looks for a program of that name.
    ''' </summary>
    Sub ApriLink(Indirizzo As String)
        If Environment.OSVersion.Platform = PlatformID.Win32NT Then
            Process.Start(Indirizzo)
        Else
            Process.Start("xdg-open", Indirizzo)
        End If
    End Sub

End Module
