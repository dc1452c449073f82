''' <summary>
''' Opens the NavegadorWv form as a modal dialog, and also offers a link to a browser download page.
''' </summary>
Public Class ImprimirOnline

#Region "Botões do formulário"

    Private Sub ButtonContinuar_Click(sender As Object, e As EventArgs) Handles ButtonContinuar.Click
        ' ShowDialog blocks until NavegadorWv closes, so this form closes only afterwards.
        NavegadorWv.ShowDialog()
        Me.Close()
    End Sub

    Private Sub LinkLabelEdge_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabelEdge.LinkClicked
        ApriLink("https://www.microsoftedgeinsider.com/pt-br/download")
    End Sub
#End Region

End Class
