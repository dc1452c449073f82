' Marks forms on a printed page by filling black rectangles over number cells, the game-number
' box, optional Teimosinha and quota boxes, and by drawing text lines inside each form's red
' frame. DisegnaTestA3 draws a fixed sample pattern, while DisegnaVolantesSistemaA3 handles one
' page of the real print job: it places up to NumVolA3() forms on the page and gives each up to
' three bets from ListaColonne, which DisegnaSistemaA3 draws. IncApostaA3, IncVolanteA3,
' NumeroPaginaA3 and the red-frame position fields carry state between forms and between pages, so
' the page method must be called once per PrintPage event in order.
Imports System.Drawing.Printing
Partial Public Class ImprimirPapelA4
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Font size for every text line drawn on a form; it is read here but never assigned in this
    ''' code.
    ''' </summary>
    Private TestoA3 As Single
    ''' <summary>
    ''' Page counter for the current job; it is checked against the printer's ToPage before being
    ''' incremented at the end of each page.
    ''' </summary>
    Private NumeroPaginaA3 As Integer

#Region "DISEGNA UN VOLANTE A3"
    ''' <summary>
    ''' e is late-bound, so e.Graphics is resolved at run time; the pattern marks the same cells in
    ''' all three number groups, all ten game-number boxes, and sample text.
    ''' </summary>
    Public Sub DisegnaTestA3(e As Object, PosX As Integer, PosY As Integer)
        Dim Caselle(2) As TipoCol
        ' These 28 values are the numbers on the outer edge when 1 to 60 are written in rows of
        ' ten: the first and last rows, plus the first and last columns.
        Caselle(0).Col = {1, 2, 3, 4, 5, 6, 7, 8, 9, 10, 11, 21, 31, 41, 51, 52, 53, 54, 55, 56, 57, 58, 59, 60, 20, 30, 40, 50}
        Caselle(1).Col = {1, 2, 3, 4, 5, 6, 7, 8, 9, 10, 11, 21, 31, 41, 51, 52, 53, 54, 55, 56, 57, 58, 59, 60, 20, 30, 40, 50}
        Caselle(2).Col = {1, 2, 3, 4, 5, 6, 7, 8, 9, 10, 11, 21, 31, 41, 51, 52, 53, 54, 55, 56, 57, 58, 59, 60, 20, 30, 40, 50}
        ' posNum selects the number group; after the first group it becomes secondoGruppoA3, and
        ' after the second it becomes terzoGruppoA3.
        Dim posNum As Integer = CInt(primoGruppoA3)
        For Col As Byte = 0 To Caselle.Length - 1
            For idx As Byte = 0 To Caselle(Col).Col.Length - 1
                Dim rc As RectangleF = AssegnaRectA3(Caselle(Col).Col(idx), posNum, PosX, PosY)
                e.Graphics.FillRectangle(Brushes.Black, rc)
            Next
            If Col = 0 Then
                posNum = CInt(secondoGruppoA3)
            ElseIf Col = 1 Then
                posNum = CInt(terzoGruppoA3)
            End If
        Next
        ' Every game-number value from 6 to 15 is marked at once, so all the boxes show up on the
        ' test sheet.
        Dim NumJo() As Byte = {6, 7, 8, 9, 10, 11, 12, 13, 14, 15}
        For idx As Byte = 0 To NumJo.Length - 1
            Dim rc As RectangleF = AssegnaRectNumJogoA3(NumJo(idx), PosX, PosY)
            e.Graphics.FillRectangle(Brushes.Black, rc)
        Next
        If CbAtivarTeimosinhaA3.Checked Then
            ' The one-element array makes the loop run exactly once with the current Teimosinha
            ' value.
            Dim Teimosinha() As Byte = {AssegnaTeimosinhaA3()}
            For idx As Byte = 0 To Teimosinha.Length - 1
                Dim rc As RectangleF = AssegnaRectTeimosinhaA3(Teimosinha(idx), PosX, PosY)
                e.Graphics.FillRectangle(Brushes.Black, rc)
            Next
        End If
        If CbAtivarBolaoA3.Checked Then
            Dim Cote() As Byte = {Convert.ToByte(NUDcotasBolaoA3.Value)}
            For idx As Byte = 0 To Cote.Length - 1
                Dim rc As RectangleF
                ' A quota of 100 has its own box; any other value is marked one digit at a time.
                If Cote(idx) = 100 Then
                    rc = AssegnaRectCotas100A3(PosX, PosY)
                    e.Graphics.FillRectangle(Brushes.Black, rc)
                Else
                    Dim Stringa As String = Trim(Format(Cote(idx), ""))
                    For i As Byte = 0 To Stringa.Length - 1
                        ' A single digit is passed as position 1, the same slot as the units digit
                        ' of a two-digit value. For example, 47 marks '4' at 0 and '7' at 1, and 7
                        ' marks '7' at 1.
                        rc = AssegnaRectCotasNA3(Stringa(i), If(Stringa.Length = 1, CByte(1), i), PosX, PosY)
                        e.Graphics.FillRectangle(Brushes.Black, rc)
                    Next
                End If
            Next
        End If
        ' Text is placed relative to the red frame, so it moves with each form's position on the
        ' page.
        If CbImprimirNumeroVolanteA3.Checked Then e.Graphics.DrawString("100", New Font("Arial", TestoA3, FontStyle.Regular, UnitaMisuraTestoA3(e)), Brushes.Black, PosXRiquadroVermelhoA3 + MK(2), LinhaCabecalhoA3 + PosYRiquadroVermelhoA3)
        If CbImprimirNomeJogoA3.Checked Then e.Graphics.DrawString("Nome do jogo", New Font("Arial", TestoA3, FontStyle.Regular, UnitaMisuraTestoA3(e)), Brushes.Black, PosXRiquadroVermelhoA3 + MK(2), LinhaNomeJogoA3 + PosYRiquadroVermelhoA3)
        ' Layout 4 disables Panel5 and Panel6 and draws no bet-text lines; the other layouts
        ' re-enable both panels.
        If Not RbVolantesFolhaA4A3_4.Checked Then
            Panel5.Enabled = True
            Panel6.Enabled = True
            If CbImprimirNumApostasA3.Checked And Not CbImprimirApostasEmNumerosA3.Checked Then e.Graphics.DrawString("100, 101, 102", New Font("Arial", TestoA3, FontStyle.Regular, UnitaMisuraTestoA3(e)), Brushes.Black, PosXRiquadroVermelhoA3 + MK(10), LinhaNumerosDasApostasA3 + PosYRiquadroVermelhoA3)
            If CbImprimirApostasEmNumerosA3.Checked And CbImprimirNumApostasA3.Checked Then
                e.Graphics.DrawString("101- 01,02,03,04,05,06", New Font("Arial", TestoA3, FontStyle.Regular, UnitaMisuraTestoA3(e)), Brushes.Black, PosXRiquadroVermelhoA3 + MK(2), LinhaApostasEmNumerosA3 + PosYRiquadroVermelhoA3)
                e.Graphics.DrawString("102- 33,34,35,36,37,38", New Font("Arial", TestoA3, FontStyle.Regular, UnitaMisuraTestoA3(e)), Brushes.Black, PosXRiquadroVermelhoA3 + MK(2), LinhaApostasEmNumerosA3 + PosYRiquadroVermelhoA3 + MK(3))
                e.Graphics.DrawString("103- 55,56,57,58,59,60", New Font("Arial", TestoA3, FontStyle.Regular, UnitaMisuraTestoA3(e)), Brushes.Black, PosXRiquadroVermelhoA3 + MK(2), LinhaApostasEmNumerosA3 + PosYRiquadroVermelhoA3 + MK(6))
            ElseIf CbImprimirApostasEmNumerosA3.Checked And Not CbImprimirNumApostasA3.Checked Then
                e.Graphics.DrawString("01,02,03,04,05,06", New Font("Arial", TestoA3, FontStyle.Regular, UnitaMisuraTestoA3(e)), Brushes.Black, PosXRiquadroVermelhoA3 + MK(2), LinhaApostasEmNumerosA3 + PosYRiquadroVermelhoA3)
                e.Graphics.DrawString("33,34,35,36,37,38", New Font("Arial", TestoA3, FontStyle.Regular, UnitaMisuraTestoA3(e)), Brushes.Black, PosXRiquadroVermelhoA3 + MK(2), LinhaApostasEmNumerosA3 + PosYRiquadroVermelhoA3 + MK(3))
                e.Graphics.DrawString("55,56,57,58,59,60", New Font("Arial", TestoA3, FontStyle.Regular, UnitaMisuraTestoA3(e)), Brushes.Black, PosXRiquadroVermelhoA3 + MK(2), LinhaApostasEmNumerosA3 + PosYRiquadroVermelhoA3 + MK(6))
            End If
        Else
            Panel5.Enabled = False
            Panel6.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Handles one printed page: it resets the frame origin, draws forms left to right in rows of
    ''' two, and decides whether another page follows.
    ''' </summary>
    Public Sub DisegnaVolantesSistemaA3(e As PrintPageEventArgs)
        K = 1.0

        Dim NumVolantesPerPagina As Byte = NumVolA3()
        ' With one form per sheet the frame starts at the page origin; the other layouts shift it
        ' right by MK(15).
        If RbVolantesFolhaA4A3_1.Checked Then
            PosXRiquadroVermelhoA3 = 0
            PosYRiquadroVermelhoA3 = 0
        Else
            PosXRiquadroVermelhoA3 = MK(15)
            PosYRiquadroVermelhoA3 = MK(0)
        End If
        Dim PosOrigX As Integer = PosXRiquadroVermelhoA3
        ' The user's top and left offsets are added on top of the frame origin and converted
        ' through MK.
        Dim PosY As Integer = CInt(MK(CSng(NudTopoA3.Value)) + PosYRiquadroVermelhoA3)
        Dim PosX As Integer = CInt(MK(CSng(NudEsquerdaA3.Value)) + PosXRiquadroVermelhoA3)
        For NumVolante As Byte = 1 To NumVolantesPerPagina
            AssegnaTuttiNUDA3()

            ' In layout 3 the third form is translated and then rotated 90 degrees. The transform
            ' stays on this page's Graphics, so any later drawing on the page is also rotated.
            If RbVolantesFolhaA4A3_3.Checked And NumVolante = 3 Then
                e.Graphics.TranslateTransform(MK(CSng(NudTraslateDxA3.Value)), MK(CSng(NudTraslateDyA3.Value)))
                e.Graphics.RotateTransform(90.0)
            End If
            ' Collects the bets at IncApostaA3 to IncApostaA3+2 that exist. Col stays Nothing once
            ' the list is used up, which ends the loop before an empty form is drawn.
            Dim Col() As TipoCol = Nothing
            Dim z As Byte = 0
            For i As Integer = IncApostaA3 To IncApostaA3 + 2
                If i <= ListaColonne.Count - 1 Then
                    ReDim Preserve Col(z)
                    Col(z).Col = ListaColonne(i).Colonna
                    z += 1
                End If
            Next
            If IsNothing(Col) Then Exit For
            ' Counts forms across the whole job; DisegnaSistemaA3 prints this number after it is
            ' incremented.
            IncVolanteA3 += 1
            If Not RbVolantesFolhaA4A3_1.Checked Then DesenharLinhasRecorteA3(e, NumVolante, PosXRiquadroVermelhoA3, PosYRiquadroVermelhoA3, VolanteWA3, VolanteHA3)
            DisegnaRiferimentiA3(e, PosX, PosY)
            If DisegnaSistemaA3(e, PosX, PosY, Col) Then Exit For
            ' The next form sits one form width to the right, and both the marking position and
            ' the frame move together.
            PosX += VolanteWA3
            PosXRiquadroVermelhoA3 += VolanteWA3
            ' ------- RUOTA VOLANTE -------
            If NumVolante = 2 Or NumVolante = 4 Then
                PosXRiquadroVermelhoA3 = PosOrigX
                PosX = CInt(MK(CSng(NudEsquerdaA3.Value)) + PosXRiquadroVermelhoA3)
                PosY += VolanteHA3
                PosYRiquadroVermelhoA3 += VolanteHA3
            End If
            ' Each form uses three bets. For example, a page of four forms moves IncApostaA3 from
            ' 0 to 12.
            IncApostaA3 += 3
        Next
        ' Printing stops when every bet has been used, or, for a page range, when the counter
        ' equals ToPage; the counter is compared before its increment below.
        If IncApostaA3 >= ListaColonne.Count Or (e.PageSettings.PrinterSettings.PrintRange = PrintRange.SomePages And e.PageSettings.PrinterSettings.ToPage = NumeroPaginaA3) Then
            e.HasMorePages = False
        Else
            e.HasMorePages = True
        End If
        NumeroPaginaA3 += 1
    End Sub
    ''' <summary>
    ''' Draws one form: the number cells for up to three bets, the game number, the optional
    ''' Teimosinha and quota boxes, then the form number, game name and bet text.
    ''' </summary>
    Public Function DisegnaSistemaA3(e As PrintPageEventArgs, PosX As Integer, PosY As Integer, Col() As TipoCol) As Boolean
        Dim posNum As Integer = CInt(primoGruppoA3)
        For idx As Byte = 0 To Col.Length - 1
            ' A bet with no columns is skipped, but posNum still moves on to the next group.
            If Not IsNothing(Col(idx).Col) Then
                For j As Byte = 0 To Col(idx).Col.Length - 1
                    Dim rc As RectangleF = AssegnaRectA3(Col(idx).Col(j), posNum, PosX, PosY)
                    e.Graphics.FillRectangle(Brushes.Black, rc)
                Next
            End If
            If idx = 0 Then
                posNum = CInt(secondoGruppoA3)
            ElseIf idx = 1 Then
                posNum = CInt(terzoGruppoA3)
            End If
        Next
        Dim NumJogo As RectangleF = AssegnaRectNumJogoA3(AssegnaNumJogoA3(), PosX, PosY)
        e.Graphics.FillRectangle(Brushes.Black, NumJogo)
        If CbAtivarTeimosinhaA3.Checked Then
            Dim Teimosinha As Byte = AssegnaTeimosinhaA3()
            Dim rcT As RectangleF = AssegnaRectTeimosinhaA3(Teimosinha, PosX, PosY)
            e.Graphics.FillRectangle(Brushes.Black, rcT)
        End If
        If CbAtivarBolaoA3.Checked Then
            ' Uses the same quota rule as the test pattern: 100 has its own box, and other values
            ' are marked digit by digit.
            If NUDcotasBolaoA3.Value = 100 Then
                Dim rcC As RectangleF = AssegnaRectCotas100A3(PosX, PosY)
                e.Graphics.FillRectangle(Brushes.Black, rcC)
            Else
                Dim Stringa As String = Trim(Format(NUDcotasBolaoA3.Value, ""))
                For i As Byte = 0 To Stringa.Length - 1
                    Dim rc As RectangleF = AssegnaRectCotasNA3(Stringa(i), If(Stringa.Length = 1, CByte(1), i), PosX, PosY)
                    e.Graphics.FillRectangle(Brushes.Black, rc)
                Next
            End If
        End If
        ' One font is shared by all the text on this form and disposed at the end.
        Dim FonteTestoA3 As New Font("Arial", TestoA3, FontStyle.Regular, UnitaMisuraTestoA3(e))
        If CbImprimirNumeroVolanteA3.Checked Then e.Graphics.DrawString(IncVolanteA3, FonteTestoA3, Brushes.Black, PosXRiquadroVermelhoA3 + MK(2), LinhaCabecalhoA3 + PosYRiquadroVermelhoA3)
        If CbImprimirNomeJogoA3.Checked Then e.Graphics.DrawString(NomeJogo, FonteTestoA3, Brushes.Black, PosXRiquadroVermelhoA3 + MK(2), LinhaNomeJogoA3 + PosYRiquadroVermelhoA3)

        If Not RbVolantesFolhaA4A3_4.Checked Then
            Panel5.Enabled = True
            Panel6.Enabled = True
            If CbImprimirNumApostasA3.Checked And Not CbImprimirApostasEmNumerosA3.Checked Then

                Dim Stringa As String = ""
                ' Lists one-based bet numbers. For example, with IncApostaA3 = 3 and five bets,
                ' the loop builds "4, 5, ", Trim removes the final space and Mid removes the
                ' comma, giving "4, 5".
                For i As Integer = IncApostaA3 To IncApostaA3 + 2
                    If i <= ListaColonne.Count - 1 Then Stringa &= Format(i + 1, "") & ", "
                Next
                Stringa = Trim(Stringa)
                Stringa = Mid(Stringa, 1, Stringa.Length - 1)

                e.Graphics.DrawString(Stringa, FonteTestoA3, Brushes.Black, PosXRiquadroVermelhoA3 + MK(10), LinhaNumerosDasApostasA3 + PosYRiquadroVermelhoA3)
            End If
            ' Unlike the test pattern, the bet numbers are written out whenever this box is
            ' checked, whatever CbImprimirNumApostasA3 says.
            If CbImprimirApostasEmNumerosA3.Checked Then
                Dim Stringa As String = ""
                Dim idx As Byte = 0, j As Byte = 0
                For i As Integer = IncApostaA3 To IncApostaA3 + 2
                    If i <= ListaColonne.Count - 1 Then
                        Stringa = CreaStringaApostaA3(i)
                        ' Only bets that exist advance j, so each text line sits MK(3) below the
                        ' previous one. The offset is stored in a Byte, so MK's result is rounded
                        ' to a whole number.
                        idx = MK(3 * j)
                        j += 1
                        e.Graphics.DrawString(Stringa, FonteTestoA3, Brushes.Black, PosXRiquadroVermelhoA3 + MK(2), LinhaApostasEmNumerosA3 + PosYRiquadroVermelhoA3 + idx)
                    End If
                Next
            End If
        Else
            Panel5.Enabled = False
            Panel6.Enabled = False
        End If

        FonteTestoA3.Dispose()
    End Function
#End Region
End Class
