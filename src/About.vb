''' <summary>
''' Handles this form's events: closing the form disposes it through the base class, each of the two
''' link labels passes its own fixed web address to ApriLink, and the close button calls Close,
''' which raises the closing handler.
''' </summary>
Public Class About
    'Roba para Chiudere Objeto
    Private Sub About_FormClosing(ByVal sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        MyBase.Dispose()
    End Sub
    '//Home
    Private Sub LinkLabelHome_Click(sender As Object, e As EventArgs) Handles LinkLabelHome.Click
        ApriLink("https://www.telmetec.com")
    End Sub
    '//Contato
    Private Sub LinkLabelContatto_Click(sender As Object, e As EventArgs) Handles LinkLabelContatto.Click
        ApriLink("https://www.telmetec.com/lfh/Contato.aspx")
    End Sub
    '//Button Fechar
    Private Sub ButtonFechar_Click(sender As Object, e As EventArgs) Handles ButtonFechar.Click
        Me.Close()
    End Sub
End Class
