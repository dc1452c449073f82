' Lays out lottery betting slips on an A4 page and fills in their boxes and text lines, both for
' real printing and for test or on-screen previews. Every slip holds at most two bets, taken in
' order from ListaColonne and drawn into two separate number grids. Slips are placed in a grid two
' wide, and each new row starts after the second and fourth slip. The shared counters
' IncApostaCom, IncVolanteCom and NumeroPaginaCom carry progress from one PrintPage call to the
' next. The scale factor K is set before any measurement is taken through MK.
Partial Public Class ImprimirPapelA4
    Inherits System.Windows.Forms.Form

    Sub DisegnaVolantesSistemaCom(ByVal e As System.Drawing.Printing.PrintPageEventArgs)
        ' The scale is fixed at 1 for paper output; the preview routine uses a larger scale only
        ' when it is drawing on the form.
        K = 1
        Dim NumVolantiSistemaCom As Byte
        ' This is the number of slip positions on one sheet, and it is the upper bound of the
        ' placement loop.
        NumVolantiSistemaCom = NumVolCom()
        'Rettangoli DX SX
        Dim Lx As Single = MK(20)
        Dim Ly As Single = MK(2)
        Dim CentroX As Integer = MK(2)
        Dim RifX As Integer = Lx
        Dim RifY As Integer = Ly

        Dim PosizioneFoglio As Byte

        For PosizioneFoglio = 1 To NumVolantiSistemaCom
            ' The layout values are refreshed before each slip, so every slip is drawn with the
            ' current control settings.
            AssegnaTuttiNUDCom()
            ' IncApostaCom is the index of the next bet still to print. Once it is past the end of
            ' the list, the remaining positions on the sheet stay empty.
            If IncApostaCom > ListaColonne.Count - 1 Then
                Exit For
            End If
            ' Col(0) and Col(1) each hold one bet's numbers. Each array is grown one element at a
            ' time while its bet's numbers are copied in.
            Dim Col(1) As TipoCol

            For J As Byte = 0 To ListaColonne(IncApostaCom).Colonna.Length - 1
                ReDim Preserve Col(0).Col(J)
                Col(0).Col(J) = ListaColonne(IncApostaCom).Colonna(J)
            Next
            ' The second bet is copied only if one exists. For an odd number of bets, the last
            ' slip therefore carries one bet and Col(1).Col stays Nothing.
            If IncApostaCom + 1 <= ListaColonne.Count - 1 Then
                For J As Byte = 0 To ListaColonne(IncApostaCom + 1).Colonna.Length - 1
                    ReDim Preserve Col(1).Col(J)
                    Col(1).Col(J) = ListaColonne(IncApostaCom + 1).Colonna(J)
                Next
            End If

            ' The slip counter goes up before drawing, so the slip number printed on the first
            ' slip is one higher than the counter's starting value.
            IncVolanteCom += 1
            Dim Stop1 As Boolean = DisegnaSistemaCom(e, RifX, RifY, Col)

            DesenharLinhasRecorteCom(e, PosizioneFoglio, RifX, RifY, VolanteWCom, VolanteHCom)
            DisegnaRiferimentiCom(e, RifX, RifY)

            ' If DisegnaSistemaCom returns True, the sheet is closed early, after the current
            ' slip's cut lines and references have been drawn.
            If Stop1 = True Then
                Exit For
            End If
            RifX += VolanteWCom
            ' Placement example: position 1 is at Lx, position 2 is at Lx+VolanteWCom, and
            ' position 3 goes back to Lx one slip height lower.
            If PosizioneFoglio = 2 Or PosizioneFoglio = 4 Then
                'Vai a capo
                RifX = Lx
                RifY += VolanteHCom
            End If
            ' Each slip uses up two bets. With 5 bets, the slips get indices 0–1, 2–3 and then 4
            ' alone, and IncApostaCom ends at 6.
            IncApostaCom += 2
        Next

        ' Printing stops when all bets have been used, or when the user picked a page range and
        ' this page is its last page. NumeroPaginaCom must still be the current page number at
        ' this point.
        If IncApostaCom >= ListaColonne.Count Or (e.PageSettings.PrinterSettings.PrintRange = System.Drawing.Printing.PrintRange.SomePages And e.PageSettings.PrinterSettings.ToPage = NumeroPaginaCom) Then
            e.HasMorePages = False
        Else
            e.HasMorePages = True
        End If
        ' The page counter moves forward after the check above, so the next PrintPage call
        ' compares against the following page.
        NumeroPaginaCom += 1
    End Sub
    ''' <summary>
    ''' Fills a fixed sample pattern in both grids, all game-number boxes, and the optional boxes,
    ''' and writes placeholder text. This lets a slip's alignment be checked without real bets.
    ''' </summary>
    Sub DisegnaTestCom(ByVal e As Object, ByVal PosX As Integer, ByVal PosY As Integer)
        Dim Col(1) As TipoCol

        Dim Col0() As Byte = {1, 2, 3, 4, 5, 6, 7, 8, 9, 10, 11, 21, 31, 41, 51,
            52, 53, 54, 55, 56, 57, 58, 59, 60, 20, 30, 40, 50}
        Col(0).Col = Col0


        Dim Col1() As Byte = {1, 2, 3, 4, 5, 6, 7, 8, 9, 10, 11, 21, 31, 41, 51,
            52, 53, 54, 55, 56, 57, 58, 59, 60, 20, 30, 40, 50}
        Col(1).Col = Col1

        Dim RettX As Single
        Dim RifPrimaRiga As Integer = PrimaRigaTopDezenasG1Com

        ' The first array is drawn against the G1 top row and the second against G2, so one set of
        ' number codes marks two grids.
        For J As Byte = 0 To Col.Length - 1
            For K As Byte = 0 To Col(J).Col.Length - 1
                Dim Rett As RectangleF = AssegnaRectCom(Col(J).Col(K), RifPrimaRiga, PosX, PosY)
                e.Graphics.FillRectangle(Brushes.Black, Rett)
            Next
            RifPrimaRiga = PrimaRigaTopDezenasG2Com
        Next

        ' All game-number boxes from 6 to 15 are filled, so every possible choice can be checked
        ' for alignment.
        Dim ColJogo() As Byte = {6, 7, 8, 9, 10, 11, 12, 13, 14, 15}

        For J As Byte = 0 To ColJogo.Length - 1
            Dim Rett As RectangleF = AssegnaRectNumJogoCom(ColJogo(J), PosX, PosY)
            e.Graphics.FillRectangle(Brushes.Black, Rett)
        Next

        If CBattivaTeimosinhaCom.Checked = True Then
            Dim ColT() As Byte = {AssegnaTeimosinhaCom()}

            For J As Byte = 0 To ColT.Length - 1
                Dim Rett As RectangleF = AssegnaRectTeimosinhaCom(ColT(J), PosX, PosY)
                e.Graphics.FillRectangle(Brushes.Black, Rett)
            Next
        End If

        ' The share count's decimal value is narrowed to Byte, so values above 255 would fail on
        ' conversion.
        If CbImprimirCotasCom.Checked Then
            Dim ColT() As Byte = {NUDcotasCom.Value}

            For J As Byte = 0 To ColT.Length - 1
                ' 100 has its own box. Other values are marked one digit at a time.
                If ColT(J) = 100 Then
                    Dim Rett As RectangleF = AssegnaRectCotas100Com(PosX, PosY)
                    e.Graphics.FillRectangle(Brushes.Black, Rett)
                Else
                    Dim Stringa As String = Trim(Format(ColT(J), ""))
                    For K As Byte = 0 To Stringa.Length - 1
                        ' The second argument is the digit's position. A single digit such as 7
                        ' goes to position 1, the same place as the units digit of 25, whose '2'
                        ' goes to position 0.
                        Dim Rett As RectangleF = AssegnaRectCotasNCom(Stringa(K), If(Stringa.Length = 1, CByte(1), K), PosX, PosY)
                        e.Graphics.FillRectangle(Brushes.Black, Rett)

                    Next
                End If
            Next
        End If

        ' All text lines start at the left edge of the number area, shifted by the slip's X
        ' position.
        RettX = PrimaColonnaSxDezenasCom + PosX

        If CbImprimirNumeroVolanteCom.Checked Then

            e.Graphics.DrawString("100", New System.Drawing.Font("Arial", TestoCom,
                FontStyle.Regular, CType(UnitaMisuraTestoCom(e), GraphicsUnit)), Brushes.Black,
               RettX, LinhaNumeroVolanteCom + PosY)
        End If
        If CbImprimirNomeJogoCom.Checked Then
            e.Graphics.DrawString("Nome do jogo", New System.Drawing.Font("Arial", TestoCom,
              FontStyle.Regular, CType(UnitaMisuraTestoCom(e), GraphicsUnit)), Brushes.Black,
             RettX, LinhaNomeJogoCom + PosY)
        End If
        ' The flag combinations match DisegnaSistemaCom: bet numbers alone, numbered bet lines, or
        ' bet lines without numbers.
        If CbImprimirNumeroApostaCom.Checked And CbImprimirApostasEmNumerosCom.Checked = False Then
            e.Graphics.DrawString("100, 101", New System.Drawing.Font("Arial", TestoCom,
              FontStyle.Regular, CType(UnitaMisuraTestoVir(e), GraphicsUnit)), Brushes.Black,
             RettX, LinhaApostasEmNumerosCom + PosY)
        End If
        If CbImprimirApostasEmNumerosCom.Checked And CbImprimirNumeroApostaCom.Checked Then
            e.Graphics.DrawString("101- 01,02,03,04,05,06", New System.Drawing.Font("Arial", TestoCom,
              FontStyle.Regular, CType(UnitaMisuraTestoVir(e), GraphicsUnit)), Brushes.Black,
             RettX, LinhaApostasEmNumerosCom + PosY)
            e.Graphics.DrawString("102- 33,34,35,36,37,38", New System.Drawing.Font("Arial", TestoCom,
              FontStyle.Regular, CType(UnitaMisuraTestoVir(e), GraphicsUnit)), Brushes.Black,
             RettX, LinhaApostasEmNumerosCom + EspacoAposta1Aposta2Com + PosY)
        Else
            If CbImprimirApostasEmNumerosCom.Checked And CbImprimirNumeroApostaCom.Checked = False Then
                e.Graphics.DrawString("01,02,03,04,05,06", New System.Drawing.Font("Arial", TestoCom,
              FontStyle.Regular, CType(UnitaMisuraTestoVir(e), GraphicsUnit)), Brushes.Black,
             RettX, LinhaApostasEmNumerosCom + PosY)
                e.Graphics.DrawString("33,34,35,36,37,38", New System.Drawing.Font("Arial", TestoCom,
              FontStyle.Regular, CType(UnitaMisuraTestoVir(e), GraphicsUnit)), Brushes.Black,
             RettX, LinhaApostasEmNumerosCom + EspacoAposta1Aposta2Com + PosY)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Draws one real slip: the bet marks, the game number, optional extra boxes, and text lines
    ''' built from the current bet indices.
    ''' </summary>
    Function DisegnaSistemaCom(ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal PosX As Integer, ByVal PosY As Integer, ByVal Col() As TipoCol) As Boolean

        Dim RettX As Single
        Dim RifPrimaRiga As Integer = PrimaRigaTopDezenasG1Com

        For J As Byte = 0 To Col.Length - 1
            ' A missing second bet is skipped, but the row reference still moves to G2.
            If Not IsNothing(Col(J).Col) Then
                For K As Byte = 0 To Col(J).Col.Length - 1
                    Dim Rett As RectangleF = AssegnaRectCom(Col(J).Col(K), RifPrimaRiga, PosX, PosY)
                    e.Graphics.FillRectangle(Brushes.Black, Rett)
                Next
            End If
            RifPrimaRiga = PrimaRigaTopDezenasG2Com
        Next
        Dim RettJ As RectangleF
        ' The game number comes from the current settings and not from the bet data, so every slip
        ' on the page marks the same game box.
        Dim NumJogo As Byte = AssegnaNumJogoCom()
        RettJ = AssegnaRectNumJogoCom(NumJogo, PosX, PosY)
        e.Graphics.FillRectangle(Brushes.Black, RettJ)
        If CBattivaTeimosinhaCom.Checked = True Then
            Dim Teimosinha As Byte = AssegnaTeimosinhaCom()
            Dim RettT As RectangleF
            RettT = AssegnaRectTeimosinhaCom(Teimosinha, PosX, PosY)
            e.Graphics.FillRectangle(Brushes.Black, RettT)
        End If
        If CbImprimirCotasCom.Checked Then
            Dim RettC As RectangleF
            If NUDcotasCom.Value = 100 Then
                RettC = AssegnaRectCotas100Com(PosX, PosY)
                e.Graphics.FillRectangle(Brushes.Black, RettC)
            Else
                Dim Stringa As String = Trim(Format(NUDcotasCom.Value, ""))
                For J As Byte = 0 To Stringa.Length - 1
                    RettC = AssegnaRectCotasNCom(Stringa(J), If(Stringa.Length = 1, CByte(1), J), PosX, PosY)
                    e.Graphics.FillRectangle(Brushes.Black, RettC)
                Next
            End If
        End If

        RettX = PrimaColonnaSxDezenasCom + PosX
        ' One font is created for all text on the slip and disposed of at the end.
        Dim FonteTestoCom As New System.Drawing.Font("Arial", TestoCom, FontStyle.Regular, CType(UnitaMisuraTestoCom(e), GraphicsUnit))
        If CbImprimirNumeroVolanteCom.Checked Then
            e.Graphics.DrawString(IncVolanteCom, FonteTestoCom, Brushes.Black,
               RettX, LinhaNumeroVolanteCom + PosY)
        End If
        If CbImprimirNomeJogoCom.Checked Then
            e.Graphics.DrawString(NomeJogo, FonteTestoCom, Brushes.Black,
               RettX, LinhaNomeJogoCom + PosY)
        End If
        ' The numbers are shown from 1. With IncApostaCom = 4 and 6 bets, the text is built as "5,
        ' 6, ". Trim leaves "5, 6," and Mid removes the final comma.
        If CbImprimirNumeroApostaCom.Checked And CbImprimirApostasEmNumerosCom.Checked = False Then
            Dim NumeriApostas As String = ""
            For J As Integer = IncApostaCom To IncApostaCom + 1
                If J <= ListaColonne.Count - 1 Then
                    NumeriApostas += Format(J + 1, "") + ", "
                End If
            Next
            NumeriApostas = Trim(NumeriApostas)
            NumeriApostas = Mid(NumeriApostas, 1, NumeriApostas.Length - 1)
            e.Graphics.DrawString(NumeriApostas, FonteTestoCom, Brushes.Black,
             RettX, LinhaApostasEmNumerosCom + PosY)
        End If
        ' One line is written for each bet that exists, and each following line is moved down by
        ' EspacoAposta1Aposta2Com.
        If CbImprimirApostasEmNumerosCom.Checked = True Then
            Dim Stringa As String = ""
            ' EspV is a Byte, so the added spacing must stay within 0–255.
            Dim EspV As Byte = 0
            For J As Integer = IncApostaCom To IncApostaCom + 1
                If J <= ListaColonne.Count - 1 Then
                    Stringa = CreaStringaApostaCom(J)
                    e.Graphics.DrawString(Stringa, FonteTestoCom, Brushes.Black,
                         RettX, LinhaApostasEmNumerosCom + EspV + PosY)
                    EspV += EspacoAposta1Aposta2Com
                End If
            Next
        End If
        FonteTestoCom.Dispose()
    End Function
    ''' <summary>
    ''' Draws sample slips for a test print or for the form preview. It takes either
    ''' PrintPageEventArgs or PaintEventArgs through late binding.
    ''' </summary>
    Sub DisegnaRiquadriVolantesTest_eFormCom(ByVal e As Object)
        ' On-screen drawing uses a 1.4 scale so that the preview is larger than the printed size.
        If e.GetType().FullName = "System.Windows.Forms.PaintEventArgs" Then
            K = 1.4
        Else
            K = 1
        End If
        Dim NumVolantiSistemaCom As Byte
        NumVolantiSistemaCom = NumVolCom()
        'Rettangoli DX SX
        Dim Lx As Single = MK(20)
        Dim Ly As Single = MK(2)
        Dim CentroX As Integer = MK(2)

        Dim RifX As Integer = Lx
        Dim RifY As Integer = Ly
        Dim PosizioneFoglio As Byte

        Dim Col(1) As TipoCol

        Dim Col0() As Byte = {1, 2, 3, 4, 5, 6, 7, 8, 9, 10, 11, 21, 31, 41, 51,
            52, 53, 54, 55, 56, 57, 58, 59, 60, 20, 30, 40, 50}

        Array.Sort(Col0)

        Col(0).Col = Col0
        Col(1).Col = Col0

        ' Every position on the sheet gets cut lines, reference marks and the test pattern. The
        ' placement and row wrapping are the same as in real printing.
        For PosizioneFoglio = 1 To NumVolantiSistemaCom
            AssegnaTuttiNUDCom()
            DesenharLinhasRecorteCom(e, PosizioneFoglio, RifX, RifY, VolanteWCom, VolanteHCom)
            DisegnaRiferimentiCom(e, RifX, RifY)
            DisegnaTestCom(e, RifX, RifY)
            RifX += VolanteWCom
            If PosizioneFoglio = 2 Or PosizioneFoglio = 4 Then
                'Vai a capo
                RifX = Lx
                RifY += VolanteHCom
            End If
        Next
    End Sub
    ''' <summary>
    ''' Writes one or two bet lines, each as a "N -" label followed by that bet's numbers, where N
    ''' is Ncol for the first bet and Ncol+1 for the second.
    ''' </summary>
    Sub DisegnaApostasEmNumerosCom(ByVal e As Object, ByVal PosX As Integer, ByVal PosY As Integer, ByVal Col() As TipoCol, ByVal Ncol As Integer)
        ' The label is measured with the same font it is drawn in, so the bet numbers start
        ' exactly at the label's right edge.
        Dim SizeItem As System.Drawing.SizeF = e.Graphics.MeasureString(Ncol & " -", New Font("Arial", TestoCom, System.Drawing.FontStyle.Regular, CType(UnitaMisuraTestoCom(e), GraphicsUnit)))
        Dim Larghezza As Single = SizeItem.Width
        Dim RifX As Single = RifBordoSxCom + 5

        e.Graphics.DrawString(Ncol & " -", New Font("Arial", TestoCom, System.Drawing.FontStyle.Regular, CType(UnitaMisuraTestoCom(e), GraphicsUnit)),
                              Brushes.Black, RifX + PosX, LinhaApostasEmNumerosCom + PosY)
        e.Graphics.DrawString(AssegnaApostas1_15Com(Col(0).Col), New Font("Arial", TestoCom, System.Drawing.FontStyle.Regular, CType(UnitaMisuraTestoCom(e), GraphicsUnit)),
                              Brushes.Black, RifX + Larghezza + PosX, LinhaApostasEmNumerosCom + PosY)
        ' The second line is written only when a second bet exists, and it is offset down by
        ' EspacoAposta1Aposta2Com.
        If Not IsNothing(Col(1).Col) Then
            e.Graphics.DrawString(Ncol + 1 & " -", New Font("Arial", TestoCom, System.Drawing.FontStyle.Regular, CType(UnitaMisuraTestoCom(e), GraphicsUnit)),
                                  Brushes.Black, RifX + PosX, LinhaApostasEmNumerosCom + EspacoAposta1Aposta2Com + PosY)
            e.Graphics.DrawString(AssegnaApostas1_15Com(Col(1).Col), New Font("Arial", TestoCom, System.Drawing.FontStyle.Regular, CType(UnitaMisuraTestoCom(e), GraphicsUnit)),
                                  Brushes.Black, RifX + Larghezza + PosX, LinhaApostasEmNumerosCom + EspacoAposta1Aposta2Com + PosY)
        End If
    End Sub
End Class
