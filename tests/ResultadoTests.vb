''' <summary>
''' Job 8: six numbers marked in Resultado (menu Conferir) are checked against the loaded
''' combinations; Fechar gives the main window back.
''' </summary>
Public Class ResultadoTests
    <Fact>
    Public Sub Conferir_CountsTheHitsOfEachCombination()
        ' The dialog is handled inside the Answer callback, so its grid rows and best-hit label
        ' are copied into these locals before Fechar closes it, and the asserts read them
        ' afterwards.
        Dim rows As List(Of String) = Nothing, best As String = Nothing
        Dim user As New Gui With {.Answer = Function(f)
                                               Dim form = TryCast(f, Resultado)
                                               ' Forms other than Resultado are left unhandled by
                                               ' returning False.
                                               If form Is Nothing Then Return False
                                               ' Clicking LabelRes1 to LabelRes6 marks the six
                                               ' numbers 1 to 6 as the result.
                                               For n As Integer = 1 To 6
                                                   form.L_Click(form.PanelResultado.Controls("LabelRes" & n), EventArgs.Empty)
                                               Next
                                               form.ButtonConferirRisultato.PerformClick()
                                               rows = form.DGVresultado.Rows.Cast(Of DataGridViewRow)().
                                                   Select(Function(r) String.Join(",", r.Cells.Cast(Of DataGridViewCell)().Select(Function(c) c.Value))).ToList()
                                               best = form.LabelMax.Text
                                               form.ButtonFechar.PerformClick()
                                               Return True
                                           End Function}
        user.Run(
            Sub()
                Dim main = Gui.StartMain()
                ' Shared state is cleared first so combinations or results from an earlier test
                ' cannot change the counts.
                ListaColonne.Clear()
                Array.Clear(Risultato, 0, Risultato.Length)
                ' Against 1 to 6, this combination holds all six, the next holds 1, 2, 3 and 4,
                ' and the last holds none, so the best is 6.
                ListaColonne.Add(AddColonnaExeclListString({"1", "2", "3", "4", "5", "6", "7"}))
                ListaColonne.Add(AddColonnaExeclListString({"1", "2", "3", "4", "20", "21", "22"}))
                ListaColonne.Add(AddColonnaExeclListString({"30", "31", "32", "33", "34", "35", "36"}))
                DezPerAposta = 7
                main.MenuP_Conferir.PerformClick()
                Assert.Equal({"1,1,6,0", "2,0,0,3", "Total,1,6,3"}, rows)
                Assert.Equal("6", best)
                ' After Fechar, the main window must accept input again.
                Assert.True(Gui.TakesInput(main))
            End Sub)
    End Sub
End Class
