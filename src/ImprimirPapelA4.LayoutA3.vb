' Computes where marks go on the A3 layout of the form ("volante") and keeps the preview box
' PbVolanteA3 in step with the layout controls. AssegnaTuttiNUDA3 converts the numeric controls
' through MK into shared layout fields: group rows, quota lines, column origin and spacing, and
' mark sizes. The AssegnaRect* functions combine those fields with a caller's X/Y offset to place
' a number, quota, game count or repeat option as a RectangleF, so they depend on
' AssegnaTuttiNUDA3 having set the fields first. The many change handlers recompute nothing and
' only force the preview to repaint.
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Partial Public Class ImprimirPapelA4
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Wraps a Byte array, so that an array of these can hold rows of different lengths.
    ''' </summary>
    Public Structure TipoCol
        Dim Col() As Byte
    End Structure


    ''' <summary>
    ''' Half the width difference between a top reference mark and a number mark, with the sizes
    ''' AssegnaTuttiNUDA3 sets giving (MK(4) - MK(3)) / 2. Shifting a number mark by this centres it
    ''' under a top reference mark.
    ''' </summary>
    Public Function DifferenzaMarcheTopA3() As Single
        DifferenzaMarcheTopA3 = (MarcaRifTopWA3 - MarcaDezenasWA3) / 2
    End Function
    ''' <summary>
    ''' Moves Y by half the height difference between the top reference mark and a small mark, that
    ''' is Y - (MK(1.3) - MK(1.4)) / 2 with the current sizes, so the two marks share a centre line.
    ''' </summary>
    Public Function DifferenzaMarchePA3(ByVal Y As Single) As Single
        DifferenzaMarchePA3 = Y - (MarcaRifTopHA3 - MarcaPiccolaHA3) / 2
    End Function
    ''' <summary>
    ''' Always takes the first column on the third quota line (cotas3A3), whatever number is
    ''' involved.
    ''' </summary>
    Public Function AssegnaRectCotas100A3(ByVal PosX As Single, ByVal PosY As Single) As RectangleF
        AssegnaRectCotas100A3 = New RectangleF(PosX + primaColonnaA3, PosY + cotas3A3, MarcaDezenasWA3, MarcaDezenasHA3)
    End Function
    Public Function AssegnaRectCotasNA3(ByVal N As String, ByVal L As Byte, ByVal PosX As Single, ByVal PosY As Single) As RectangleF
        Dim NN As Byte = Val(N)
        Dim X As Single
        Dim Y As Single
        'Funzione che da un numero e la sua linea assegna una coordinata. Utilizzo per la riproduzione del volante.
        If L = 0 Then
            X = PosX + primaColonnaA3 + traColonneA3 * (NN - 1)
            Y = PosY + cotas1A3
        Else
            X = PosX + primaColonnaA3 + traColonneA3 * NN
            Y = PosY + cotas2A3
        End If

        AssegnaRectCotasNA3 = New RectangleF(X, Y, MarcaDezenasWA3, MarcaDezenasHA3)
    End Function
    Public Function AssegnaRectBolaoA3(ByVal N As Byte, ByVal L As Byte, ByVal PosX As Integer, ByVal PosY As Integer) As RectangleF
        Dim NN As Byte = Val(N)
        Dim X As Single
        Dim Y As Single
        If L = 0 Then
            ' NN - 1 is computed as Integer, so N 0 lands half a column left of primaColonnaA3
            ' instead of wrapping around.
            X = primaColonnaA3 + traColonneA3 / 2 * (NN - 1)
            Y = PosY + cotas1A3
        Else
            X = primaColonnaA3 + traColonneA3 / 2 * NN
            Y = PosY + cotas2A3
        End If
        X += PosX
        AssegnaRectBolaoA3 = New RectangleF(X, Y, MarcaPiccolaWA3, MarcaPiccolaHA3)
    End Function
    ''' <summary>
    ''' The results match GraphicsUnit.Pixel (2) for an on-screen paint and GraphicsUnit.Millimeter
    ''' (6) for anything else, such as printing. The test compares the exact type name, so a
    ''' subclass of PaintEventArgs also gets 6.
    ''' </summary>
    Public Function UnitaMisuraTestoA3(ByVal e As Object) As Integer
        If e.GetType.FullName = "System.Windows.Forms.PaintEventArgs" Then
            UnitaMisuraTestoA3 = 2
        Else
            UnitaMisuraTestoA3 = 6
        End If
    End Function
    ''' <summary>
    ''' Lays numbers 1 to 60 on a 10-column by 6-row grid. The column comes from the last digit,
    ''' with 10 going to the tenth column, and the row comes from the tens block. For example, N 37
    ''' gives column 6 and row 3: X = primaColonnaA3 + 6 * traColonneA3 + PosX and Y = ColGruppo + 3
    ''' * traRigheA3 + PosY. A number outside 1 to 60 matches no case and keeps X and Y at 0, so
    ''' only the offsets remain.
    ''' </summary>
    Public Function AssegnaRectA3(ByVal N As Byte, ByVal ColGruppo As Integer, ByVal PosX As Integer, ByVal PosY As Integer) As RectangleF
        Dim X As Single
        Dim Y As Single
        'Funzione che da un numero e la sua colonna assegna una coordinata. Utilizzo per la riproduzione del volante.
        'ColGruppo indica la coordinata Y del gruppo di appartenenza del numero
        Select Case N
            Case 10, 20, 30, 40, 50, 60
                X = primaColonnaA3 + traColonneA3 * 9
            Case 9, 19, 29, 39, 49, 59
                X = primaColonnaA3 + traColonneA3 * 8
            Case 8, 18, 28, 38, 48, 58
                X = primaColonnaA3 + traColonneA3 * 7
            Case 7, 17, 27, 37, 47, 57
                X = primaColonnaA3 + traColonneA3 * 6
            Case 6, 16, 26, 36, 46, 56
                X = primaColonnaA3 + traColonneA3 * 5
            Case 5, 15, 25, 35, 45, 55
                X = primaColonnaA3 + traColonneA3 * 4
            Case 4, 14, 24, 34, 44, 54
                X = primaColonnaA3 + traColonneA3 * 3
            Case 3, 13, 23, 33, 43, 53
                X = primaColonnaA3 + traColonneA3 * 2
            Case 2, 12, 22, 32, 42, 52
                X = primaColonnaA3 + traColonneA3
            Case 1, 11, 21, 31, 41, 51
                X = primaColonnaA3
        End Select

        Select Case N
            Case 1 To 10
                Y = ColGruppo
            Case 11 To 20
                Y = ColGruppo + traRigheA3
            Case 21 To 30
                Y = ColGruppo + traRigheA3 * 2
            Case 31 To 40
                Y = ColGruppo + traRigheA3 * 3
            Case 41 To 50
                Y = ColGruppo + traRigheA3 * 4
            Case 51 To 60
                Y = ColGruppo + traRigheA3 * 5
        End Select
        X += PosX
        Y += PosY
        AssegnaRectA3 = New RectangleF(X, Y, MarcaDezenasWA3, MarcaDezenasHA3)
    End Function
    ''' <summary>
    ''' Lays numbers 1 to 25 on a 5 by 5 grid filled column by column from the right. 1 to 5 fill
    ''' the rightmost column (index 4), 21 to 25 the leftmost, and the row is (N - 1) mod 5. For
    ''' example, N 13 gives column 2 and row 2. Out-of-range N leaves X and Y at 0, as in
    ''' AssegnaRectA3.
    ''' </summary>
    Public Function AssegnaRectA3_2(ByVal N As Byte, ByVal ColGruppo As Integer, ByVal PosX As Integer, ByVal PosY As Integer) As RectangleF
        Dim X As Single
        Dim Y As Single
        'Funzione che da un numero e la sua colonna assegna una coordinata. Utilizzo per la riproduzione del volante.
        'ColGruppo indica la coordinata Y del gruppo di appartenenza del numero
        Select Case N
            Case 1 To 5
                X = primaColonnaA3 + traColonneA3 * 4
            Case 6 To 10
                X = primaColonnaA3 + traColonneA3 * 3
            Case 11 To 15
                X = primaColonnaA3 + traColonneA3 * 2
            Case 16 To 20
                X = primaColonnaA3 + traColonneA3
            Case 21 To 25
                X = primaColonnaA3
        End Select

        Select Case N
            Case 1, 6, 11, 16, 21
                Y = ColGruppo
            Case 2, 7, 12, 17, 22
                Y = ColGruppo + traRigheA3
            Case 3, 8, 13, 18, 23
                Y = ColGruppo + traRigheA3 * 2
            Case 4, 9, 14, 19, 24
                Y = ColGruppo + traRigheA3 * 3
            Case 5, 10, 15, 20, 25
                Y = ColGruppo + traRigheA3 * 4
        End Select
        X += PosX
        Y += PosY
        AssegnaRectA3_2 = New RectangleF(X, Y, MarcaDezenasWA3, MarcaDezenasHA3)
    End Function
    ''' <summary>
    ''' The game count is offset by 6, so N 6 sits in the first column and N 8 two columns right. N
    ''' - 6 is computed as Integer, so a count below 6 goes left of primaColonnaA3.
    ''' </summary>
    Public Function AssegnaRectNumJogoA3(ByVal N As Byte, ByVal PosX As Integer, ByVal PosY As Integer) As RectangleF
        Dim X As Single
        X = primaColonnaA3 + traColonneA3 * (N - 6)
        X += PosX
        AssegnaRectNumJogoA3 = New RectangleF(X, PosY + numJogoA3, MarcaDezenasWA3, MarcaDezenasHA3)
    End Function
    Public Function AssegnaNumJogoA3() As Byte
        AssegnaNumJogoA3 = DezPerAposta
    End Function
    ''' <summary>
    ''' Teim keeps its default 0 when none of the three options is checked. The radio buttons are
    ''' read even while PanelRBteimosinhaA3 is disabled.
    ''' </summary>
    Public Function AssegnaTeimosinhaA3() As Byte
        Dim Teim As Byte
        If RB2ConcursosA3.Checked = True Then
            Teim = 2
        ElseIf RB4ConcursosA3.Checked = True Then
            Teim = 4
        ElseIf RB8ConcursosA3.Checked = True Then
            Teim = 8
        End If
        AssegnaTeimosinhaA3 = Teim
    End Function
    ''' <summary>
    ''' 2, 4 and 8 map to columns 0, 2 and 4 on the repeat line. Any other value, including the 0
    ''' from AssegnaTeimosinhaA3, leaves X at PosX.
    ''' </summary>
    Public Function AssegnaRectTeimosinhaA3(ByVal N As Byte, ByVal PosX As Integer, ByVal PosY As Integer) As RectangleF
        Dim X As Single
        Select Case N
            Case 2
                X = primaColonnaA3
            Case 4
                X = primaColonnaA3 + traColonneA3 * 2
            Case 8
                X = primaColonnaA3 + traColonneA3 * 4
        End Select
        X += PosX
        Return New RectangleF(X, PosY + LinhaTeimosinhaA3, MarcaDezenasWA3, MarcaDezenasHA3)
    End Function
    ''' <summary>
    ''' With none of the four options checked, the function returns the Byte default 0.
    ''' </summary>
    Public Function NumVolA3() As Byte
        If RbVolantesFolhaA4A3_1.Checked = True Then
            NumVolA3 = 1
        ElseIf RbVolantesFolhaA4A3_2.Checked = True Then
            NumVolA3 = 2
        ElseIf RbVolantesFolhaA4A3_3.Checked = True Then
            NumVolA3 = 3
        ElseIf RbVolantesFolhaA4A3_4.Checked = True Then
            NumVolA3 = 4
        End If
    End Function
    ''' <summary>
    ''' Builds one line of text per bet. For example, El 2 with numbers 5, 12 and 33 and the number
    ''' option checked gives "3- 05, 12, 33": the "0#" format pads to two digits, and a comma
    ''' follows every number except the last.
    ''' </summary>
    Public Function CreaStringaApostaA3(ByVal El As Integer) As String
        Dim StrC As String = ""
        If CbImprimirNumApostasA3.Checked = True Then ' imprime Numero dell'Aposta
            ' The empty format string gives the plain general form of El + 1, so the bet numbering
            ' starts at 1.
            StrC = StrC & Format((El + 1), "") & "- "
        End If
        ' JJ is an Integer, so the counter covers any column length.
        For JJ As Integer = 0 To ListaColonne(El).Colonna.Length - 1
            StrC = StrC & Format(ListaColonne(El).Colonna(JJ), "0#")
            If JJ < (ListaColonne(El).Colonna.Length - 1) Then
                StrC = StrC & ", "
            Else : End If
        Next
        CreaStringaApostaA3 = StrC
    End Function


    ''' <summary>
    ''' The scale K and the sheet dimensions are set on both transitions. Checking this option gives
    ''' 2.2 and the one-slip layout. Losing the check to any other option gives 1.4 and the
    ''' four-slip layout, with no repaint here. The repaint comes from the handler of the button
    ''' that became checked.
    ''' </summary>
    Private Sub RbVolantesFolhaA4A3_1_CheckedChanged(sender As Object, e As EventArgs) Handles RbVolantesFolhaA4A3_1.CheckedChanged
        If sender.Checked = True Then
            K = 2.2
            DimFoglioA3_1V()
            PbVolanteA3.Refresh()
        Else
            K = 1.4
            DimFoglioA3_4V()
        End If
    End Sub

    ''' <summary>
    ''' Both the unchecked and the newly checked button raise CheckedChanged. Testing Checked means
    ''' a single change repaints once, from the button now selected.
    ''' </summary>
    Private Sub RbVolantesFolhaA4A3_2_CheckedChanged(sender As Object, e As EventArgs) Handles RbVolantesFolhaA4A3_2.CheckedChanged
        If sender.Checked = True Then
            PbVolanteA3.Refresh()
        End If
    End Sub

    Private Sub RbVolantesFolhaA4A3_3_CheckedChanged(sender As Object, e As EventArgs) Handles RbVolantesFolhaA4A3_3.CheckedChanged
        If sender.Checked = True Then

            PbVolanteA3.Refresh()
        End If
    End Sub

    Private Sub RbVolantesFolhaA4A3_4_CheckedChanged(sender As Object, e As EventArgs) Handles RbVolantesFolhaA4A3_4.CheckedChanged
        If sender.Checked = True Then

            PbVolanteA3.Refresh()
        End If
    End Sub

    ''' <summary>
    ''' Every vertical position is the top margin plus a line count times the vertical step,
    ''' converted once through MK. For example, NudTopoA3 10, NudLinhaG1A3 5 and NudEspacoVerticalA3
    ''' 2 give primoGruppoA3 = MK(20). The rectangle functions read these fields, so this must run
    ''' before them whenever a control has changed.
    ''' </summary>
    Public Sub AssegnaTuttiNUDA3()
        VolanteWA3 = MK(86)
        If RbVolantesFolhaA4A3_4.Checked = True Then
            ' The four-slip option takes its height from its own control, and every other option
            ' shares the second height control.
            VolanteHA3 = MK(NudHVolantePA3.Value)
        Else
            VolanteHA3 = MK(NudHVolanteGA3.Value)
        End If

        primoGruppoA3 = MK(NudTopoA3.Value + NudLinhaG1A3.Value * NudEspacoVerticalA3.Value)
        secondoGruppoA3 = MK(NudTopoA3.Value + NudLinhaG2A3.Value * NudEspacoVerticalA3.Value)
        terzoGruppoA3 = MK(NudTopoA3.Value + NudLinhaG3A3.Value * NudEspacoVerticalA3.Value)
        numJogoA3 = MK(NudTopoA3.Value + NudLinhaNumJogoA3.Value * NudEspacoVerticalA3.Value)
        LinhaSurpresinhaA3 = MK(NudTopoA3.Value + NudLinhaSurpresinhaA3.Value * NudEspacoVerticalA3.Value)
        LinhaTeimosinhaA3 = MK(NudTopoA3.Value + NudLinhaTeimosinhaA3.Value * NudEspacoVerticalA3.Value)

        cotas1A3 = MK(NudTopoA3.Value + NudLinhaCotasA3.Value * NudEspacoVerticalA3.Value)
        cotas2A3 = MK(NudTopoA3.Value + (NudLinhaCotasA3.Value + NudEspacamentoCotasA3.Value) * NudEspacoVerticalA3.Value)
        cotas3A3 = MK(NudTopoA3.Value + (NudLinhaCotasA3.Value + NudEspacamentoCotasA3.Value * 2) * NudEspacoVerticalA3.Value)

        ' These four header lines leave out NudTopoA3, so they are measured from the sheet edge
        ' rather than from the top margin.
        LinhaCabecalhoA3 = MK(NudLinhaNumeroDoVolanteA3.Value * NudEspacoVerticalA3.Value)
        LinhaNomeJogoA3 = MK(NudLInhaNomeFechamentoA3.Value * NudEspacoVerticalA3.Value)
        LinhaApostasEmNumerosA3 = MK(NudLinhaApostasEmNumerosA3.Value * NudEspacoVerticalA3.Value)
        LinhaNumerosDasApostasA3 = MK(NudLinhaNumerosApostasA3.Value * NudEspacoVerticalA3.Value)

        ' The column origin is the left margin plus a count of columns times the horizontal step.
        ' traColonneA3 uses the same horizontal step, so changing NudEspacoHorizontalA3 moves the
        ' origin and the spacing together.
        primaColonnaA3 = MK(NudEsquerdaA3.Value + (NudColunasSxDezenasA3.Value * NudEspacoHorizontalA3.Value))
        traColonneA3 = MK(NudEspacoEntreColunasA3.Value * NudEspacoHorizontalA3.Value) ' Occupare tutto spacio disponibile
        traRigheA3 = MK(NudEspacoEntreLinhasA3.Value * NudEspacoVerticalA3.Value)

        'Caratterisctiche Marche
        TestoA3 = MK(3)
        ' The mark sizes are fixed and no control can change them. The AssegnaRect* functions use
        ' the number-mark pair (W 3, H 2) and the small pair (W 2, H 1.4).
        MarcaDezenasWA3 = MK(3)
        MarcaDezenasHA3 = MK(2)
        MarcaPiccolaWA3 = MK(2)
        MarcaPiccolaHA3 = MK(1.4)

        LinhaRifTopA3 = MK(CDec(0) + NudTopoA3.Value)
        ColunaRifSxA3 = MK(NudEsquerdaA3.Value)
        MarcaRifTopHA3 = MK(1.3)
        MarcaRifTopWA3 = MK(4)
        MarcaRifSxHA3 = MK(1.7)
        marcaRifSxWA3 = MK(3)
        marcaRifPHA3 = MK(1.7)
        SpostaMarcaA3 = MK(0.5)

        ' Here the vertical step multiplies the MK result rather than going inside the MK call as
        ' in the lines above.
        Aposta1A3 = MK(130) * NudEspacoVerticalA3.Value
        Aposta2A3 = MK(133) * NudEspacoVerticalA3.Value
        SecondaRigaA3 = MK(5)
        LunghezzaRigaInAltoA3 = MK(5)
        DistanzaDalBordoA3 = MK(0.5)

    End Sub

    ''' <summary>
    ''' Like every handler down to NudLinhaTeimosinhaA3, this only forces PbVolanteA3 to repaint. No
    ''' layout field is recomputed here.
    ''' </summary>
    Private Sub NudEspacoHorizontalA3_ValueChanged(sender As Object, e As EventArgs) Handles NudEspacoHorizontalA3.ValueChanged
        PbVolanteA3.Refresh()
    End Sub

    Private Sub NudEspacoVerticalA3_ValueChanged(sender As Object, e As EventArgs) Handles NudEspacoVerticalA3.ValueChanged
        PbVolanteA3.Refresh()
    End Sub

    Private Sub NudEsquerdaA3_ValueChanged(sender As Object, e As EventArgs) Handles NudEsquerdaA3.ValueChanged
        PbVolanteA3.Refresh()
    End Sub

    Private Sub NudTopoA3_ValueChanged(sender As Object, e As EventArgs) Handles NudTopoA3.ValueChanged
        PbVolanteA3.Refresh()
    End Sub

    Private Sub NudLinhaCabecalhoA3_ValueChanged(sender As Object, e As EventArgs) Handles NudLinhaNumeroDoVolanteA3.ValueChanged
        PbVolanteA3.Refresh()
    End Sub

    Private Sub NudLInhaNomeFechamentoA3_ValueChanged(sender As Object, e As EventArgs) Handles NudLInhaNomeFechamentoA3.ValueChanged
        PbVolanteA3.Refresh()
    End Sub

    Private Sub NudLinhaNumerosApostasA3_ValueChanged(sender As Object, e As EventArgs) Handles NudLinhaNumerosApostasA3.ValueChanged
        PbVolanteA3.Refresh()
    End Sub

    Private Sub NudLinhaApostasEmNumerosA3_ValueChanged(sender As Object, e As EventArgs) Handles NudLinhaApostasEmNumerosA3.ValueChanged
        PbVolanteA3.Refresh()
    End Sub

    Private Sub CbImprimirCabecalhoA3_CheckedChanged(sender As Object, e As EventArgs) Handles CbImprimirNumeroVolanteA3.CheckedChanged
        PbVolanteA3.Refresh()
    End Sub

    Private Sub CbImprimirNomeJogoA3_CheckedChanged(sender As Object, e As EventArgs) Handles CbImprimirNomeJogoA3.CheckedChanged
        PbVolanteA3.Refresh()
    End Sub

    Private Sub CbImprimirNumApostasA3_CheckedChanged(sender As Object, e As EventArgs) Handles CbImprimirNumApostasA3.CheckedChanged
        PbVolanteA3.Refresh()
    End Sub

    Private Sub CbImprimirApostasEmNumerosA3_CheckedChanged(sender As Object, e As EventArgs) Handles CbImprimirApostasEmNumerosA3.CheckedChanged
        PbVolanteA3.Refresh()
    End Sub

    Private Sub CbMarcasVermelhasA3_CheckedChanged(sender As Object, e As EventArgs) Handles CbMarcasVermelhasA3.CheckedChanged
        PbVolanteA3.Refresh()
    End Sub

    Private Sub NudLinhaG1A3_ValueChanged(sender As Object, e As EventArgs) Handles NudLinhaG1A3.ValueChanged
        PbVolanteA3.Refresh()
    End Sub

    Private Sub NudLinhaG2A3_ValueChanged(sender As Object, e As EventArgs) Handles NudLinhaG2A3.ValueChanged
        PbVolanteA3.Refresh()
    End Sub

    Private Sub NudLinhaG3A3_ValueChanged(sender As Object, e As EventArgs) Handles NudLinhaG3A3.ValueChanged
        PbVolanteA3.Refresh()
    End Sub

    Private Sub NudLinhaNumJogoA3_ValueChanged(sender As Object, e As EventArgs) Handles NudLinhaNumJogoA3.ValueChanged
        PbVolanteA3.Refresh()
    End Sub

    Private Sub NudLinhaSurpresinhaA3_ValueChanged(sender As Object, e As EventArgs) Handles NudLinhaSurpresinhaA3.ValueChanged
        PbVolanteA3.Refresh()
    End Sub

    Private Sub NudLinhaCotasA3_ValueChanged(sender As Object, e As EventArgs) Handles NudLinhaCotasA3.ValueChanged
        PbVolanteA3.Refresh()
    End Sub

    Private Sub NudEspacamentoCotasA3_ValueChanged(sender As Object, e As EventArgs) Handles NudEspacamentoCotasA3.ValueChanged
        PbVolanteA3.Refresh()
    End Sub

    Private Sub NudColunasSxDezenasA3_ValueChanged(sender As Object, e As EventArgs) Handles NudColunasSxDezenasA3.ValueChanged
        PbVolanteA3.Refresh()
    End Sub

    Private Sub NudEspacoEntreColunasA3_ValueChanged(sender As Object, e As EventArgs) Handles NudEspacoEntreColunasA3.ValueChanged
        PbVolanteA3.Refresh()
    End Sub

    Private Sub NudEspacoEntreLinhasA3_ValueChanged(sender As Object, e As EventArgs) Handles NudEspacoEntreLinhasA3.ValueChanged
        PbVolanteA3.Refresh()
    End Sub

    Private Sub NudTraslateDxA3_ValueChanged(sender As Object, e As EventArgs) Handles NudTraslateDxA3.ValueChanged
        PbVolanteA3.Refresh()
    End Sub

    Private Sub NudTraslateDyA3_ValueChanged(sender As Object, e As EventArgs) Handles NudTraslateDyA3.ValueChanged
        PbVolanteA3.Refresh()
    End Sub

    Private Sub NudHVolantePA3_ValueChanged(sender As Object, e As EventArgs) Handles NudHVolantePA3.ValueChanged
        PbVolanteA3.Refresh()
    End Sub

    Private Sub NudHVolanteGA3_ValueChanged(sender As Object, e As EventArgs) Handles NudHVolanteGA3.ValueChanged
        PbVolanteA3.Refresh()
    End Sub

    Private Sub NUDcotasBolaoA3_ValueChanged(sender As Object, e As EventArgs) Handles NUDcotasBolaoA3.ValueChanged
        PbVolanteA3.Refresh()
    End Sub

    Private Sub NudLinhaTeimosinhaA3_ValueChanged(sender As Object, e As EventArgs) Handles NudLinhaTeimosinhaA3.ValueChanged
        PbVolanteA3.Refresh()
    End Sub

    ''' <summary>
    ''' The panel holding the 2, 4 and 8 options is enabled only while the checkbox is checked, and
    ''' the preview is redrawn either way.
    ''' </summary>
    Private Sub CbAtivarTeimosinhaA3_CheckedChanged(sender As Object, e As EventArgs) Handles CbAtivarTeimosinhaA3.CheckedChanged
        PanelRBteimosinhaA3.Enabled = CbAtivarTeimosinhaA3.Checked
        PbVolanteA3.Refresh()
    End Sub

    ''' <summary>
    ''' A repaint happens only for the button becoming checked, so switching options redraws once.
    ''' </summary>
    Private Sub RB2ConcursosA3_CheckedChanged(sender As Object, e As EventArgs) Handles RB2ConcursosA3.CheckedChanged
        If sender.Checked = True Then

            PbVolanteA3.Refresh()
        End If
    End Sub

    Private Sub RB4ConcursosA3_CheckedChanged(sender As Object, e As EventArgs) Handles RB4ConcursosA3.CheckedChanged
        If sender.Checked = True Then

            PbVolanteA3.Refresh()
        End If
    End Sub

    Private Sub RB8ConcursosA3_CheckedChanged(sender As Object, e As EventArgs) Handles RB8ConcursosA3.CheckedChanged
        If sender.Checked = True Then

            PbVolanteA3.Refresh()
        End If
    End Sub


End Class
