Imports System.Drawing.Printing
Imports System.Reflection

''' <summary>
''' Job 6: Imprimir > Papel A4. The sheets that Imprimir fechamento prints for a loaded game (Com
''' layout, slips of two bets, up to four a sheet), a second run as the preview window's print
''' button starts it, and the measures that Salvar medidas keeps.
''' </summary>
Public Class PapelA4Tests
    Private Shared Function Measure(a4 As ImprimirPapelA4, name As String) As Single
        Return CSng(GetType(ImprimirPapelA4).GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(a4))
    End Function

    ''' <summary>Pixels a millimetre, at the resolution that drawing on the page uses.</summary>
    Private Shared Function Scale(page As Bitmap) As Single
        Using g = Graphics.FromImage(page)
            Return g.DpiX / 25.4F
        End Using
    End Function

    ''' <summary>Whether the middle of a mark given in millimetres, as the sheet is drawn, is dark.</summary>
    Private Shared Function Marked(page As Bitmap, mark As RectangleF) As Boolean
        Dim scale As Single = PapelA4Tests.Scale(page)
        Return page.GetPixel(CInt((mark.X + mark.Width / 2) * scale), CInt((mark.Y + mark.Height / 2) * scale)).GetBrightness() < 0.5
    End Function

    Private Shared Function Red(page As Bitmap, x As Single, y As Single) As Boolean
        Dim scale As Single = PapelA4Tests.Scale(page)
        For dx As Integer = -1 To 1
            For dy As Integer = -1 To 1
                Dim c = page.GetPixel(CInt(x * scale) + dx, CInt(y * scale) + dy)
                If c.R > 150 AndAlso c.G < 130 AndAlso c.B < 130 Then Return True
            Next
        Next
        Return False
    End Function

    ''' <summary>
    ''' Slip p (from 1) of the sheet lies at 20 + its column's widths, 2 + its row's heights
    ''' (millimetres); each carries the cut lines of its frame, both its bets in the two grids, the
    ''' count of numbers and the shares.
    ''' </summary>
    Private Shared Function Faults(a4 As ImprimirPapelA4, pages As PreviewPageInfo()) As List(Of String)
        Dim found As New List(Of String)
        If pages.Length <> 1 Then found.Add(pages.Length & " pages")
        Dim page = DirectCast(pages(0).Image, Bitmap)
        Dim w As Single = Measure(a4, "VolanteWCom"), h As Single = Measure(a4, "VolanteHCom")
        Dim rows = {CInt(Measure(a4, "PrimaRigaTopDezenasG1Com")), CInt(Measure(a4, "PrimaRigaTopDezenasG2Com"))}
        For p As Integer = 1 To 2
            Dim x As Integer = CInt(20 + ((p - 1) Mod 2) * w), y As Integer = CInt(2 + ((p - 1) \ 2) * h)
            If Not Red(page, x + w / 2, y) OrElse Not Red(page, x, y + h / 2) Then found.Add("slip " & p & ": cut lines")
            For b As Integer = 0 To 1
                Dim bet As Integer = (p - 1) * 2 + b
                If bet >= ListaColonne.Count Then Exit For
                For Each n As Byte In ListaColonne(bet).Colonna
                    Dim mark As RectangleF = a4.AssegnaRectCom(n, rows(b), x, y)
                    If Not Marked(page, mark) Then found.Add("slip " & p & ": number " & n)
                Next
            Next
            Dim count As RectangleF = a4.AssegnaRectNumJogoCom(6, x, y)
            If Not Marked(page, count) Then found.Add("slip " & p & ": count")
            ' a count of one digit, 5 shares, is marked on the units row, not on the tens row
            If Not Marked(page, a4.AssegnaRectCotasNCom("5", 1, x, y)) OrElse Marked(page, a4.AssegnaRectCotasNCom("5", 0, x, y)) Then found.Add("slip " & p & ": 5 shares")
        Next
        Return found
    End Function

    <Fact>
    Public Sub ImprimirFechamento_MarksTheNumbersAndCutsEachSlip()
        Dim path = Gui.GameFile("1 2 3 4 5 6", "11 22 33 44 55 60", "7 17 27 37 47 57")
        Dim import = Gui.Import(path, "RbEspaco")
        Dim printed As New List(Of String), again As New List(Of String)
        Dim user As New Gui()
        user.Answer =
            Function(f)
                If import(f) OrElse Gui.PressPrint(f) Then Return True
                Dim a4 = TryCast(f, ImprimirPapelA4)
                If a4 Is Nothing Then Return False
                a4.TabControl1.SelectedIndex = 0 ' the Com tab; the window opens on A3
                a4.RbVolantesFolhaCom_4.Checked = True
                a4.CbImprimirCotasCom.Checked = True
                a4.NUDcotasCom.Value = 5
                a4.MenuP_Imprimir_Visualizar.Checked = False
                Dim preview As New PreviewPrintController()
                a4.PrintDocumentSistemaA4.PrintController = preview
                a4.MenuP_Imprimir_Proprieta.PerformClick()
                printed = Faults(a4, preview.GetPreviewPageInfo())
                ' the preview window's print button prints its document again
                preview = New PreviewPrintController()
                a4.PrintDocumentSistemaA4.PrintController = preview
                a4.PrintDocumentSistemaA4.Print()
                again = Faults(a4, preview.GetPreviewPageInfo())
                a4.Close()
                Return True
            End Function
        user.Run(Sub() Gui.LoadAndOpen(Function(main) main.MenuP_Imprimir_PapelA4))
        Assert.Empty(printed)
        Assert.Empty(again)
    End Sub

    <Fact>
    Public Sub SalvarMedidas_KeepsTheMeasuresForTheNextOpening()
        Dim user As New Gui()
        Dim measures = user.Reopen(Of ImprimirPapelA4)(
            Sub(a4)
                a4.NudLinhaTeimosinhaA3.Value = 111.5D
                a4.NudTopoVir.Value = 7.5D
                a4.RbVolantesFolhaA4A3_2.Checked = True
                a4.MenuP_Salvar_Salvar.PerformClick()
            End Sub,
            Function(a4) {a4.NudLinhaTeimosinhaA3.Value, a4.NudTopoVir.Value, If(a4.RbVolantesFolhaA4A3_2.Checked, 2D, 0D)})
        Assert.Equal({"Medidas salvas!"}, user.Messages)
        Assert.Equal({111.5D, 7.5D, 2D}, measures)
    End Sub
End Class
