' Keeps the layout measures of the Vir and A3 control sets in the current user's registry and
' drives the test and full printouts on one shared print dialog. LeggeRegistro and SalvarMedidas
' read and write the same value names under one key, so each name must stay matched between the
' two methods. The menu handlers set zero margins, the page range and a paper size, then either
' preview or print. The PrintPage handlers switch to millimetres and pick a drawing routine by
' which of RBAtivarVolanteCom, RBAtivarVolanteVir or RBAtivarVolanteA3 is checked.
' NumVolPaginaAtiva must be computed by the Proprieta handler before a run starts, because
' BeginPrint uses it to find the first entry of the chosen start page.
Imports System.Drawing.Printing

Partial Public Class ImprimirPapelA4
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills both control sets from HKCU\Software\P.Megasena. Most numeric controls fall back to
    ''' their own current value when a name is absent, so a first run keeps the designer values.
    ''' Every check box instead falls back to True. Any exception jumps to Catch, which overwrites
    ''' both sets with fixed numbers, including values already read before the failure.
    ''' </summary>
    Sub LeggeRegistro()
        Dim rk As Microsoft.Win32.RegistryKey = Nothing
        Try
            Dim ChiaveBase As String = "Software\P.Megasena"
            ' CreateSubKey opens the key or creates it empty, so on a first run every GetValue
            ' below returns its default rather than failing.
            rk = Microsoft.Win32.Registry.CurrentUser.CreateSubKey(ChiaveBase)
            ' SalvarMedidas passes a Decimal to SetValue, which stores it as text. CDec parses
            ' that text back with the current culture. A value outside the control's
            ' Minimum..Maximum throws on assignment and sends the whole method to the Catch
            ' defaults.
            NudTopoVir.Value = CDec(rk.GetValue("NudTopoVir", NudTopoVir.Value))
            NudEsquerdaVir.Value = CDec(rk.GetValue("NudEsqVir", NudEsquerdaVir.Value))
            NudEspacoHorizontalVir.Value = CDec(rk.GetValue("NudEspHVir", NudEspacoHorizontalVir.Value))
            NudEspacoVerticalVir.Value = CDec(rk.GetValue("NudEspVVir", NudEspacoVerticalVir.Value))
            ' The stored text "True"/"False" is converted by CBool. When the name is absent the
            ' box is checked, whatever its designer state was.
            CbImprimirNumeroVolanteVir.Checked = CBool(rk.GetValue("CbImpNumVolVir", True))
            NudLinhaNumeroDoVolanteVir.Value = CDec(rk.GetValue("NudLinNumVolVir", NudLinhaNumeroDoVolanteVir.Value))
            CbImprimirNomeJogoVir.Checked = CBool(rk.GetValue("CbImpNomeJogoVir", True))
            NudLInhaNomeFechamentoVir.Value = CDec(rk.GetValue("NudLinNomeJogoVir", NudLInhaNomeFechamentoVir.Value))
            CbImprimirNumApostasVir.Checked = CBool(rk.GetValue("CbImpNumApVir", True))
            NudLinhaNumerosApostasVir.Value = CDec(rk.GetValue("NudLinNumApVir", NudLinhaNumerosApostasVir.Value))
            CbImprimirApostasEmNumerosVir.Checked = CBool(rk.GetValue("CbImpApEmNumVir", True))
            NudLinhaApostasEmNumerosVir.Value = CDec(rk.GetValue("NudLinApEmNumVir", NudLinhaApostasEmNumerosVir.Value))
            NudLinhaG1Vir.Value = CDec(rk.GetValue("NudLinhaG1Vir", NudLinhaG1Vir.Value))
            NudLinhaG2Vir.Value = CDec(rk.GetValue("NudLinhaG2Vir", NudLinhaG2Vir.Value))
            NudLinhaG3Vir.Value = CDec(rk.GetValue("NudLinhaG3Vir", NudLinhaG3Vir.Value))
            NudLinhaNumJogoVir.Value = CDec(rk.GetValue("NudLinhaNumJogoVir", NudLinhaNumJogoVir.Value))
            NudLinhaSurpresinhaVir.Value = CDec(rk.GetValue("NudLinhaSurpresinhaVir", NudLinhaSurpresinhaVir.Value))
            NudLinhaCotasVir.Value = CDec(rk.GetValue("NudLinhaCotasVir", NudLinhaCotasVir.Value))
            NudEspacamentoCotasVir.Value = CDec(rk.GetValue("NudEspacamentoCotasVir", NudEspacamentoCotasVir.Value))
            NudColunasSxDezenasVir.Value = CDec(rk.GetValue("NudColunasSxDezenasVir", NudColunasSxDezenasVir.Value))
            NudEspacoEntreColunasVir.Value = CDec(rk.GetValue("NudEspacoEntreColunasVir", NudEspacoEntreColunasVir.Value))
            NudEspacoEntreLinhasVir.Value = CDec(rk.GetValue("NudEspacoEntreLinhasVir", NudEspacoEntreLinhasVir.Value))
            NudTraslateDxVir.Value = CDec(rk.GetValue("NudTraslateDxVir", NudTraslateDxVir.Value))
            NudTraslateDyVir.Value = CDec(rk.GetValue("NudTraslateDyVir", NudTraslateDyVir.Value))
            NudHVolantePVir.Value = CDec(rk.GetValue("NudHVolantePVir", NudHVolantePVir.Value))
            NudHVolanteGVir.Value = CDec(rk.GetValue("NudHVolanteGVir", NudHVolanteGVir.Value))
            ' The radio group is stored as a number from 1 to 4, with 4 used when the name is
            ' absent. Any stored value other than 1, 2 or 3 checks the fourth button, e.g. 7
            ' selects RbVolantesFolhaA4Vir_4. A value that CByte cannot hold (negative or above
            ' 255) throws and leads to Catch.
            Select Case CByte(rk.GetValue("NudVolFolVir", 4))
                Case 1
                    RbVolantesFolhaA4Vir_1.Checked = True
                Case 2
                    RbVolantesFolhaA4Vir_2.Checked = True
                Case 3
                    RbVolantesFolhaA4Vir_3.Checked = True
                Case Else
                    RbVolantesFolhaA4Vir_4.Checked = True
            End Select
            CbMarcasVermelhasVir.Checked = CBool(rk.GetValue("CbMarVermVir", True))

            '***************************************************************** A3

            NudTopoA3.Value = CDec(rk.GetValue("NudTopoA3", NudTopoA3.Value))
            NudEsquerdaA3.Value = CDec(rk.GetValue("NudEsqA3", NudEsquerdaA3.Value))
            NudEspacoHorizontalA3.Value = CDec(rk.GetValue("NudEspHA3", NudEspacoHorizontalA3.Value))
            NudEspacoVerticalA3.Value = CDec(rk.GetValue("NudEspVA3", NudEspacoVerticalA3.Value))
            CbImprimirNumeroVolanteA3.Checked = CBool(rk.GetValue("CbImpNumVolA3", True))
            NudLinhaNumeroDoVolanteA3.Value = CDec(rk.GetValue("NudLinNumVolA3", NudLinhaNumeroDoVolanteA3.Value))
            CbImprimirNomeJogoA3.Checked = CBool(rk.GetValue("CbImpNomeJogoA3", True))
            NudLInhaNomeFechamentoA3.Value = CDec(rk.GetValue("NudLinNomeJogoA3", NudLInhaNomeFechamentoA3.Value))
            CbImprimirNumApostasA3.Checked = CBool(rk.GetValue("CbImpNumApA3", True))
            NudLinhaNumerosApostasA3.Value = CDec(rk.GetValue("NudLinNumApA3", NudLinhaNumerosApostasA3.Value))
            CbImprimirApostasEmNumerosA3.Checked = CBool(rk.GetValue("CbImpApEmNumA3", True))
            NudLinhaApostasEmNumerosA3.Value = CDec(rk.GetValue("NudLinApEmNumA3", NudLinhaApostasEmNumerosA3.Value))
            NudLinhaG1A3.Value = CDec(rk.GetValue("NudLinhaG1A3", NudLinhaG1A3.Value))
            NudLinhaG2A3.Value = CDec(rk.GetValue("NudLinhaG2A3", NudLinhaG2A3.Value))
            NudLinhaG3A3.Value = CDec(rk.GetValue("NudLinhaG3A3", NudLinhaG3A3.Value))
            NudLinhaNumJogoA3.Value = CDec(rk.GetValue("NudLinhaNumJogoA3", NudLinhaNumJogoA3.Value))
            NudLinhaSurpresinhaA3.Value = CDec(rk.GetValue("NudLinhaSurpresinhaA3", NudLinhaSurpresinhaA3.Value))
            NudLinhaTeimosinhaA3.Value = CDec(rk.GetValue("NudLinhaTeimosinhaA3", NudLinhaTeimosinhaA3.Value))
            NudLinhaCotasA3.Value = CDec(rk.GetValue("NudLinhaCotasA3", NudLinhaCotasA3.Value))
            NudEspacamentoCotasA3.Value = CDec(rk.GetValue("NudEspacamentoCotasA3", NudEspacamentoCotasA3.Value))
            NudColunasSxDezenasA3.Value = CDec(rk.GetValue("NudColunasSxDezenasA3", NudColunasSxDezenasA3.Value))
            NudEspacoEntreColunasA3.Value = CDec(rk.GetValue("NudEspacoEntreColunasA3", NudEspacoEntreColunasA3.Value))
            NudEspacoEntreLinhasA3.Value = CDec(rk.GetValue("NudEspacoEntreLinhasA3", NudEspacoEntreLinhasA3.Value))
            NudTraslateDxA3.Value = CDec(rk.GetValue("NudTraslateDxA3", NudTraslateDxA3.Value))
            NudTraslateDyA3.Value = CDec(rk.GetValue("NudTraslateDyA3", NudTraslateDyA3.Value))
            NudHVolantePA3.Value = CDec(rk.GetValue("NudHVolantePA3", NudHVolantePA3.Value))
            NudHVolanteGA3.Value = CDec(rk.GetValue("NudHVolanteGA3", NudHVolanteGA3.Value))
            Select Case CByte(rk.GetValue("NudVolFolA3", 4))
                Case 1
                    RbVolantesFolhaA4A3_1.Checked = True
                Case 2
                    RbVolantesFolhaA4A3_2.Checked = True
                Case 3
                    RbVolantesFolhaA4A3_3.Checked = True
                Case Else
                    RbVolantesFolhaA4A3_4.Checked = True
            End Select
            CbMarcasVermelhasA3.Checked = CBool(rk.GetValue("CbMarVermA3", True))

        Catch ex As Exception
            ' Reached on any failure above. These assignments set only numeric controls and the
            ' four "Imprimir" check boxes. The radio groups and the CbMarcasVermelhas boxes keep
            ' whatever state they had when the failure occurred.
            NudTopoVir.Value = 6.5
            NudEsquerdaVir.Value = 1
            NudEspacoHorizontalVir.Value = 1
            NudEspacoVerticalVir.Value = 1
            CbImprimirNumeroVolanteVir.Checked = True
            NudLinhaNumeroDoVolanteVir.Value = 3
            CbImprimirNomeJogoVir.Checked = True
            NudLInhaNomeFechamentoVir.Value = 6
            CbImprimirNumApostasVir.Checked = True
            NudLinhaNumerosApostasVir.Value = 150
            CbImprimirApostasEmNumerosVir.Checked = True
            NudLinhaApostasEmNumerosVir.Value = 150
            NudLinhaG1Vir.Value = 3
            NudLinhaG2Vir.Value = 35
            NudLinhaG3Vir.Value = 67.3
            NudLinhaNumJogoVir.Value = 99.3
            NudLinhaSurpresinhaVir.Value = 104.7
            NudLinhaCotasVir.Value = 110
            NudEspacamentoCotasVir.Value = 3.5
            NudColunasSxDezenasVir.Value = 12
            NudEspacoEntreColunasVir.Value = 7
            NudEspacoEntreLinhasVir.Value = 4.4
            NudTraslateDxVir.Value = 353
            NudTraslateDyVir.Value = 152
            NudHVolantePVir.Value = 144
            NudHVolanteGVir.Value = 167
            NudTopoA3.Value = 6.5
            NudEsquerdaA3.Value = 1
            NudEspacoHorizontalA3.Value = 1
            NudEspacoVerticalA3.Value = 1
            CbImprimirNumeroVolanteA3.Checked = True
            NudLinhaNumeroDoVolanteA3.Value = 3
            CbImprimirNomeJogoA3.Checked = True
            NudLInhaNomeFechamentoA3.Value = 6
            CbImprimirNumApostasA3.Checked = True
            NudLinhaNumerosApostasA3.Value = 160
            CbImprimirApostasEmNumerosA3.Checked = True
            NudLinhaApostasEmNumerosA3.Value = 157
            NudLinhaG1A3.Value = 3
            NudLinhaG2A3.Value = 35
            NudLinhaG3A3.Value = 67.3
            NudLinhaNumJogoA3.Value = 97.8
            NudLinhaSurpresinhaA3.Value = 108.3
            NudLinhaTeimosinhaA3.Value = 110.3
            NudLinhaCotasA3.Value = 118.1
            NudEspacamentoCotasA3.Value = 3.5
            NudColunasSxDezenasA3.Value = 12
            NudEspacoEntreColunasA3.Value = 7
            NudEspacoEntreLinhasA3.Value = 4.4
            NudTraslateDxA3.Value = 359
            NudTraslateDyA3.Value = 158
            NudHVolantePA3.Value = 144
            NudHVolanteGA3.Value = 173
            ' Exit Sub still runs the Finally block, so the key is closed on this path too.
            Exit Sub
        Finally
            rk.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Writes every control read by LeggeRegistro under the identical names, e.g. NudEsquerdaVir
    ''' under "NudEsqVir". Renaming a value here without renaming it there makes the next load fall
    ''' back silently. It reports success or the exception text in a message box.
    ''' </summary>
    Sub SalvarMedidas()
        Dim rk As Microsoft.Win32.RegistryKey = Nothing

        Try
            Dim ChiaveBase As String = "Software\P.Megasena"
            rk = Microsoft.Win32.Registry.CurrentUser.CreateSubKey(ChiaveBase)
            ' Decimal values are not Integer or String, so SetValue stores them as text, which
            ' LeggeRegistro parses back with CDec.
            rk.SetValue("NudTopoVir", NudTopoVir.Value)
            rk.SetValue("NudEsqVir", NudEsquerdaVir.Value)
            rk.SetValue("NudEspHVir", NudEspacoHorizontalVir.Value)
            rk.SetValue("NudEspVVir", NudEspacoVerticalVir.Value)
            rk.SetValue("CbImpNumVolVir", CbImprimirNumeroVolanteVir.Checked)
            rk.SetValue("NudLinNumVolVir", NudLinhaNumeroDoVolanteVir.Value)
            rk.SetValue("CbImpNomeJogoVir", CbImprimirNomeJogoVir.Checked)
            rk.SetValue("NudLinNomeJogoVir", NudLInhaNomeFechamentoVir.Value)
            rk.SetValue("CbImpNumApVir", CbImprimirNumApostasVir.Checked)
            rk.SetValue("NudLinNumApVir", NudLinhaNumerosApostasVir.Value)
            rk.SetValue("CbImpApEmNumVir", CbImprimirApostasEmNumerosVir.Checked)
            rk.SetValue("NudLinApEmNumVir", NudLinhaApostasEmNumerosVir.Value)
            rk.SetValue("NudLinhaG1Vir", NudLinhaG1Vir.Value)
            rk.SetValue("NudLinhaG2Vir", NudLinhaG2Vir.Value)
            rk.SetValue("NudLinhaG3Vir", NudLinhaG3Vir.Value)
            rk.SetValue("NudLinhaNumJogoVir", NudLinhaNumJogoVir.Value)
            rk.SetValue("NudLinhaSurpresinhaVir", NudLinhaSurpresinhaVir.Value)
            rk.SetValue("NudLinhaCotasVir", NudLinhaCotasVir.Value)
            rk.SetValue("NudEspacamentoCotasVir", NudEspacamentoCotasVir.Value)
            rk.SetValue("NudColunasSxDezenasVir", NudColunasSxDezenasVir.Value)
            rk.SetValue("NudEspacoEntreColunasVir", NudEspacoEntreColunasVir.Value)
            rk.SetValue("NudEspacoEntreLinhasVir", NudEspacoEntreLinhasVir.Value)
            rk.SetValue("NudTraslateDxVir", NudTraslateDxVir.Value)
            rk.SetValue("NudTraslateDyVir", NudTraslateDyVir.Value)
            rk.SetValue("NudHVolantePVir", NudHVolantePVir.Value)
            rk.SetValue("NudHVolanteGVir", NudHVolanteGVir.Value)
            ' The radio group is encoded as 1 to 4 to match the Select Case in LeggeRegistro. When
            ' no button of the group is checked, 4 is written.
            If RbVolantesFolhaA4Vir_1.Checked Then
                rk.SetValue("NudVolFolVir", 1)
            ElseIf RbVolantesFolhaA4Vir_2.Checked Then
                rk.SetValue("NudVolFolVir", 2)
            ElseIf RbVolantesFolhaA4Vir_3.Checked Then
                rk.SetValue("NudVolFolVir", 3)
            Else
                rk.SetValue("NudVolFolVir", 4)
            End If
            rk.SetValue("CbMarVermVir", CbMarcasVermelhasVir.Checked)

            '********************************************************************** A3

            rk.SetValue("NudTopoA3", NudTopoA3.Value)
            rk.SetValue("NudEsqA3", NudEsquerdaA3.Value)
            rk.SetValue("NudEspHA3", NudEspacoHorizontalA3.Value)
            rk.SetValue("NudEspVA3", NudEspacoVerticalA3.Value)
            rk.SetValue("CbImpNumVolA3", CbImprimirNumeroVolanteA3.Checked)
            rk.SetValue("NudLinNumVolA3", NudLinhaNumeroDoVolanteA3.Value)
            rk.SetValue("CbImpNomeJogoA3", CbImprimirNomeJogoA3.Checked)
            rk.SetValue("NudLinNomeJogoA3", NudLInhaNomeFechamentoA3.Value)
            rk.SetValue("CbImpNumApA3", CbImprimirNumApostasA3.Checked)
            rk.SetValue("NudLinNumApA3", NudLinhaNumerosApostasA3.Value)
            rk.SetValue("CbImpApEmNumA3", CbImprimirApostasEmNumerosA3.Checked)
            rk.SetValue("NudLinApEmNumA3", NudLinhaApostasEmNumerosA3.Value)
            rk.SetValue("NudLinhaG1A3", NudLinhaG1A3.Value)
            rk.SetValue("NudLinhaG2A3", NudLinhaG2A3.Value)
            rk.SetValue("NudLinhaG3A3", NudLinhaG3A3.Value)
            rk.SetValue("NudLinhaNumJogoA3", NudLinhaNumJogoA3.Value)
            rk.SetValue("NudLinhaSurpresinhaA3", NudLinhaSurpresinhaA3.Value)
            rk.SetValue("NudLinhaTeimosinhaA3", NudLinhaTeimosinhaA3.Value)
            rk.SetValue("NudLinhaCotasA3", NudLinhaCotasA3.Value)
            rk.SetValue("NudEspacamentoCotasA3", NudEspacamentoCotasA3.Value)
            rk.SetValue("NudColunasSxDezenasA3", NudColunasSxDezenasA3.Value)
            rk.SetValue("NudEspacoEntreColunasA3", NudEspacoEntreColunasA3.Value)
            rk.SetValue("NudEspacoEntreLinhasA3", NudEspacoEntreLinhasA3.Value)
            rk.SetValue("NudTraslateDxA3", NudTraslateDxA3.Value)
            rk.SetValue("NudTraslateDyA3", NudTraslateDyA3.Value)
            rk.SetValue("NudHVolantePA3", NudHVolantePA3.Value)
            rk.SetValue("NudHVolanteGA3", NudHVolanteGA3.Value)
            If RbVolantesFolhaA4A3_1.Checked Then
                rk.SetValue("NudVolFolA3", 1)
            ElseIf RbVolantesFolhaA4A3_2.Checked Then
                rk.SetValue("NudVolFolA3", 2)
            ElseIf RbVolantesFolhaA4A3_3.Checked Then
                rk.SetValue("NudVolFolA3", 3)
            Else
                rk.SetValue("NudVolFolA3", 4)
            End If
            rk.SetValue("CbMarVermA3", CbMarcasVermelhasA3.Checked)
            ' Shown only after every value has been written; a failure part way leaves the earlier
            ' values already stored.
            MsgBox("Medidas salvas!", vbExclamation)
            Exit Sub
        Catch ex As Exception
            ' Any exception from opening or writing ends here, with its message shown and the
            ' remaining values not written.
            MsgBox(ex.Message, vbCritical)
            Exit Sub
        Finally
            rk.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Millimetre page units make the test drawing routines place marks in physical millimetres
    ''' regardless of printer resolution. If none of the three radio buttons is checked, nothing is
    ''' drawn and the page comes out blank.
    ''' </summary>
    Private Sub PrintDocumentTestA4_PrintPage(sender As Object, e As PrintPageEventArgs) Handles PrintDocumentTestA4.PrintPage
        e.Graphics.PageUnit = GraphicsUnit.Millimeter

        If Me.RBAtivarVolanteCom.Checked Then

            DisegnaRiquadriVolantesTest_eFormCom(e)

        ElseIf Me.RBAtivarVolanteVir.Checked Then

            DisegnaVolantesTestVir(e)

        ElseIf Me.RBAtivarVolanteA3.Checked Then

            DisegnaVolantesTestA3(e)

        End If
    End Sub
    ''' <summary>
    ''' Prints a single test page. The dialog is locked to page 1 with no page or selection choice,
    ''' and margins are zeroed so drawing coordinates start at the paper edge.
    ''' </summary>
    Private Sub MenuP_Imprimir_Test_Click(sender As Object, e As EventArgs) Handles MenuP_Imprimir_Test.Click
        PrintDocumentTestA4.DefaultPageSettings.Margins.Bottom = 0
        PrintDocumentTestA4.DefaultPageSettings.Margins.Top = 0
        PrintDocumentTestA4.DefaultPageSettings.Margins.Left = 0
        PrintDocumentTestA4.DefaultPageSettings.Margins.Right = 0
        PrintDocumentTestA4.DocumentName = "Test volantes"

        ' The dialog edits the document's own PrinterSettings object; after OK it is assigned back
        ' to the document.
        PrintDialogA4.PrinterSettings = PrintDocumentTestA4.PrinterSettings
        PrintDialogA4.Document = PrintDocumentTestA4
        PrintDialogA4.AllowCurrentPage = False
        PrintDialogA4.AllowPrintToFile = False
        PrintDialogA4.PrintToFile = False
        PrintDialogA4.AllowSomePages = False

        PrintDialogA4.PrinterSettings.FromPage = 1
        PrintDialogA4.PrinterSettings.MinimumPage = 1
        PrintDialogA4.PrinterSettings.MaximumPage = 1
        PrintDialogA4.PrinterSettings.ToPage = 1

        If PrintDialogA4.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            PrintDocumentTestA4.PrinterSettings = PrintDialogA4.PrinterSettings
            ' PaperSize is given in hundredths of an inch. 334 x 732 is about 84.8 x 185.9 mm and
            ' is used only for a single slip per sheet; 826 x 1169 is about 209.8 x 296.9 mm, an
            ' A4 sheet.
            If (RBAtivarVolanteVir.Checked And RbVolantesFolhaA4Vir_1.Checked) Or (RBAtivarVolanteA3.Checked And RbVolantesFolhaA4A3_1.Checked) Then
                PrintDocumentTestA4.DefaultPageSettings.PaperSize = New PaperSize("Teste", 334, 732)
            Else
                PrintDocumentTestA4.DefaultPageSettings.PaperSize = New PaperSize("Teste", 826, 1169)
            End If
            ' When MenuP_Imprimir_Visualizar is checked, the page goes to the preview window
            ' instead of straight to the printer.
            If MenuP_Imprimir_Visualizar.Checked Then
                PrintPreviewDialogA4.Document = PrintDocumentTestA4
                PrintPreviewDialogA4.ShowDialog()
            Else
                PrintDocumentTestA4.Print()
            End If

        End If
    End Sub
    ''' <summary>
    ''' Same setup as the test menu but skips the print dialog and always previews. Here only the
    ''' Vir single-slip choice selects the narrow paper; the A3 single-slip choice gets the
    ''' full-sheet size.
    ''' </summary>
    Private Sub MenuP_Imprimir_Preview_Click(sender As Object, e As EventArgs)
        PrintDocumentTestA4.DefaultPageSettings.Margins.Bottom = 0
        PrintDocumentTestA4.DefaultPageSettings.Margins.Top = 0
        PrintDocumentTestA4.DefaultPageSettings.Margins.Left = 0
        PrintDocumentTestA4.DefaultPageSettings.Margins.Right = 0
        PrintDocumentTestA4.DocumentName = "Test volantes"

        If RBAtivarVolanteVir.Checked And RbVolantesFolhaA4Vir_1.Checked Then
            PrintDocumentTestA4.DefaultPageSettings.PaperSize = New PaperSize("Teste", 334, 732)
        Else
            PrintDocumentTestA4.DefaultPageSettings.PaperSize = New PaperSize("Teste", 826, 1169)
        End If

        PrintPreviewDialogA4.Document = PrintDocumentTestA4
        PrintPreviewDialogA4.ShowDialog()
    End Sub
    ''' <summary>
    ''' Same dispatch as the test handler, but to the routines that draw the actual combinations,
    ''' with millimetre units set first for each page.
    ''' </summary>
    Private Sub PrintDocumentSistemaA4_PrintPage(sender As Object, e As PrintPageEventArgs) Handles PrintDocumentSistemaA4.PrintPage
        e.Graphics.PageUnit = GraphicsUnit.Millimeter

        If Me.RBAtivarVolanteCom.Checked Then

            DisegnaVolantesSistemaCom(e)

        ElseIf Me.RBAtivarVolanteVir.Checked Then

            DisegnaVolantesSistemaVir(e)

        ElseIf Me.RBAtivarVolanteA3.Checked Then

            DisegnaVolantesSistemaA3(e)

        End If
    End Sub
    ''' <summary>
    ''' Prints the combinations in ListaColonne. First it works out how many entries fit on one
    ''' page, so the dialog can offer a page range and BeginPrint can skip to the first entry of the
    ''' chosen start page.
    ''' </summary>
    Private Sub MenuP_Imprimir_Proprieta_Click(sender As Object, e As EventArgs) Handles MenuP_Imprimir_Proprieta.Click
        PrintDocumentSistemaA4.DefaultPageSettings.Margins.Bottom = 0
        PrintDocumentSistemaA4.DefaultPageSettings.Margins.Top = 0
        PrintDocumentSistemaA4.DefaultPageSettings.Margins.Left = 0
        PrintDocumentSistemaA4.DefaultPageSettings.Margins.Right = 0

        PrintDocumentSistemaA4.DocumentName = "Fechamento: " & NomeJogo

        PrintDialogA4.PrinterSettings = PrintDocumentSistemaA4.PrinterSettings
        PrintDialogA4.Document = PrintDocumentSistemaA4
        PrintDialogA4.AllowCurrentPage = False
        PrintDialogA4.AllowPrintToFile = False
        PrintDialogA4.PrintToFile = False
        ' The multipliers 2 and 3 are applied to the counts returned by NumVolCom, NumVolVir and
        ' NumVolA3. When no radio button is checked, NumVolPaginaAtiva keeps its previous value.
        If RBAtivarVolanteCom.Checked Then
            NumVolPaginaAtiva = NumVolCom() * 2
        ElseIf RBAtivarVolanteVir.Checked Then
            NumVolPaginaAtiva = NumVolVir() * 3
        ElseIf RBAtivarVolanteA3.Checked Then
            NumVolPaginaAtiva = NumVolA3() * 3
        End If

        If ListaColonne.Count <> 0 Then
            PrintDialogA4.AllowSomePages = True
            PrintDialogA4.PrinterSettings.FromPage = 1
            PrintDialogA4.PrinterSettings.MinimumPage = 1
            ' Ceiling division gives the page count. With 25 entries and 12 per page, 25 / 12 =
            ' 2.083, the remainder 1 is not zero, so NumPag = 2 + 1 = 3. With 24 entries it stays
            ' 2. NumVolPaginaAtiva must be nonzero, since Integer Mod by zero throws.
            Dim NumPag As Single = ListaColonne.Count / NumVolPaginaAtiva
            If ListaColonne.Count Mod NumVolPaginaAtiva <> 0 Then
                NumPag = Int(NumPag) + 1
            End If
            ' Maximum and ToPage both equal the last page, so the default range covers every page.
            PrintDialogA4.PrinterSettings.MaximumPage = CInt(NumPag)
            PrintDialogA4.PrinterSettings.ToPage = CInt(NumPag)

        Else
            ' With no entries the range choice is disabled. After OK the user only gets the
            ' message below and nothing is printed.
            PrintDialogA4.AllowSomePages = False
        End If
        If PrintDialogA4.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            If ListaColonne.Count <> 0 Then
                PrintDocumentSistemaA4.PrinterSettings = PrintDialogA4.PrinterSettings
                ' Same paper choice as the test print: narrow paper for one slip per sheet in Vir
                ' or A3, a full A4 sheet otherwise.
                If (RBAtivarVolanteVir.Checked And RbVolantesFolhaA4Vir_1.Checked) Or (RBAtivarVolanteA3.Checked And RbVolantesFolhaA4A3_1.Checked) Then
                    PrintDocumentSistemaA4.DefaultPageSettings.PaperSize = New PaperSize("Volantes", 334, 732)
                Else
                    PrintDocumentSistemaA4.DefaultPageSettings.PaperSize = New PaperSize("Volantes", 826, 1169)
                End If
                ' Preview runs the same PrintPage handler as a real print, and each run begins at
                ' BeginPrint, so the preview's print button prints what the preview shows.
                If MenuP_Imprimir_Visualizar.Checked Then
                    PrintPreviewDialogA4.Document = PrintDocumentSistemaA4
                    PrintPreviewDialogA4.ShowDialog()
                Else
                    PrintDocumentSistemaA4.Print()
                End If
            Else
                MsgBox("Não tem combinaçoes para imprimir..", vbExclamation)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Entries printed per page for the active format. It is set in MenuP_Imprimir_Proprieta_Click
    ''' and read in BeginPrint.
    ''' </summary>
    Private NumVolPaginaAtiva As Integer

    ''' <summary>
    ''' Every print run, the preview's and the one that its print button starts alike, sets the
    ''' counters afresh, so that it starts from the first slip of the chosen pages.
    ''' </summary>
    Private Sub PrintDocumentSistemaA4_BeginPrint(sender As Object, e As PrintEventArgs) Handles PrintDocumentSistemaA4.BeginPrint
        NumeroPaginaCom = 1
        NumeroPaginaVir = 1
        NumeroPaginaA3 = 1
        IncVolanteVir = 0
        IncVolanteCom = 0
        IncVolanteA3 = 0
        ' Reads the dialog's settings, which are the same object the document received on OK. The
        ' first entry index is (FromPage − 1) × NumVolPaginaAtiva. For FromPage 3 and 12 per page
        ' this gives 3 × 12 − 12 = 24, so printing starts at the 25th entry and page numbering
        ' starts at 3. All three formats' counters are set the same way.
        If PrintDialogA4.PrinterSettings.PrintRange = System.Drawing.Printing.PrintRange.SomePages Then
            IncApostaCom = PrintDialogA4.PrinterSettings.FromPage * NumVolPaginaAtiva - NumVolPaginaAtiva
            NumeroPaginaCom = PrintDialogA4.PrinterSettings.FromPage
            IncApostaVir = PrintDialogA4.PrinterSettings.FromPage * NumVolPaginaAtiva - NumVolPaginaAtiva
            NumeroPaginaVir = PrintDialogA4.PrinterSettings.FromPage

            IncApostaA3 = PrintDialogA4.PrinterSettings.FromPage * NumVolPaginaAtiva - NumVolPaginaAtiva
            NumeroPaginaA3 = PrintDialogA4.PrinterSettings.FromPage


        Else
            ' For the whole range, every format starts from the first entry, and page numbers keep
            ' the 1 set above.
            IncApostaCom = 0
            IncApostaVir = 0
            IncApostaA3 = 0

        End If
    End Sub

    ''' <summary>
    ''' Draws the Com test layout on the picture box with the same routine the test print calls.
    ''' This handler sets no millimetre PageUnit, unlike the print handler.
    ''' </summary>
    Private Sub PbVolanteCom_Paint(sender As Object, e As PaintEventArgs) Handles PbVolanteCom.Paint
        Call DisegnaRiquadriVolantesTest_eFormCom(e)
    End Sub

End Class
