Imports System.Drawing.Printing

''' <summary>
''' Job 5: Imprimir > Volantes. The slips that Imprimir fechamento prints for a loaded game, on
''' each of the four slip types, and the positions that Salvar keeps.
''' </summary>
Public Class VolantesTests
    ''' <summary>The tabs in order, and the bets that one slip of each carries.</summary>
    Private Shared ReadOnly Tipos As String() = {"Old", "Bolao", "Virada", "Novo3V"}
    Private Shared ReadOnly Rows As String() = {"NUDprimaRiga", "NUDsecondoGruppo", "NUDterzoGruppo"}
    ''' <summary>The tabs that mark a share count, and the end of their routine's name.</summary>
    Private Shared ReadOnly Cotas As New Dictionary(Of String, String) From {{"Bolao", ""}, {"Virada", "Virada"}, {"Novo3V", "Novo3V"}}

    Private Shared Function Marked(page As Bitmap, mark As Rectangle) As Boolean
        Return page.GetPixel(mark.X + mark.Width \ 2, mark.Y + mark.Height \ 2).GetBrightness() < 0.5
    End Function

    ''' <summary>
    ''' Every number of the slip's bets, in the rows of its groups, the count of numbers of the
    ''' bets (7 here, not 6) and, where the slip has them, the shares carry a mark.
    ''' </summary>
    Private Shared Function Faults(volantes As ImprimirVolantes, tipo As String, pages As PreviewPageInfo()) As List(Of String)
        Dim found As New List(Of String)
        Dim perSlip As Integer = If(tipo = "Bolao", 2, 3)
        Dim expected As Integer = (ListaColonne.Count + perSlip - 1) \ perSlip
        If pages.Length <> expected Then found.Add(tipo & ": " & pages.Length & " pages")
        For p As Integer = 0 To Math.Min(pages.Length, expected) - 1
            Dim page = DirectCast(pages(p).Image, Bitmap)
            For k As Integer = 0 To perSlip - 1
                Dim bet As Integer = p * perSlip + k
                If bet >= ListaColonne.Count Then Exit For
                Dim row As Integer = CType(volantes.Controls.Find(Rows(k) & tipo, True)(0), NumericUpDown).Value
                For Each n As Byte In ListaColonne(bet).Colonna
                    If Not Marked(page, CallByName(volantes, "AssegnaRect" & tipo, CallType.Method, n, row)) Then found.Add(tipo & ": number " & n)
                Next
            Next
            If Not Marked(page, CallByName(volantes, "AssegnaRectNumJogo" & tipo, CallType.Method, CByte(7))) Then found.Add(tipo & ": count 7")
            If Marked(page, CallByName(volantes, "AssegnaRectNumJogo" & tipo, CallType.Method, CByte(6))) Then found.Add(tipo & ": count 6")
            ' a count of one digit, 5 shares, is marked on the units row, not on the tens row
            If Cotas.ContainsKey(tipo) AndAlso (Not Marked(page, CallByName(volantes, "AssegnaRectCotasBolaoN" & Cotas(tipo), CallType.Method, "5", CByte(1))) OrElse
                Marked(page, CallByName(volantes, "AssegnaRectCotasBolaoN" & Cotas(tipo), CallType.Method, "5", CByte(0)))) Then found.Add(tipo & ": 5 shares")
        Next
        Return found
    End Function

    <Fact>
    Public Sub ImprimirFechamento_MarksTheNumbersTheirCountAndTheSharesOnEverySlipType()
        Dim path = Gui.GameFile("1 2 3 4 5 6 7", "8 9 10 11 12 13 14", "54 55 56 57 58 59 60")
        Dim import = Gui.Import(path, "RbEspaco")
        Dim found As New List(Of String)
        Dim user As New Gui()
        user.Answer =
            Function(f)
                If import(f) OrElse Gui.PressPrint(f) Then Return True
                Dim volantes = TryCast(f, ImprimirVolantes)
                If volantes Is Nothing Then Return False
                volantes.CBativarCotas.Checked = True : volantes.NUDcotas.Value = 5
                volantes.CBativarCotasVirada.Checked = True : volantes.NUDcotasVirada.Value = 5
                volantes.CBativarCotasNovo3V.Checked = True : volantes.NUDcotasNovo3V.Value = 5
                For tab As Integer = 0 To Tipos.Length - 1
                    volantes.TabControlVolantes.SelectedIndex = tab
                    Dim preview As New PreviewPrintController()
                    volantes.PrintDocumentSistema.PrintController = preview
                    volantes.MenuP_Imprimir_Proprieta.PerformClick()
                    found.AddRange(Faults(volantes, Tipos(tab), preview.GetPreviewPageInfo()))
                Next
                volantes.Close()
                Return True
            End Function
        user.Run(Sub() Gui.LoadAndOpen(Function(main) main.MenuP_Imprimir_Volantes))
        Assert.Empty(found)
    End Sub

    <Fact>
    Public Sub Salvar_KeepsThePositionsForTheNextOpening()
        Dim user As New Gui()
        Dim positions = user.Reopen(Of ImprimirVolantes)(
            Sub(volantes)
                volantes.NUDprimaRigaNovo3V.Value = 201.4D
                volantes.NUDtraColonneOld.Value = 26.1D
                volantes.MenuP_Salva_Salva.PerformClick()
            End Sub,
            Function(volantes) {volantes.NUDprimaRigaNovo3V.Value, volantes.NUDtraColonneOld.Value})
        Assert.Equal({"Concluido!"}, user.Messages.Select(Function(m) m.Trim()))
        Assert.Equal({201.4D, 26.1D}, positions)
    End Sub
End Class
