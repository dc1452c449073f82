' Prints a fixed pattern of solid black rectangles, used as reference marks, onto a drawing
' surface. Every mark is placed relative to the caller's PosX/PosY origin, so the whole pattern
' moves as one block. The offsets and sizes come from Vir-suffixed members of the partial class;
' DifferenzaMarcheTopVir is called once per top mark. The pattern is a row of top marks plus a
' left column of evenly spaced marks.
Imports System.Drawing.Imaging
Imports System.Drawing.Printing
Partial Public Class ImprimirPapelA4
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' e is typed Object, so e.Graphics is resolved by late binding at run time; an argument
    ''' without a Graphics member fails only when the first FillRectangle runs.
    ''' </summary>
    Public Sub DisegnaRiferimentiVir(ByVal e As Object, ByVal PosX As Integer, ByVal PosY As Integer)
        'draw reference marks
        e.Graphics.FillRectangle(Brushes.Black, PosX + primaColonnaVir - traColonneVir - DifferenzaMarcheTopVir(), PosY + LinhaRifTopVir, MarcaRifTopWVir, MarcaRifTopHVir) 'marca top
        e.Graphics.FillRectangle(Brushes.Black, PosX + primaColonnaVir + traColonneVir * 2 - DifferenzaMarcheTopVir(), PosY + LinhaRifTopVir, MarcaRifTopWVir, MarcaRifTopHVir) 'marca top
        e.Graphics.FillRectangle(Brushes.Black, PosX + primaColonnaVir + traColonneVir * 8 - DifferenzaMarcheTopVir(), PosY + LinhaRifTopVir, MarcaRifTopWVir, MarcaRifTopHVir) 'marca top
        e.Graphics.FillRectangle(Brushes.Black, PosX + primaColonnaVir + traColonneVir * 9 - DifferenzaMarcheTopVir(), PosY + LinhaRifTopVir, MarcaRifTopWVir, MarcaRifTopHVir) 'marca top
        'left reference column
        e.Graphics.FillRectangle(Brushes.Black, PosX + ColunaRifSxVir, PosY + LinhaRifTopVir, marcaRifSxWVir, MarcaRifTopHVir)
        ' Each group is seven marks spaced traRigheVir apart from its start. With primoGruppoVir
        ' 200 and traRigheVir 30, they fall at y = 200, 230, … 380.
        e.Graphics.FillRectangle(Brushes.Black, PosX + ColunaRifSxVir, PosY + primoGruppoVir, marcaRifSxWVir, MarcaRifSxHVir)
        e.Graphics.FillRectangle(Brushes.Black, PosX + ColunaRifSxVir, PosY + primoGruppoVir + traRigheVir, marcaRifSxWVir, MarcaRifSxHVir)
        e.Graphics.FillRectangle(Brushes.Black, PosX + ColunaRifSxVir, PosY + primoGruppoVir + traRigheVir * 2, marcaRifSxWVir, MarcaRifSxHVir)
        e.Graphics.FillRectangle(Brushes.Black, PosX + ColunaRifSxVir, PosY + primoGruppoVir + traRigheVir * 3, marcaRifSxWVir, MarcaRifSxHVir)
        e.Graphics.FillRectangle(Brushes.Black, PosX + ColunaRifSxVir, PosY + primoGruppoVir + traRigheVir * 4, marcaRifSxWVir, MarcaRifSxHVir)
        e.Graphics.FillRectangle(Brushes.Black, PosX + ColunaRifSxVir, PosY + primoGruppoVir + traRigheVir * 5, marcaRifSxWVir, MarcaRifSxHVir)
        ' The seventh mark of each group uses the top-mark height MarcaRifTopHVir instead of
        ' MarcaRifSxHVir.
        e.Graphics.FillRectangle(Brushes.Black, PosX + ColunaRifSxVir, PosY + primoGruppoVir + traRigheVir * 6, marcaRifSxWVir, MarcaRifTopHVir) 'ultima riga meglio così
        ' The second group repeats the seven-mark layout from secondoGruppoVir.
        e.Graphics.FillRectangle(Brushes.Black, PosX + ColunaRifSxVir, PosY + secondoGruppoVir, marcaRifSxWVir, MarcaRifSxHVir)
        e.Graphics.FillRectangle(Brushes.Black, PosX + ColunaRifSxVir, PosY + secondoGruppoVir + traRigheVir, marcaRifSxWVir, MarcaRifSxHVir)
        e.Graphics.FillRectangle(Brushes.Black, PosX + ColunaRifSxVir, PosY + secondoGruppoVir + traRigheVir * 2, marcaRifSxWVir, MarcaRifSxHVir)
        e.Graphics.FillRectangle(Brushes.Black, PosX + ColunaRifSxVir, PosY + secondoGruppoVir + traRigheVir * 3, marcaRifSxWVir, MarcaRifSxHVir)
        e.Graphics.FillRectangle(Brushes.Black, PosX + ColunaRifSxVir, PosY + secondoGruppoVir + traRigheVir * 4, marcaRifSxWVir, MarcaRifSxHVir)
        e.Graphics.FillRectangle(Brushes.Black, PosX + ColunaRifSxVir, PosY + secondoGruppoVir + traRigheVir * 5, marcaRifSxWVir, MarcaRifSxHVir)
        e.Graphics.FillRectangle(Brushes.Black, PosX + ColunaRifSxVir, PosY + secondoGruppoVir + traRigheVir * 6, marcaRifSxWVir, MarcaRifTopHVir) 'ultima riga meglio così
        ' The third group repeats the same layout from terzoGruppoVir.
        e.Graphics.FillRectangle(Brushes.Black, PosX + ColunaRifSxVir, PosY + terzoGruppoVir, marcaRifSxWVir, MarcaRifSxHVir)
        e.Graphics.FillRectangle(Brushes.Black, PosX + ColunaRifSxVir, PosY + terzoGruppoVir + traRigheVir, marcaRifSxWVir, MarcaRifSxHVir)
        e.Graphics.FillRectangle(Brushes.Black, PosX + ColunaRifSxVir, PosY + terzoGruppoVir + traRigheVir * 2, marcaRifSxWVir, MarcaRifSxHVir)
        e.Graphics.FillRectangle(Brushes.Black, PosX + ColunaRifSxVir, PosY + terzoGruppoVir + traRigheVir * 3, marcaRifSxWVir, MarcaRifSxHVir)
        e.Graphics.FillRectangle(Brushes.Black, PosX + ColunaRifSxVir, PosY + terzoGruppoVir + traRigheVir * 4, marcaRifSxWVir, MarcaRifSxHVir)
        e.Graphics.FillRectangle(Brushes.Black, PosX + ColunaRifSxVir, PosY + terzoGruppoVir + traRigheVir * 5, marcaRifSxWVir, MarcaRifSxHVir)
        e.Graphics.FillRectangle(Brushes.Black, PosX + ColunaRifSxVir, PosY + terzoGruppoVir + traRigheVir * 6, marcaRifSxWVir, MarcaRifTopHVir) 'ultima riga meglio così
        ' The remaining marks are single, each at its own absolute row offset rather than a
        ' multiple of traRigheVir.
        e.Graphics.FillRectangle(Brushes.Black, PosX + ColunaRifSxVir, PosY + numJogoVir, marcaRifSxWVir, MarcaRifSxHVir)
        e.Graphics.FillRectangle(Brushes.Black, PosX + ColunaRifSxVir, PosY + LinhaSurpresinhaVir, marcaRifSxWVir, MarcaRifSxHVir)
        ' Three further single marks, at cotas1Vir, cotas2Vir and cotas3Vir, end the column.
        e.Graphics.FillRectangle(Brushes.Black, PosX + ColunaRifSxVir, PosY + cotas1Vir, marcaRifSxWVir, MarcaRifSxHVir)
        e.Graphics.FillRectangle(Brushes.Black, PosX + ColunaRifSxVir, PosY + cotas2Vir, marcaRifSxWVir, MarcaRifSxHVir)
        e.Graphics.FillRectangle(Brushes.Black, PosX + ColunaRifSxVir, PosY + cotas3Vir, marcaRifSxWVir, MarcaRifSxHVir)
    End Sub

End Class
