' Draws the marks for two bet-slip layouts, Old and Bolao, onto printed pages, and wires up the
' form controls that position them. Each page handler takes the next columns from ListaColonne
' starting at Inc, turns every number into a rectangle through the matching AssegnaRect function,
' and passes it to StampaSegno. It then marks the game-number slot, the optional Teimosinha slot,
' cotas for Bolao and an optional caption line. Every position comes from NumericUpDown values on
' the form: first column, column spacing, row spacing and group origins. The Sistema handlers
' share Inc and NumVol across successive PrintPage events and advance them at the end of each
' sheet, so Inc must point at the first unprinted column before printing starts; the test handlers
' print a fixed calibration pattern instead.
Imports System.Convert
Imports System.Drawing.Printing

Partial Public Class ImprimirVolantes
    Inherits System.Windows.Forms.Form

#Region "Stampa Old"
    ''' <summary>
    ''' Prints one Old sheet with up to three columns, ListaColonne(Inc) to ListaColonne(Inc + 2),
    ''' one per vertical group. It is called once per PrintPage event and relies on the Inc and
    ''' NumVol values left by the previous call.
    ''' </summary>
    Sub PrintDocumentSistemaOld(ByVal e As PrintPageEventArgs)
        Dim X As Integer
        ' RowCorrente picks the group origin and advances only when a column is actually printed.
        ' On a final sheet with one or two columns left, the upper groups are filled and the rest
        ' stay blank.
        Dim RowCorrente As Byte = 0
        ' Ends as the length of the last column printed on this sheet. The game-number mark below
        ' uses it, so with mixed lengths only the last column decides that mark.
        Dim LenCorrente As Byte
        Dim Rect As Rectangle

        ' Any exception while laying out the columns, such as a length over 255 failing CByte, is
        ' shown to the user. The page then ends early without setting HasMorePages or advancing
        ' Inc and NumVol.
        Try
            ' On the last sheet Cont can run past the end of the list, and the guard below skips
            ' those indexes.
            For Cont As Integer = Inc To Inc + 2
                If Cont <= ListaColonne.Count - 1 Then
                    LenCorrente = CByte(ListaColonne(Cont).Colonna.Length)
                    Select Case RowCorrente
                        Case 0
                            ' The three group origins are vertical positions. Each becomes the
                            ' ColGruppo argument of AssegnaRectOld, which uses it as the top row
                            ' of a 10 by 6 grid.
                            X = CInt(NUDprimaRigaOld.Value)
                        Case 1
                            X = CInt(NUDsecondoGruppoOld.Value)
                        Case 2
                            X = CInt(NUDterzoGruppoOld.Value)
                    End Select
                    RowCorrente += 1

                    For i As Byte = 0 To ListaColonne(Cont).Colonna.Length - 1
                        ' Every number of the column gets its own mark, and AssegnaRectOld maps
                        ' the number to a grid cell.
                        Rect = AssegnaRectOld(ListaColonne(Cont).Colonna(i), X)
                        StampaSegno(e, Rect)
                    Next
                End If

            Next
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            Exit Sub
        End Try

        '************Numeri Jogo
        Rect = AssegnaRectNumJogoOld(LenCorrente)
        ' The game-number rectangle was just computed from LenCorrente. For example, a last column
        ' of 8 numbers gives slot 8 - 6 = 2, which is two spacings right of the first column.
        StampaSegno(e, Rect)

        '*************************Teimosinha
        If CBattivaTeimosinhaOld.Checked Then
            ' Only done when the Teimosinha box is checked. The radio buttons give 2, 4 or 8,
            ' which AssegnaRectTeimosinhaOld turns into slot 0, 2 or 4.
            Dim NNumeppe As Byte = AssegnaTeimosinhaOld()
            Rect = AssegnaRectTeimosinhaOld(NNumeppe)
            StampaSegno(e, Rect)
        End If

        '**************************NomeVolante
        If CbImprimirNomeJogoOld.Checked Or CbImprimirNumVolanteOld.Checked Or CbImprimirNumApostasOld.Checked Then
            ' The caption is built in a fixed order: name, then sheet number, then the text from
            ' StringaVolante(Inc). Inc still points at this sheet's first column because it is
            ' advanced only at the end.
            Dim Nf As String = ""
            If CbImprimirNomeJogoOld.Checked Then Nf &= NomeJogo & " - "
            If CbImprimirNumVolanteOld.Checked Then Nf &= NumVol & " "
            If CbImprimirNumApostasOld.Checked Then Nf &= " (" & StringaVolante(Inc) & ")"
            ' Using disposes the font after each sheet. The caption is drawn at the first-column X
            ' and the caption-line Y taken from the form.
            Using Fnt As New Font("Arial", 16, FontStyle.Regular, GraphicsUnit.Pixel)
                e.Graphics.DrawString(Nf, Fnt, Brushes.Black, NUDprimaColonnaOld.Value, NUDlinhaNomeArquivoOld.Value)
            End Using
        End If

        ' Stops when no column lies past the three just printed, or when a page range was chosen
        ' and this sheet is its last. Example with 7 columns: Inc 0 gives 3 > 6 false, and Inc 3
        ' gives 6 > 6 false; Inc 6 then prints column 6 alone and 9 > 6 ends the job. NumVol is
        ' compared before its increment, so here it must equal the current sheet's number.
        If Inc + 3 > ListaColonne.Count - 1 Or (e.PageSettings.PrinterSettings.PrintRange = PrintRange.SomePages And e.PageSettings.PrinterSettings.ToPage = NumVol) Then
            e.HasMorePages = False
        Else
            e.HasMorePages = True
        End If
        ' Advancing after the check leaves NumVol and Inc pointing at the next sheet for the
        ' following PrintPage event.
        NumVol += 1
        Inc += 3
    End Sub

    ''' <summary>
    ''' Prints a calibration sheet for the Old layout from fixed data, without touching Inc, NumVol
    ''' or HasMorePages.
    ''' </summary>
    Sub PrintDocumentTestOld(ByVal e As PrintPageEventArgs)
        Dim ColS(2) As TipoCol
        ' These numbers are the whole first row 1 to 10, the first and last cell of each middle
        ' row, and the whole last row 51 to 60. Each group therefore shows the outline of its 10
        ' by 6 grid.
        Dim ElemSis As Byte() = {1, 2, 3, 4, 5, 6, 7, 8, 9, 10, 11, 20, 21, 30, 31, 40, 41, 50, 51, 52, 53, 54, 55, 56, 57, 58, 59, 60}
        ColS(0).Col = ElemSis
        ColS(1).Col = ElemSis
        ColS(2).Col = ElemSis

        Dim X As Integer = CInt(NUDprimaRigaOld.Value)
        ' Uses the same group origins as the real print, so the outlines show where real marks
        ' would fall.
        For i As Byte = 0 To ColS.Length - 1
            Select Case i
                Case 0
                    X = CInt(NUDprimaRigaOld.Value)
                Case 1
                    X = CInt(NUDsecondoGruppoOld.Value)
                Case 2
                    X = CInt(NUDterzoGruppoOld.Value)
            End Select

            For ii As Byte = 0 To ColS(i).Col.Length - 1
                Dim Rect As Rectangle = AssegnaRectOld(ColS(i).Col(ii), X)
                StampaSegno(e, Rect)
            Next
        Next

        '**************************NumeroJOgo
        Dim RectNJ As Rectangle = AssegnaRectNumJogoOld(6)
        ' Game-number values 6 and 15 land on the first and tenth slot (offsets of 0 and 9
        ' spacings), marking both ends of that row.
        StampaSegno(e, RectNJ)

        Dim RectNJ2 As Rectangle = AssegnaRectNumJogoOld(15)
        StampaSegno(e, RectNJ2)

        '***********Teimosinha
        Dim Teime As Byte() = {2, 4, 8}
        ' All three Teimosinha positions are marked at once, giving slots 0, 2 and 4.
        For i As Byte = 0 To Teime.Length - 1
            Dim RectTe As Rectangle = AssegnaRectTeimosinhaOld(Teime(i))
            StampaSegno(e, RectTe)
        Next

        '***********NomeVolante
        e.Graphics.DrawString("Volante test", New Font("Arial", 16, FontStyle.Regular, GraphicsUnit.Pixel), Brushes.Black, NUDprimaColonnaOld.Value, NUDlinhaNomeArquivoOld.Value)
    End Sub

    ''' <summary>
    ''' Moving over the bare tab page hides every Pb helper, and the panel handlers below show one
    ''' again. A helper therefore stays visible from when the pointer enters its panel until the
    ''' pointer returns to the tab page.
    ''' </summary>
    Private Sub TabPageV3_MouseMove(sender As Object, e As MouseEventArgs) Handles TabPageV3.MouseMove
        PbPrimaRigaOld.Visible = False
        PbSecondoGruppoOld.Visible = False
        PbTerzoGruppoOld.Visible = False
        PbNumeriOld.Visible = False
        PbTeimosinhaOld.Visible = False
        PbTraRigheOld.Visible = False
        PbPrimaColonnaOld.Visible = False
        PbTraColonneOld.Visible = False
        PbLinhaNomeArquivoOld.Visible = False
    End Sub

    ''' <summary>
    ''' Has no Handles clause; when attached to an event it shows the same helper as the matching
    ''' panel handler.
    ''' </summary>
    Private Sub NUDprimaRigaOld_MouseEntra(sender As Object, e As EventArgs)
        PbPrimaRigaOld.Visible = True
    End Sub

    Private Sub PanelPrimaRigaOld_MouseMove(sender As Object, e As MouseEventArgs) Handles PanelPrimaRigaOld.MouseMove
        PbPrimaRigaOld.Visible = True
    End Sub

    Private Sub NUDsecondoGruppoOld_MouseEntra(sender As Object, e As EventArgs)
        PbSecondoGruppoOld.Visible = True
    End Sub

    Private Sub PanelSecondoGruppoOld_MouseMove(sender As Object, e As MouseEventArgs) Handles PanelSecondoGruppoOld.MouseMove
        PbSecondoGruppoOld.Visible = True
    End Sub

    Private Sub NUDTerzoGruppoOld_MouseEntra(sender As Object, e As EventArgs)
        PbTerzoGruppoOld.Visible = True
    End Sub

    Private Sub PanelTerzoGruppoOld_MouseMove(sender As Object, e As MouseEventArgs) Handles PanelTerzoGruppoOld.MouseMove
        PbTerzoGruppoOld.Visible = True
    End Sub

    Private Sub NUDnumeriOld_MouseEntra(sender As Object, e As EventArgs)
        PbNumeriOld.Visible = True
    End Sub

    Private Sub PanelNumeriOld_MouseMove(sender As Object, e As MouseEventArgs) Handles PanelNumeriOld.MouseMove
        PbNumeriOld.Visible = True
    End Sub

    Private Sub NUDteimosinhaOLd_MouseEntra(sender As Object, e As EventArgs)
        PbTeimosinhaOld.Visible = True
    End Sub

    Private Sub PanelTeimosinhaOld_MouseMove(sender As Object, e As MouseEventArgs) Handles PanelTeimosinhaOld.MouseMove
        PbTeimosinhaOld.Visible = True
    End Sub

    Private Sub NUDtraRigheOld_MouseEntra(sender As Object, e As EventArgs)
        PbTraRigheOld.Visible = True
    End Sub

    Private Sub PanelTraRigheOld_MouseMove(sender As Object, e As MouseEventArgs) Handles PanelTraRigheOld.MouseMove
        PbTraRigheOld.Visible = True
    End Sub

    Private Sub PanelPrimaColonnaOld_MouseMove(sender As Object, e As MouseEventArgs) Handles PanelPrimaColonnaOld.MouseMove
        PbPrimaColonnaOld.Visible = True
    End Sub

    Private Sub NUDprimaColonnaOld_MouseEntra(sender As Object, e As EventArgs)
        PbPrimaColonnaOld.Visible = True
    End Sub

    Private Sub NUDtraColonneOld_MouseEntra(sender As Object, e As EventArgs)
        PbTraColonneOld.Visible = True
    End Sub

    Private Sub PanelTraColonneOld_MouseMove(sender As Object, e As MouseEventArgs) Handles PanelTraColonneOld.MouseMove
        PbTraColonneOld.Visible = True
    End Sub

    Private Sub PanelNomeArquivoOld_MouseMove(sender As Object, e As MouseEventArgs) Handles PanelNomeArquivoOld.MouseMove
        PbLinhaNomeArquivoOld.Visible = True
    End Sub

    Private Sub NUDlinhaNomeArquivoOld_MouseEntra(sender As Object, e As EventArgs)
        PbLinhaNomeArquivoOld.Visible = True
    End Sub

    ''' <summary>
    ''' The 2, 4 and 8 radio buttons can only be changed while Teimosinha is on.
    ''' </summary>
    Private Sub CBattivaTeimosinhaOld_CheckedChanged(sender As Object, e As EventArgs) Handles CBattivaTeimosinhaOld.CheckedChanged
        PanelRBteimosinhaOld.Enabled = CBattivaTeimosinhaOld.Checked
    End Sub

    ''' <summary>
    ''' Checking one print choice clears the other two. Unchecking does nothing, so clearing
    ''' CBimprimirBolao does not feed back here through its own handler.
    ''' </summary>
    Private Sub CBimprimirOld_CheckedChanged(sender As Object, e As EventArgs) Handles CBimprimirOld.CheckedChanged
        If CBimprimirOld.Checked Then
            CBimprimirBolao.Checked = False
            CBimprimirVirada.Checked = False
        End If
    End Sub
    ''' <summary>
    ''' Maps 2, 4 or 8 to slot 0, 2 or 4 on the Teimosinha row; for example, 4 gives first column +
    ''' 2 × column spacing. Any other value matches no case and leaves Col at 0, the page's left
    ''' edge.
    ''' </summary>
    Public Function AssegnaRectTeimosinhaOld(ByVal N As Byte) As Rectangle
        Dim Col As Integer
        Select Case N
            Case 2
                Col = CInt(NUDprimaColonnaOld.Value)
            Case 4
                Col = CInt(NUDprimaColonnaOld.Value + NUDtraColonneOld.Value * 2)
            Case 8
                Col = CInt(NUDprimaColonnaOld.Value + NUDtraColonneOld.Value * 4)
        End Select
        Dim Rect As New Rectangle(Col, CInt(NUDteimosinhaOld.Value), TondoW, TondoH)
        Return Rect
    End Function
    ''' <summary>
    ''' The slot is N - 6 spacings right of the first column, on the game-number row. For example, N
    ''' = 6 gives the first column and N = 10 gives four spacings.
    ''' </summary>
    Public Function AssegnaRectNumJogoOld(ByVal N As Byte) As Rectangle
        Dim Col As Integer
        Col = CInt(NUDprimaColonnaOld.Value + NUDtraColonneOld.Value * (N - 6))
        Dim Rect As New Rectangle(Col, CInt(NUDnumeriOld.Value), TondoW, TondoH)
        Return Rect
    End Function
    ''' <summary>
    ''' Constant 6, the value that AssegnaRectNumJogoOld places on the first slot.
    ''' </summary>
    Public Function AssegnaNumJogoOld() As Byte
        Return 6
    End Function
    ''' <summary>
    ''' Converts a number from 1 to 60 into a cell of a 10 by 6 grid anchored at the first column
    ''' and at ColGruppo. The first Select picks the column from the last digit, with 10, 20 and so
    ''' on in the tenth column; the second picks the row by tens. Example: 23 gives first column + 2
    ''' column spacings and ColGruppo + 2 row spacings. A number outside 1 to 60 matches no case, so
    ''' Col and Row stay 0.
    ''' </summary>
    Public Function AssegnaRectOld(ByVal N As Byte, ByVal ColGruppo As Integer) As Rectangle
        Dim Col, Row As Integer

        Select Case N
            Case 1, 11, 21, 31, 41, 51
                Col = CInt(NUDprimaColonnaOld.Value)
            Case 2, 12, 22, 32, 42, 52
                Col = CInt(NUDprimaColonnaOld.Value + NUDtraColonneOld.Value)
            Case 3, 13, 23, 33, 43, 53
                Col = CInt(NUDprimaColonnaOld.Value + NUDtraColonneOld.Value * 2)
            Case 4, 14, 24, 34, 44, 54
                Col = CInt(NUDprimaColonnaOld.Value + NUDtraColonneOld.Value * 3)
            Case 5, 15, 25, 35, 45, 55
                Col = CInt(NUDprimaColonnaOld.Value + NUDtraColonneOld.Value * 4)
            Case 6, 16, 26, 36, 46, 56
                Col = CInt(NUDprimaColonnaOld.Value + NUDtraColonneOld.Value * 5)
            Case 7, 17, 27, 37, 47, 57
                Col = CInt(NUDprimaColonnaOld.Value + NUDtraColonneOld.Value * 6)
            Case 8, 18, 28, 38, 48, 58
                Col = CInt(NUDprimaColonnaOld.Value + NUDtraColonneOld.Value * 7)
            Case 9, 19, 29, 39, 49, 59
                Col = CInt(NUDprimaColonnaOld.Value + NUDtraColonneOld.Value * 8)
            Case 10, 20, 30, 40, 50, 60
                Col = CInt(NUDprimaColonnaOld.Value + NUDtraColonneOld.Value * 9)
        End Select

        ' ColGruppo is used here as a vertical position, and the ranges add 0 to 5 row spacings to
        ' it.
        Select Case N
            Case 1 To 10
                Row = ColGruppo
            Case 11 To 20
                Row = CInt(ColGruppo + NUDtraRigheOld.Value)
            Case 21 To 30
                Row = CInt(ColGruppo + NUDtraRigheOld.Value * 2)
            Case 31 To 40
                Row = CInt(ColGruppo + NUDtraRigheOld.Value * 3)
            Case 41 To 50
                Row = CInt(ColGruppo + NUDtraRigheOld.Value * 4)
            Case 51 To 60
                Row = CInt(ColGruppo + NUDtraRigheOld.Value * 5)
        End Select
        Dim Rect As New Rectangle(Col, Row, TondoW, TondoH)

        Return Rect
    End Function
    ''' <summary>
    ''' Returns 2, 4 or 8 from the first checked radio button, or 0 when none is checked.
    ''' </summary>
    Function AssegnaTeimosinhaOld() As Byte
        Dim NOot As Byte
        If RB2ConcursosOld.Checked Then
            NOot = 2
        ElseIf RB4concursosOld.Checked Then
            NOot = 4
        ElseIf RB8concursosOld.Checked Then
            NOot = 8
        End If
        Return NOot
    End Function
#End Region
#Region "Stampa Bolao"
    ''' <summary>
    ''' Same flow as PrintDocumentSistemaOld, but with two groups per sheet, an extra cotas step and
    ''' the Bolao controls. It also carries Inc and NumVol from one PrintPage call to the next.
    ''' </summary>
    Sub PrintDocumentSistemaBolao(ByVal e As PrintPageEventArgs)
        Dim X As Integer
        Dim RowCorrente As Byte = 0
        Dim LenCorrente As Byte
        Dim Rect As Rectangle

        Try
            ' Prints two columns per sheet, ListaColonne(Inc) and ListaColonne(Inc + 1); if the
            ' second column is missing, the lower group stays empty.
            For Cont As Integer = Inc To Inc + 1
                If Cont <= ListaColonne.Count - 1 Then
                    LenCorrente = CByte(ListaColonne(Cont).Colonna.Length)
                    Select Case RowCorrente
                        Case 0
                            X = CInt(NUDprimaRigaBolao.Value)
                        Case 1
                            X = CInt(NUDsecondoGruppoBolao.Value)
                    End Select
                    RowCorrente += 1

                    For i As Byte = 0 To ListaColonne(Cont).Colonna.Length - 1
                        Rect = AssegnaRectBolao(ListaColonne(Cont).Colonna(i), X)
                        StampaSegno(e, Rect)
                    Next
                End If

            Next
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            Exit Sub
        End Try

        '************Numeri Jogo
        Rect = AssegnaRectNumJogoBolao(LenCorrente)
        ' As in the Old layout, the game-number slot comes from the length of the last column
        ' printed.
        StampaSegno(e, Rect)

        '*************************Teimosinha
        If CBattivaTeimosinhaBolao.Checked Then
            Dim NNumeppe As Byte = AssegnaTeimosinhaBolao()
            Rect = AssegnaRectTeimosinhaBolao(NNumeppe)
            StampaSegno(e, Rect)
        End If

        '*************************Cotas
        If CBativarCotas.Checked Then
            ' Cotas are printed only when enabled. The NUDcotas value is narrowed with CByte, so
            ' values above 255 throw, and this call sits outside the Try block, so this method
            ' does not catch its exceptions.
            StampaCotasBolao(CByte(NUDcotas.Value), e)
        End If


        '**************************NomeVolante
        If CbImprimirNomeJogoBolao.Checked Or CbImprimirNumVolanteBolao.Checked Or CbImprimirNumApostasBolao.Checked Then
            Dim Nf As String = ""
            If CbImprimirNomeJogoBolao.Checked Then Nf &= NomeJogo & " - "
            If CbImprimirNumVolanteBolao.Checked Then Nf &= NumVol & " "
            If CbImprimirNumApostasBolao.Checked Then Nf &= " (" & StringaVolante(Inc) & ")"
            Using Fnt As New Font("Arial", 16, FontStyle.Regular, GraphicsUnit.Pixel)
                e.Graphics.DrawString(Nf, Fnt, Brushes.Black, NUDprimaColonnaBolao.Value, NUDlinhaNomeArquivoBolao.Value)
            End Using
        End If

        ' Same end rule with a step of 2. With 3 columns, Inc 0 gives 2 > 2 false, then Inc 2
        ' prints column 2 alone and 4 > 2 stops. A chosen page range also stops at ToPage.
        If Inc + 2 > ListaColonne.Count - 1 Or (e.PageSettings.PrinterSettings.PrintRange = PrintRange.SomePages And e.PageSettings.PrinterSettings.ToPage = NumVol) Then
            e.HasMorePages = False
        Else
            e.HasMorePages = True
        End If

        ' Both counters move on only after the sheet is finished, so the caption above still used
        ' the current Inc.
        NumVol += 1
        Inc += 2
    End Sub

    ''' <summary>
    ''' Calibration sheet for Bolao: the grid outline in both groups, both ends of the game-number
    ''' row, every Teimosinha slot and three cotas values.
    ''' </summary>
    Sub PrintDocumentTestBolao(ByVal e As PrintPageEventArgs)
        Dim ColS(1) As TipoCol
        ' Same outline pattern as the Old test: full first and last rows plus the edge cells of
        ' each middle row.
        Dim ElemSis As Byte() = {1, 2, 3, 4, 5, 6, 7, 8, 9, 10, 11, 20, 21, 30, 31, 40, 41, 50, 51, 52, 53, 54, 55, 56, 57, 58, 59, 60}
        ColS(0).Col = ElemSis
        ColS(1).Col = ElemSis
        Dim X As Integer

        For i As Byte = 0 To ColS.Length - 1
            Select Case i
                Case 0
                    X = CInt(NUDprimaRigaBolao.Value)
                Case 1
                    X = CInt(NUDsecondoGruppoBolao.Value)
            End Select

            For ii As Byte = 0 To ColS(i).Col.Length - 1
                Dim Rect As Rectangle = AssegnaRectBolao(ColS(i).Col(ii), X)
                StampaSegno(e, Rect)
            Next
        Next

        '**************************NumeroJOgo
        Dim RectNJ As Rectangle = AssegnaRectNumJogoBolao(6)
        StampaSegno(e, RectNJ)

        Dim RectNJ2 As Rectangle = AssegnaRectNumJogoBolao(15)
        StampaSegno(e, RectNJ2)

        '***********Teimosinha
        Dim Teime As Byte() = {2, 4, 8}
        For i As Byte = 0 To Teime.Length - 1
            Dim RectTe As Rectangle = AssegnaRectTeimosinhaBolao(Teime(i))
            StampaSegno(e, RectTe)
        Next

        '**************Cotas
        Dim Cotas As Byte() = {100, 10, 99}
        ' Cotas 100, 10 and 99 are each passed to StampaCotasBolao in turn, all on this one sheet.
        For i As Byte = 0 To Cotas.Length - 1
            StampaCotasBolao(Cotas(i), e)
        Next


        '***********NomeVolante
        e.Graphics.DrawString("Volante test", New Font("Arial", 16, FontStyle.Regular, GraphicsUnit.Pixel), Brushes.Black, NUDprimaColonnaBolao.Value, NUDlinhaNomeArquivoBolao.Value)
    End Sub


    ''' <summary>
    ''' Hides every Bolao helper, including the cotas one that the Old tab does not have; the
    ''' handlers below show each one again for its setting.
    ''' </summary>
    Private Sub TabPageV2_MouseMove(sender As Object, e As MouseEventArgs) Handles TabPageV2.MouseMove
        PbPrimaRigaBolao.Visible = False
        PbSecondoGruppoBolao.Visible = False
        PbCotasBolao.Visible = False
        PbNumeriBolao.Visible = False
        PbTeimosinhaBolao.Visible = False
        PbTraRigheBolao.Visible = False
        PbPrimaColonnaBolao.Visible = False
        PbTraColonneBolao.Visible = False
        PbLinhaNomeArquivoBolao.Visible = False
    End Sub

    Private Sub NUDprimaRigaBolao_MouseEntra(sender As Object, e As EventArgs)
        PbPrimaRigaBolao.Visible = True
    End Sub

    Private Sub PanelPrimaRigaBolao_MouseMove(sender As Object, e As MouseEventArgs) Handles PanelPrimaRigaBolao.MouseMove
        PbPrimaRigaBolao.Visible = True
    End Sub

    Private Sub NUDsecondoGruppoBolao_MouseEntra(sender As Object, e As EventArgs)
        PbSecondoGruppoBolao.Visible = True
    End Sub

    Private Sub PanelSecondoGruppoBolao_MouseMove(sender As Object, e As MouseEventArgs) Handles PanelSecondoGruppoBolao.MouseMove
        PbSecondoGruppoBolao.Visible = True
    End Sub


    ''' <summary>
    ''' Has no Handles clause; when attached to an event it shows the cotas helper, like the panel
    ''' handler.
    ''' </summary>
    Private Sub NUDcotasBolao_MouseEntra(sender As Object, e As EventArgs)
        PbCotasBolao.Visible = True
    End Sub

    Private Sub PanelCotasBolao_MouseMove(sender As Object, e As MouseEventArgs) Handles PanelCotasBolao.MouseMove
        PbCotasBolao.Visible = True
    End Sub

    Private Sub NUDnumeriBolao_MouseEntra(sender As Object, e As EventArgs)
        PbNumeriBolao.Visible = True
    End Sub

    Private Sub PanelNumeriBolao_MouseMove(sender As Object, e As MouseEventArgs) Handles PanelNumeriBolao.MouseMove
        PbNumeriBolao.Visible = True
    End Sub

    Private Sub NUDteimosinhaBolao_MouseEntra(sender As Object, e As EventArgs)
        PbTeimosinhaBolao.Visible = True
    End Sub

    Private Sub PanelTeimosinhaBolao_MouseMove(sender As Object, e As MouseEventArgs) Handles PanelTeimosinhaBolao.MouseMove
        PbTeimosinhaBolao.Visible = True
    End Sub

    Private Sub NUDtraRigheBolao_MouseEntra(sender As Object, e As EventArgs)
        PbTraRigheBolao.Visible = True
    End Sub

    Private Sub PanelTraRigheBolao_MouseMove(sender As Object, e As MouseEventArgs) Handles PanelTraRigheBolao.MouseMove
        PbTraRigheBolao.Visible = True
    End Sub

    Private Sub NUDprimaColonnaBolao_MouseEntra(sender As Object, e As EventArgs)
        PbPrimaColonnaBolao.Visible = True
    End Sub

    Private Sub PanelPrimaColonnaBolao_MouseMove(sender As Object, e As MouseEventArgs) Handles PanelPrimaColonnaBolao.MouseMove
        PbPrimaColonnaBolao.Visible = True
    End Sub

    Private Sub NUDtraColonneBolao_MouseEntra(sender As Object, e As EventArgs)
        PbTraColonneBolao.Visible = True
    End Sub

    Private Sub PanelTraColonneBolao_MouseMove(sender As Object, e As MouseEventArgs) Handles PanelTraColonneBoalo.MouseMove
        PbTraColonneBolao.Visible = True
    End Sub


    Private Sub PanelNomeArquivoBolao_MouseMove(sender As Object, e As MouseEventArgs) Handles PanelNomeArquivoBolao.MouseMove
        PbLinhaNomeArquivoBolao.Visible = True
    End Sub

    Private Sub NUDlinhaNomeArquivoBolao_MouseEntra(sender As Object, e As EventArgs)
        PbLinhaNomeArquivoBolao.Visible = True
    End Sub


    Private Sub CBattivaTeimosinhaBolao_CheckedChanged(sender As Object, e As EventArgs) Handles CBattivaTeimosinhaBolao.CheckedChanged
        PanelRBteimosinhaBolao.Enabled = CBattivaTeimosinhaBolao.Checked
    End Sub


    ''' <summary>
    ''' Same mutual exclusion as CBimprimirOld_CheckedChanged, seen from the Bolao box; it acts only
    ''' when the box becomes checked.
    ''' </summary>
    Private Sub CBimprimirBolao_CheckedChanged(sender As Object, e As EventArgs) Handles CBimprimirBolao.CheckedChanged
        If CBimprimirBolao.Checked Then
            CBimprimirOld.Checked = False
            CBimprimirVirada.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' The cotas controls can only be edited while cotas are on.
    ''' </summary>
    Private Sub CBativarCotas_CheckedChanged(sender As Object, e As EventArgs) Handles CBativarCotas.CheckedChanged
        PanelCotas.Enabled = CBativarCotas.Checked
    End Sub

    ''' <summary>
    ''' Bolao copy of AssegnaRectTeimosinhaOld: 2, 4 and 8 map to slots 0, 2 and 4 on the
    ''' NUDteimosinhaBolao row, and any other value gives X = 0.
    ''' </summary>
    Public Function AssegnaRectTeimosinhaBolao(ByVal N As Byte) As Rectangle
        Dim Col As Integer
        Select Case N
            Case 2
                Col = CInt(NUDprimaColonnaBolao.Value)
            Case 4
                Col = CInt(NUDprimaColonnaBolao.Value + NUDtraColonneBolao.Value * 2)
            Case 8
                Col = CInt(NUDprimaColonnaBolao.Value + NUDtraColonneBolao.Value * 4)
        End Select
        Dim Rect As New Rectangle(Col, CInt(NUDteimosinhaBolao.Value), TondoW, TondoH)
        Return Rect
    End Function
    ''' <summary>
    ''' Slot N - 6 on the Bolao game-number row; for example, 15 gives nine spacings right of the
    ''' first column.
    ''' </summary>
    Public Function AssegnaRectNumJogoBolao(ByVal N As Byte) As Rectangle
        Dim Col As Integer
        Col = CInt(NUDprimaColonnaBolao.Value + NUDtraColonneBolao.Value * (N - 6))
        Dim Rect As New Rectangle(Col, CInt(NUDnumeriBolao.Value), TondoW, TondoH)
        Return Rect
    End Function
    Public Function AssegnaNumJogoBolao() As Byte
        Return 6
    End Function
    ''' <summary>
    ''' Same 10 by 6 grid rule as AssegnaRectOld, using the Bolao spacing. For example, 60 falls in
    ''' the tenth column and sixth row: first column + 9 column spacings and ColGruppo + 5 row
    ''' spacings.
    ''' </summary>
    Public Function AssegnaRectBolao(ByVal N As Byte, ByVal ColGruppo As Integer) As Rectangle
        Dim Col, Row As Integer

        Select Case N
            Case 1, 11, 21, 31, 41, 51
                Col = CInt(NUDprimaColonnaBolao.Value)
            Case 2, 12, 22, 32, 42, 52
                Col = CInt(NUDprimaColonnaBolao.Value + NUDtraColonneBolao.Value)
            Case 3, 13, 23, 33, 43, 53
                Col = CInt(NUDprimaColonnaBolao.Value + NUDtraColonneBolao.Value * 2)
            Case 4, 14, 24, 34, 44, 54
                Col = CInt(NUDprimaColonnaBolao.Value + NUDtraColonneBolao.Value * 3)
            Case 5, 15, 25, 35, 45, 55
                Col = CInt(NUDprimaColonnaBolao.Value + NUDtraColonneBolao.Value * 4)
            Case 6, 16, 26, 36, 46, 56
                Col = CInt(NUDprimaColonnaBolao.Value + NUDtraColonneBolao.Value * 5)
            Case 7, 17, 27, 37, 47, 57
                Col = CInt(NUDprimaColonnaBolao.Value + NUDtraColonneBolao.Value * 6)
            Case 8, 18, 28, 38, 48, 58
                Col = CInt(NUDprimaColonnaBolao.Value + NUDtraColonneBolao.Value * 7)
            Case 9, 19, 29, 39, 49, 59
                Col = CInt(NUDprimaColonnaBolao.Value + NUDtraColonneBolao.Value * 8)
            Case 10, 20, 30, 40, 50, 60
                Col = CInt(NUDprimaColonnaBolao.Value + NUDtraColonneBolao.Value * 9)
        End Select

        Select Case N
            Case 1 To 10
                Row = ColGruppo
            Case 11 To 20
                Row = CInt(ColGruppo + NUDtraRigheBolao.Value)
            Case 21 To 30
                Row = CInt(ColGruppo + NUDtraRigheBolao.Value * 2)
            Case 31 To 40
                Row = CInt(ColGruppo + NUDtraRigheBolao.Value * 3)
            Case 41 To 50
                Row = CInt(ColGruppo + NUDtraRigheBolao.Value * 4)
            Case 51 To 60
                Row = CInt(ColGruppo + NUDtraRigheBolao.Value * 5)
        End Select
        Dim Rect As New Rectangle(Col, Row, TondoW, TondoH)

        Return Rect
    End Function
    ''' <summary>
    ''' Returns 2, 4 or 8 from the Bolao radio buttons, or 0 if none is checked.
    ''' </summary>
    Function AssegnaTeimosinhaBolao() As Byte
        Dim NOot As Byte
        If RB2ConcursosBolao.Checked Then
            NOot = 2
        ElseIf RB4concursosBolao.Checked Then
            NOot = 4
        ElseIf RB8concursosBolao.Checked Then
            NOot = 8
        End If
        Return NOot
    End Function
    ''' <summary>
    ''' Returns a rectangle at the first column, two row spacings below the NUDcotasBolao position;
    ''' the result does not depend on any cotas value.
    ''' </summary>
    Public Function AssegnaRectCotasBolao100() As Rectangle
        Dim Col, Row As Integer
        Col = CInt(NUDprimaColonnaBolao.Value)
        Row = CInt(NUDcotasBolao.Value + NUDtraRigheBolao.Value * 2)
        Dim Rect As New Rectangle(Col, Row, TondoW, TondoH)
        Return Rect
    End Function

#End Region

End Class
