''' <summary>
''' Jobs 1 and 2: the start of the main window, with its trial prompt and version check, and the
''' activation refused by the licence service (the stand-in on this machine, started by stubs/up).
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub Start_ShowsTheGridAndTheTrialPromptAndNoUpdate()
        ' Answer only records whether an Ativar dialog appeared and returns False, so the test
        ' does not act on it.
        Dim prompted As Boolean = False
        Dim user As New Gui With {.Answer = Function(f)
                                               prompted = prompted OrElse TypeOf f Is Ativar
                                               Return False
                                           End Function}
        user.Run(
            Sub()
                Dim main = Gui.StartMain()
                ' The assertions wait until the callback has seen the trial prompt.
                Gui.WaitFor(Function() prompted)
                ' The number grid must hold 60 controls.
                Assert.Equal(60, main.PanelDezenas.Controls.Count)
                Assert.False(UsuarioAtivo)
                ' With searchAllChildren set to False, Find checks only the top-level menu items.
                Assert.Empty(main.MenuP.Items.Find("Menup_Tsmi", False))
            End Sub)
    End Sub

    <Fact>
    Public Sub Ativar_TheServiceRefusesAndTheProgramStaysUnactivated()
        Dim user As New Gui With {.Answer = Function(f)
                                               Dim dialog = TryCast(f, Ativar)
                                               If dialog Is Nothing Then Return False
                                               ' Any password is typed and OK is pressed, and the
                                               ' refusal is expected in the recorded messages.
                                               dialog.TextBoxSenha.Text = "qualquer senha"
                                               dialog.ButtonOk.PerformClick()
                                               Return True
                                           End Function}
        user.Run(
            Sub()
                Dim main = Gui.StartMain()
                ' Waits until at least one message has been recorded before checking its text.
                Gui.WaitFor(Function() user.Messages.Count > 0)
                Assert.Equal({"Senha não reconhecida!"}, user.Messages)
                Assert.False(UsuarioAtivo)
                Assert.True(main.MenuP_Ativar.Available)
                ' No password is stored after the refusal, so the registry lookup returns
                ' chaveNullValue.
                Assert.Equal(chaveNullValue, main.RegistroSenhaExiste())
            End Sub)
    End Sub
End Class
