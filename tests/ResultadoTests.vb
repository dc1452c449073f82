''' <summary>
''' Job 8: six numbers marked in Resultado are checked against the loaded combinations.
''' </summary>
Public Class ResultadoTests
    <Fact>
    Public Sub Conferir_CountsTheHitsOfEachCombination()
        Dim user As New Gui()
        user.Run(
            Sub()
                ListaColonne.Clear()
                Array.Clear(Risultato, 0, Risultato.Length)
                ListaColonne.Add(AddColonnaExeclListString({"1", "2", "3", "4", "5", "6", "7"}))
                ListaColonne.Add(AddColonnaExeclListString({"1", "2", "3", "4", "20", "21", "22"}))
                ListaColonne.Add(AddColonnaExeclListString({"30", "31", "32", "33", "34", "35", "36"}))
                DezPerAposta = 7
                Dim form As New Resultado()
                form.Show()
                For n As Integer = 1 To 6
                    form.L_Click(form.PanelResultado.Controls("LabelRes" & n), EventArgs.Empty)
                Next
                form.ButtonConferirRisultato.PerformClick()
                Dim rows = form.DGVresultado.Rows.Cast(Of DataGridViewRow)().
                    Select(Function(r) String.Join(",", r.Cells.Cast(Of DataGridViewCell)().Select(Function(c) c.Value))).ToList()
                Assert.Equal({"1,1,6,0", "2,0,0,3", "Total,1,6,3"}, rows)
                Assert.Equal("6", form.LabelMax.Text)
            End Sub)
    End Sub
End Class
