' Joins byte arrays into comma-separated text: one method takes up to the first fifteen values,
' another exactly the first ten, and a third index ten onward, so the last two split one array at
' position ten.
Partial Public Class ImprimirPapelA4
    Inherits Form

    Public Function AssegnaApostas1_15Com(Col() As Byte) As String

        AssegnaApostas1_15Com = ""
        Dim e As Byte = 0
        Do While e <= 14
            ' Shorter arrays just stop early, so a length of 3 gives "a, b, c".
            If e <= Col.Length - 1 Then
                AssegnaApostas1_15Com &= Format(Col(e), "")
                If e <> 15 - 1 AndAlso e <> Col.Length - 1 Then
                    AssegnaApostas1_15Com &= ", "
                End If
            End If

            e += 1
        Loop

    End Function

    Public Function AssegnaAposta1_10Com(Col() As Byte) As String

        AssegnaAposta1_10Com = ""
        Dim e As Byte = 0
        Do While e <= 9
            ' The array needs at least ten elements, or indexing throws.
            AssegnaAposta1_10Com &= Format(Col(e), "")
            If e <> 9 Then
                AssegnaAposta1_10Com &= ", "
            End If

            e += 1
        Loop

    End Function

    Public Function AssegnaAposta11_Com(Col() As Byte) As String

        AssegnaAposta11_Com = ""
        ' With ten or fewer elements the loop never runs and the result is empty.
        Dim Fim As Byte = CByte(Col.Length - 1)
        For e As Byte = 10 To Fim
            AssegnaAposta11_Com &= Format(Col(e), "")
            If e <> Col.Length - 1 Then
                AssegnaAposta11_Com &= ", "
            End If
        Next e

    End Function

End Class
