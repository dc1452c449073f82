' Lays out and previews slips on a sheet. AssegnaTuttiNUDVir turns the numeric controls into
' position fields through MK. The AssegnaRect functions read those fields to map each number, cota
' or game count onto a grid cell, so they depend on AssegnaTuttiNUDVir having run first. Almost
' every option change only repaints the preview, which lets the paint code rebuild the layout from
' the current control values. DisegnaVolantesTestA3 sets K and then places up to four slips in two
' columns, drawing references and test marks for each.
Imports System.Drawing.Printing

Partial Public Class ImprimirPapelA4
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Half the gap between the top reference mark width and the dezenas mark width; adding it to
    ''' the reference mark's X centres a dezenas mark under it, and the result goes negative if the
    ''' dezenas mark were wider.
    ''' </summary>
    Function DifferenzaMarcheTopVir() As Single
        Return (MarcaRifTopWVir - MarcaDezenasWVir) / 2
    End Function

    ''' <summary>
    ''' Moves Y by half the height difference between the top reference mark and the small mark;
    ''' with the heights set in AssegnaTuttiNUDVir (MK(1.3) against MK(1.4)) the difference is
    ''' negative, so Y actually grows.
    ''' </summary>
    Function DifferenzaMarchePVir(Y As Single) As Single
        Return Y - ((MarcaRifTopHVir - MarcaPiccolaHVir) / 2)
    End Function

    ''' <summary>
    ''' Third cotas row, first column; the offsets come from fields filled by AssegnaTuttiNUDVir.
    ''' </summary>
    Function AssegnaRectCotas100Vir(PosX As Single, PosY As Single) As RectangleF
        Return New RectangleF(PosX + primaColonnaVir, PosY + cotas3Vir, MarcaDezenasWVir, MarcaDezenasHVir)
    End Function

    ''' <summary>
    ''' N is text parsed with Val and narrowed with CByte, so non-numeric text becomes 0 and values
    ''' above 255 raise an overflow. With L = 0 the cota goes on the cotas1 row at column X-1, e.g.
    ''' N = "3" gives PosX + primaColonnaVir + 2 * traColonneVir; any other L uses the cotas2 row
    ''' and column X, so "3" lands one column further right.
    ''' </summary>
    Function AssegnaRectCotasNVir(N As String, L As Byte, PosX As Single, PosY As Single) As RectangleF
        Dim X As Byte = CByte(Val(N))
        Dim Xa As Single
        Dim Ya As Single
        If L = 0 Then
            Xa = PosX + primaColonnaVir + (traColonneVir * (X - 1))
            Ya = PosY + cotas1Vir
        Else
            Xa = PosX + primaColonnaVir + (traColonneVir * X)
            Ya = PosY + cotas2Vir
        End If
        Return New RectangleF(Xa, Ya, MarcaDezenasWVir, MarcaDezenasHVir)
    End Function

    ''' <summary>
    ''' Same row choice as AssegnaRectCotasNVir, but at half the column spacing and with small
    ''' marks. For example N = 4, L = 1 gives primaColonnaVir + 4 * traColonneVir / 2, which is two
    ''' full columns. The Single coordinates pass through the Integer Rectangle constructor, so they
    ''' are rounded to whole units before becoming a RectangleF.
    ''' </summary>
    Function AssegnaRectBolaoVir(N As Byte, L As Byte, PosX As Integer, PosY As Integer) As RectangleF
        Dim X As Byte = Val(N)
        Dim Xa As Single
        Dim Ya As Single
        If L = 0 Then
            Xa = primaColonnaVir + (traColonneVir / 2 * (X - 1))
            Ya = PosY + cotas1Vir
        Else
            Xa = primaColonnaVir + (traColonneVir / 2 * X)
            Ya = PosY + cotas2Vir
        End If
        Xa += PosX
        Return CType(New Rectangle(Xa, Ya, MarcaPiccolaWVir, MarcaPiccolaHVir), RectangleF)
    End Function

    ''' <summary>
    ''' Picks the unit by the runtime type name of e: Pixel for on-screen Paint events and
    ''' Millimeter for anything else, such as a print page event, returned as the enum's Integer
    ''' value.
    ''' </summary>
    Function UnitaMisuraTestoVir(e As Object) As Integer
        If e.GetType().FullName = "System.Windows.Forms.PaintEventArgs" Then
            Return GraphicsUnit.Pixel
        Else
            Return GraphicsUnit.Millimeter
        End If
    End Function

    ''' <summary>
    ''' Places N from 1 to 60 on a 10-column by 6-row grid read row by row. The column is (N-1) mod
    ''' 10 and the row is (N-1) \ 10, both measured from ColGruppo, which is the group's top Y. For
    ''' example N = 37 gives column 6 and row 3. An N outside 1 to 60 matches no case, leaving Xa
    ''' and Ya at 0, so the rectangle falls at (PosX, PosY).
    ''' </summary>
    Function AssegnaRectVir(N As Byte, ColGruppo As Integer, PosX As Integer, PosY As Integer) As RectangleF
        Dim Xa As Single
        Dim Ya As Single
        Select Case N
            Case 10, 20, 30, 40, 50, 60
                Xa = primaColonnaVir + (traColonneVir * 9)
            Case 9, 19, 29, 39, 49, 59
                Xa = primaColonnaVir + (traColonneVir * 8)
            Case 8, 18, 28, 38, 48, 58
                Xa = primaColonnaVir + (traColonneVir * 7)
            Case 7, 17, 27, 37, 47, 57
                Xa = primaColonnaVir + (traColonneVir * 6)
            Case 6, 16, 26, 36, 46, 56
                Xa = primaColonnaVir + (traColonneVir * 5)
            Case 5, 15, 25, 35, 45, 55
                Xa = primaColonnaVir + (traColonneVir * 4)
            Case 4, 14, 24, 34, 44, 54
                Xa = primaColonnaVir + (traColonneVir * 3)
            Case 3, 13, 23, 33, 43, 53
                Xa = primaColonnaVir + (traColonneVir * 2)
            Case 2, 12, 22, 32, 42, 52
                Xa = primaColonnaVir + (traColonneVir * 1)
            Case 1, 11, 21, 31, 41, 51
                Xa = primaColonnaVir
        End Select
        Select Case N
            Case 1 To 10
                Ya = ColGruppo
            Case 11 To 20
                Ya = ColGruppo + (traRigheVir)
            Case 21 To 30
                Ya = ColGruppo + (traRigheVir * 2)
            Case 31 To 40
                Ya = ColGruppo + (traRigheVir * 3)
            Case 41 To 50
                Ya = ColGruppo + (traRigheVir * 4)
            Case 51 To 60
                Ya = ColGruppo + (traRigheVir * 5)
        End Select
        Xa += PosX
        Ya += PosY
        Return New RectangleF(Xa, Ya, MarcaDezenasWVir, MarcaDezenasHVir)
    End Function

    ''' <summary>
    ''' Places N from 1 to 25 on a 5 by 5 grid filled column by column from the right. Numbers 1 to
    ''' 5 use the rightmost column (index 4), and the row is (N-1) mod 5. For example N = 13 gives
    ''' column 2 and row 2. An N outside 1 to 25 leaves both offsets at 0.
    ''' </summary>
    Function AssegnaRectVir_2(N As Byte, ColGruppo As Integer, PosX As Integer, PosY As Integer) As RectangleF
        Dim Xa As Single
        Dim Ya As Single
        Select Case N
            Case 1 To 5
                Xa = primaColonnaVir + (traColonneVir * 4)
            Case 6 To 10
                Xa = primaColonnaVir + (traColonneVir * 3)
            Case 11 To 15
                Xa = primaColonnaVir + (traColonneVir * 2)
            Case 16 To 20
                Xa = primaColonnaVir + (traColonneVir * 1)
            Case 21 To 25
                Xa = primaColonnaVir
        End Select
        Select Case N
            Case 1, 6, 11, 16, 21
                Ya = ColGruppo
            Case 2, 7, 12, 17, 22
                Ya = ColGruppo + traRigheVir
            Case 3, 8, 13, 18, 23
                Ya = ColGruppo + (traRigheVir * 2)
            Case 4, 9, 14, 19, 24
                Ya = ColGruppo + (traRigheVir * 3)
            Case 5, 10, 15, 20, 25
                Ya = ColGruppo + (traRigheVir * 4)
        End Select
        Xa += PosX
        Ya += PosY
        Return New RectangleF(Xa, Ya, MarcaDezenasWVir, MarcaDezenasHVir)
    End Function

    ''' <summary>
    ''' The column is N-6, so N = 6 is the first column and N = 15 is the tenth. The subtraction is
    ''' done as Integer, so N below 6 gives a position left of the first column rather than an
    ''' overflow.
    ''' </summary>
    Function AssegnaRectNumJogoVir(N As Byte, PosX As Integer, PosY As Integer) As RectangleF
        Dim Xa As Single
        Dim Ya As Single
        Xa = primaColonnaVir + (traColonneVir * (N - 6))
        Xa += PosX
        Ya = PosY + numJogoVir
        Return New RectangleF(Xa, Ya, MarcaDezenasWVir, MarcaDezenasHVir)
    End Function

    Function AssegnaNumJogoVir() As Byte
        Return DezPerAposta
    End Function

    ''' <summary>
    ''' Turns the checked radio button into the slip count per sheet; if none is checked, NV keeps
    ''' its default of 0.
    ''' </summary>
    Function NumVolVir() As Byte
        Dim NV As Byte
        If RbVolantesFolhaA4Vir_1.Checked = True Then
            NV = 1
        ElseIf RbVolantesFolhaA4Vir_2.Checked = True Then
            NV = 2
        ElseIf RbVolantesFolhaA4Vir_3.Checked = True Then
            NV = 3
        ElseIf RbVolantesFolhaA4Vir_4.Checked = True Then
            NV = 4
        End If
        Return NV
    End Function

    ''' <summary>
    ''' El is zero-based, so the optional prefix shows El + 1. Each number is padded to two digits
    ''' by "0#", and a separator goes only between numbers; for example the second bet with
    ''' numbering on reads "2- 05, 12, 40".
    ''' </summary>
    Function CreaStringaApostaVir(El As Integer) As String
        Dim Stringa As String = ""
        If CbImprimirNumApostasVir.Checked Then
            Stringa = Stringa & Format(El + 1, "") & "- "
        End If
        For iii As Byte = 0 To ListaColonne(El).Colonna.Length - 1
            Stringa = Stringa & Format(ListaColonne(El).Colonna(iii), "0#")
            If iii < ListaColonne(El).Colonna.Length - 1 Then
                Stringa = Stringa & ", "
            End If
        Next
        Return Stringa
    End Function

    ''' <summary>
    ''' This handler fires on both check and uncheck, and only it changes K and the sheet size.
    ''' Choosing any other option raises the unchecked branch here, giving K = 1.4 and the four-slip
    ''' size. That branch does not repaint, because the newly checked button's own handler does.
    ''' </summary>
    Private Sub RbVolantesFolhaA4Vir_1_CheckedChanged(sender As Object, e As EventArgs) Handles RbVolantesFolhaA4Vir_1.CheckedChanged
        If sender.Checked = True Then
            K = 2.2
            DimFoglioVir_1V()
            PbVolanteVir.Refresh()
        Else
            K = 1.4
            DimFoglioVir_4V()
        End If
    End Sub

    Private Sub RbVolantesFolhaA4Vir_2_CheckedChanged(sender As Object, e As EventArgs) Handles RbVolantesFolhaA4Vir_2.CheckedChanged
        If sender.Checked = True Then
            PbVolanteVir.Refresh()
        End If
    End Sub

    Private Sub RbVolantesFolhaA4Vir_3_CheckedChanged(sender As Object, e As EventArgs) Handles RbVolantesFolhaA4Vir_3.CheckedChanged
        If sender.Checked = True Then
            PbVolanteVir.Refresh()
        End If
    End Sub

    Private Sub RbVolantesFolhaA4Vir_4_CheckedChanged(sender As Object, e As EventArgs) Handles RbVolantesFolhaA4Vir_4.CheckedChanged
        If sender.Checked = True Then
            PbVolanteVir.Refresh()
        End If
    End Sub

    ''' <summary>
    ''' Each vertical row is NudTopoVir plus a line count times the vertical spacing, all passed
    ''' through MK. For example Topo 10, LinhaG1 5 and spacing 2 give MK(20) for primoGruppoVir. The
    ''' slip height follows the four-per-sheet option. This must run before any AssegnaRect call,
    ''' because those functions read only these fields.
    ''' </summary>
    Sub AssegnaTuttiNUDVir()
        VolanteWVir = MK(86)
        If RbVolantesFolhaA4Vir_4.Checked Then
            VolanteHVir = MK(NudHVolantePVir.Value)
        Else
            VolanteHVir = MK(NudHVolanteGVir.Value)
        End If

        primoGruppoVir = MK(NudTopoVir.Value + (NudLinhaG1Vir.Value * NudEspacoVerticalVir.Value))
        secondoGruppoVir = MK(NudTopoVir.Value + (NudLinhaG2Vir.Value * NudEspacoVerticalVir.Value))
        terzoGruppoVir = MK(NudTopoVir.Value + (NudLinhaG3Vir.Value * NudEspacoVerticalVir.Value))

        numJogoVir = MK(NudTopoVir.Value + (NudLinhaNumJogoVir.Value * NudEspacoVerticalVir.Value))
        LinhaSurpresinhaVir = MK(NudTopoVir.Value + (NudLinhaSurpresinhaVir.Value * NudEspacoVerticalVir.Value))

        cotas1Vir = MK(NudTopoVir.Value + (NudLinhaCotasVir.Value * NudEspacoVerticalVir.Value))
        ' The cotas2 and cotas3 rows sit one and two EspacamentoCotas steps below cotas1, measured
        ' in the same vertical spacing units.
        cotas2Vir = MK(NudTopoVir.Value + ((NudLinhaCotasVir.Value + NudEspacamentoCotasVir.Value) * NudEspacoVerticalVir.Value))
        cotas3Vir = MK(NudTopoVir.Value + ((NudLinhaCotasVir.Value + (NudEspacamentoCotasVir.Value * 2)) * NudEspacoVerticalVir.Value))

        ' These header lines are not offset by NudTopoVir, unlike the grid rows above, so moving
        ' the top margin leaves them in place.
        LinhaCabecalhoVir = MK(NudLinhaNumeroDoVolanteVir.Value * NudEspacoVerticalVir.Value)
        LinhaNomeJogoVir = MK(NudLInhaNomeFechamentoVir.Value * NudEspacoVerticalVir.Value)
        LinhaApostasEmNumerosVir = MK(NudLinhaApostasEmNumerosVir.Value * NudEspacoVerticalVir.Value)
        LinhaNumerosDasApostasVir = MK(NudLinhaNumerosApostasVir.Value * NudEspacoVerticalVir.Value)

        ' The first column is the left margin plus a number of column steps, and traColonneVir is
        ' one column step. Both scale with the horizontal spacing.
        primaColonnaVir = MK(NudEsquerdaVir.Value + (NudColunasSxDezenasVir.Value * NudEspacoHorizontalVir.Value))
        traColonneVir = MK(NudEspacoEntreColunasVir.Value * NudEspacoHorizontalVir.Value)
        traRigheVir = MK(NudEspacoEntreLinhasVir.Value * NudEspacoVerticalVir.Value)

        TestoVir = MK(3)
        MarcaDezenasWVir = MK(3)
        MarcaDezenasHVir = MK(2)
        MarcaPiccolaWVir = MK(2)
        MarcaPiccolaHVir = MK(1.4)

        LinhaRifTopVir = MK(0 + NudTopoVir.Value)
        ColunaRifSxVir = MK(NudEsquerdaVir.Value)
        MarcaRifTopHVir = MK(1.3)
        MarcaRifTopWVir = MK(4)
        MarcaRifSxHVir = MK(1.7)
        marcaRifSxWVir = MK(3)
        marcaRifPHVir = MK(1.7)
        SpostaMarcaVir = MK(0.5)

        ' Here the vertical spacing multiplies the value after MK instead of inside it, unlike the
        ' rows above.
        Aposta1Vir = MK(130) * NudEspacoVerticalVir.Value
        Aposta2Vir = MK(133) * NudEspacoVerticalVir.Value
        SecondaRigaVir = MK(5)
        LunghezzaRigaInAltoVir = MK(5)
        DistanzaDalBordoVir = MK(0.5)

    End Sub

    ''' <summary>
    ''' This and the handlers that follow only repaint the preview, since the Paint handler
    ''' recomputes every position from the current control values.
    ''' </summary>
    Private Sub NudEspacoHorizontalVir_ValueChanged(sender As Object, e As EventArgs) Handles NudEspacoHorizontalVir.ValueChanged
        PbVolanteVir.Refresh()
    End Sub

    Private Sub NudEspacoVerticalVir_ValueChanged(sender As Object, e As EventArgs) Handles NudEspacoVerticalVir.ValueChanged
        PbVolanteVir.Refresh()
    End Sub

    Private Sub NudEsquerdaVir_ValueChanged(sender As Object, e As EventArgs) Handles NudEsquerdaVir.ValueChanged
        PbVolanteVir.Refresh()
    End Sub

    Private Sub NudTopoVir_ValueChanged(sender As Object, e As EventArgs) Handles NudTopoVir.ValueChanged
        PbVolanteVir.Refresh()
    End Sub

    Private Sub NudLinhaCabecalhoVir_ValueChanged(sender As Object, e As EventArgs) Handles NudLinhaNumeroDoVolanteVir.ValueChanged
        PbVolanteVir.Refresh()
    End Sub

    Private Sub NudLInhaNomeFechamentoVir_ValueChanged(sender As Object, e As EventArgs) Handles NudLInhaNomeFechamentoVir.ValueChanged
        PbVolanteVir.Refresh()
    End Sub

    Private Sub NudLinhaNumerosApostasVir_ValueChanged(sender As Object, e As EventArgs) Handles NudLinhaNumerosApostasVir.ValueChanged
        PbVolanteVir.Refresh()
    End Sub

    Private Sub NudLinhaApostasEmNumerosVir_ValueChanged(sender As Object, e As EventArgs) Handles NudLinhaApostasEmNumerosVir.ValueChanged
        PbVolanteVir.Refresh()
    End Sub

    Private Sub CbImprimirCabecalhoVir_CheckedChanged(sender As Object, e As EventArgs) Handles CbImprimirNumeroVolanteVir.CheckedChanged
        PbVolanteVir.Refresh()
    End Sub

    Private Sub CbImprimirNomeJogoVir_CheckedChanged(sender As Object, e As EventArgs) Handles CbImprimirNomeJogoVir.CheckedChanged
        PbVolanteVir.Refresh()
    End Sub

    Private Sub CbImprimirNumApostasVir_CheckedChanged(sender As Object, e As EventArgs) Handles CbImprimirNumApostasVir.CheckedChanged
        PbVolanteVir.Refresh()
    End Sub

    Private Sub CbImprimirApostasEmNumerosVir_CheckedChanged(sender As Object, e As EventArgs) Handles CbImprimirApostasEmNumerosVir.CheckedChanged
        PbVolanteVir.Refresh()
    End Sub

    Private Sub CbMarcasVermelhasVir_CheckedChanged(sender As Object, e As EventArgs) Handles CbMarcasVermelhasVir.CheckedChanged
        PbVolanteVir.Refresh()
    End Sub

    Private Sub NudLinhaG1Vir_ValueChanged(sender As Object, e As EventArgs) Handles NudLinhaG1Vir.ValueChanged
        PbVolanteVir.Refresh()
    End Sub

    Private Sub NudLinhaG2Vir_ValueChanged(sender As Object, e As EventArgs) Handles NudLinhaG2Vir.ValueChanged
        PbVolanteVir.Refresh()
    End Sub

    Private Sub NudLinhaG3Vir_ValueChanged(sender As Object, e As EventArgs) Handles NudLinhaG3Vir.ValueChanged
        PbVolanteVir.Refresh()
    End Sub

    Private Sub NudLinhaNumJogoVir_ValueChanged(sender As Object, e As EventArgs) Handles NudLinhaNumJogoVir.ValueChanged
        PbVolanteVir.Refresh()
    End Sub

    Private Sub NudLinhaSurpresinhaVir_ValueChanged(sender As Object, e As EventArgs) Handles NudLinhaSurpresinhaVir.ValueChanged
        PbVolanteVir.Refresh()
    End Sub

    Private Sub NudLinhaCotasVir_ValueChanged(sender As Object, e As EventArgs) Handles NudLinhaCotasVir.ValueChanged
        PbVolanteVir.Refresh()
    End Sub

    Private Sub NudEspacamentoCotasVir_ValueChanged(sender As Object, e As EventArgs) Handles NudEspacamentoCotasVir.ValueChanged
        PbVolanteVir.Refresh()
    End Sub

    Private Sub NudColunasSxDezenasVir_ValueChanged(sender As Object, e As EventArgs) Handles NudColunasSxDezenasVir.ValueChanged
        PbVolanteVir.Refresh()
    End Sub

    Private Sub NudEspacoEntreColunasVir_ValueChanged(sender As Object, e As EventArgs) Handles NudEspacoEntreColunasVir.ValueChanged
        PbVolanteVir.Refresh()
    End Sub

    Private Sub NudEspacoEntreLinhasVir_ValueChanged(sender As Object, e As EventArgs) Handles NudEspacoEntreLinhasVir.ValueChanged
        PbVolanteVir.Refresh()
    End Sub

    Private Sub NudTraslateDxVir_ValueChanged(sender As Object, e As EventArgs) Handles NudTraslateDxVir.ValueChanged
        PbVolanteVir.Refresh()
    End Sub

    Private Sub NudTraslateDyVir_ValueChanged(sender As Object, e As EventArgs) Handles NudTraslateDyVir.ValueChanged
        PbVolanteVir.Refresh()
    End Sub

    Private Sub NudHVolantePVir_ValueChanged(sender As Object, e As EventArgs) Handles NudHVolantePVir.ValueChanged
        PbVolanteVir.Refresh()
    End Sub

    Private Sub NudHVolanteGVir_ValueChanged(sender As Object, e As EventArgs) Handles NudHVolanteGVir.ValueChanged
        PbVolanteVir.Refresh()
    End Sub

    Private Sub NUDcotasBolaoVir_ValueChanged(sender As Object, e As EventArgs) Handles NUDcotasBolaoVir.ValueChanged
        PbVolanteVir.Refresh()
    End Sub

    ''' <summary>
    ''' Enables the A3 options panel only while A3 mode is ticked, and repaints the A3 preview.
    ''' </summary>
    Private Sub CbAtivarBolaoA3_CheckedChanged(sender As Object, e As EventArgs) Handles CbAtivarBolaoA3.CheckedChanged
        PanelBolaoA32.Enabled = CbAtivarBolaoA3.Checked
        PbVolanteA3.Refresh()
    End Sub

    ''' <summary>
    ''' The shadow panel and the picture box get identical sizes, so the shadow matches the preview
    ''' exactly.
    ''' </summary>
    Sub DimFoglioA3_4V()
        PanelOmbraVolanteA3.Width = MK(Foglio4V_WA3)
        PanelOmbraVolanteA3.Height = MK(Foglio4V_HA3)
        PbVolanteA3.Width = MK(Foglio4V_WA3)
        PbVolanteA3.Height = MK(Foglio4V_HA3)
    End Sub

    Sub DimFoglioA3_1V()
        PanelOmbraVolanteA3.Width = MK(Foglio1V_WA3)
        PanelOmbraVolanteA3.Height = MK(Foglio1V_HA3)
        PbVolanteA3.Width = MK(Foglio1V_WA3)
        PbVolanteA3.Height = MK(Foglio1V_HA3)
    End Sub

    Private Sub PbVolanteA3_Paint(sender As Object, e As PaintEventArgs) Handles PbVolanteA3.Paint
        DisegnaVolantesTestA3(e)
    End Sub

    ''' <summary>
    ''' e is Object, so both an on-screen PaintEventArgs and a print event can be passed, and
    ''' e.Graphics is resolved late-bound. K is 2.2 for the single-slip preview, 1.4 for other
    ''' previews and 1 for any non-paint caller.
    ''' </summary>
    Sub DisegnaVolantesTestA3(e As Object)
        If e.GetType().FullName = "System.Windows.Forms.PaintEventArgs" Then
            If RbVolantesFolhaA4A3_1.Checked = True Then
                K = 2.2
            Else
                K = 1.4
            End If
        Else
            K = 1
        End If
        Dim NumeroVolantiPerFoglioA4 As Byte = NumVolA3()
        Dim PosizioneYVolante As Integer = 0
        Dim PosizioneXVolante As Integer = 0
        ' With one slip the red frame starts at the origin; otherwise it is inset horizontally by
        ' MK(15).
        If RbVolantesFolhaA4A3_1.Checked Then
            PosXRiquadroVermelhoA3 = 0
            PosYRiquadroVermelhoA3 = 0
        Else
            PosXRiquadroVermelhoA3 = MK(15)
            PosYRiquadroVermelhoA3 = MK(0)
        End If
        Dim XVolante As Integer = PosXRiquadroVermelhoA3
        PosizioneYVolante = MK(NudTopoA3.Value) + PosYRiquadroVermelhoA3
        PosizioneXVolante = MK(NudEsquerdaA3.Value) + PosXRiquadroVermelhoA3
        Dim Offset As Integer = MK(2)
        ' After slips 1 and 3 the position moves right by one slip width. After slips 2 and 4 it
        ' returns to the starting X and drops one slip height, giving the order top-left,
        ' top-right, bottom-left, bottom-right.
        For c As Byte = 1 To NumeroVolantiPerFoglioA4
            ' Called on every pass, so VolanteWA3 and VolanteHA3, used just below, reflect the
            ' current controls before each slip is drawn.
            AssegnaTuttiNUDA3()
            ' In three-slip mode the third slip is drawn after translating by the user offsets and
            ' rotating 90 degrees.
            If RbVolantesFolhaA4A3_3.Checked = True And c = 3 Then
                e.Graphics.TranslateTransform(MK(NudTraslateDxA3.Value), MK(NudTraslateDyA3.Value))
                e.Graphics.RotateTransform(90)
            End If
            ' Cut lines are drawn only when the sheet holds more than one slip.
            If RbVolantesFolhaA4A3_1.Checked = False Then
                DesenharLinhasRecorteA3(e, c, PosXRiquadroVermelhoA3, PosYRiquadroVermelhoA3, VolanteWA3, VolanteHA3)
            End If
            DisegnaRiferimentiA3(e, PosizioneXVolante, PosizioneYVolante)
            DisegnaTestA3(e, PosizioneXVolante, PosizioneYVolante)
            PosizioneXVolante += VolanteWA3
            PosXRiquadroVermelhoA3 += VolanteWA3
            If c = 2 Or c = 4 Then
                PosXRiquadroVermelhoA3 = XVolante
                PosizioneXVolante = MK(NudEsquerdaA3.Value) + PosXRiquadroVermelhoA3
                PosizioneYVolante += VolanteHA3
                PosYRiquadroVermelhoA3 += VolanteHA3
            End If
        Next
    End Sub
End Class
