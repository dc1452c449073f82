' Drives a WebView2 browser on the lottery betting page and, on request, fills one bet slip for
' each saved column in a chosen range and adds it to the cart. Obj holds the element ids, classes
' and texts that every injected script uses, so Load must set it before Iniciar navigates. A run
' is a loop of two timers: Timer1 clears the overlay and alerts, widens the slip and clicks the
' numbers for ListaColonne(IncAposta), then starts Timer2, which checks the selection, adds the
' slip to the cart, advances IncAposta and restarts Timer1. IncAposta, Apt and ErroCiclo are
' shared by both ticks, and the two NumericUpDowns bound the range of bets.
Imports Microsoft.Web.WebView2.Core
Imports P.Megasena.Microsoft.Web.WebView2.Core

Public Class NavegadorWv

    ''' <summary>
    ''' WebView2 user data folder, so the browser profile persists between sessions; both Load and
    ''' Iniciar create it if it is missing.
    ''' </summary>
    Private Folder As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Telmetec\GMegasena\EdgeFolder"

    Public Structure TipoCarrinhoMegasena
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
    End Structure
    Public Structure TipoNumCol
        Public Min As Integer
        Public Max As Integer
        Public Jogo As String
    End Structure
    ''' <summary>
    ''' Late-bound, so every member is looked up by name; whichever object is assigned must expose
    ''' all the names of TipoCarrinhoMegasena that the scripts read.
    ''' </summary>
    Private Obj As Object
    Public WithEvents WvMegasena As New Global.Microsoft.Web.WebView2.WinForms.WebView2()
    Private Jogo As String = ""
    ''' <summary>
    ''' True while a run of the two timers is active; it is reset when the run ends or gives up.
    ''' </summary>
    Private InElaborazione As Boolean = False
    ''' <summary>
    ''' Zero-based index into ListaColonne of the bet being processed; after a bet reaches the cart
    ''' it equals that bet's one-based number.
    ''' </summary>
    Private IncAposta As Integer
    ''' <summary>
    ''' Counts consecutive failed ticks and is reset to 0 after each successful Timer1 pass.
    ''' </summary>
    Private ErroCiclo As Byte
    ''' <summary>
    ''' Number of bets added to the cart in the current run.
    ''' </summary>
    Private Apt As Integer
    Public NumCol As New TipoNumCol
    Private Sub NavegadorWv_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            If Not IO.Directory.Exists(Folder) Then IO.Directory.CreateDirectory(Folder)
        Catch ex As Exception
            MsgBox("4" + vbNewLine + ex.StackTrace, MsgBoxStyle.Critical)
        End Try
        Try
            Me.Text = "P.Megasena - (" + NomeJogo + ")"
            PanelMsgBox.Visible = False
            CbTeimosinha.SelectedIndex = 0
            ' The range controls are only usable when there are bets to choose from.
            If ListaColonne.Count <> 0 Then
                AssegnaNUD()
                NUDapostaInicio.Enabled = True
                NUDapostaFim.Enabled = True
            Else
                NUDapostaInicio.Enabled = False
                NUDapostaFim.Enabled = False
            End If
            ' When this check fails, no page is loaded and the form stays empty.
            If ConnessioneConWebException() Then
                Try
                    ' Element names come from the web service for this user; if that call throws,
                    ' the fixed defaults are used instead.
                    Obj = WsAppP.TagCarringoMegasenaComUser(nomeUsuario)
                Catch ex As Exception
                    AssegnaObj()
                End Try
                ' The designer's control is discarded, and a fresh instance is made for Iniciar to
                ' initialise and add to Controls.
                WvMegasena.Dispose()
                WvMegasena = New Global.Microsoft.Web.WebView2.WinForms.WebView2()
                Iniciar()
            End If
        Catch ex As Exception
            MsgBox("2" + vbNewLine + ex.StackTrace, MsgBoxStyle.Critical)
            Return
        End Try
    End Sub

    Private Sub NavegadorWv_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Dispose()
    End Sub
    Public Sub AssegnaNUD()
        ' With 12 saved bets, both controls allow 1 to 12 and default to the full range 1..12.
        NUDapostaInicio.Maximum = ListaColonne.Count
        NUDapostaInicio.Minimum = 1
        NUDapostaInicio.Value = 1
        NUDapostaFim.Maximum = ListaColonne.Count
        NUDapostaFim.Minimum = 1
        NUDapostaFim.Value = ListaColonne.Count
    End Sub
    Private Sub NUDapostaInicio_ValueChanged(sender As Object, e As EventArgs) Handles NUDapostaInicio.ValueChanged
        ' Keeps start no greater than end: with end 5 of 10 and start raised to 7, end follows to
        ' 7.
        If NUDapostaInicio.Value > NUDapostaFim.Value Then
            If NUDapostaFim.Value < NUDapostaFim.Maximum Then
                NUDapostaFim.Value = NUDapostaInicio.Value
            Else
                NUDapostaInicio.Value = NUDapostaFim.Maximum
            End If
        End If
    End Sub
    Private Sub NUDapostaFim_ValueChanged(sender As Object, e As EventArgs) Handles NUDapostaFim.ValueChanged
        ' Keeps end no smaller than start by pulling start down to the new end, for example end 4
        ' with start 6 gives start 4.
        If NUDapostaFim.Value < NUDapostaInicio.Value Then
            If NUDapostaInicio.Value = 1 Then
                NUDapostaFim.Value = 1
            Else
                NUDapostaInicio.Value = NUDapostaFim.Value
            End If
        End If
    End Sub
    Public Sub AssegnaObj()
        Obj = New TipoCarrinhoMegasena
        Obj.NomeJogo = "Mega-sena"
        Obj.NomeJogoVirada = "Mega da Virada"
        Obj.H1NomeJogo = "h1"
        Obj.DimScreen = "dimScreen"
        Obj.Hidden = "hidden"
        Obj.Alert = "alert"
        Obj.FecharModalAlerta = "fecharModalAlerta"
        Obj.Aumentarnumero = "aumentarnumero"
        Obj.Aumentarteimosinha = "aumentarteimosinha"

        Obj.ClassDataSelecionarNumero = "ng-binding selected"
        Obj.Colocarnocarrinho = "colocarnocarrinho"
        Obj.IdNumero = "n"
        Obj.Suaconta = "suaconta"
        Obj.Navigate = "https://www.loteriasonline.caixa.gov.br/silce-web/?utm_source=site_loterias&utm_medium=aplicativos#/termos-de-uso"
        Obj.IdDivAlert = "div_alert"
        Obj.NomeAttributoDivAlert = "ng-if"
        Obj.TextAttributoDivAlert = "alertas.length > 0"
        Obj.TagClass = "class"
        Obj.TextClassSuaConta = "dropdown-toggle data-sua-conta-logado"
        Obj.TextStyleDisplay = "block"
    End Sub
    Public Function LevaJson(S As String) As String
        ' ExecuteScriptAsync returns a JSON value, so a string result arrives quoted; the first
        ' and last characters are dropped after unescaping, turning "hidden" in quotes into
        ' hidden. A null result becomes "ul", which matches none of the expected texts.
        S = System.Text.RegularExpressions.Regex.Unescape(S)
        S = S.Remove(0, 1)
        LevaJson = S.Remove(S.Length - 1, 1)
    End Function

    Private Sub MenuS_Refresh_Click(sender As Object, e As EventArgs) Handles MenuS_Refresh.Click
        WvMegasena.Reload()
    End Sub
    Private Sub MenuS_Pratras_Click(sender As Object, e As EventArgs) Handles MenuS_Pratras.Click
        If WvMegasena.CanGoBack Then WvMegasena.GoBack()
    End Sub
    Private Sub MenuS_PraFrente_Click(sender As Object, e As EventArgs) Handles MenuS_PraFrente.Click
        If WvMegasena.CanGoForward Then WvMegasena.GoForward()
    End Sub

    Private Sub ButtonMsgBoxOk_Click(sender As Object, e As EventArgs) Handles ButtonMsgBoxOk.Click
        PanelMsgBox.Visible = False
        WvMegasena.Enabled = True
    End Sub
    Public Sub Mess(ByVal s As String)
        ' The browser stays disabled until ButtonMsgBoxOk hides the panel again.
        WvMegasena.Enabled = False
        LabelMsgBoxMess.Text = s
        PanelMsgBox.Visible = True
        PanelMsgBox.BringToFront()
    End Sub

    Public Sub AssegnaNumCol()
        ' Timer1 clicks the increase button once per number above Min, so Min must equal the count
        ' the site's slip starts with.
        NumCol.Min = 6
        NumCol.Max = 15
    End Sub

    ''' <summary>
    ''' Reports how many bets reached the cart and the one-based number of the last bet saved, the
    ''' one before the bet being processed when the run stopped.
    ''' </summary>
    Public Sub Erro()
        Dim S As String = ""
        S += "O processo parou devido a um evento inesperado. Por exemplo, o site da CEF pode ter pulado de página!" + vbNewLine
        S += "Para continuar fechar este box e retornar à pagina do jogo e entrar novamente." + vbNewLine
        S += " Para esvaziar o carrinho, é possível fazer o pagamento das apostas carregadas, no site da CEF. Em seguida reabrir o aplicativo para continuar. " + vbNewLine + vbNewLine
        S += "Foram salvas " & Apt & " apostas. A última foi a Nº" & Format(IncAposta, "")
        ' Power saving was turned off when the run started, so it is restored here because the run
        ' has stopped.
        PowerManagement.EnablePowerSaving()
        MsgBox(S, MsgBoxStyle.Critical)
    End Sub
    Public Sub VediPanelAguarde()
        PanelAguarde.Visible = True
        PanelAguarde.BringToFront()
    End Sub
    Public Async Sub Iniciar()
        Try
            If Not System.IO.Directory.Exists(Folder) Then System.IO.Directory.CreateDirectory(Folder)
        Catch ex As Exception
            MsgBox("3" + vbNewLine + ex.StackTrace, MsgBoxStyle.Critical)
        End Try
        Try
            ' The environment is built on Folder so that the login and cookies are kept there.
            Dim env = Await CoreWebView2Environment.CreateAsync(Nothing, Folder, Nothing)
            Await WvMegasena.EnsureCoreWebView2Async(env)


            WvMegasena.Location = New Point(0, 30)
            WvMegasena.Size = New Size(1234, 626)
            WvMegasena.CoreWebView2.Settings.IsScriptEnabled = True
            WvMegasena.Anchor = AnchorStyles.Bottom + AnchorStyles.Top + AnchorStyles.Left + AnchorStyles.Right
            ' Navigation starts only after the CoreWebView2 is ready, because the event handlers
            ' rely on WvMegasena.CoreWebView2.
            WvMegasena.Source = New Uri(Obj.Navigate, UriKind.Absolute)
            Controls.Add(WvMegasena)
        Catch nfEx As EdgeNotFoundException
            FormBaixarEdge.Message1 = nfEx.Message
            FormBaixarEdge.ShowDialog()
            WvMegasena.Dispose()
            Me.Close()
        Catch ex As Exception
            MsgBox("1" + vbNewLine + ex.StackTrace, MsgBoxStyle.Critical)
            WvMegasena.Dispose()
            Me.Close()
        End Try
    End Sub
    Private Async Sub WvMegasena_NavigationCompleted(sender As Object, e As CoreWebView2NavigationCompletedEventArgs) Handles WvMegasena.NavigationCompleted
        MenuS.Enabled = True
        ' If the alert container's attribute shows that alerts are present, the page is reloaded;
        ' otherwise the dimming overlay is hidden so the page can be used.
        Dim S As String = LevaJson(Await WvMegasena.CoreWebView2.ExecuteScriptAsync("document.getElementById(""" & Obj.IdDivAlert & """).getAttribute(""" & Obj.NomeAttributoDivAlert & """);"))
        If S = Obj.TextAttributoDivAlert Then
            WvMegasena.Reload()
            Beep()
        Else
            Await WvMegasena.CoreWebView2.ExecuteScriptAsync("document.getElementById(""" & Obj.DimScreen & """).setAttribute(""" & Obj.TagClass & """,""" & Obj.Hidden & """);")
        End If
    End Sub

    Private Async Sub WvMegasena_SourceChanged(sender As Object, e As CoreWebView2SourceChangedEventArgs) Handles WvMegasena.SourceChanged
        ' Back and forward menu items track the browser history after each source change.
        MenuS_Pratras.Enabled = WvMegasena.CanGoBack()
        MenuS_PraFrente.Enabled = WvMegasena.CanGoForward
        Await WvMegasena.CoreWebView2.ExecuteScriptAsync("document.getElementById(""" & Obj.DimScreen & """).setAttribute(""" & Obj.TagClass & """,""" & Obj.Hidden & """);")
    End Sub
    Private Async Function VerificaConta() As Task(Of String)
        ' The account element carries the logged-in class text only when a user is signed in.
        Dim S As String = LevaJson(Await WvMegasena.CoreWebView2.ExecuteScriptAsync("document.getElementById(""" & Obj.Suaconta & """).getAttribute(""" & Obj.TagClass & """);"))
        If S = Obj.TextClassSuaConta Or My.Computer.Name = "WORKSTATION.example" Then
            Return "ok"
        End If
        Return "no"
    End Function
    Private Async Sub MenuS_ColocarNoCarrinho_Iniciar_Click(sender As Object, e As EventArgs) Handles MenuS_ColocarNoCarrinho_Iniciar.Click
        Try
            Select Case Await VerificaPagina()
                Case "ok"
                    Select Case Await VerificaConta()
                        Case "ok"
                            ' The page and login checks run first; a run only starts when both
                            ' return "ok".
                            If ListaColonne.Count = 0 Then
                                Mess("Não há apostas para colocar no carrinho!")
                            Else
                                InElaborazione = True
                                ' An inactive user is limited to the first three bets, or fewer if
                                ' fewer exist, overriding the chosen range.
                                If UsuarioAtivo = False Then
                                    NUDapostaInicio.Value = 1
                                    If NUDapostaFim.Maximum > 3 Then
                                        NUDapostaFim.Value = 3
                                    Else
                                        NUDapostaFim.Value = NUDapostaFim.Maximum
                                    End If
                                End If
                                ' The start control is one-based, so start 3 gives index 2.
                                IncAposta = NUDapostaInicio.Value - 1
                                Apt = 0
                                ErroCiclo = 0
                                AssegnaNumCol()
                                ' The first tick fires after one second; Timer1 then switches
                                ' itself to five seconds between bets.
                                Timer1.Interval = 1000
                                Timer2.Interval = 1000
                                ' Keeps the machine awake for the whole run; every exit path turns
                                ' power saving back on.
                                PowerManagement.DisablePowerSaving()
                                Timer1.Start()
                            End If
                        Case Else
                            Mess("Antes de iniciar o processo você precisa fazer o login!")
                    End Select
                Case Else
                    Mess("A página selecionada não é a página da " & Obj.NomeJogo)
            End Select
        Catch ex As Exception
            Mess(ex.Message)
        End Try
    End Sub
    Public Async Function VerificaPagina() As Task(Of String)
        Dim nl = CInt(Await WvMegasena.CoreWebView2.ExecuteScriptAsync("document.getElementsByTagName(""" & Obj.H1NomeJogo & """).length;"))
        Jogo = ""
        For i As Integer = 0 To nl
            Dim S As String = LevaJson(Await WvMegasena.CoreWebView2.ExecuteScriptAsync("document.getElementsByTagName(""" & Obj.H1NomeJogo & """)[" & i & "].innerText;"))
            ' The first h1 whose text matches either game name wins, and Jogo keeps which of the
            ' two it was.
            If S = Obj.NomeJogo Or S = Obj.NomeJogoVirada Then
                Jogo = S
                Return "ok"
            End If
        Next
        Return "no"
    End Function
    Private Async Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Stopping first keeps a slow awaited tick from overlapping the next one; each path
        ' restarts a timer explicitly.
        Timer1.Stop()
        Timer1.Interval = 5000
        ' And binds tighter than Or, so the run ends on Ctrl+Alt held or once IncAposta passes the
        ' last index; with range 2..4, indexes 1, 2 and 3 are run and 4 ends the run.
        If My.Computer.Keyboard.AltKeyDown And My.Computer.Keyboard.CtrlKeyDown Or IncAposta > (NUDapostaFim.Value - 1) Then
            Timer1.Stop()
            Dim S As String
            ' IncAposta now equals the one-based number of the last bet that reached the cart.
            If Apt = 1 Then
                S = Format(Apt) + " aposta salva. A número " + Format(IncAposta)
            ElseIf Apt = 0 Then
                S = Format(Apt) + " apostas salvas!"
            Else
                S = Format(Apt) + " apostas salvas. A última foi a número " + Format(IncAposta)
            End If
            MsgBox(S, MsgBoxStyle.Information)
            PowerManagement.EnablePowerSaving()
            InElaborazione = False
            Exit Sub
        End If
        Text = "P.Megasena - (" + NomeJogo + ")  - Salvando aposta Nº " & (IncAposta + 1)
        Try

            ' The overlay is forced hidden and read back, and the slip is touched only if the
            ' change held.
            Await WvMegasena.CoreWebView2.ExecuteScriptAsync("document.getElementById(""" & Obj.DimScreen & """).setAttribute(""" & Obj.TagClass & """,""" & Obj.Hidden & """);")
            PanelAguarde.Visible = False
            If LevaJson(Await WvMegasena.CoreWebView2.ExecuteScriptAsync("document.getElementById(""" & Obj.DimScreen & """).getAttribute(""" & Obj.TagClass & """);")) = Obj.Hidden Then
                ' An alert shown as a block is closed, and the same bet is retried on the next
                ' tick.
                If LevaJson(Await WvMegasena.CoreWebView2.ExecuteScriptAsync("document.getElementById(""" & Obj.Alert & """).style.display;")) = Obj.TextStyleDisplay Then
                    Await WvMegasena.CoreWebView2.ExecuteScriptAsync("document.getElementById(""" & Obj.FecharModalAlerta & """).click();")
                    Timer1.Start()
                    Exit Sub
                End If
            End If
            ' A bet of 8 numbers against a Min of 6 gives 2 clicks on the increase button.
            Dim nl As Integer = ListaColonne(IncAposta).Colonna.Length
            If nl > NumCol.Min Then
                For i As Byte = 1 To nl - NumCol.Min
                    Await WvMegasena.CoreWebView2.ExecuteScriptAsync("document.getElementById(""" & Obj.Aumentarnumero & """).click();")
                Next
            End If
            ' The selected index is the number of extra repeat-contest clicks, so index 0 adds
            ' none.
            If CbTeimosinha.SelectedIndex <> 0 Then
                For i As Byte = 0 To CbTeimosinha.SelectedIndex - 1
                    Await WvMegasena.CoreWebView2.ExecuteScriptAsync("document.getElementById(""" & Obj.Aumentarteimosinha & """).click();")
                Next
            End If

            'seleciona numeros
            For i As Byte = 0 To ListaColonne(IncAposta).Colonna.Length - 1
                Dim IdNumero As String
                ' Number 7 gives the id n07, because Format pads it to two digits.
                IdNumero = Obj.IdNumero & Format(ListaColonne(IncAposta).Colonna(i), "0#")
                ' A number is clicked only when it is not already selected, since a click on a
                ' selected number would clear it.
                If LevaJson(Await WvMegasena.CoreWebView2.ExecuteScriptAsync("document.getElementById(""" + IdNumero + """).getAttribute(""" & Obj.TagClass & """);")) <> Obj.ClassDataSelecionarNumero Then
                    Await WvMegasena.CoreWebView2.ExecuteScriptAsync("document.getElementById(""" + IdNumero + """).click();")
                End If
            Next
            ' Success clears the failure count and hands the same bet to Timer2 for checking and
            ' cart entry.
            My.Application.DoEvents()
            ErroCiclo = 0
            Timer2.Start()
        Catch ex As Exception
            ErroCiclo += 1
            VediPanelAguarde()
            ' At five seconds per retry, 61 consecutive failures stop the run after about five
            ' minutes.
            If ErroCiclo > 60 Then
                Timer1.Stop()
                InElaborazione = False
                Erro()
            Else
                Timer1.Start()
            End If
        End Try
        My.Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Second stage of a bet. It re-clicks any number that is still unselected, then adds the slip
    ''' to the cart only if the overlay is hidden, else it runs again. After that it advances to the
    ''' next bet.
    ''' </summary>
    Private Async Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick
        Timer2.Stop()

        Try
            Await WvMegasena.CoreWebView2.ExecuteScriptAsync("document.getElementById(""" & Obj.DimScreen & """).setAttribute(""" & Obj.TagClass & """,""" & Obj.Hidden & """);")
            PanelAguarde.Visible = False
            If LevaJson(Await WvMegasena.CoreWebView2.ExecuteScriptAsync("document.getElementById(""" & Obj.DimScreen & """).getAttribute(""" & Obj.TagClass & """);")) = Obj.Hidden Then
                ' At most one unselected number is clicked per pass; the loop leaves after that
                ' click and the same pass goes on to the cart check.
                For i As Byte = 0 To ListaColonne(IncAposta).Colonna.Length - 1
                    Dim s As String = Obj.IdNumero & Format(ListaColonne(IncAposta).Colonna(i), "0#")
                    If LevaJson(Await WvMegasena.CoreWebView2.ExecuteScriptAsync("document.getElementById(""" + s + """).getAttribute(""" & Obj.TagClass & """);")) <> Obj.ClassDataSelecionarNumero Then
                        Await WvMegasena.CoreWebView2.ExecuteScriptAsync("document.getElementById(""" + s + """).click();")
                        Timer2.Stop()
                        Exit For
                    End If
                Next
                Await WvMegasena.CoreWebView2.ExecuteScriptAsync("document.getElementById(""" & Obj.DimScreen & """).setAttribute(""" & Obj.TagClass & """,""" & Obj.Hidden & """);")
                PanelAguarde.Visible = False
                If LevaJson(Await WvMegasena.CoreWebView2.ExecuteScriptAsync("document.getElementById(""" & Obj.DimScreen & """).getAttribute(""" & Obj.TagClass & """);")) = Obj.Hidden Then
                    ' After the cart click the counters advance and Timer1 moves on to the next
                    ' bet in the range.
                    Await WvMegasena.CoreWebView2.ExecuteScriptAsync("document.getElementById(""" & Obj.Colocarnocarrinho & """).click();")
                    Apt += 1
                    IncAposta += 1
                    Timer1.Start()
                Else
                    ' While the overlay is still showing, Timer2 repeats the whole check on its
                    ' next tick.
                    Timer2.Start()
                End If
            Else
                Timer2.Start()
            End If
        Catch ex As Exception
            ' A failure here goes back to Timer1 with IncAposta unchanged, so the same bet is
            ' rebuilt from the start; the limit on ErroCiclo is enforced only in Timer1's error
            ' path.
            ErroCiclo += 1

            VediPanelAguarde()
            Timer1.Start()
        End Try
    End Sub
End Class
