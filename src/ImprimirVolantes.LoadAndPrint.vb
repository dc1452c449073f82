' Lays out and prints slips in four layouts (Old, Bolao, Virada, Novo3V) from the combinations
' held in ListaColonne. On load the form wires each layout's position controls, sets its check
' states, selects the Novo3V tab and fills every position from the current user's registry key.
' The save menu writes those positions back under the same value names. The selected tab decides
' which CBimprimir box is checked and how many bets fit on one slip (ApostasEmVolante). The print
' menus size the page, set the starting offset Inc and slip counter NumVol, then preview or print,
' and the PrintPage handlers send each page to the drawing routine of the checked layout.
Imports System.Drawing.Printing
Imports Microsoft.Win32

Partial Public Class ImprimirVolantes
    Inherits System.Windows.Forms.Form

    Private Sub ImprimirVolantes_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' The preview checkbox is shown and turned on only when the machine name matches this
        ' literal; elsewhere it keeps its designer state, and that state decides between preview
        ' and direct print in every print menu.
        If My.Computer.Name = "DEV-PC" Then
            CbPreView.Visible = True
            CbPreView.Checked = True
        End If

        ' Any exception in the setup below is only reported in a critical message box, so the form
        ' still opens with whatever was set before the failure.
        Try
            ' The window title includes NomeJogo, which must already hold the game name when the
            ' form loads.
            Me.Text = "P.Megasena (Imprimir volantes: " & NomeJogo & ")"
            '---------------------------------------------
            ' Inilizzazione del pagina Old-----------------------------------------------
            '---------------------------------------------
            AddHandler NUDprimaRigaOld.MouseEnter, AddressOf NUDprimaRigaOld_MouseEntra
            ' Each NUD control of the Old page gets its own MouseEnter handler; the Bolao, Virada
            ' and Novo3V blocks below repeat the same pattern for their controls.
            AddHandler NUDsecondoGruppoOld.MouseEnter, AddressOf NUDsecondoGruppoOld_MouseEntra
            AddHandler NUDterzoGruppoOld.MouseEnter, AddressOf NUDTerzoGruppoOld_MouseEntra
            AddHandler NUDnumeriOld.MouseEnter, AddressOf NUDnumeriOld_MouseEntra
            AddHandler NUDteimosinhaOld.MouseEnter, AddressOf NUDteimosinhaOLd_MouseEntra
            AddHandler NUDtraRigheOld.MouseEnter, AddressOf NUDtraRigheOld_MouseEntra
            AddHandler NUDprimaColonnaOld.MouseEnter, AddressOf NUDprimaColonnaOld_MouseEntra
            AddHandler NUDtraColonneOld.MouseEnter, AddressOf NUDtraColonneOld_MouseEntra
            AddHandler NUDlinhaNomeArquivoOld.MouseEnter, AddressOf NUDlinhaNomeArquivoOld_MouseEntra
            ' Default choices for the Old page: two-draw option selected, repeat option off, and
            ' its radio panel disabled because it follows the checkbox state read here.
            RB2ConcursosOld.Checked = True
            CBattivaTeimosinhaOld.Checked = False
            PanelRBteimosinhaOld.Enabled = CBattivaTeimosinhaOld.Checked
            ' The print box starts unchecked; the tab selection at the end of the method decides
            ' which layout's box ends up checked.
            CBimprimirOld.Checked = False
            '---------------------------------------------
            ' Inilizzazione del pagina Bolao-----------------------------------------------
            '---------------------------------------------
            AddHandler NUDprimaRigaBolao.MouseEnter, AddressOf NUDprimaRigaBolao_MouseEntra
            AddHandler NUDsecondoGruppoBolao.MouseEnter, AddressOf NUDsecondoGruppoBolao_MouseEntra
            AddHandler NUDcotasBolao.MouseEnter, AddressOf NUDcotasBolao_MouseEntra
            AddHandler NUDnumeriBolao.MouseEnter, AddressOf NUDnumeriBolao_MouseEntra
            AddHandler NUDteimosinhaBolao.MouseEnter, AddressOf NUDteimosinhaBolao_MouseEntra
            AddHandler NUDtraRigheBolao.MouseEnter, AddressOf NUDtraRigheBolao_MouseEntra
            AddHandler NUDprimaColonnaBolao.MouseEnter, AddressOf NUDprimaColonnaBolao_MouseEntra
            AddHandler NUDtraColonneBolao.MouseEnter, AddressOf NUDtraColonneBolao_MouseEntra
            AddHandler NUDlinhaNomeArquivoBolao.MouseEnter, AddressOf NUDlinhaNomeArquivoBolao_MouseEntra
            ' Same defaults for the Bolao page: two-draw option, repeat option off with its panel
            ' disabled, print box cleared.
            RB2ConcursosBolao.Checked = True
            CBattivaTeimosinhaBolao.Checked = False
            PanelRBteimosinhaBolao.Enabled = CBattivaTeimosinhaBolao.Checked
            CBimprimirBolao.Checked = False
            '---------------------------------------------
            ' Inilizzazione del pagina Virada-----------------------------------------------
            '---------------------------------------------
            AddHandler NUDprimaRigaVirada.MouseEnter, AddressOf NUDprimaRigaVirada_MouseEntra
            AddHandler NUDsecondoGruppoVirada.MouseEnter, AddressOf NUDsecondoGruppoVirada_MouseEntra
            AddHandler NUDterzoGruppoVirada.MouseEnter, AddressOf NUDTerzoGruppoVirada_MouseEntra
            AddHandler NUDnumeriVirada.MouseEnter, AddressOf NUDnumeriVirada_MouseEntra
            AddHandler NUDcotasBolaoVirada.MouseEnter, AddressOf NUDcotasBolaoVirada_MouseEntra
            AddHandler NUDtraRigheVirada.MouseEnter, AddressOf NUDtraRigheVirada_MouseEntra
            AddHandler NUDprimaColonnaVirada.MouseEnter, AddressOf NUDprimaColonnaVirada_MouseEntra
            AddHandler NUDtraColonneVirada.MouseEnter, AddressOf NUDtraColonneVirada_MouseEntra
            AddHandler NUDlinhaNomeArquivoVirada.MouseEnter, AddressOf NUDlinhaNomeArquivoVirada_MouseEntra

            ' The Virada page has no two-draw or repeat controls to set, so only its print box is
            ' cleared.
            CBimprimirVirada.Checked = False

            '---------------------------------------------
            ' Inilizzazione del pagina Novo3V-----------------------------------------------
            '---------------------------------------------
            AddHandler NUDprimaRigaNovo3V.MouseEnter, AddressOf NUDprimaRigaNovo3V_MouseEntra
            AddHandler NUDsecondoGruppoNovo3V.MouseEnter, AddressOf NUDsecondoGruppoNovo3V_MouseEntra
            AddHandler NUDterzoGruppoNovo3V.MouseEnter, AddressOf NUDTerzoGruppoNovo3V_MouseEntra
            AddHandler NUDnumeriNovo3V.MouseEnter, AddressOf NUDnumeriNovo3V_MouseEntra
            AddHandler NUDcotasBolaoNovo3V.MouseEnter, AddressOf NUDcotasBolaoNovo3V_MouseEntra
            AddHandler NUDtraRigheNovo3V.MouseEnter, AddressOf NUDtraRigheNovo3V_MouseEntra
            AddHandler NUDprimaColonnaNovo3V.MouseEnter, AddressOf NUDprimaColonnaNovo3V_MouseEntra
            AddHandler NUDtraColonneNovo3V.MouseEnter, AddressOf NUDtraColonneNovo3V_MouseEntra
            AddHandler NUDlinhaNomeArquivoNovo3V.MouseEnter, AddressOf NUDlinhaNomeArquivoNovo3V_MouseEntra
            ' Novo3V is the only page apart from Old whose repeat field gets a MouseEnter handler,
            ' matching the extra NUD10Novo3V value it stores.
            AddHandler NUDteimosinhaNovo3V.MouseEnter, AddressOf NUDteimosinhaNovo3V_MouseEntra

            RB2ConcursosNovo3V.Checked = True
            ' Novo3V is checked here directly because the tab switch below fires
            ' SelectedIndexChanged only if the index actually changes; if the tab is already on
            ' index 3, this line is what leaves a layout selected.
            CBimprimirNovo3V.Checked = True
            CBattivaTeimosinhaNovo3V.Checked = False
            PanelRBteimosinhaNovo3V.Enabled = CBattivaTeimosinhaNovo3V.Checked

            ' Selecting tab 3 runs TabControlVolantes_SelectedIndexChanged when the index changes,
            ' which sets ApostasEmVolante to 3 and leaves only the Novo3V print box checked.
            TabControlVolantes.SelectedIndex = 3

            ' Positions are loaded last, after every control exists and the handlers are attached.
            LeggeRegistro()

        Catch evv As Exception
            MsgBox(evv.Message, MsgBoxStyle.Critical + MsgBoxStyle.OkOnly)
        End Try

    End Sub

    ''' <summary>
    ''' Fills every layout position control from the registry, falling back to built-in defaults. A
    ''' value that is absent returns the default passed to GetValue. If any single read or
    ''' conversion throws, the Catch block resets all controls to the defaults, including those
    ''' already read successfully.
    ''' </summary>
    Public Sub LeggeRegistro()
        Dim myreg As RegistryKey = Nothing
        Dim SubKey As String

        '----------------------------------------------
        ' legge dati Volante
        '----------------------------------------------
        Try
            SubKey = "Software\P.Megasena"
            ' CreateSubKey opens the key with write access or creates it, so the first run gets an
            ' empty key and every GetValue falls back to its default.
            myreg = Registry.CurrentUser.CreateSubKey(SubKey)
            ' GetValue returns an Object that is converted implicitly to the control's Value; a
            ' stored value that cannot be converted, or that lies outside the control's Minimum
            ' and Maximum, throws and sends control to the Catch block.
            NUDprimaRigaOld.Value = myreg.GetValue("NUD1old", 72.0)
            NUDsecondoGruppoOld.Value = myreg.GetValue("NUD2old", 167.6)
            NUDterzoGruppoOld.Value = myreg.GetValue("NUD3old", 261.8)
            NUDnumeriOld.Value = myreg.GetValue("NUD4old", 360.0)
            NUDteimosinhaOld.Value = myreg.GetValue("NUD5old", 428.0)
            NUDtraRigheOld.Value = myreg.GetValue("NUD6old", 12.8)
            NUDprimaColonnaOld.Value = myreg.GetValue("NUD7old", 36.8)
            NUDtraColonneOld.Value = myreg.GetValue("NUD8old", 25.4)
            NUDlinhaNomeArquivoOld.Value = myreg.GetValue("NUD9old", 500)
            NUDprimaRigaBolao.Value = myreg.GetValue("NUD1Bolao", 76.4)
            NUDsecondoGruppoBolao.Value = myreg.GetValue("NUD2Bolao", 174.0)
            NUDcotasBolao.Value = myreg.GetValue("NUD3Bolao", 400.0)
            NUDnumeriBolao.Value = myreg.GetValue("NUD4Bolao", 282.0)
            NUDteimosinhaBolao.Value = myreg.GetValue("NUD5Bolao", 360.0)
            NUDtraRigheBolao.Value = myreg.GetValue("NUD6Bolao", 12.8)
            NUDprimaColonnaBolao.Value = myreg.GetValue("NUD7Bolao", 33.8)
            NUDtraColonneBolao.Value = myreg.GetValue("NUD8Bolao", 25.2)
            NUDlinhaNomeArquivoBolao.Value = myreg.GetValue("NUD9Bolao", 500)
            NUDprimaRigaVirada.Value = myreg.GetValue("NUD1Virada", 72.0)
            NUDsecondoGruppoVirada.Value = myreg.GetValue("NUD2Virada", 167.6)
            NUDterzoGruppoVirada.Value = myreg.GetValue("NUD3Virada", 261.8)
            NUDnumeriVirada.Value = myreg.GetValue("NUD4Virada", 360.0)
            NUDcotasBolaoVirada.Value = myreg.GetValue("NUD5Virada", 500.0)
            NUDtraRigheVirada.Value = myreg.GetValue("NUD6Virada", 12.8)
            NUDprimaColonnaVirada.Value = myreg.GetValue("NUD7Virada", 36.8)
            NUDtraColonneVirada.Value = myreg.GetValue("NUD8Virada", 25.4)
            NUDlinhaNomeArquivoVirada.Value = myreg.GetValue("NUD9Virada", 680)
            NUDprimaRigaNovo3V.Value = myreg.GetValue("NUD1Novo3V", 195.0)
            NUDsecondoGruppoNovo3V.Value = myreg.GetValue("NUD2Novo3V", 295.6)
            NUDterzoGruppoNovo3V.Value = myreg.GetValue("NUD3Novo3V", 395.8)
            NUDnumeriNovo3V.Value = myreg.GetValue("NUD4Novo3V", 503.0)
            NUDcotasBolaoNovo3V.Value = myreg.GetValue("NUD5Novo3V", 615.0)
            NUDtraRigheNovo3V.Value = myreg.GetValue("NUD6Novo3V", 12.8)
            NUDprimaColonnaNovo3V.Value = myreg.GetValue("NUD7Novo3V", 36.8)
            NUDtraColonneNovo3V.Value = myreg.GetValue("NUD8Novo3V", 25.4)
            NUDlinhaNomeArquivoNovo3V.Value = myreg.GetValue("NUD9Novo3V", 50)
            NUDteimosinhaNovo3V.Value = myreg.GetValue("NUD10Novo3V", 580.0)
        Catch ex As Exception
            ' The fallback values are the same as the GetValue defaults above, so a failed read
            ' gives the same layout as a first run; both lists must be changed together.
            NUDprimaRigaOld.Value = 72
            NUDsecondoGruppoOld.Value = 167.6
            NUDterzoGruppoOld.Value = 261.8
            NUDnumeriOld.Value = 360
            NUDteimosinhaOld.Value = 428
            NUDtraRigheOld.Value = 12.8
            NUDprimaColonnaOld.Value = 36.8
            NUDtraColonneOld.Value = 25.4
            NUDlinhaNomeArquivoOld.Value = 500
            NUDprimaRigaBolao.Value = 76.4
            NUDsecondoGruppoBolao.Value = 174
            NUDcotasBolao.Value = 400
            NUDnumeriBolao.Value = 282
            NUDteimosinhaBolao.Value = 360
            NUDtraRigheBolao.Value = 12.8
            NUDprimaColonnaBolao.Value = 33.8
            NUDtraColonneBolao.Value = 25.2
            NUDlinhaNomeArquivoBolao.Value = 500
            NUDprimaRigaVirada.Value = 72.0
            NUDsecondoGruppoVirada.Value = 167.6
            NUDterzoGruppoVirada.Value = 261.8
            NUDnumeriVirada.Value = 360
            NUDcotasBolaoVirada.Value = 500
            NUDtraRigheVirada.Value = 12.8
            NUDprimaColonnaVirada.Value = 36.8
            NUDtraColonneVirada.Value = 25.4
            NUDlinhaNomeArquivoVirada.Value = 680
            NUDprimaRigaNovo3V.Value = 195.0
            NUDsecondoGruppoNovo3V.Value = 295.6
            NUDterzoGruppoNovo3V.Value = 395.8
            NUDnumeriNovo3V.Value = 503
            NUDcotasBolaoNovo3V.Value = 615
            NUDtraRigheNovo3V.Value = 12.8
            NUDprimaColonnaNovo3V.Value = 36.8
            NUDtraColonneNovo3V.Value = 25.4
            NUDlinhaNomeArquivoNovo3V.Value = 50
            NUDteimosinhaNovo3V.Value = 580
        Finally
            ' The key is closed whether the reads succeeded or not; myreg stays Nothing if
            ' CreateSubKey itself failed.
            If myreg IsNot Nothing Then
                myreg.Close()
            End If
        End Try

    End Sub

    '*********************************************************
    '  stampa di tutte le colonne reali
    '*********************************************************
    Private Sub PrintDocumentSistema_PrintPage(sender As Object, e As Printing.PrintPageEventArgs) Handles PrintDocumentSistema.PrintPage

        ' The first checked box in this order wins; the tab handler normally keeps exactly one
        ' checked. If none is checked nothing is drawn and the page ends, since HasMorePages is
        ' left at its default.
        If CBimprimirOld.Checked Then
            PrintDocumentSistemaOld(e)
        ElseIf CBimprimirBolao.Checked Then
            PrintDocumentSistemaBolao(e)
        ElseIf CBimprimirVirada.Checked Then
            PrintDocumentSistemaVirada(e)
        ElseIf CBimprimirNovo3V.Checked Then
            PrintDocumentSistemaNovo3V(e)
        End If

    End Sub

    Private Sub PrintDocumentTest_PrintPage(sender As Object, e As Printing.PrintPageEventArgs) Handles PrintDocumentTest.PrintPage

        ' Same routing as the real print, but to the test-pattern routines of each layout.
        If CBimprimirOld.Checked Then
            PrintDocumentTestOld(e)
        ElseIf CBimprimirBolao.Checked Then
            PrintDocumentTestBolao(e)
        ElseIf CBimprimirVirada.Checked Then
            PrintDocumentTestVirada(e)
        ElseIf CBimprimirNovo3V.Checked Then
            PrintDocumentTestNovo3V(e)
        End If

    End Sub


    Public Function StringaVolante(I As Integer) As String
        StringaVolante = ""
        Dim X As Integer
        X = ListaColonne.Count - 1
        If I <= ListaColonne.Count - 1 Then
            StringaVolante = StringaVolante & Format(Inc + 1, "")

        End If
        If I + 1 <= ListaColonne.Count - 1 Then
            StringaVolante = StringaVolante & "-" & Format(Inc + 2, "")
        End If
        ' Bolao slips hold two bets (see the tab handler), so a third number is never added for
        ' that layout.
        If CBimprimirBolao.Checked = False Then
            If I + 2 <= ListaColonne.Count - 1 Then
                StringaVolante = StringaVolante & "-" & Format(Inc + 3, "")
            End If
        End If
        Return StringaVolante
    End Function


    ''' <summary>
    ''' Marks one box on the slip: the rectangle is outlined and then filled in solid black, so its
    ''' full area is covered.
    ''' </summary>
    Public Sub StampaSegno(ByVal e As System.Drawing.Printing.PrintPageEventArgs, ByVal Rect As System.Drawing.Rectangle)

        e.Graphics.DrawRectangle(Pens.Black, Rect)
        e.Graphics.FillRectangle(Brushes.Black, Rect)

    End Sub

    '*********************************************************
    '   Mostra la pagina relativa
    '*********************************************************
    Private Sub TabControlVolantes_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TabControlVolantes.SelectedIndexChanged

        ' Keeps the four print boxes mutually exclusive and sets the number of bets per slip to
        ' match the layout; the print menus later divide and offset by ApostasEmVolante, so a
        ' wrong value here shifts every page. Indices other than 0 to 3 change nothing.
        Select Case TabControlVolantes.SelectedIndex
            Case 0
                CBimprimirOld.Checked = True
                CBimprimirBolao.Checked = False
                CBimprimirVirada.Checked = False
                CBimprimirNovo3V.Checked = False
                ApostasEmVolante = 3
            Case 1
                CBimprimirOld.Checked = False
                CBimprimirBolao.Checked = True
                CBimprimirVirada.Checked = False
                CBimprimirNovo3V.Checked = False
                ' Bolao is the only layout with two bets per slip; the others take three.
                ApostasEmVolante = 2
            Case 2
                CBimprimirOld.Checked = False
                CBimprimirBolao.Checked = False
                CBimprimirVirada.Checked = True
                CBimprimirNovo3V.Checked = False
                ApostasEmVolante = 3
            Case 3
                CBimprimirOld.Checked = False
                CBimprimirBolao.Checked = False
                CBimprimirVirada.Checked = False
                CBimprimirNovo3V.Checked = True
                ApostasEmVolante = 3
        End Select

    End Sub

    '*********************************************************
    '   Chiude la finista di stampare..
    '*********************************************************
    Private Sub ButtonFechar_Click(sender As Object, e As EventArgs) Handles ButtonFechar.Click

        Me.Close()

    End Sub

    ''' <summary>
    ''' Writes every position control to the same registry key and value names that LeggeRegistro
    ''' reads. Keys and defaults must stay paired with that method, or saved values will not be
    ''' found on the next load.
    ''' </summary>
    Private Sub MenuP_Salva_Salva_Click(sender As Object, e As EventArgs) Handles MenuP_Salva_Salva.Click
        Dim myreg As RegistryKey
        Dim SubKey As String

        '----------------------------------------------
        ' salva dati Volante
        '----------------------------------------------
        Try
            SubKey = "Software\P.Megasena"
            myreg = Registry.CurrentUser.CreateSubKey(SubKey)
            ' Each Value is passed as an Object and stored by SetValue; LeggeRegistro converts it
            ' back implicitly when it reads it.
            myreg.SetValue("NUD1old", NUDprimaRigaOld.Value)
            myreg.SetValue("NUD2old", NUDsecondoGruppoOld.Value)
            myreg.SetValue("NUD3old", NUDterzoGruppoOld.Value)
            myreg.SetValue("NUD4old", NUDnumeriOld.Value)
            myreg.SetValue("NUD5old", NUDteimosinhaOld.Value)
            myreg.SetValue("NUD6old", NUDtraRigheOld.Value)
            myreg.SetValue("NUD7old", NUDprimaColonnaOld.Value)
            myreg.SetValue("NUD8old", NUDtraColonneOld.Value)
            myreg.SetValue("NUD9old", NUDlinhaNomeArquivoOld.Value)
            myreg.SetValue("NUD1Bolao", NUDprimaRigaBolao.Value)
            myreg.SetValue("NUD2Bolao", NUDsecondoGruppoBolao.Value)
            myreg.SetValue("NUD3Bolao", NUDcotasBolao.Value)
            myreg.SetValue("NUD4Bolao", NUDnumeriBolao.Value)
            myreg.SetValue("NUD5Bolao", NUDteimosinhaBolao.Value)
            myreg.SetValue("NUD6Bolao", NUDtraRigheBolao.Value)
            myreg.SetValue("NUD7Bolao", NUDprimaColonnaBolao.Value)
            myreg.SetValue("NUD8Bolao", NUDtraColonneBolao.Value)
            myreg.SetValue("NUD9Bolao", NUDlinhaNomeArquivoBolao.Value)
            myreg.SetValue("NUD1Virada", NUDprimaRigaVirada.Value)
            myreg.SetValue("NUD2Virada", NUDsecondoGruppoVirada.Value)
            myreg.SetValue("NUD3Virada", NUDterzoGruppoVirada.Value)
            myreg.SetValue("NUD4Virada", NUDnumeriVirada.Value)
            myreg.SetValue("NUD5Virada", NUDcotasBolaoVirada.Value)
            myreg.SetValue("NUD6Virada", NUDtraRigheVirada.Value)
            myreg.SetValue("NUD7Virada", NUDprimaColonnaVirada.Value)
            myreg.SetValue("NUD8Virada", NUDtraColonneVirada.Value)
            myreg.SetValue("NUD9Virada", NUDlinhaNomeArquivoVirada.Value)
            myreg.SetValue("NUD1Novo3V", NUDprimaRigaNovo3V.Value)
            myreg.SetValue("NUD2Novo3V", NUDsecondoGruppoNovo3V.Value)
            myreg.SetValue("NUD3Novo3V", NUDterzoGruppoNovo3V.Value)
            myreg.SetValue("NUD4Novo3V", NUDnumeriNovo3V.Value)
            myreg.SetValue("NUD5Novo3V", NUDcotasBolaoNovo3V.Value)
            myreg.SetValue("NUD6Novo3V", NUDtraRigheNovo3V.Value)
            myreg.SetValue("NUD7Novo3V", NUDprimaColonnaNovo3V.Value)
            myreg.SetValue("NUD8Novo3V", NUDtraColonneNovo3V.Value)
            myreg.SetValue("NUD9Novo3V", NUDlinhaNomeArquivoNovo3V.Value)
            myreg.SetValue("NUD10Novo3V", NUDteimosinhaNovo3V.Value)
            myreg.Close()
            ' The confirmation is shown only after every value has been written and the key
            ' closed; any failure on the way shows the exception text instead.
            MsgBox("            Concluido!               ", MsgBoxStyle.OkOnly)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly)
        End Try

    End Sub

    ''' <summary>
    ''' Print command with a page-range dialog: one page corresponds to one slip of ApostasEmVolante
    ''' bets, and the chosen first page sets where printing starts in ListaColonne.
    ''' </summary>
    Private Sub MenuP_Imprimir_Proprieta_Click(sender As Object, e As EventArgs) Handles MenuP_Imprimir_Proprieta.Click
        Dim X As Integer

        NumVol = 1

        ' Virada and Novo3V use a taller paper than Old and Bolao. PaperSize takes hundredths of
        ' an inch, so the slip is 326 wide by 736 or 551 high.
        If CBimprimirVirada.Checked Or CBimprimirNovo3V.Checked Then
            X = 736
        Else
            X = 551
        End If
        PrintDocumentSistema.DefaultPageSettings.PaperSize = New System.Drawing.Printing.PaperSize("Volante", 326, X)
        ' With zero margins, the margin bounds of the page match the whole slip.
        PrintDocumentSistema.DefaultPageSettings.Margins.Bottom = 0
        PrintDocumentSistema.DefaultPageSettings.Margins.Top = 0
        PrintDocumentSistema.DefaultPageSettings.Margins.Left = 0
        PrintDocumentSistema.DefaultPageSettings.Margins.Right = 0
        PrintDocumentSistema.DocumentName = "Fechamento: " & NomeJogo

        ' The dialog is given the document's own settings, so the page limits set below go into
        ' the same settings object the document prints with.
        PrintDialog1.PrinterSettings = PrintDocumentSistema.PrinterSettings
        PrintDialog1.Document = PrintDocumentSistema
        PrintDialog1.AllowCurrentPage = False
        PrintDialog1.AllowPrintToFile = False
        PrintDialog1.PrintToFile = False
        ' Page limits are offered only when there are combinations; otherwise the dialog allows
        ' printing all pages only.
        If ListaColonne.Count <> 0 Then
            PrintDialog1.AllowSomePages = True
            PrintDialog1.PrinterSettings.FromPage = 1
            PrintDialog1.PrinterSettings.MinimumPage = 1
            Dim MaxPage As System.Single
            ' The slip count is rounded up, so a partly filled last slip still counts. Example: 7
            ' combinations at 3 per slip give 7/3 = 2.33, the remainder 1 is not zero, so MaxPage
            ' = Int(2.33) + 1 = 3; 6 combinations give exactly 2.
            MaxPage = ListaColonne.Count / ApostasEmVolante
            If ListaColonne.Count Mod ApostasEmVolante <> 0 Then
                MaxPage = Int(MaxPage) + 1
            End If
            PrintDialog1.PrinterSettings.MaximumPage = MaxPage
            PrintDialog1.PrinterSettings.ToPage = MaxPage
        Else
            PrintDialog1.AllowSomePages = False
        End If

        If PrintDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            If ListaColonne.Count <> 0 Then
                PrintDocumentSistema.PrinterSettings = PrintDialog1.PrinterSettings
                If PrintDialog1.PrinterSettings.PrintRange = Drawing.Printing.PrintRange.SomePages Then
                    ' Converts the first chosen page into the index of its first combination.
                    ' Example: FromPage 2 with 3 bets per slip gives Inc = 6 - 3 = 3, and NumVol
                    ' is set to 2 so numbering continues from that slip.
                    Inc = (PrintDialog1.PrinterSettings.FromPage * ApostasEmVolante) - ApostasEmVolante
                    NumVol = PrintDialog1.PrinterSettings.FromPage
                Else
                    ' When the full range is printed, printing starts from the first combination,
                    ' and NumVol keeps the 1 set at the top.
                    Inc = 0
                End If

                Try
                    ' The preview path renders the same document through the preview dialog
                    ' instead of sending it to the printer; errors from either path are only
                    ' reported.
                    If CbPreView.Checked Then
                        PrintPreviewDialogFechamento.Document = PrintDocumentSistema
                        PrintPreviewDialogFechamento.ShowDialog()
                    Else
                        PrintDocumentSistema.Print()
                    End If
                Catch ev As Exception
                    MsgBox(ev.Message, MsgBoxStyle.Exclamation)
                End Try
            Else
                ' With no combinations the dialog still opens, but accepting it only shows this
                ' message and nothing is printed.
                MsgBox("Não tem combinaçoes para imprimir..", MsgBoxStyle.Exclamation)
            End If
        End If


    End Sub

    ''' <summary>
    ''' Prints every combination from the first slip with no range dialog: Inc and NumVol are reset
    ''' before the page setup, which matches the setup in the page-range command.
    ''' </summary>
    Private Sub MenuP_Imprimir_Sistema_Click(sender As Object, e As EventArgs)
        Dim X As Integer

        '------------------------------------
        '   si salta questa opzione
        '------------------------------------
        If CBimprimirBolao.Checked = False And CBimprimirOld.Checked = False And CBimprimirVirada.Checked = False And CBimprimirNovo3V.Checked = False Then
            MsgBox("Selecionar o tipo de volante a ser usado!", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Inc = 0
        NumVol = 1

        If CBimprimirVirada.Checked Or CBimprimirNovo3V.Checked Then
            X = 736
        Else
            X = 551
        End If
        PrintDocumentSistema.DefaultPageSettings.PaperSize = New System.Drawing.Printing.PaperSize("Volante", 326, X)
        PrintDocumentSistema.DefaultPageSettings.Margins.Bottom = 0
        PrintDocumentSistema.DefaultPageSettings.Margins.Top = 0
        PrintDocumentSistema.DefaultPageSettings.Margins.Left = 0
        PrintDocumentSistema.DefaultPageSettings.Margins.Right = 0
        PrintDocumentSistema.DocumentName = "Fechamento: " & NomeJogo

        Try
            If CbPreView.Checked Then
                PrintPreviewDialogFechamento.Document = PrintDocumentSistema
                PrintPreviewDialogFechamento.ShowDialog()
            Else
                PrintDocumentSistema.Print()
            End If
        Catch ev As Exception
            MsgBox(ev.Message, MsgBoxStyle.Exclamation)
        End Try

    End Sub

    ''' <summary>
    ''' Prints a test slip for the selected layout through PrintDocumentTest, with the same paper
    ''' size and zero margins as the real print. Inc and NumVol are not touched here.
    ''' </summary>
    Private Sub MenuP_Imprimir_Test_Click(sender As Object, e As EventArgs) Handles MenuP_Imprimir_Test.Click
        Dim X As Integer

        '------------------------------------
        '   si salta questa opzione
        '------------------------------------
        If CBimprimirBolao.Checked = False And CBimprimirOld.Checked = False And CBimprimirVirada.Checked = False And CBimprimirNovo3V.Checked = False Then
            MsgBox("Selecionar o tipo de volante a ser usado!", MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        If CBimprimirVirada.Checked Or CBimprimirNovo3V.Checked Then
            X = 736
        Else
            X = 551
        End If
        PrintDocumentTest.DefaultPageSettings.PaperSize = New System.Drawing.Printing.PaperSize("Volante", 326, X)
        PrintDocumentTest.DefaultPageSettings.Margins.Bottom = 0
        PrintDocumentTest.DefaultPageSettings.Margins.Top = 0
        PrintDocumentTest.DefaultPageSettings.Margins.Left = 0
        PrintDocumentTest.DefaultPageSettings.Margins.Right = 0
        ' The document name shown in the print queue marks this job as a test.
        PrintDocumentTest.DocumentName = "Test volante"

        Try
            If CbPreView.Checked Then
                PrintPreviewDialogFechamento.Document = PrintDocumentTest
                PrintPreviewDialogFechamento.ShowDialog()
            Else
                PrintDocumentTest.Print()
            End If
        Catch ev As Exception
            MsgBox(ev.Message, MsgBoxStyle.Exclamation)
        End Try

    End Sub

End Class
