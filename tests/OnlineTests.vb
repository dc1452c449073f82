''' <summary>
''' Job 7: Imprimir > Online > Continuar opens NavegadorWv on the bet page (the stand-ins: WsAppP
''' for its identifiers, the page served on this machine, chromium for WebView2), and Colocar no
''' carrinho > Iniciar puts the loaded bets with their repeat draws into the page's cart.
''' </summary>
Public Class OnlineTests
    <Fact>
    Public Sub Iniciar_PutsTheLoadedBetsIntoTheCart()
        Dim path = Gui.GameFile("1 2 3 4 5 6 7", "8 9 10 11 12 13 14", "54 55 56 57 58 59 60")
        Dim import = Gui.Import(path, "RbEspaco")
        Dim navegador As NavegadorWv = Nothing
        Dim cart As String = Nothing
        Dim ranges As New List(Of String)
        Dim user As New Gui()
        Dim readCartAndClose =
            Async Sub()
                cart = Await navegador.WvMegasena.CoreWebView2.ExecuteScriptAsync("document.getElementById('carrinho').innerText;")
                navegador.Close()
            End Sub
        user.Answer =
            Function(f)
                If import(f) Then Return True
                If TypeOf f Is ImprimirOnline Then
                    DirectCast(f, ImprimirOnline).ButtonContinuar.PerformClick()
                ElseIf TypeOf f Is NavegadorWv Then
                    navegador = f
                    ' The range arrows at their ends: fim lowered, início raised to its maximum,
                    ' then fim lowered to 1.
                    navegador.NUDapostaFim.Value = 2
                    navegador.NUDapostaInicio.Value = 3
                    ranges.Add(navegador.NUDapostaInicio.Value & "-" & navegador.NUDapostaFim.Value)
                    navegador.NUDapostaFim.Value = 1
                    ranges.Add(navegador.NUDapostaInicio.Value & "-" & navegador.NUDapostaFim.Value)
                    Dim started As Boolean = False
                    AddHandler navegador.WvMegasena.NavigationCompleted,
                        Async Sub()
                            If started Then Return
                            started = True
                            ' The site shows its overlay again once, just after the first bet's
                            ' numbers are clicked.
                            Await navegador.WvMegasena.CoreWebView2.ExecuteScriptAsync("var d = document.getElementById('dimScreen'), a = 0; document.addEventListener('click', function () { if (!a) a = 1; }); new MutationObserver(function () { if (a == 1 && d.className == 'hidden') { a = 2; d.className = ''; } }).observe(d, { attributes: true });")
                            navegador.CbTeimosinha.SelectedIndex = 1
                            navegador.MenuS_ColocarNoCarrinho_Iniciar.PerformClick()
                        End Sub
                ElseIf If(Gui.MessageText(f), "").Contains("apostas salvas") Then
                    f.DialogResult = DialogResult.OK
                    readCartAndClose()
                Else
                    Return False
                End If
                Return True
            End Function
        user.Run(Sub() Gui.LoadAndOpen(Function(main) main.MenuP_Imprimir_Online))
        Assert.Equal({"3-3", "1-1"}, ranges)
        Assert.Contains("3 apostas salvas. A última foi a número 3", user.Messages)
        Assert.Equal("""01 02 03 04 05 06 07 | teimosinha 2\n08 09 10 11 12 13 14 | teimosinha 2\n54 55 56 57 58 59 60 | teimosinha 2""", cart)
    End Sub
End Class
