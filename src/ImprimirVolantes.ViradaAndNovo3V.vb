' Prints marks onto preprinted forms in two layouts, Virada and Novo3V, and places the cotas digit
' marks for the Bolao layout. Numbers become rectangles from offsets the user sets in numeric
' up-down controls, and StampaSegno draws each one. Each Sistema page routine takes the next three
' entries of ListaColonne from index Inc and puts each in its own row group through
' AssegnaRectVirada or AssegnaRectNovo3V. It then adds the count mark, the optional cotas digits
' and text, and advances Inc and NumVol so the next PrintPage call continues where this one
' stopped. The Test routines print one fixed page that marks the edge cells of the grid, for
' calibrating the offsets. The mouse handlers show the guide picture for the setting under the
' pointer and hide all of them when the pointer is on the bare tab page.
Imports System.Drawing.Printing

Partial Public Class ImprimirVolantes
    Inherits Form

    ''' <summary>
    ''' Maps one digit to a ball in the Bolao cotas block: with L=0 (the tens digit of a two-digit
    ''' value) digit d goes to column d-1 of the first cotas row; with any other L (units) it goes
    ''' to column d one traRighe lower. E.g. primaColonna 100 and traColonne 20: a tens 9 gives
    ''' X=260 and a units 9 gives X=280.
    ''' </summary>
    Function AssegnaRectCotasBolaoN(N As String, L As Byte) As Rectangle
        'rilevo i rettangoli delle palline se sono colonne di numeri normali(L=0)
        'oppure nella seconda lettera del numero (L=1)
        Dim k As Byte = Val(N)
        Dim X, Y As Single
        If L = 0 Then
            X = NUDprimaColonnaBolao.Value + NUDtraColonneBolao.Value * (k - 1)
            Y = NUDcotasBolao.Value
        Else
            X = NUDprimaColonnaBolao.Value + NUDtraColonneBolao.Value * k
            Y = NUDcotasBolao.Value + NUDtraRigheBolao.Value
        End If
        ' X and Y are Single, so converting them to the Integer fields of Rectangle rounds to the
        ' nearest whole number, with ties going to the even value.
        Dim R As New Rectangle(X, Y, TondoW, TondoH)
        Return R
    End Function
    ''' <summary>
    ''' Each decimal digit of Num is marked with its index as the position, a single digit with the
    ''' units position 1. Only one or two digits map to a position, so 100 has its own mark instead.
    ''' </summary>
    Sub StampaCotasBolao(Num As Byte, e As PrintPageEventArgs)
        If Num = 100 Then
            StampaSegno(e, AssegnaRectCotasBolao100)
        Else
            Dim M As String
            Dim n2 As Integer
            M = Trim(Format(Num))
            n2 = M.Length
            For i As Byte = 0 To n2 - 1
                ' Trace for 47: tens 4 with L=0 goes to column 3 of the first row and units 7 with
                ' L=1 to column 7 of the second row; a lone 7 has n2=1, which forces L=1, so it
                ' also uses the units row.
                StampaSegno(e, AssegnaRectCotasBolaoN(M(i), If(n2 = 1, CByte(1), i)))
            Next
        End If
    End Sub
    ''' <summary>
    ''' Prints one Virada page holding up to three entries of ListaColonne from index Inc, placed
    ''' into the first, second and third row groups in that order.
    ''' </summary>
    Sub PrintDocumentSistemaVirada(e As PrintPageEventArgs)
        Dim ProssimaRiga As Integer
        Dim PosInGruppo As Byte = 0
        Dim LunghColSkip As Byte
        Try
            For i As Integer = Inc To Inc + 2
                ' When the list runs out mid-page, jumping to fine skips the remaining groups but
                ' still prints the count mark, cotas and text for the entries already drawn.
                If i > ListaColonne.Count - 1 Then GoTo fine
                ' Keeps the length of the last entry placed; after the loop this length picks
                ' which count ball gets marked.
                LunghColSkip = ListaColonne(i).Colonna.Length
                Select Case PosInGruppo
                    Case 0
                        ProssimaRiga = NUDprimaRigaVirada.Value
                    Case 1
                        ProssimaRiga = NUDsecondoGruppoVirada.Value
                    Case Else
                        ProssimaRiga = NUDterzoGruppoVirada.Value
                End Select
                ' PosInGruppo counts the entries placed on this page, so the second and third
                ' entries use the later group origins.
                PosInGruppo += 1
                For ii As Byte = 0 To ListaColonne(i).Colonna.Length - 1
                    Dim R As Rectangle = AssegnaRectVirada(ListaColonne(i).Colonna(ii), ProssimaRiga)
                    StampaSegno(e, R)
                Next
            Next
        Catch ex As Exception
            ' On an error the page ends here with no count, cotas or text; HasMorePages keeps its
            ' default False, so printing stops, and Inc and NumVol are not advanced.
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            Exit Sub
        End Try
fine:   'Imprimo i pallini del numjogo e delle bollinature in configurazione iniziale
        ' AssegnaRectNumJogoVirada moves one column right per number above 6, so an entry of 6
        ' numbers marks the first column and one of 15 the tenth.
        Dim A As Rectangle = AssegnaRectNumJogoVirada(LunghColSkip)
        StampaSegno(e, A)
        If CBativarCotasVirada.Checked Then StampaCotasBolaoVirada(NUDcotasVirada.Value, e)
        If CbImprimirNomeJogoVirada.Checked Or CbImprimirNumVolanteVirada.Checked Or CbImprimirNumApostasVirada.Checked Then
            Dim S As String = ""
            If CbImprimirNomeJogoVirada.Checked Then S &= NomeJogo & " - "
            If CbImprimirNumVolanteVirada.Checked Then S &= NumVol & " "
            ' With all three options on, the text reads the name, " - ", the slip number, then the
            ' StringaVolante value in parentheses.
            If CbImprimirNumApostasVirada.Checked Then S &= " (" & StringaVolante(Inc) & ")"
            Using F As New Font("Arial", 16, FontStyle.Regular, GraphicsUnit.Pixel)
                e.Graphics.DrawString(S, F, Brushes.Black, NUDprimaColonnaVirada.Value, NUDlinhaNomeArquivoVirada.Value)
            End Using
        End If
        ' Inc+3 is where the next page would start, and if that index is past the end nothing
        ' remains. E.g. with 7 entries, the page from Inc=3 finds 6 > 6 false and asks for
        ' another; the page from Inc=6 finds 9 > 6 and stops. A SomePages range also stops once
        ' NumVol equals ToPage.
        If Inc + 3 > ListaColonne.Count - 1 Or
            (e.PageSettings.PrinterSettings.PrintRange = Drawing.Printing.PrintRange.SomePages And e.PageSettings.PrinterSettings.ToPage = NumVol) Then
            e.HasMorePages = False
        Else
            e.HasMorePages = True
        End If
        ' Inc and NumVol persist across PrintPage calls, so they are advanced only after
        ' HasMorePages has been decided from their current values.
        NumVol += 1
        Inc += 3
    End Sub
    ''' <summary>
    ''' Prints one calibration page where each of the three groups gets the first and last grid rows
    ''' in full plus both ends of every middle row, so all four edges of the grid can be checked
    ''' against the form.
    ''' </summary>
    Sub PrintDocumentTestVirada(e As PrintPageEventArgs)
        Dim AppoggioVoli(2) As TipoCol
        Dim ListaNumeriTest() As Byte = {1, 2, 3, 4, 5, 6, 7, 8, 9, 10, 11, 20, 21, 30, 31, 40, 41, 50, 51, 52, 53, 54, 55, 56, 57, 58, 59, 60}
        AppoggioVoli(0).Col = ListaNumeriTest
        AppoggioVoli(1).Col = ListaNumeriTest
        AppoggioVoli(2).Col = ListaNumeriTest
        Dim ProssimaRiga As Integer = NUDprimaRigaVirada.Value
        For i As Byte = 0 To AppoggioVoli.Length - 1
            Select Case i
                Case 0
                    ProssimaRiga = NUDprimaRigaVirada.Value
                Case 1
                    ProssimaRiga = NUDsecondoGruppoVirada.Value
                Case 2
                    ProssimaRiga = NUDterzoGruppoVirada.Value
            End Select
            For ii As Byte = 0 To AppoggioVoli(i).Col.Length - 1
                Dim R As Rectangle = AssegnaRectVirada(AppoggioVoli(i).Col(ii), ProssimaRiga)
                StampaSegno(e, R)
            Next
        Next
        'Imprimo i pallini del numjogo e delle bollinature in configurazione iniziale
        Dim A As Rectangle = AssegnaRectNumJogoVirada(6)
        StampaSegno(e, A)
        ' 6 and 15 mark the first and tenth count columns, the two ends of that row.
        Dim B As Rectangle = AssegnaRectNumJogoVirada(15)
        StampaSegno(e, B)
        ' 100 marks the third cotas row, 10 marks column 0 in both digit rows, and 99 marks their
        ' far ends (tens column 8, units column 9).
        Dim cot() As Byte = {100, 10, 99}
        For i As Byte = 0 To cot.Length - 1
            StampaCotasBolaoVirada(cot(i), e)
        Next
        ' HasMorePages is left at its default False, so the test stays a single page.
        e.Graphics.DrawString("Volante test", New Font("Arial", 16, FontStyle.Regular, GraphicsUnit.Pixel), Brushes.Black, NUDprimaColonnaVirada.Value, NUDlinhaNomeArquivoVirada.Value)
    End Sub
    ''' <summary>
    ''' Hides every Virada guide picture; each panel's own MouseMove shows its guide again, so only
    ''' the guide for the setting under the pointer stays visible.
    ''' </summary>
    Private Sub TabPageVirada_MouseMove(sender As Object, e As MouseEventArgs) Handles TabPageVirada.MouseMove
        PbPrimaRigaVirada.Visible = False
        PbSecondoGruppoVirada.Visible = False
        PbTerzoGruppoVirada2.Visible = False
        PbNumeriVirada.Visible = False
        PbTraRigheVirada.Visible = False
        PbPrimaColonnaVirada.Visible = False
        PbTraColonneVirada.Visible = False
        PbCotasBolaoVirada.Visible = False
        PbLinhaNomeArquivoVirada.Visible = False
    End Sub
    ''' <summary>
    ''' Shows the first-row guide, the same picture the panel's MouseMove handler below shows.
    ''' </summary>
    Private Sub NUDprimaRigaVirada_MouseEntra(sender As Object, e As EventArgs)
        PbPrimaRigaVirada.Visible = True
    End Sub
    Private Sub PanelPrimaRigaVirada_MouseMove(sender As Object, e As MouseEventArgs) Handles PanelPrimaRigaVirada.MouseMove
        PbPrimaRigaVirada.Visible = True
    End Sub
    Private Sub NUDsecondoGruppoVirada_MouseEntra(sender As Object, e As EventArgs)
        PbSecondoGruppoVirada.Visible = True
    End Sub
    Private Sub PanelSecondoGruppoVirada_MouseMove(sender As Object, e As MouseEventArgs) Handles PanelSecondoGruppoVirada.MouseMove
        PbSecondoGruppoVirada.Visible = True
    End Sub
    Private Sub NUDTerzoGruppoVirada_MouseEntra(sender As Object, e As EventArgs)
        PbTerzoGruppoVirada2.Visible = True
    End Sub
    Private Sub PanelTerzoGruppoVirada_MouseMove(sender As Object, e As MouseEventArgs) Handles PanelTerzoGruppoVirada.MouseMove
        PbTerzoGruppoVirada2.Visible = True
    End Sub
    Private Sub NUDnumeriVirada_MouseEntra(sender As Object, e As EventArgs)
        PbNumeriVirada.Visible = True
    End Sub
    Private Sub PanelNumeriVirada_MouseMove(sender As Object, e As MouseEventArgs) Handles PanelNumeriVirada.MouseMove
        PbNumeriVirada.Visible = True
    End Sub
    Private Sub NUDtraRigheVirada_MouseEntra(sender As Object, e As EventArgs)
        PbTraRigheVirada.Visible = True
    End Sub
    Private Sub PanelTraRigheVirada_MouseMove(sender As Object, e As MouseEventArgs) Handles PanelTraRigheVirada.MouseMove
        PbTraRigheVirada.Visible = True
    End Sub
    Private Sub NUDprimaColonnaVirada_MouseEntra(sender As Object, e As EventArgs)
        PbPrimaColonnaVirada.Visible = True
    End Sub
    Private Sub PanelPrimaColonnaVirada_MouseMove(sender As Object, e As MouseEventArgs) Handles PanelPrimaColonnaVirada.MouseMove
        PbPrimaColonnaVirada.Visible = True
    End Sub
    Private Sub NUDtraColonneVirada_MouseEntra(sender As Object, e As EventArgs)
        PbTraColonneVirada.Visible = True
    End Sub
    Private Sub PanelTraColonneVirada_MouseMove(sender As Object, e As MouseEventArgs) Handles PanelTraColonneVirada.MouseMove
        PbTraColonneVirada.Visible = True
    End Sub
    Private Sub NUDcotasBolaoVirada_MouseEntra(sender As Object, e As EventArgs)
        PbCotasBolaoVirada.Visible = True
    End Sub
    Private Sub PanelCotasBolaoVirada_MouseMove(sender As Object, e As MouseEventArgs) Handles PanelCotasBolaoVirada.MouseMove
        PbCotasBolaoVirada.Visible = True
    End Sub
    Private Sub PanelNomeArquivoVirada_MouseMove(sender As Object, e As MouseEventArgs) Handles PanelNomeArquivoVirada.MouseMove
        PbLinhaNomeArquivoVirada.Visible = True
    End Sub
    Private Sub NUDlinhaNomeArquivoVirada_MouseEntra(sender As Object, e As EventArgs)
        PbLinhaNomeArquivoVirada.Visible = True
    End Sub
    ''' <summary>
    ''' Checking the Virada option clears the Bolao and Old print options; unchecking it changes
    ''' nothing else.
    ''' </summary>
    Private Sub CBimprimirVirada_CheckedChanged(sender As Object, e As EventArgs) Handles CBimprimirVirada.CheckedChanged
        If CBimprimirVirada.Checked Then
            CBimprimirBolao.Checked = False
            CBimprimirOld.Checked = False
        End If
    End Sub
    ''' <summary>
    ''' The cotas settings panel can be used only while cotas printing is checked.
    ''' </summary>
    Private Sub CBativarCotasVirada_CheckedChanged(sender As Object, e As EventArgs) Handles CBativarCotasVirada.CheckedChanged
        PanelCotasVirada.Enabled = CBativarCotasVirada.Checked
    End Sub
    ''' <summary>
    ''' N is the count of numbers in an entry: 6 maps to the first column and each extra number
    ''' moves one column right, on the row set by NUDnumeriVirada.
    ''' </summary>
    Function AssegnaRectNumJogoVirada(N As Byte) As Rectangle
        Dim X, Y As Integer
        X = NUDprimaColonnaVirada.Value + NUDtraColonneVirada.Value * (N - 6)
        Y = NUDnumeriVirada.Value
        Dim R As New Rectangle(X, Y, TondoW, TondoH)
        Return R
    End Function
    ''' <summary>
    ''' Returns the fixed count 6, which AssegnaRectNumJogoVirada maps to the first column.
    ''' </summary>
    Function AssegnaNumJogoVirada() As Byte
        Return 6
    End Function
    Public Function AssegnaRectVirada(N As Byte, ColGruppo As Integer) As Rectangle
        'funzione che a partire dal numero (1-60) restituisce le coordinate della
        'relativa pallina nella colonna ColGruppo
        Dim Cx, Cy As Integer
        ' Column is (N-1) mod 10 and row is (N-1)\10, counted from the group origin ColGruppo.
        ' E.g. 37 gives column 6 and row 3, so X = primaColonna + 6*traColonne and Y = ColGruppo +
        ' 3*traRighe. A number outside 1-60 matches no case, which leaves that coordinate at 0.
        Select Case N
            Case 1, 11, 21, 31, 41, 51
                Cx = NUDprimaColonnaVirada.Value
            Case 2, 12, 22, 32, 42, 52
                Cx = NUDprimaColonnaVirada.Value + NUDtraColonneVirada.Value
            Case 3, 13, 23, 33, 43, 53
                Cx = NUDprimaColonnaVirada.Value + NUDtraColonneVirada.Value * 2
            Case 4, 14, 24, 34, 44, 54
                Cx = NUDprimaColonnaVirada.Value + NUDtraColonneVirada.Value * 3
            Case 5, 15, 25, 35, 45, 55
                Cx = NUDprimaColonnaVirada.Value + NUDtraColonneVirada.Value * 4
            Case 6, 16, 26, 36, 46, 56
                Cx = NUDprimaColonnaVirada.Value + NUDtraColonneVirada.Value * 5
            Case 7, 17, 27, 37, 47, 57
                Cx = NUDprimaColonnaVirada.Value + NUDtraColonneVirada.Value * 6
            Case 8, 18, 28, 38, 48, 58
                Cx = NUDprimaColonnaVirada.Value + NUDtraColonneVirada.Value * 7
            Case 9, 19, 29, 39, 49, 59
                Cx = NUDprimaColonnaVirada.Value + NUDtraColonneVirada.Value * 8
            Case 10, 20, 30, 40, 50, 60
                Cx = NUDprimaColonnaVirada.Value + NUDtraColonneVirada.Value * 9
        End Select
        Select Case N
            Case 1 To 10
                Cy = ColGruppo
            Case 11 To 20
                Cy = ColGruppo + NUDtraRigheVirada.Value
            Case 21 To 30
                Cy = ColGruppo + NUDtraRigheVirada.Value * 2
            Case 31 To 40
                Cy = ColGruppo + NUDtraRigheVirada.Value * 3
            Case 41 To 50
                Cy = ColGruppo + NUDtraRigheVirada.Value * 4
            Case 51 To 60
                Cy = ColGruppo + NUDtraRigheVirada.Value * 5
        End Select
        Dim R As New Rectangle(Cx, Cy, TondoW, TondoH)
        Return R
    End Function
    ''' <summary>
    ''' 100 sits in the first column of the third cotas row, below the tens and units rows that the
    ''' digit marks use.
    ''' </summary>
    Function AssegnaRectCotasBolao100Virada() As Rectangle
        Dim X, Y As Integer
        X = NUDprimaColonnaVirada.Value
        Y = NUDcotasBolaoVirada.Value + NUDtraRigheVirada.Value * 2
        Dim R As New Rectangle(X, Y, TondoW, TondoH)
        Return R
    End Function
    ''' <summary>
    ''' Places digits the same way as AssegnaRectCotasBolaoN but with the Virada offsets; a units 0
    ''' lands in column 0 of the second row, so 10 marks column 0 in both rows.
    ''' </summary>
    Function AssegnaRectCotasBolaoNVirada(N As String, L As Byte) As Rectangle
        'rilevo i rettangoli delle palline se sono colonne di numeri normali(L=0)
        'oppure nella seconda lettera del numero (L=1)
        Dim k As Byte = Val(N)
        Dim X, Y As Single
        If L = 0 Then
            X = NUDprimaColonnaVirada.Value + NUDtraColonneVirada.Value * (k - 1)
            Y = NUDcotasBolaoVirada.Value
        Else
            X = NUDprimaColonnaVirada.Value + NUDtraColonneVirada.Value * k
            Y = NUDcotasBolaoVirada.Value + NUDtraRigheVirada.Value
        End If
        Dim R As New Rectangle(X, Y, TondoW, TondoH)
        Return R
    End Function
    ''' <summary>
    ''' Each decimal digit of Num is marked with its index as the position, a single digit with the
    ''' units position 1. Only one or two digits map to a position, so 100 has its own mark instead.
    ''' </summary>
    Sub StampaCotasBolaoVirada(Num As Byte, e As PrintPageEventArgs)
        If Num = 100 Then
            StampaSegno(e, AssegnaRectCotasBolao100Virada)
        Else
            Dim M As String
            Dim n2 As Integer
            M = Trim(Format(Num))
            n2 = M.Length
            For i As Byte = 0 To n2 - 1
                ' Num comes from NUDcotasVirada or from the test list; formatting it as text
                ' splits it into digits, e.g. 25 gives "2" with L=0 and "5" with L=1.
                StampaSegno(e, AssegnaRectCotasBolaoNVirada(M(i), If(n2 = 1, CByte(1), i)))
            Next
        End If
    End Sub
    ''' <summary>
    ''' Uses the same paging and grouping as the Virada routine with the Novo3V offsets, plus an
    ''' optional teimosinha mark and a two-line text block.
    ''' </summary>
    Sub PrintDocumentSistemaNovo3V(e As PrintPageEventArgs)
        Dim ProssimaRiga As Integer
        Dim PosInGruppo As Byte = 0
        Dim LunghColSkip As Byte
        Try
            For i As Integer = Inc To Inc + 2
                If i > ListaColonne.Count - 1 Then GoTo fine
                LunghColSkip = ListaColonne(i).Colonna.Length
                Select Case PosInGruppo
                    Case 0
                        ProssimaRiga = NUDprimaRigaNovo3V.Value
                    Case 1
                        ProssimaRiga = NUDsecondoGruppoNovo3V.Value
                    Case Else
                        ProssimaRiga = NUDterzoGruppoNovo3V.Value
                End Select
                PosInGruppo += 1
                For ii As Byte = 0 To ListaColonne(i).Colonna.Length - 1
                    Dim R As Rectangle = AssegnaRectNovo3V(ListaColonne(i).Colonna(ii), ProssimaRiga)
                    StampaSegno(e, R)
                Next
            Next
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            Exit Sub
        End Try
fine:   'Imprimo i pallini del numjogo e delle bollinature in configurazione iniziale
        ' The count mark is chosen from the length of the last entry placed, as on the Virada
        ' page.
        Dim A As Rectangle = AssegnaRectNumJogoNovo3V(LunghColSkip)
        StampaSegno(e, A)
        If CBattivaTeimosinhaNovo3V.Checked Then
            ' AssegnaRectTeimosinhaNovo3V places only 2, 4 and 8; any other value returned here
            ' leaves X at 0.
            Dim T As Byte = AssegnaTeimosinhaNovo3V()
            Dim B As Rectangle = AssegnaRectTeimosinhaNovo3V(T)
            StampaSegno(e, B)
        End If
        If CBativarCotasNovo3V.Checked Then StampaCotasBolaoNovo3V(NUDcotasNovo3V.Value, e)
        Using F As New Font("Arial", 16, FontStyle.Regular, GraphicsUnit.Pixel)
            ' The name goes on the base text line, and the slip number and StringaVolante text go
            ' 30 units lower, so the two lines don't overlap.
            If CbImprimirNomeJogoNovo3V.Checked Then e.Graphics.DrawString(NomeJogo, F, Brushes.Black, NUDprimaColonnaNovo3V.Value, NUDlinhaNomeArquivoNovo3V.Value)
            If CbImprimirNumVolanteNovo3V.Checked Or CbImprimirNumApostasNovo3V.Checked Then
                Dim S As String = ""
                If CbImprimirNumVolanteNovo3V.Checked Then S &= NumVol & " "
                If CbImprimirNumApostasNovo3V.Checked Then S &= " (" & StringaVolante(Inc) & ")"
                e.Graphics.DrawString(S, F, Brushes.Black, NUDprimaColonnaNovo3V.Value, NUDlinhaNomeArquivoNovo3V.Value + 30)
            End If
        End Using
        ' Same end test as the Virada page: stop when no entry remains after this page's three, or
        ' when the requested last page is reached.
        If Inc + 3 > ListaColonne.Count - 1 Or
            (e.PageSettings.PrinterSettings.PrintRange = Drawing.Printing.PrintRange.SomePages And e.PageSettings.PrinterSettings.ToPage = NumVol) Then
            e.HasMorePages = False
        Else
            e.HasMorePages = True
        End If
        NumVol += 1
        Inc += 3
    End Sub
    ''' <summary>
    ''' Novo3V calibration page with the same grid-edge numbers, count marks and cotas as the Virada
    ''' test, plus all three teimosinha positions and a placeholder on the second text line.
    ''' </summary>
    Sub PrintDocumentTestNovo3V(e As PrintPageEventArgs)
        Dim AppoggioVoli(2) As TipoCol
        Dim ListaNumeriTest() As Byte = {1, 2, 3, 4, 5, 6, 7, 8, 9, 10, 11, 20, 21, 30, 31, 40, 41, 50, 51, 52, 53, 54, 55, 56, 57, 58, 59, 60}
        AppoggioVoli(0).Col = ListaNumeriTest
        AppoggioVoli(1).Col = ListaNumeriTest
        AppoggioVoli(2).Col = ListaNumeriTest
        Dim ProssimaRiga As Integer = NUDprimaRigaNovo3V.Value
        For i As Byte = 0 To AppoggioVoli.Length - 1
            Select Case i
                Case 0
                    ProssimaRiga = NUDprimaRigaNovo3V.Value
                Case 1
                    ProssimaRiga = NUDsecondoGruppoNovo3V.Value
                Case 2
                    ProssimaRiga = NUDterzoGruppoNovo3V.Value
            End Select
            For ii As Byte = 0 To AppoggioVoli(i).Col.Length - 1
                Dim R As Rectangle = AssegnaRectNovo3V(AppoggioVoli(i).Col(ii), ProssimaRiga)
                StampaSegno(e, R)
            Next
        Next
        'Imprimo i pallini del numjogo e delle bollinature in configurazione iniziale
        Dim A As Rectangle = AssegnaRectNumJogoNovo3V(6)
        StampaSegno(e, A)
        Dim B As Rectangle = AssegnaRectNumJogoNovo3V(15)
        StampaSegno(e, B)
        ' 2, 4 and 8 are the only values AssegnaRectTeimosinhaNovo3V places, in columns 0, 2 and
        ' 4.
        Dim Teim() As Byte = {2, 4, 8}
        For i As Byte = 0 To Teim.Length - 1
            Dim C As Rectangle = AssegnaRectTeimosinhaNovo3V(Teim(i))
            StampaSegno(e, C)
        Next
        Dim cot() As Byte = {100, 10, 99}
        For i As Byte = 0 To cot.Length - 1
            StampaCotasBolaoNovo3V(cot(i), e)
        Next
        e.Graphics.DrawString("Volante test", New Font("Arial", 16, FontStyle.Regular, GraphicsUnit.Pixel), Brushes.Black, NUDprimaColonnaNovo3V.Value, NUDlinhaNomeArquivoNovo3V.Value)
        ' The placeholder sits on the second text line, 30 units below the first, where the slip
        ' number and StringaVolante text are printed.
        e.Graphics.DrawString("XXX-XXX", New Font("Arial", 16, FontStyle.Regular, GraphicsUnit.Pixel), Brushes.Black, NUDprimaColonnaNovo3V.Value, NUDlinhaNomeArquivoNovo3V.Value + 30)
    End Sub
    ''' <summary>
    ''' Also hides the teimosinha guide, which the Virada tab does not have.
    ''' </summary>
    Private Sub TabPageNovo3V_MouseMove(sender As Object, e As MouseEventArgs) Handles TabPageNovo3V.MouseMove
        PbPrimaRigaNovo3V.Visible = False
        PbSecondoGruppoNovo3V.Visible = False
        PbTerzoGruppoNovo3V.Visible = False
        PbNumeriNovo3V.Visible = False
        PbTraRigheNovo3V.Visible = False
        PbPrimaColonnaNovo3V.Visible = False
        PbTraColonneNovo3V.Visible = False
        PbCotasBolaoNovo3V.Visible = False
        PbLinhaNomeArquivoNovo3V.Visible = False
        PbTeimosinhaNovo3V.Visible = False
    End Sub
    Private Sub NUDprimaRigaNovo3V_MouseEntra(sender As Object, e As EventArgs)
        PbPrimaRigaNovo3V.Visible = True
    End Sub
    Private Sub PanelPrimaRigaNovo3V_MouseMove(sender As Object, e As MouseEventArgs) Handles PanelPrimaRigaNovo3V.MouseMove
        PbPrimaRigaNovo3V.Visible = True
    End Sub
    Private Sub NUDsecondoGruppoNovo3V_MouseEntra(sender As Object, e As EventArgs)
        PbSecondoGruppoNovo3V.Visible = True
    End Sub
    Private Sub PanelSecondoGruppoNovo3V_MouseMove(sender As Object, e As MouseEventArgs) Handles PanelSecondoGruppoNovo3V.MouseMove
        PbSecondoGruppoNovo3V.Visible = True
    End Sub
    Private Sub NUDTerzoGruppoNovo3V_MouseEntra(sender As Object, e As EventArgs)
        PbTerzoGruppoNovo3V.Visible = True
    End Sub
    Private Sub PanelTerzoGruppoNovo3V_MouseMove(sender As Object, e As MouseEventArgs) Handles PanelTerzoGruppoNovo3V.MouseMove
        PbTerzoGruppoNovo3V.Visible = True
    End Sub
    Private Sub NUDnumeriNovo3V_MouseEntra(sender As Object, e As EventArgs)
        PbNumeriNovo3V.Visible = True
    End Sub
    Private Sub PanelNumeriNovo3V_MouseMove(sender As Object, e As MouseEventArgs) Handles PanelNumeriNovo3V.MouseMove
        PbNumeriNovo3V.Visible = True
    End Sub
    Private Sub NUDteimosinhaNovo3V_MouseEntra(sender As Object, e As EventArgs)
        PbTeimosinhaNovo3V.Visible = True
    End Sub
    Private Sub PanelTeimosinhaNovo3V_MouseMove(sender As Object, e As MouseEventArgs) Handles PanelTeimosinhaNovo3V.MouseMove
        PbTeimosinhaNovo3V.Visible = True
    End Sub
    Private Sub NUDtraRigheNovo3V_MouseEntra(sender As Object, e As EventArgs)
        PbTraRigheNovo3V.Visible = True
    End Sub
    Private Sub PanelTraRigheNovo3V_MouseMove(sender As Object, e As MouseEventArgs) Handles PanelTraRigheNovo3V.MouseMove
        PbTraRigheNovo3V.Visible = True
    End Sub
    Private Sub NUDprimaColonnaNovo3V_MouseEntra(sender As Object, e As EventArgs)
        PbPrimaColonnaNovo3V.Visible = True
    End Sub
    Private Sub PanelPrimaColonnaNovo3V_MouseMove(sender As Object, e As MouseEventArgs) Handles PanelPrimaColonnaNovo3V.MouseMove
        PbPrimaColonnaNovo3V.Visible = True
    End Sub
    Private Sub NUDtraColonneNovo3V_MouseEntra(sender As Object, e As EventArgs)
        PbTraColonneNovo3V.Visible = True
    End Sub
    Private Sub PanelTraColonneNovo3V_MouseMove(sender As Object, e As MouseEventArgs) Handles PanelTraColonneNovo3V.MouseMove
        PbTraColonneNovo3V.Visible = True
    End Sub
    Private Sub NUDcotasBolaoNovo3V_MouseEntra(sender As Object, e As EventArgs)
        PbCotasBolaoNovo3V.Visible = True
    End Sub
    Private Sub PanelCotasBolaoNovo3V_MouseMove(sender As Object, e As MouseEventArgs) Handles PanelCotasBolaoNovo3V.MouseMove
        PbCotasBolaoNovo3V.Visible = True
    End Sub
    Private Sub PanelNomeArquivoNovo3V_MouseMove(sender As Object, e As MouseEventArgs) Handles PanelNomeArquivoNovo3V.MouseMove
        PbLinhaNomeArquivoNovo3V.Visible = True
    End Sub
    Private Sub NUDlinhaNomeArquivoNovo3V_MouseEntra(sender As Object, e As EventArgs)
        PbLinhaNomeArquivoNovo3V.Visible = True
    End Sub
    ''' <summary>
    ''' The teimosinha choices can be used only while the option is checked.
    ''' </summary>
    Private Sub CBattivaTeimosinhaNovo3V_CheckedChanged(sender As Object, e As EventArgs) Handles CBattivaTeimosinhaNovo3V.CheckedChanged
        PanelRBteimosinhaNovo3V.Enabled = CBattivaTeimosinhaNovo3V.Checked
    End Sub
    ''' <summary>
    ''' Like the Virada option, checking this clears only the Bolao and Old print options.
    ''' </summary>
    Private Sub CBimprimirNovo3V_CheckedChanged(sender As Object, e As EventArgs) Handles CBimprimirNovo3V.CheckedChanged
        If CBimprimirNovo3V.Checked Then
            CBimprimirBolao.Checked = False
            CBimprimirOld.Checked = False
        End If
    End Sub
    Private Sub CBativarCotasNovo3V_CheckedChanged(sender As Object, e As EventArgs) Handles CBativarCotasNovo3V.CheckedChanged
        PanelCotasNovo3V.Enabled = CBativarCotasNovo3V.Checked
    End Sub
    ''' <summary>
    ''' 2, 4 and 8 map to columns 0, 2 and 4 on the NUDteimosinhaNovo3V row; other values match no
    ''' case and keep X at 0.
    ''' </summary>
    Function AssegnaRectTeimosinhaNovo3V(N As Byte) As Rectangle
        Dim X, Y As Integer
        Dim NumTeimosinha As Byte = N
        Select Case NumTeimosinha
            Case 2
                X = NUDprimaColonnaNovo3V.Value
            Case 4
                X = NUDprimaColonnaNovo3V.Value + NUDtraColonneNovo3V.Value * 2
            Case 8
                X = NUDprimaColonnaNovo3V.Value + NUDtraColonneNovo3V.Value * 4
        End Select
        Y = NUDteimosinhaNovo3V.Value
        Dim R As New Rectangle(X, Y, TondoW, TondoH)
        Return R
    End Function
    ''' <summary>
    ''' Uses the same count-to-column rule as the Virada version: 6 gives column 0 and 15 gives
    ''' column 9.
    ''' </summary>
    Function AssegnaRectNumJogoNovo3V(N As Byte) As Rectangle
        Dim X, Y As Integer
        X = NUDprimaColonnaNovo3V.Value + NUDtraColonneNovo3V.Value * (N - 6)
        Y = NUDnumeriNovo3V.Value
        Dim R As New Rectangle(X, Y, TondoW, TondoH)
        Return R
    End Function
    ''' <summary>
    ''' Returns the fixed count 6, which maps to the first count column.
    ''' </summary>
    Function AssegnaNumJogoNovo3V() As Byte
        Return 6
    End Function
End Class
