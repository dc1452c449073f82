' Draws bet slips onto an A4 print page: a fixed test pattern for alignment, and the real slips
' built from the bets in ListaColonne, up to three bet columns per slip. DisegnaVolantesSistemaVir
' runs once per PrintPage event. It lays the slips out two per row, takes the next three bets for
' each slip and passes them to DisegnaSistemaVir, which fills the mark for each number and prints
' the optional slip number, game name and bet texts. Form fields carry the state between calls:
' IncApostaVir and IncVolanteVir count the bets and slips already used, NumeroPaginaVir counts
' pages, and PosXRiquadroVermelhoVir/PosYRiquadroVermelhoVir hold the current slip's origin, which
' the text drawing reads. Nothing here resets these counters, so each page carries on from where
' the previous one stopped.
Partial Public Class ImprimirPapelA4
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Because e is typed Object, e.Graphics is resolved at run time, so any argument with a
    ''' Graphics property can be passed. The pattern uses the same rectangle helpers as the real
    ''' slips, so it shows where real marks will land.
    ''' </summary>
    Public Sub DisegnaTestVir(ByVal e As Object, ByVal PosX As Integer, ByVal PosY As Integer)
        Dim i As Byte
        Dim j As Byte
        Dim Col(2) As TipoCol
        Dim NumJogo() As Byte

        ' The same 28 numbers are marked in each of the three columns. Only the group offset s
        ' changes from one column to the next.
        NumJogo = {1, 2, 3, 4, 5, 6, 7, 8, 9, 10, 11, 21, 31, 41, 51, 52, 53, 54, 55, 56, 57, 58, 59, 60, 20, 30, 40, 50}
        Col(0).Col = NumJogo
        Col(1).Col = NumJogo
        Col(2).Col = NumJogo

        ' s starts at the first group and is switched after column 0 and column 1, so columns 0, 1
        ' and 2 map to the first, second and third groups.
        Dim s As Integer = primoGruppoVir
        Dim p As Byte
        For i = 0 To Col.Length - 1
            For j = 0 To Col(i).Col.Length - 1
                p = Col(i).Col(j)
                Dim r As RectangleF = AssegnaRectVir(p, s, PosX, PosY)

                e.Graphics.FillRectangle(Brushes.Black, r)
            Next
            If i = 0 Then
                s = secondoGruppoVir
            ElseIf i = 1 Then
                s = terzoGruppoVir
            End If
        Next

        ' DISEGNO I PUNTI RIFERIMENTO PER LO SCALPELLO ******************************

        'Num Gioco
        Dim NumGiocoByt() As Byte
        ' Marks every game-number position from 6 through 15 in one pass, so all of them can be
        ' checked at once.
        NumGiocoByt = {6, 7, 8, 9, 10, 11, 12, 13, 14, 15}
        For j = 0 To NumGiocoByt.Length - 1
            p = NumGiocoByt(j)
            Dim r As RectangleF
            r = AssegnaRectNumJogoVir(p, PosX, PosY)

            e.Graphics.FillRectangle(Brushes.Black, r)
        Next

        'COTAS BOLAO
        If CbAtivarBolaoVir.Checked Then
            ' A one-element array built from the quota spinner. Convert.ToByte throws if the value
            ' is outside 0–255.
            Dim Mycota() As Byte = {Convert.ToByte(NUDcotasBolaoVir.Value)}
            For j = 0 To Mycota.Length - 1
                Dim z As RectangleF
                If Mycota(j) = 100 Then
                    z = AssegnaRectCotas100Vir(PosX, PosY)
                    e.Graphics.FillRectangle(Brushes.Black, z)
                Else
                    ' A one-character text is drawn at position 1. Longer texts put each character
                    ' at its own index, so a single character lands where the second of two
                    ' characters would.
                    Dim Nz As String = Trim(Format(Mycota(j), ""))
                    For p = 0 To Nz.Length - 1
                        z = AssegnaRectCotasNVir(Nz(p), If(Nz.Length = 1, 1, p), PosX, PosY)
                        e.Graphics.FillRectangle(Brushes.Black, z)
                    Next
                End If
            Next
        End If

        'Num volante
        If CbImprimirNumeroVolanteVir.Checked Then
            ' The sample texts are placed relative to the red-box origin fields, not to PosX/PosY.
            e.Graphics.DrawString("100", New Font("Arial", TestoVir, FontStyle.Regular, UnitaMisuraTestoVir(e)), Brushes.Black, PosXRiquadroVermelhoVir + MK(2), LinhaCabecalhoVir + PosYRiquadroVermelhoVir)
        End If

        'NomeJogo
        If CbImprimirNomeJogoVir.Checked Then
            e.Graphics.DrawString("Nome do jogo", New Font("Arial", TestoVir, FontStyle.Regular, UnitaMisuraTestoVir(e)), Brushes.Black, PosXRiquadroVermelhoVir + MK(2), LinhaNomeJogoVir + PosYRiquadroVermelhoVir)
        End If

        'numeración apuestas
        If Not RbVolantesFolhaA4Vir_4.Checked Then
            ' Drawing also enables or disables the two option panels as a side effect, based on
            ' RbVolantesFolhaA4Vir_4.
            PanelImprimirNumerosDasApostas.Enabled = True
            PanelImprimirApostasEmNumeros.Enabled = True
            ' With only the numbering box checked, a sample list of bet numbers is drawn. With
            ' both boxes checked, the three lines prefixed with bet numbers are drawn instead.
            ' With only the second box checked, the lines are drawn without prefixes.
            If CbImprimirNumApostasVir.Checked And Not CbImprimirApostasEmNumerosVir.Checked Then
                e.Graphics.DrawString("100, 101, 102", New Font("Arial", TestoVir, FontStyle.Regular, UnitaMisuraTestoVir(e)), Brushes.Black, PosXRiquadroVermelhoVir + MK(10), LinhaNumerosDasApostasVir + PosYRiquadroVermelhoVir)
            End If
            If CbImprimirApostasEmNumerosVir.Checked And CbImprimirNumApostasVir.Checked Then
                e.Graphics.DrawString("101- 01,02,03,04,05,06", New Font("Arial", TestoVir, FontStyle.Regular, UnitaMisuraTestoVir(e)), Brushes.Black, PosXRiquadroVermelhoVir + MK(2), LinhaApostasEmNumerosVir + PosYRiquadroVermelhoVir)
                ' Each following line is moved down by MK(3) more than the one above it.
                e.Graphics.DrawString("102- 33,34,35,36,37,38", New Font("Arial", TestoVir, FontStyle.Regular, UnitaMisuraTestoVir(e)), Brushes.Black, PosXRiquadroVermelhoVir + MK(2), LinhaApostasEmNumerosVir + PosYRiquadroVermelhoVir + MK(3))
                e.Graphics.DrawString("103- 55,56,57,58,59,60", New Font("Arial", TestoVir, FontStyle.Regular, UnitaMisuraTestoVir(e)), Brushes.Black, PosXRiquadroVermelhoVir + MK(2), LinhaApostasEmNumerosVir + PosYRiquadroVermelhoVir + MK(6))
            ElseIf CbImprimirApostasEmNumerosVir.Checked And Not CbImprimirNumApostasVir.Checked Then
                e.Graphics.DrawString("01,02,03,04,05,06", New Font("Arial", TestoVir, FontStyle.Regular, UnitaMisuraTestoVir(e)), Brushes.Black, PosXRiquadroVermelhoVir + MK(2), LinhaApostasEmNumerosVir + PosYRiquadroVermelhoVir)
                e.Graphics.DrawString("33,34,35,36,37,38", New Font("Arial", TestoVir, FontStyle.Regular, UnitaMisuraTestoVir(e)), Brushes.Black, PosXRiquadroVermelhoVir + MK(2), LinhaApostasEmNumerosVir + PosYRiquadroVermelhoVir + MK(3))
                e.Graphics.DrawString("55,56,57,58,59,60", New Font("Arial", TestoVir, FontStyle.Regular, UnitaMisuraTestoVir(e)), Brushes.Black, PosXRiquadroVermelhoVir + MK(2), LinhaApostasEmNumerosVir + PosYRiquadroVermelhoVir + MK(6))
            End If
        Else
            PanelImprimirNumerosDasApostas.Enabled = False
            PanelImprimirApostasEmNumeros.Enabled = False
        End If

    End Sub

    Public Sub DisegnaVolantesSistemaVir(ByVal e As System.Drawing.Printing.PrintPageEventArgs)

        Dim i As Byte
        K = 1
        ' NumVolVir gives the most slips this page can hold. The loop can stop earlier when the
        ' bets run out.
        Dim ImpVolante As Byte = NumVolVir()

        ' RbVolantesFolhaA4Vir_1 puts the slip origin at 0,0. Every other layout starts at MK(15),
        ' MK(0).
        If RbVolantesFolhaA4Vir_1.Checked Then

            PosXRiquadroVermelhoVir = 0
            PosYRiquadroVermelhoVir = 0
        Else

            PosXRiquadroVermelhoVir = MK(15)
            PosYRiquadroVermelhoVir = MK(0)
        End If
        ' Kept so that each new row can go back to the left column.
        Dim PosXRiquadroVermelhoVirInizio As Integer = PosXRiquadroVermelhoVir
        Dim PosY As Integer
        ' The top and left margins from the spinners are added to the slip origin.
        PosY = MK(NudTopoVir.Value) + PosYRiquadroVermelhoVir
        Dim PosX As Integer = MK(NudEsquerdaVir.Value) + PosXRiquadroVermelhoVir

        For i = 1 To ImpVolante

            AssegnaTuttiNUDVir()

            ' On the RbVolantesFolhaA4Vir_3 layout, the third slip is translated and rotated by 90
            ' degrees. The transform stays on the Graphics for the rest of this page.
            If RbVolantesFolhaA4Vir_3.Checked And i = 3 Then
                e.Graphics.TranslateTransform(MK(NudTraslateDxVir.Value), MK(NudTraslateDyVir.Value))
                e.Graphics.RotateTransform(90)
            End If

            Dim Col() As TipoCol = Nothing
            Dim cont As Byte = 0

            ' Collects up to three consecutive bets starting at IncApostaVir. ReDim Preserve grows
            ' Col only for bets that exist. For example, with 7 bets and IncApostaVir = 6, Col
            ' gets a single element.
            For s = IncApostaVir To IncApostaVir + 2
                If s <= ListaColonne.Count - 1 Then

                    ReDim Preserve Col(cont)

                    Col(cont).Col = ListaColonne.Item(s).Colonna

                    cont = cont + 1


                End If

            Next

            ' Col stays Nothing when no bets remain, which ends the page before an empty slip is
            ' drawn.
            If IsNothing(Col) Then
                Exit For
            Else
                IncVolanteVir += 1
            End If

            If RbVolantesFolhaA4Vir_1.Checked = False Then
                DesenharLinhasRecorteVir(e, i, PosXRiquadroVermelhoVir, PosYRiquadroVermelhoVir, VolanteWVir, VolanteHVir)
            End If

            DisegnaRiferimentiVir(e, PosX, PosY)

            ' DisegnaSistemaVir runs before IncApostaVir is advanced below, so the bet numbers it
            ' prints belong to this slip.
            If DisegnaSistemaVir(e, PosX, PosY, Col) Then

                Exit For
            End If

            ' Slips go left to right, and after slips 2 and 4 the position wraps to the next row.
            ' Slip 1 is at the left, slip 2 is one VolanteWVir to the right, and slip 3 returns to
            ' the left one VolanteHVir lower.
            PosX = PosX + VolanteWVir
            PosXRiquadroVermelhoVir += VolanteWVir
            If i = 2 Or i = 4 Then
                PosXRiquadroVermelhoVir = PosXRiquadroVermelhoVirInizio
                PosX = MK(NudEsquerdaVir.Value) + PosXRiquadroVermelhoVir
                PosY = PosY + VolanteHVir
                PosYRiquadroVermelhoVir += VolanteHVir
            End If
            ' Always advances by three, even when fewer bets were collected. In that case the bets
            ' are used up, and the next pass or the end-of-page check stops.
            IncApostaVir += 3


        Next
        ' Printing ends when every bet has been used, or when a page range was chosen and this
        ' page number equals ToPage. NumeroPaginaVir is compared before it is incremented, so with
        ' ToPage = 2 the job stops after the page numbered 2.
        If IncApostaVir >= ListaColonne.Count Or (e.PageSettings.PrinterSettings.PrintRange = Printing.PrintRange.SomePages And e.PageSettings.PrinterSettings.ToPage = NumeroPaginaVir) Then
            e.HasMorePages = False

        Else
            e.HasMorePages = True
        End If
        NumeroPaginaVir += 1
    End Sub

    ''' <summary>
    ''' Col can hold one to three columns. A column whose Col is Nothing is skipped but still moves
    ''' the group offset on, so later columns keep their own group.
    ''' </summary>
    Public Function DisegnaSistemaVir(ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal PosX As Integer, ByVal PosY As Integer, ByVal Col() As TipoCol) As Boolean
        Dim primoGruppoa4 As Integer = primoGruppoVir
        Dim i As Byte
        Dim j As Byte

        For i = 0 To Col.Length - 1

            If Not IsNothing(Col(i).Col) Then

                For j = 0 To Col(i).Col.Length - 1

                    Dim r As RectangleF = AssegnaRectVir(Col(i).Col(j), primoGruppoa4, PosX, PosY)

                    e.Graphics.FillRectangle(Brushes.Black, r)
                Next
            End If

            If i = 0 Then
                primoGruppoa4 = secondoGruppoVir
            ElseIf i = 1 Then
                primoGruppoa4 = terzoGruppoVir
            End If
        Next

        ' DISEGNO I PUNTI RIFERIMENTO PER LO SCALPELLO ******************************

        'Num Gioco

        Dim Rr As RectangleF
        ' Only one game-number mark is filled, at the position chosen by AssegnaNumJogoVir.
        Rr = AssegnaRectNumJogoVir(AssegnaNumJogoVir(), PosX, PosY)

        e.Graphics.FillRectangle(Brushes.Black, Rr)

        'COTAS BOLAO
        If CbAtivarBolaoVir.Checked Then
            Dim z As RectangleF
            If NUDcotasBolaoVir.Value = 100 Then
                z = AssegnaRectCotas100Vir(PosX, PosY)
                e.Graphics.FillRectangle(Brushes.Black, z)
            Else
                ' Uses the same digit-placement rule as the test pattern: one character goes to
                ' position 1, otherwise each character goes to its index.
                Dim Nz As String = Trim(Format(NUDcotasBolaoVir.Value, ""))
                For j = 0 To Nz.Length - 1
                    z = AssegnaRectCotasNVir(Nz(j), If(Nz.Length = 1, 1, j), PosX, PosY)
                    e.Graphics.FillRectangle(Brushes.Black, z)
                Next
            End If
        End If

        ' One font serves every text on this slip and is disposed at the end of the function.
        Dim FonteTestoVir As New Font("Arial", TestoVir, FontStyle.Regular, UnitaMisuraTestoVir(e))
        'Num volante
        If CbImprimirNumeroVolanteVir.Checked Then
            ' IncVolanteVir was already incremented for this slip, so the printed number counts
            ' this slip as well.
            e.Graphics.DrawString(IncVolanteVir, FonteTestoVir, Brushes.Black, PosXRiquadroVermelhoVir + MK(2), LinhaCabecalhoVir + PosYRiquadroVermelhoVir)
        End If

        'NomeJogo
        If CbImprimirNomeJogoVir.Checked Then
            e.Graphics.DrawString(NomeJogo, FonteTestoVir, Brushes.Black, PosXRiquadroVermelhoVir + MK(2), LinhaNomeJogoVir + PosYRiquadroVermelhoVir)
        End If


        'numeración apuestas
        If Not RbVolantesFolhaA4Vir_4.Checked Then
            PanelImprimirNumerosDasApostas.Enabled = True
            PanelImprimirApostasEmNumeros.Enabled = True
            If CbImprimirNumApostasVir.Checked And Not CbImprimirApostasEmNumerosVir.Checked Then

                ' Lists the 1-based numbers of this slip's bets. For example, with IncApostaVir =
                ' 3 and 5 bets, the loop yields "4, 5, ". Trim drops the space and Mid drops the
                ' final comma, giving "4, 5". The caller only calls this when at least one bet
                ' exists, so My is never empty here.
                Dim My As String = ""

                For s As Integer = IncApostaVir To IncApostaVir + 2
                    If s <= ListaColonne.Count - 1 Then
                        My = My & Format(s + 1, "") & ", "
                    End If

                Next
                My = Trim(My)
                My = Mid(My, 1, My.Length - 1)
                e.Graphics.DrawString(My, FonteTestoVir, Brushes.Black, PosXRiquadroVermelhoVir + MK(10), LinhaNumerosDasApostasVir + PosYRiquadroVermelhoVir)
            End If

            ' Each bet's text is drawn on its own line, MK(3 × row) lower than the first. This
            ' happens whether or not the numbering box is checked.
            If CbImprimirApostasEmNumerosVir.Checked Then

                Dim Str As String = ""
                Dim Yy, QRy As Byte
                Yy = 0
                QRy = 0

                For s As Integer = IncApostaVir To IncApostaVir + 2

                    If s <= ListaColonne.Count - 1 Then
                        Str = CreaStringaApostaVir(s)
                        Yy = MK(3 * QRy)
                        QRy = QRy + 1
                        e.Graphics.DrawString(Str, FonteTestoVir, Brushes.Black, PosXRiquadroVermelhoVir + MK(2), LinhaApostasEmNumerosVir + PosYRiquadroVermelhoVir + Yy)
                    End If

                Next

            End If

        Else
            PanelImprimirNumerosDasApostas.Enabled = False
            PanelImprimirApostasEmNumeros.Enabled = False
        End If

        FonteTestoVir.Dispose()
    End Function

    ''' <summary>
    ''' The label width is measured so that the numbers start right after the label. Each column
    ''' gets two lines, the second offset by SecondaRigaVir. Col(0) is used without a check, and
    ''' Col(1) only when present.
    ''' </summary>
    Public Sub DisegnaApostasEmNumerosVir(ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal PosX As Integer, ByVal PosY As Integer, ByVal Col() As TipoCol, ByVal Ncol As Integer)
        Dim lunLabelVir As SizeF
        lunLabelVir = e.Graphics.MeasureString(Ncol & " -", New Font("Arial", TestoVir, FontStyle.Regular, UnitaMisuraTestoVir(e)))
        Dim spazioLabel As Single
        spazioLabel = lunLabelVir.Width
        Dim ParziorPrintxOrdine As Single
        ParziorPrintxOrdine = ColunaRifSxVir + 5


        e.Graphics.DrawString(Ncol & " -", New Font("Arial", TestoVir, FontStyle.Regular, UnitaMisuraTestoVir(e)), Brushes.Black, ParziorPrintxOrdine + PosX, Aposta1Vir + PosY)
        e.Graphics.DrawString(AssegnaAposta1_10(Col(0).Col), New Font("Arial", TestoVir, FontStyle.Regular, UnitaMisuraTestoVir(e)), Brushes.Black, ParziorPrintxOrdine + spazioLabel + PosX, Aposta1Vir + PosY)
        e.Graphics.DrawString(AssegnaAposta11_(Col(0).Col), New Font("Arial", TestoVir, FontStyle.Regular, UnitaMisuraTestoVir(e)), Brushes.Black, ParziorPrintxOrdine + spazioLabel + PosX, Aposta1Vir + SecondaRigaVir + PosY)
        If Not IsNothing(Col(1).Col) Then
            ' + binds tighter than &, so this label shows the number Ncol + 1 followed by " -".
            e.Graphics.DrawString(Ncol + 1 & " -", New Font("Arial", TestoVir, FontStyle.Regular, UnitaMisuraTestoVir(e)), Brushes.Black, ParziorPrintxOrdine + PosX, Aposta2Vir + PosY)
            e.Graphics.DrawString(AssegnaAposta1_10(Col(1).Col), New Font("Arial", TestoVir, FontStyle.Regular, UnitaMisuraTestoVir(e)), Brushes.Black, ParziorPrintxOrdine + spazioLabel + PosX, Aposta2Vir + PosY)
            e.Graphics.DrawString(AssegnaAposta11_(Col(1).Col), New Font("Arial", TestoVir, FontStyle.Regular, UnitaMisuraTestoVir(e)), Brushes.Black, ParziorPrintxOrdine + spazioLabel + PosX, Aposta2Vir + SecondaRigaVir + PosY)
        End If

    End Sub

End Class
