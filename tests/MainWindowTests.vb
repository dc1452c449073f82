''' <summary>
''' Jobs 3 and 4 through the main window: Carregar jogo with ImportarTxt, and Mudar for the cost
''' of a simple bet. Each test starts the main window as the program does; its trial prompt is
''' closed with Fechar.
''' </summary>
Public Class MainWindowTests
    <Fact>
    Public Sub CarregarJogo_ShowsTheCombinationsTheirCostAndNumbers()
        Dim path = Gui.GameFile("1;2;3;4;5;6;7", "1;2;3;4;5;8;9", "1;2;10;11;12;13;14")
        Dim import = Gui.Import(path, "RbPontoVirgula")
        Dim stayedOpen As Boolean = False
        Dim user As New Gui()
        ' Ok first with a file that is not there: the dialog stays open for another attempt.
        user.Answer = Function(f)
                          Dim dialog = TryCast(f, ImportarTxt)
                          If dialog Is Nothing OrElse user.Messages.Count > 0 Then Return import(f)
                          dialog.TextBoxPath.Text = path & ".ausente"
                          ' With the missing path, the Ok click leads to the not-found message
                          ' box, which Look answers with OK.
                          dialog.ButtonOk.PerformClick()
                          ' A timer checks 300 ms later whether the dialog is still showing and
                          ' only then imports the real file into it. The answer returns True
                          ' meanwhile, so Look does not cancel the dialog.
                          Dim later As New Timer With {.Interval = 300}
                          AddHandler later.Tick, Sub()
                                                     ' Disposing on the first tick makes it fire only
                                                     ' once.
                                                     later.Dispose()
                                                     stayedOpen = dialog.Visible
                                                     If stayedOpen Then import(dialog)
                                                 End Sub
                          later.Start()
                          Return True
                      End Function
        user.Run(
            Sub()
                Dim main = Gui.StartMain()
                main.MenuP_Abrir.PerformClick()
                Assert.Equal("3", main.LabelCarregadas.Text)
                Assert.Equal("7", main.LabelDezenasPorAposta.Text)
                ' 3 bets of 7 numbers, 7 simple bets each at the stored cost
                Assert.Equal(Format(3 * 7 * ValoreAposta6, "0.00"), main.LabelCusto.Text)
                Assert.Equal("14", main.LabelNumDezenas.Text)
                Assert.Equal("2", main.LabelDezenasFixas.Text)
                Assert.Equal(Color.Tomato, main.PanelDezenas.Controls("LabelDez14").BackColor)
                Assert.Equal(Color.Bisque, main.PanelDezenas.Controls("LabelDez15").BackColor)
            End Sub)
        ' The first message must be the not-found box, from before the real import.
        Assert.Equal("Arquivo não encontrado!", user.Messages(0))
        Assert.True(stayedOpen)
        Assert.Contains(user.Messages, Function(m) m.StartsWith("Combinações carregadas corretamente: 3"))
    End Sub

    <Fact>
    Public Sub CarregarJogo_CancelledKeepsTheGameLoadedBefore()
        ' Two bets of six numbers each; the second opening must not replace them.
        Dim import = Gui.Import(Gui.GameFile("1;2;3;4;5;6", "7;8;9;10;11;12"), "RbPontoVirgula")
        Dim opened As Integer = 0
        Dim user As New Gui With {.Answer = Function(f)
                                                If TypeOf f IsNot ImportarTxt Then Return False
                                                opened += 1
                                                ' The second opening returns False, so Look cancels
                                                ' that dialog. The counts must then still be those
                                                ' of the first load: 2 bets.
                                                Return opened = 1 AndAlso import(f)
                                            End Function}
        user.Run(
            Sub()
                Dim main = Gui.StartMain()
                main.MenuP_Abrir.PerformClick()
                main.MenuP_Abrir.PerformClick()
                Assert.Equal(2, opened)
                Assert.Equal("2", main.LabelCarregadas.Text)
                Assert.Equal(2, ListaColonne.Count)
            End Sub)
    End Sub

    <Fact>
    Public Sub ImportarTxt_StaysUsableAfterTheHeaderBoxWithoutAFileALongerLineAndABadNumber()
        ' A normal line, a line longer than the first, and a line with -5.
        Dim path = Gui.GameFile("1;2;3;4;5;6", "1;2;3;4;5;6;7", "-5;2;3;4;5;6")
        Dim usable As Boolean = False
        Dim user As New Gui()
        user.Answer = Function(f)
                          Dim dialog = TryCast(f, ImportarTxt)
                          If dialog Is Nothing Then Return False
                          ' Ticking and unticking the header box happens before any file is
                          ' chosen.
                          dialog.CbCabecalho.Checked = True
                          dialog.CbCabecalho.Checked = False
                          dialog.TextBoxPath.Text = path
                          dialog.Carica10records(path)
                          dialog.RbPontoVirgula.Checked = True
                          dialog.AssegnaListView()
                          dialog.CbEliminarLinhas.Checked = True
                          dialog.ButtonOk.PerformClick()
                          ' After the failed import, the dialog must still be open with Ok and its
                          ' controls enabled; Cancel then closes it so the steps end.
                          usable = dialog.Visible AndAlso dialog.ButtonOk.Enabled AndAlso dialog.PanelControlli.Enabled
                          dialog.ButtonCancelar.PerformClick()
                          Return True
                      End Function
        user.Run(Sub() Gui.StartMain().MenuP_Abrir.PerformClick())
        ' the only message is the error of the bad number
        Assert.Equal({New OverflowException().Message}, user.Messages)
        ' The message list holds only that one entry, which shows the longer line raised no
        ' message box of its own.
        Assert.True(usable)
    End Sub

    <Fact>
    Public Sub Mudar_RecomputesTheCostAndTheNextStartReadsItBack()
        ' Only the plain Form of InputBox is answered, with "5"; any other modal window falls back
        ' to OK or Cancel.
        Dim user As New Gui With {.Answer = Function(f) Gui.TypeInInputBox(f, "5")}
        user.Run(
            Sub()
                Dim main = Gui.StartMain()
                main.BMudarCustoAposta.PerformClick()
                ' The typed 5 comes back formatted with two decimals.
                Assert.Equal("5.00", main.TextBoxCustoApostaSimples.Text)
                ' Closing disposes the default instance, so the next StartMain builds a new one,
                ' and that one must read the cost back.
                main.Close()
                DezPerAposta = 6 ' as at a new start, before any game is loaded
                Dim again = Gui.StartMain()
                Assert.Equal("5.00", again.TextBoxCustoApostaSimples.Text)
            End Sub)
    End Sub
End Class
