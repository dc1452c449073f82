' Draws up to two numbered bet columns on an A3 print page, each as a label followed by two text
' rows, shifted by the PosX/PosY offsets.
Partial Class ImprimirPapelA4
    Inherits System.Windows.Forms.Form

#Region "Stampa Griglia numeri A3"

    ''' <summary>
    ''' Col needs at least two elements, because Col(1) is read even when only one column ends up
    ''' drawn.
    ''' </summary>
    Public Sub DisegnaApostasEmNumerosA3(ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal PosX As Integer, ByVal PosY As Integer, ByVal Col() As TipoCol, ByVal Ncol As Integer)
        Using FonteApostasA3 As New Font("Arial", TestoA3, FontStyle.Regular, UnitaMisuraTestoA3(e))
            Dim N1 As SizeF = e.Graphics.MeasureString(Ncol & " -", FonteApostasA3) 'N è il numero della colonna asse x della data e serve per allineare le successive colonne
            ' The label's measured width lets both text rows start just right of the "Ncol -"
            ' label, however many digits Ncol has.
            Dim XX = N1.Width
            Dim asseX As Single
            asseX = ColunaRifSxA3 + 5
            e.Graphics.DrawString(Ncol & " -", FonteApostasA3, Brushes.Black, asseX + PosX, Aposta1A3 + PosY)
            e.Graphics.DrawString(AssegnaAposta1_10(Col(0).Col), FonteApostasA3, Brushes.Black, asseX + XX + PosX, Aposta1A3 + PosY)
            ' The second row of the same column sits SecondaRigaA3 below the first, at the same
            ' left edge.
            e.Graphics.DrawString(AssegnaAposta11_(Col(0).Col), FonteApostasA3, Brushes.Black, asseX + XX + PosX, Aposta1A3 + SecondaRigaA3 + PosY)
            ' The second column is skipped when its Col is Nothing; otherwise it is labelled Ncol
            ' + 1 and drawn at Aposta2A3.
            If Not IsNothing(Col(1).Col) Then
                e.Graphics.DrawString(CStr(Ncol + 1) & " -", FonteApostasA3, Brushes.Black, asseX + PosX, Aposta2A3 + PosY)
                e.Graphics.DrawString(AssegnaAposta1_10(Col(1).Col), FonteApostasA3, Brushes.Black, asseX + XX + PosX, Aposta2A3 + PosY)
                e.Graphics.DrawString(AssegnaAposta11_(Col(1).Col), FonteApostasA3, Brushes.Black, asseX + XX + PosX, Aposta2A3 + SecondaRigaA3 + PosY)
            End If
        End Using
    End Sub
#End Region

End Class
