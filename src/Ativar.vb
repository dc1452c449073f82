''' <summary>
''' Exposes the current text of TextBoxSenha as the read-only Senha property.
''' </summary>
Public Class Ativar
    Public ReadOnly Property Senha() As String
        Get
            Return TextBoxSenha.Text
        End Get
    End Property
End Class
