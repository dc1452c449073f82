' Password-gated registry reset form: loading shows StringaReg, a matching password enables
' PanelGeral, and the reset button overwrites nomeChave with chaveNullValue under the current
' user's key, then reveals Inicio's activation menu item.
Imports Microsoft.Win32
Public Class FormOculto
    Private Sub FormOculto_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        TextBoxMensagem.AppendText(StringaReg & vbNewLine)
    End Sub
    Private Sub ButtonConfirmar_Click(sender As Object, e As EventArgs) Handles ButtonConfirmar.Click
        ' Only an exact, case-sensitive match enables the panel; a wrong entry leaves it as it
        ' was.
        If TextBoxSenha.Text = senhaAtivarFormOculto Then PanelGeral.Enabled = True
    End Sub
    Public Sub SalvaRegistroSenhaReg()
        Try
            Dim chiave = pathRegistro
            ' CreateSubKey also opens an existing key, so repeated resets overwrite the same
            ' value.
            Dim keyPW As RegistryKey = Registry.CurrentUser.CreateSubKey(chiave, RegistryKeyPermissionCheck.ReadWriteSubTree)
            keyPW.SetValue(nomeChave, chaveNullValue)
            keyPW.Close()
            TextBoxMensagem.AppendText("Saved" & vbNewLine)
            Inicio.MenuP_Ativar.Visible = True
        Catch ex As Exception
            ' Any failure skips the menu change and only reports the message.
            TextBoxMensagem.AppendText(ex.Message & vbNewLine)
        End Try
    End Sub


    Private Sub ButtonResetReg_Click(sender As Object, e As EventArgs) Handles ButtonResetReg.Click
        SalvaRegistroSenhaReg()
    End Sub
End Class
