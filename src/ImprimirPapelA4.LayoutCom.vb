' Part of the ImprimirPapelA4 form that lays out and previews marks for a printed volante.
' AssegnaTuttiNUDCom fills the shared layout fields, and the AssegnaRect… functions turn a number,
' option or row into a RectangleF offset by the volante's position on the sheet. Numbers 1 to 60
' map onto a grid of ten columns and six rows, while other marks sit on fixed lines such as
' LinhaNumJogoCom and LinhaTeimosinhaCom. The event handlers end by calling Refresh on a preview
' PictureBox so its Paint handler redraws with the new choices. The Vir part sizes its own preview
' and draws NumVolVir volantes two per row, carrying position state in form fields across the
' loop.
Partial Public Class ImprimirPapelA4
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns the top for a mark of height MarcaRifTopHCom that shares its vertical centre with a
    ''' dezena mark whose top is Y: Y + MarcaDezenasHCom/2 − MarcaRifTopHCom/2.
    ''' </summary>
    Function DifferenzaMarcheDezCom(Y As Single) As Single

        DifferenzaMarcheDezCom = Y - (MarcaRifTopHCom - MarcaDezenasHCom) / 2

    End Function
    ''' <summary>
    ''' Same centring as DifferenzaMarcheDezCom, but against a mark of height MarcaRifSxMinHCom.
    ''' </summary>
    Function DifferenzaMarchePCom(Y As Single) As Single

        DifferenzaMarchePCom = Y - (MarcaRifTopHCom - MarcaRifSxMinHCom) / 2

    End Function

    ''' <summary>
    ''' Builds the text line for bet El from ListaColonne. For example, El = 0 with numbers {3, 17,
    ''' 45} and the checkbox on gives "1- 03, 17, 45": the bet number is one-based and each number
    ''' is padded to two digits by "0#".
    ''' </summary>
    Function CreaStringaApostaCom(El As Integer) As String
        CreaStringaApostaCom = ""

        If CbImprimirNumeroApostaCom.Checked Then
            CreaStringaApostaCom += Format(El + 1, "") + "- "
        End If

        For Li As Byte = 0 To ListaColonne(El).Colonna.Length - 1
            CreaStringaApostaCom += Format(ListaColonne(El).Colonna(Li), "0#")
            ' The separator is skipped after the last number, so there is no trailing comma.
            If Li < ListaColonne(El).Colonna.Length - 1 Then CreaStringaApostaCom += ", "
        Next


    End Function
    ''' <summary>
    ''' The shadow panel and the preview box get the same size, so the shadow stays aligned behind
    ''' the sheet.
    ''' </summary>
    Sub DimFoglioCom()
        PanelOmbraVolanteCom.Width = MK(FoglioW)
        PanelOmbraVolanteCom.Height = MK(FoglioH)

        PbVolanteCom.Width = MK(FoglioW)
        PbVolanteCom.Height = MK(FoglioH)
    End Sub

    ''' <summary>
    ''' The AssegnaRect… and DifferenzaMarche… functions read these fields, so they only give this
    ''' layout after this routine has run.
    ''' </summary>
    Sub AssegnaTuttiNUDCom() 'ASSEGNA IL VALORE AI NUD
        '       ###################################################

        '          SOTTO IL VOLANTE
        '       ###################################################

        'MARCHE D PUNTAMENTO RIFERIMENTO
        VolanteWCom = MK(82)
        VolanteGrandeHCom = MK(140)
        VolantePiccoloHCom = MK(95)

        ' The volante starts at the large height; VolantePiccoloHCom is the alternative value.
        VolanteHCom = VolanteGrandeHCom

        PrimaRigaTopDezenasG1Com = MK(23.3)
        PrimaRigaTopDezenasG2Com = MK(48.7)
        PrimaColonnaSxDezenasCom = MK(13.1)
        TraColonneDezenasCom = MK(6.4)
        TraRigheDezenasCom = MK(3.3)

        LinhaNumJogoCom = MK(75.4)
        LinhaTeimosinhaCom = MK(95.3)
        LinhaNumeroVolanteCom = MK(3.6)
        LinhaNomeJogoCom = MK(8)
        TestoCom = MK(3)

        MarcaDezenasWCom = MK(2)
        MarcaDezenasHCom = MK(1.5)
        MarcaRifSxMinWCom = MK(3)
        MarcaRifSxMinHCom = MK(1.5)
        LinhaRifTopCom = MK(20)

        RifBordoSxCom = MK(1.5)
        MarcaRifTopHCom = MK(1.3)
        MarcaRifTopWCom = MK(4)

        RiduciVolanteCom = MK(4)

        LinhaSurpresinhaCom = MK(85)

        cotas1TopCom = MK(105.2)
        cotas2TopCom = MK(108.4)

        SpostaMarcaCom = MK(0.7)


        LinhaApostasEmNumerosCom = MK(124)
        EspacoAposta1Aposta2Com = MK(6)
        SecondaRigaCom = MK(5)
        LunghezzaRigaInAltoCom = MK(2.5)

        DistanzaDalBordoCom = MK(0.5)
        cotas100TopCom = MK(111.6)

        MarcaRifSxMaxWCom = MK(3)
        MarcaRifSxMaxHCom = MK(1.7)


    End Sub


    ''' <summary>
    ''' Maps the selected radio button to a count from 1 to 4. If none is checked, the function
    ''' returns 0, the Byte default.
    ''' </summary>
    Function NumVolCom() As Byte 'Numero di volante per foglio
        If RbVolantesFolhaCom_1.Checked Then
            NumVolCom = 1
        ElseIf RbVolantesFolhaCom_2.Checked Then
            NumVolCom = 2

        ElseIf RbVolantesFolhaCom_3.Checked Then
            NumVolCom = 3
        ElseIf RbVolantesFolhaCom_4.Checked Then
            NumVolCom = 4
        End If

    End Function

    Private Sub RbVolantesFolhaCom_1_CheckedChanged(sender As Object, e As EventArgs) Handles RbVolantesFolhaCom_1.CheckedChanged
        ' CheckedChanged fires on both the button being cleared and the one being set, so the
        ' Checked test repaints only once per change.
        If sender.Checked = True Then

            PbVolanteCom.Refresh()
        End If

    End Sub
    Private Sub RbVolantesFolhaCom_2_CheckedChanged(sender As Object, e As EventArgs) Handles RbVolantesFolhaCom_2.CheckedChanged
        If sender.Checked = True Then

            PbVolanteCom.Refresh()
        End If
    End Sub

    Private Sub RbVolantesFolhaCom_3_CheckedChanged(sender As Object, e As EventArgs) Handles RbVolantesFolhaCom_3.CheckedChanged
        If sender.Checked = True Then

            PbVolanteCom.Refresh()
        End If
    End Sub

    Private Sub RbVolantesFolhaCom_4_CheckedChanged(sender As Object, e As EventArgs) Handles RbVolantesFolhaCom_4.CheckedChanged
        If sender.Checked = True Then

            PbVolanteCom.Refresh()
        End If
    End Sub


    ''' <summary>
    ''' Places the "100" mark in the first dezena column on the cotas100TopCom line.
    ''' </summary>
    Function AssegnaRectCotas100Com(PosX As Single, PosY As Single) As RectangleF
        Return New RectangleF(PosX + PrimaColonnaSxDezenasCom, PosY + cotas100TopCom, MarcaDezenasWCom, MarcaDezenasHCom)
    End Function
    ''' <summary>
    ''' N is parsed with Val, so "3" gives K = 3. Row L = 0 uses column K − 1 on cotas1TopCom, and
    ''' any other L uses column K on cotas2TopCom. For example, N = "3" lands two column steps right
    ''' on the first line, or three on the second.
    ''' </summary>
    Function AssegnaRectCotasNCom(N As String, L As Byte, PosX As Single, PosY As Single) As RectangleF
        Dim K As Byte = Val(N)
        Dim X, Y As Single
        If L = 0 Then

            X = PosX + PrimaColonnaSxDezenasCom + TraColonneDezenasCom * (K - 1)
            Y = PosY + cotas1TopCom
        Else
            X = PosX + PrimaColonnaSxDezenasCom + TraColonneDezenasCom * K
            Y = PosY + cotas2TopCom
        End If

        Return New RectangleF(X, Y, MarcaDezenasWCom, MarcaDezenasHCom)

    End Function

    ''' <summary>
    ''' Returns 2 when the argument is a PaintEventArgs, that is a screen repaint, and 6 for any
    ''' other argument object.
    ''' </summary>
    Function UnitaMisuraTestoCom(e As Object) As Integer
        If e.GetType.FullName = "System.Windows.Forms.PaintEventArgs" Then
            Return 2
        Else
            Return 6
        End If

    End Function

    ''' <summary>
    ''' The column comes from the last digit of N and the row from its tens band. For example, N =
    ''' 37 gives X = PrimaColonnaSxDezenasCom + 6·TraColonneDezenasCom and Y = ColGruppo +
    ''' 3·TraRigheDezenasCom, then both are offset by PosX and PosY. An N outside 1–60 matches no
    ''' case, so X and Y stay 0 and the rectangle sits at (PosX, PosY).
    ''' </summary>
    Function AssegnaRectCom(N As Byte, ColGruppo As Integer, PosX As Integer, PosY As Integer) As RectangleF 'Assegna Rettangolo dezena


        Dim X, Y As Single

        Select Case N
            Case 10, 20, 30, 40, 50, 60
                X = PrimaColonnaSxDezenasCom + TraColonneDezenasCom * 9
            Case 9, 19, 29, 39, 49, 59
                X = PrimaColonnaSxDezenasCom + TraColonneDezenasCom * 8
            Case 8, 18, 28, 38, 48, 58
                X = PrimaColonnaSxDezenasCom + TraColonneDezenasCom * 7
            Case 7, 17, 27, 37, 47, 57
                X = PrimaColonnaSxDezenasCom + TraColonneDezenasCom * 6
            Case 6, 16, 26, 36, 46, 56
                X = PrimaColonnaSxDezenasCom + TraColonneDezenasCom * 5
            Case 5, 15, 25, 35, 45, 55
                X = PrimaColonnaSxDezenasCom + TraColonneDezenasCom * 4
            Case 4, 14, 24, 34, 44, 54
                X = PrimaColonnaSxDezenasCom + TraColonneDezenasCom * 3
            Case 3, 13, 23, 33, 43, 53
                X = PrimaColonnaSxDezenasCom + TraColonneDezenasCom * 2
            Case 2, 12, 22, 32, 42, 52
                X = PrimaColonnaSxDezenasCom + TraColonneDezenasCom
            Case 1, 11, 21, 31, 41, 51
                X = PrimaColonnaSxDezenasCom
        End Select

        Select Case N
            Case 1 To 10
                Y = ColGruppo
            Case 11 To 20
                Y = ColGruppo + TraRigheDezenasCom
            Case 21 To 30
                Y = ColGruppo + TraRigheDezenasCom * 2
            Case 31 To 40
                Y = ColGruppo + TraRigheDezenasCom * 3
            Case 41 To 50
                Y = ColGruppo + TraRigheDezenasCom * 4
            Case 51 To 60
                Y = ColGruppo + TraRigheDezenasCom * 5
        End Select
        X = X + PosX
        Y = Y + PosY



        Return New RectangleF(X, Y, MarcaDezenasWCom, MarcaDezenasHCom)

    End Function
    Function AssegnaRectNumJogoCom(N As Byte, PosX As Integer, PosY As Integer) As RectangleF

        ' Column index is N − 6, so N = 6 sits in the first column and N = 8 two column steps to
        ' the right.
        Dim X As Single = PrimaColonnaSxDezenasCom + TraColonneDezenasCom * (N - 6)
        X = X + PosX

        Return New RectangleF(X, PosY + LinhaNumJogoCom, MarcaDezenasWCom, MarcaDezenasHCom)

    End Function
    Function AssegnaNumJogoCom() As Byte

        Return DezPerAposta
    End Function

    ''' <summary>
    ''' Only 2, 4 and 8 have columns (0, 2 and 4 steps). Any other N leaves X at 0, so the mark
    ''' falls at PosX itself.
    ''' </summary>
    Function AssegnaRectTeimosinhaCom(N As Byte, PosX As Integer, PosY As Integer) As RectangleF

        Dim X As Single
        Select Case N
            Case 2
                X = PrimaColonnaSxDezenasCom

            Case 4
                X = PrimaColonnaSxDezenasCom + TraColonneDezenasCom * 2
            Case 8
                X = PrimaColonnaSxDezenasCom + TraColonneDezenasCom * 4
        End Select

        X = X + PosX

        Return New RectangleF(X, PosY + LinhaTeimosinhaCom, MarcaDezenasWCom, MarcaDezenasHCom)


    End Function
    ''' <summary>
    ''' Returns 0, the Byte default, if none of the three buttons is checked.
    ''' </summary>
    Function AssegnaTeimosinhaCom() As Byte
        If RB2ConcursosCom.Checked Then
            Return 2
        ElseIf RB4concursosCom.Checked Then
            Return 4
        ElseIf RB8concursosCom.Checked Then
            Return 8
        End If

    End Function
    Private Sub CBattivaTeimosinhaCom_CheckedChanged(sender As Object, e As EventArgs) Handles CBattivaTeimosinhaCom.CheckedChanged

        ' Enabling the panel follows the checkbox, so the 2/4/8 choices can only be changed while
        ' the option is on.
        PanelRBteimosinhaCom.Enabled = sender.Checked
        PbVolanteCom.Refresh()

    End Sub

    Private Sub CbImprimirCom_CheckedChanged(sender As Object, e As EventArgs) Handles CbImprimirCotasCom.CheckedChanged


        PanelCotasCom.Enabled = sender.Checked
        PbVolanteCom.Refresh()

    End Sub

    Private Sub CbImprimirCabecalhoCom_CheckedChanged(sender As Object, e As EventArgs) Handles CbImprimirNumeroVolanteCom.CheckedChanged

        PbVolanteCom.Refresh()
    End Sub

    Private Sub CbImprimirNomeJogoCom_CheckedChanged(sender As Object, e As EventArgs) Handles CbImprimirNomeJogoCom.CheckedChanged

        PbVolanteCom.Refresh()
    End Sub

    Private Sub CbImprimirNumApostasCom_CheckedChanged(sender As Object, e As EventArgs) Handles CbImprimirNumeroApostaCom.CheckedChanged

        PbVolanteCom.Refresh()
    End Sub

    Private Sub CbImprimirApostasCom_CheckedChanged(sender As Object, e As EventArgs) Handles CbImprimirApostasEmNumerosCom.CheckedChanged

        PbVolanteCom.Refresh()
    End Sub

    Private Sub RB2ConcursosCom_CheckedChanged(sender As Object, e As EventArgs) Handles RB2ConcursosCom.CheckedChanged

        PbVolanteCom.Refresh()
    End Sub

    Private Sub RB4concursosCom_CheckedChanged(sender As Object, e As EventArgs) Handles RB4concursosCom.CheckedChanged

        PbVolanteCom.Refresh()
    End Sub

    Private Sub RB8concursosCom_CheckedChanged(sender As Object, e As EventArgs) Handles RB8concursosCom.CheckedChanged

        PbVolanteCom.Refresh()
    End Sub

    Private Sub NUDcotasCom_ValueChanged(sender As Object, e As EventArgs) Handles NUDcotasCom.ValueChanged

        PbVolanteCom.Refresh()
    End Sub

    Private Sub NudHvolanteCom_ValueChanged(sender As Object, e As EventArgs)

        PbVolanteCom.Refresh()
    End Sub
    Private Sub CbMarcasVermelhasCom_CheckedChanged(sender As Object, e As EventArgs) Handles CbMarcasVermelhasCom.CheckedChanged
        PbVolanteCom.Refresh()
    End Sub

    ''' <summary>
    ''' Joins exactly the first ten entries with ", ", without padding, so Col needs at least ten
    ''' elements.
    ''' </summary>
    Function AssegnaAposta1_10(Col() As Byte) As String
        AssegnaAposta1_10 = ""
        For Li As Byte = 0 To 9
            AssegnaAposta1_10 += Format(Col(Li), "")
            If Li <> 9 Then AssegnaAposta1_10 += ", "
        Next
    End Function

    ''' <summary>
    ''' Joins the entries from index 10 onward. With 15 numbers this gives the last five; with
    ''' exactly ten the loop runs zero times and the result is "".
    ''' </summary>
    Function AssegnaAposta11_(Col() As Byte) As String
        AssegnaAposta11_ = ""
        For Li As Byte = 10 To Col.Length - 1
            AssegnaAposta11_ += Format(Col(Li), "")
            If Li <> Col.Length - 1 Then AssegnaAposta11_ += ", "
        Next
    End Function

    Private Sub CbAtivarBolaoVir_CheckedChanged(sender As Object, e As EventArgs) Handles CbAtivarBolaoVir.CheckedChanged

        PanelBolaoVir2.Enabled = CbAtivarBolaoVir.Checked

        PbVolanteVir.Refresh()
    End Sub

    ''' <summary>
    ''' Sizes the Vir shadow panel and preview for the four-volante sheet; DimFoglioVir_1V does the
    ''' same for the single-volante sheet.
    ''' </summary>
    Sub DimFoglioVir_4V()
        PanelOmbraVolanteVir.Width = MK(Foglio4V_WVir)
        PanelOmbraVolanteVir.Height = MK(Foglio4V_HVir)

        PbVolanteVir.Width = MK(Foglio4V_WVir)
        PbVolanteVir.Height = MK(Foglio4V_HVir)
    End Sub

    Sub DimFoglioVir_1V()
        PanelOmbraVolanteVir.Width = MK(Foglio1V_WVir)
        PanelOmbraVolanteVir.Height = MK(Foglio1V_HVir)

        PbVolanteVir.Width = MK(Foglio1V_WVir)
        PbVolanteVir.Height = MK(Foglio1V_HVir)
    End Sub


    Private Sub PbVolanteVir_Paint(sender As Object, e As PaintEventArgs) Handles PbVolanteVir.Paint
        DisegnaVolantesTestVir(e)
    End Sub

    ''' <summary>
    ''' e is late-bound: it is a PaintEventArgs for the preview, and any other object used here must
    ''' still expose Graphics. K is 2.2 or 1.4 for the preview, depending on whether one volante per
    ''' sheet is chosen, and 1 otherwise.
    ''' </summary>
    Sub DisegnaVolantesTestVir(e As Object)
        If e.GetType.FullName = "System.Windows.Forms.PaintEventArgs" Then
            If RbVolantesFolhaA4Vir_1.Checked Then
                K = 2.2
            Else
                K = 1.4
            End If

        Else
            K = 1
        End If
        Dim NumVolK As Byte = NumVolVir()

        Dim PosY, PosX As Integer

        ' A single volante starts the red frame at the origin; otherwise the frame starts MK(15)
        ' to the right.
        If RbVolantesFolhaA4Vir_1.Checked Then
            PosXRiquadroVermelhoVir = 0
            PosYRiquadroVermelhoVir = 0
        Else
            PosXRiquadroVermelhoVir = MK(15)
            PosYRiquadroVermelhoVir = MK(0)
        End If

        ' Keeps the frame's starting X so each new row can return to the left edge.
        Dim XaoXv As Integer = PosXRiquadroVermelhoVir

        PosY = MK(NudTopoVir.Value) + PosYRiquadroVermelhoVir
        PosX = MK(NudEsquerdaVir.Value) + PosXRiquadroVermelhoVir
        Dim cellspacing As Integer = MK(2)

        For j As Byte = 1 To NumVolK
            ' Runs at the start of every pass, so whatever it assigns is in place before this
            ' volante is drawn and before VolanteWVir and VolanteHVir advance the position.
            AssegnaTuttiNUDVir()

            ' For the third volante on a three-per-sheet layout, the Graphics is shifted and
            ' turned 90°. The transform is not reset, so it also applies to any later pass in the
            ' loop.
            If RbVolantesFolhaA4Vir_3.Checked And j = 3 Then

                e.Graphics.TranslateTransform(MK(NudTraslateDxVir.Value), MK(NudTraslateDyVir.Value))
                e.Graphics.RotateTransform(90)

            End If

            ' Cut lines are drawn only when there is more than one volante per sheet.
            If RbVolantesFolhaA4Vir_1.Checked = False Then
                DesenharLinhasRecorteVir(e, j, PosXRiquadroVermelhoVir, PosYRiquadroVermelhoVir, VolanteWVir, VolanteHVir)

            End If

            DisegnaRiferimentiVir(e, PosX, PosY)
            DisegnaTestVir(e, PosX, PosY)

            ' Both the drawing position and the red frame advance one volante width, so they stay
            ' in step.
            PosX += VolanteWVir

            PosXRiquadroVermelhoVir += VolanteWVir

            ' After the second and fourth volante, X returns to the saved left edge and Y drops
            ' one volante height. Four volantes therefore land at (X0, Y0), (X0+W, Y0), (X0, Y0+H)
            ' and (X0+W, Y0+H).
            If j = 2 Or j = 4 Then

                PosXRiquadroVermelhoVir = XaoXv
                PosX = MK(NudEsquerdaVir.Value) + PosXRiquadroVermelhoVir

                PosY = PosY + VolanteHVir

                PosYRiquadroVermelhoVir += VolanteHVir

            End If

        Next


    End Sub

End Class
