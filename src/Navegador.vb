' Drives the lottery website inside an embedded browser to load a list of saved bets into the
' site's cart, one bet at a time. Page ids and class names come from a web service when the
' connection check passes, otherwise from local defaults, and are held in a late-bound object.
' After a login and game-page check, two one-second timers alternate per bet: the first closes
' alerts and clicks the bet's numbers, the second confirms each number shows as selected before
' clicking add-to-cart. Two numeric boxes pick the one-based bet range, kept ordered by their
' change handlers.
Option Explicit On

Imports System.Runtime.CompilerServices
Imports System.Web

Public Class Navegador

    ''' <summary>
    ''' Holds the text of the first page heading matching either game name; an empty value blocks
    ''' the run from starting.
    ''' </summary>
    Dim Jogo As String = ""
    Dim InElaborazione As Boolean = False
    ''' <summary>
    ''' Zero-based index into ListaColonne of the bet being entered; after each cart click it also
    ''' equals the one-based number of the last bet added.
    ''' </summary>
    Dim IncAposta As Integer
    Dim Apt As Integer
    Public NumCol As TipoNumCol

    Dim WebS As New com.telmetec.sorteios.Sorteios
    ''' <summary>
    ''' Counts consecutive failed timer ticks; Timer1 aborts the run once it passes 60, about a
    ''' minute at the one-second interval.
    ''' </summary>
    Dim ErroCiclo As Byte
    ''' <summary>
    ''' Late-bound, so every member below is resolved by name at run time and the web service result
    ''' must expose the same member names as TipoCarrinhoMegasena.
    ''' </summary>
    Dim Obj As Object

    ''' <summary>
    ''' Tag names, element ids, class and style values the automation looks up in the page.
    ''' </summary>
    Public Structure TipoCarrinhoMegasena
        Dim NomeJogo As String
        Dim NomeJogoVirada As String
        Dim H1NomeJogo As String
        Dim DimScreen As String
        Dim ClassName As String
        Dim Hidden As String
        Dim Alert As String
        Dim Displayblock As String
        Dim FecharModalAlerta As String
        Dim Aumentarnumero As String
        Dim ClassDataSelecionarNumero As String
        Dim Colocarnocarrinho As String
        Dim IdNumero As String
        Dim Suaconta As String
        Dim Navigate As String
    End Structure

    Public Structure TipoNumCol
        Dim Min As Integer
        Dim Max As Integer
        Dim Jogo As String
    End Structure

    ''' <summary>
    ''' A web service failure is caught and falls back to the local defaults, so Obj is always set
    ''' before TimerInicio starts.
    ''' </summary>
    Private Sub Navegador_Load(sender As Object, e As EventArgs) Handles Me.Load
        If ConnessioneConWebException() = True Then
            Try
                Obj = WebS.TagCarringoMegasena()
            Catch ex As Exception
                AssegnaObj()
            End Try
        Else
            AssegnaObj()
            MsgBox("Verificar a conexão com a internet!", MsgBoxStyle.Exclamation)
        End If


        TimerInicio.Start()

    End Sub
    ''' <summary>
    ''' Local defaults for every page identifier, used when the web service is unreachable or
    ''' throws.
    ''' </summary>
    Public Sub AssegnaObj()
        Obj = New TipoCarrinhoMegasena
        Obj.NomeJogo = "Mega-Sena"
        Obj.NomeJogoVirada = "Mega da Virada"
        Obj.H1NomeJogo = "h1"
        Obj.DimScreen = "dimScreen"

        Obj.ClassName = "classname"

        Obj.Hidden = "hidden"

        Obj.Alert = "alert"

        Obj.Displayblock = "display: block;"

        Obj.FecharModalAlerta = "fecharModalAlerta"

        Obj.Aumentarnumero = "aumentarnumero"

        Obj.ClassDataSelecionarNumero = "ng-binding selected"

        Obj.Colocarnocarrinho = "colocarnocarrinho"

        Obj.IdNumero = "n" 'n00 - n60

        Obj.Suaconta = "suaconta"

        Obj.Navigate = "https://www.loteriasonline.caixa.gov.br/silce-web/?utm_source=site_loterias&utm_medium=aplicativos#/home"


    End Sub

    Private Sub TimerInicio_Tick(sender As Object, e As EventArgs) Handles TimerInicio.Tick

        ' Stopped at once so the start-up navigation runs a single time.
        TimerInicio.Stop()

        Me.BringToFront()
        Me.Text = "P.Megasena - (" & NomeJogo & ")"

        WebBrowser1.Navigate(Obj.Navigate)

        ' With an empty bet list the range boxes stay disabled, since AssegnaNUD would set a
        ' maximum of zero below the minimum of one.
        If ListaColonne.Count <> 0 Then
            AssegnaNUD()
            NUDapostaInicio.Enabled = True
            NUDapostaFim.Enabled = True
        Else
            NUDapostaInicio.Enabled = False
            NUDapostaFim.Enabled = False
        End If

    End Sub
    ''' <summary>
    ''' Maximum is set before Minimum and Value, so the box accepts the 1 to Count range; the
    ''' default selection is every bet.
    ''' </summary>
    Public Sub AssegnaNUD()

        NUDapostaInicio.Maximum = ListaColonne.Count
        NUDapostaInicio.Minimum = 1
        NUDapostaInicio.Value = 1

        NUDapostaFim.Maximum = ListaColonne.Count
        NUDapostaFim.Minimum = 1
        NUDapostaFim.Value = ListaColonne.Count

    End Sub
    Private Sub NUDapostaInicio_ValueChanged(sender As Object, e As EventArgs) Handles NUDapostaInicio.ValueChanged

        ' When start passes end, end moves to one past start, capped at the maximum: start 5, end
        ' 3, max 10 gives end 6; if end is already at the maximum, start is clamped back to it.
        If NUDapostaInicio.Value > NUDapostaFim.Value Then
            If NUDapostaFim.Value < NUDapostaFim.Maximum Then
                NUDapostaFim.Value = Math.Min(NUDapostaInicio.Value + 1, NUDapostaFim.Maximum)
            Else
                NUDapostaInicio.Value = NUDapostaFim.Maximum
            End If
        End If

    End Sub
    Private Sub NUDapostaFim_ValueChanged(sender As Object, e As EventArgs) Handles NUDapostaFim.ValueChanged

        ' When end drops below start, start moves to one below end: start 4, end set to 2 gives
        ' start 1; the change raises the other handler, which finds the pair ordered.
        If NUDapostaFim.Value < NUDapostaInicio.Value Then
            If NUDapostaInicio.Value = 1 Then
                NUDapostaFim.Value = 1
            Else
                NUDapostaInicio.Value = NUDapostaFim.Value - 1
            End If
        End If

    End Sub
    Private Sub WebBrowser1_CanGoBackChanged(sender As Object, e As EventArgs) Handles WebBrowser1.CanGoBackChanged

        MenuS_Pratras.Enabled = WebBrowser1.CanGoBack

    End Sub
    Private Sub MenuS_Pratras_Click(sender As Object, e As EventArgs) Handles MenuS_Pratras.Click

        WebBrowser1.GoBack()

    End Sub
    Private Sub WebBrowser1_CanGoForwardChanged(sender As Object, e As EventArgs) Handles WebBrowser1.CanGoForwardChanged

        MenuS_PraFrente.Enabled = WebBrowser1.CanGoForward

    End Sub
    Private Sub MenuS_PraFrente_Click(sender As Object, e As EventArgs) Handles MenuS_PraFrente.Click

        WebBrowser1.GoForward()

    End Sub
    Private Sub WebBrowser1_DocumentCompleted(sender As Object, e As WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted

        Try
            ' Non-matching headings reset Jogo to empty, so it ends empty unless a match is found;
            ' with no h1 elements at all the loop does not run and the previous value is kept.
            Dim H1NomeJogoEAD As HtmlElementCollection = WebBrowser1.Document.GetElementsByTagName(Obj.H1NomeJogo)
            Dim HTMLStr As String = ""
            For i As Integer = 0 To H1NomeJogoEAD.Count - 1
                HTMLStr = H1NomeJogoEAD(i).InnerText
                Select Case HTMLStr
                    Case Obj.NomeJogo, Obj.NomeJogoVirada
                        Jogo = HTMLStr
                        Exit For
                    Case Else
                        Jogo = ""
                End Select
            Next
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try

    End Sub
    Private Sub MenuS_ColocarNoCarrinho_Iniciar_Click(sender As Object, e As EventArgs) Handles MenuS_ColocarNoCarrinho_Iniciar.Click

        ' Checks run in order: connection, a loaded page body, the account element that only
        ' appears when logged in, a non-empty bet list, and a recognised game page.
        If ConnessioneConWebException() = True Then

            Try

                If IsNothing(WebBrowser1.Document.Body) = True Then
                    MsgBox("Aguarde a página voltar!", MsgBoxStyle.Exclamation)
                    Exit Sub
                End If


                If IsNothing(WebBrowser1.Document.GetElementById(Obj.Suaconta)) = True Then
                    MsgBox("Precisa fazer o login!", MsgBoxStyle.Exclamation)
                    Exit Sub
                End If

                If ListaColonne.Count = 0 Then
                    MsgBox("Não tem apostas para colocar no carrinho!", MsgBoxStyle.Exclamation)
                    Exit Sub
                Else
                    If Jogo = "" Then
                        MsgBox("Entrar na pagina da " & Obj.NomeJogo, MsgBoxStyle.Exclamation)
                    Else
                        InElaborazione = True
                        ' End is forced to the last bet, so a run always continues to the end of
                        ' the list whatever end value was chosen.
                        NUDapostaFim.Value = NUDapostaFim.Maximum
                        ' Converts the one-based start box value to the zero-based list index.
                        IncAposta = CInt(NUDapostaInicio.Value - 1)
                        Apt = 0
                        ErroCiclo = 0
                        AssegnaNumCol()
                        Timer1.Interval = 1000
                        Timer2.Interval = 1000
                        ' Power saving is restored when the run finishes in Timer1 or aborts
                        ' through Erro.
                        PowerManagement.DisablePowerSaving()
                        Timer1.Start()
                    End If
                End If
            Catch ex As Exception
                MsgBox("Aguarde a página voltar!", MsgBoxStyle.Exclamation)

            End Try
        Else
            MsgBox("Verificar a conexão com a internet!", MsgBoxStyle.Exclamation)
        End If


    End Sub
    Public Sub AssegnaNumCol()

        NumCol.Min = 6
        NumCol.Max = 15

    End Sub
    Public Sub Erro()

        Dim Tex As String = ""
        Tex = Tex & "O processo parou devido a um evento inesperado. Por exemplo, o site da CEF pode ter pulado de página!" & vbCrLf
        Tex = Tex & "Para continuar fechar este box e retornar à pagina do jogo e entrar novamente." & vbCrLf
        Tex = Tex & " Para esvaziar o carrinho, é possível fazer o pagamento das apostas carregadas, no site da CEF. Em seguida reabrir o aplicativo para continuar. " & vbCrLf
        Tex = Tex & vbCrLf
        ' IncAposta here is the one-based number of the last bet added, because it is incremented
        ' right after each cart click.
        Tex = Tex & "Foram salvas " & CStr(Apt) & " apostas. A última foi a Nº" & Format(IncAposta, "")

        PowerManagement.EnablePowerSaving()

        MsgBox(Tex, MsgBoxStyle.Critical)

    End Sub

    Public Sub VediPanelAguarde()

        PanelAguarde.Visible = True
        PanelAguarde.BringToFront()

    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Timer1.Stop()
        ' And binds tighter than Or, so the run ends when Ctrl and Alt are both held, or when the
        ' index passes end minus one: start 3 and end 5 enter indices 2, 3 and 4.
        If My.Computer.Keyboard.AltKeyDown And My.Computer.Keyboard.CtrlKeyDown Or IncAposta > NUDapostaFim.Value - 1 Then
            Timer1.Stop()

            Dim Str As String
            If Apt = 1 Then
                Str = Format(Apt, "") & " aposta salva. A número " & Format(IncAposta, "")
            ElseIf Apt = 0 Then
                Str = Format(Apt, "") & " apostas salvas!"
            Else
                Str = Format(Apt, "") & " apostas salvas. A última foi a número " & Format(IncAposta, "")
            End If

            MsgBox(Str, MsgBoxStyle.Information)
            PowerManagement.EnablePowerSaving()
            InElaborazione = False
            Exit Sub
        End If

        Me.Text = "P.Megasena - (" & NomeJogo & ") Salvando a aposta Nº " & CStr(IncAposta + 1)

        Try
            Dim Scherma As HtmlElement = WebBrowser1.Document.GetElementById(Obj.DimScreen)
            ' A missing overlay makes GetElementById return Nothing, so this throws and the tick
            ' counts as a failure; otherwise the class is forced to the hidden value and read back
            ' before going on.
            Scherma.SetAttribute(Obj.ClassName, Obj.Hidden)
            PanelAguarde.Visible = False

            If Scherma.GetAttribute(Obj.ClassName) = Obj.Hidden Then

                ' An open alert is closed and the bet retried on the next tick without counting a
                ' failure.
                If WebBrowser1.Document.GetElementById(Obj.Alert).Style = Obj.Displayblock Then
                    WebBrowser1.Document.GetElementById(Obj.FecharModalAlerta).InvokeMember("click")
                    Timer1.Start()
                    Exit Sub
                End If

                Dim IndNum As Integer = ListaColonne.Item(IncAposta).Colonna.Length
                ' The site's number count starts at NumCol.Min, so a bet of 8 numbers clicks the
                ' increase button 8 - 6 = 2 times.
                If IndNum > NumCol.Min Then
                    For i As Byte = 1 To (IndNum - NumCol.Min)
                        WebBrowser1.Document.GetElementById(Obj.Aumentarnumero).InvokeMember("click")
                    Next i
                End If

                Dim Str As String = Obj.ClassDataSelecionarNumero
                For i As Byte = 0 To ListaColonne.Item(IncAposta).Colonna.Length - 1

                    ' Element ids are the prefix plus a two-digit number, so 5 becomes n05.
                    Dim IDNumero As String = Obj.IdNumero & Format(ListaColonne.Item(IncAposta).Colonna(i), "0#")
                    ' Numbers already carrying the selected class are skipped, so a retry from
                    ' Timer2 does not click them again.
                    If WebBrowser1.Document.GetElementById(IDNumero).GetAttribute(Obj.ClassName) <> Str Then
                        WebBrowser1.Document.GetElementById(IDNumero).InvokeMember("click")
                    End If

                Next
                ' Lets the browser process the clicks before Timer2 checks them a second later.
                My.Application.DoEvents()

                ErroCiclo = 0
                Timer2.Start()

            End If

        Catch ex As Exception
            ' Any exception, such as a page still loading, shows the waiting panel and retries;
            ' only Timer1 checks the limit.
            ErroCiclo += CByte(1)

            VediPanelAguarde()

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
    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick

        Timer2.Stop()

        Try
            Dim Scherma As HtmlElement = WebBrowser1.Document.GetElementById(Obj.DimScreen)
            Scherma.SetAttribute(Obj.ClassName, Obj.Hidden)

            If Scherma.GetAttribute(Obj.ClassName) = Obj.Hidden Then

                Dim Str As String = Obj.ClassDataSelecionarNumero
                ' If any number of the bet is not shown as selected, control returns to Timer1 to
                ' click it again.
                For i As Byte = 0 To ListaColonne.Item(IncAposta).Colonna.Length - 1
                    Dim IDNumero As String = Obj.IdNumero & Format(ListaColonne.Item(IncAposta).Colonna(i), "0#")
                    If WebBrowser1.Document.GetElementById(IDNumero).GetAttribute(Obj.ClassName) <> Str Then
                        Timer1.Start()
                        Exit Sub
                    End If
                Next
                ' The overlay is fetched again before the cart click, and the click is made only
                ' when its class reads as hidden; otherwise Timer2 retries.
                Dim Scherma2 As HtmlElement = WebBrowser1.Document.GetElementById(Obj.DimScreen)
                Scherma.SetAttribute(Obj.ClassName, Obj.Hidden)
                If Scherma2.GetAttribute(Obj.ClassName) = Obj.Hidden Then
                    WebBrowser1.Document.GetElementById(Obj.Colocarnocarrinho).InvokeMember("click")
                    ' Both counters advance only after the cart click, so a failure before this
                    ' point retries the same bet.
                    Apt += 1
                    IncAposta += 1
                    Timer1.Start()
                Else
                    Timer2.Start()
                End If

            End If

        Catch ex As Exception
            ' Failures here also raise the count and hand back to Timer1, which aborts through
            ' Erro past 60.
            ErroCiclo += CByte(1)

            VediPanelAguarde()

            Timer1.Start()
        End Try

    End Sub

End Class
