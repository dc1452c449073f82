' Draws the black reference marks of an A3 sheet layout, each as a filled rectangle offset by a
' caller-given origin. One method does all the drawing: a row of marks along the top line, a
' corner mark, then a left-edge column of marks. The left column has three groups of seven rows,
' followed by single marks at fixed vertical positions. All positions and sizes come from members
' of the same class.
Partial Public Class ImprimirPapelA4
    Inherits Form

    ''' <summary>
    ''' The e argument is late-bound, so e.Graphics is resolved at run time and must exist on
    ''' whatever object is passed. PosX and PosY shift every mark, which lets the whole layout be
    ''' moved on the page.
    ''' </summary>
    Sub DisegnaRiferimentiA3(ByVal e As Object, ByVal PosX As Integer, ByVal PosY As Integer)

        ' The three top marks sit at column offsets of -1, 4 and 6 times traColonneA3 from
        ' primaColonnaA3. For example, with primaColonnaA3 = 50 and traColonneA3 = 10, they land
        ' at 40, 90 and 110, each minus DifferenzaMarcheTopA3().
        e.Graphics.FillRectangle(Brushes.Black, PosX + primaColonnaA3 - traColonneA3 - DifferenzaMarcheTopA3(), PosY + LinhaRifTopA3, MarcaRifTopWA3, MarcaRifTopHA3)
        e.Graphics.FillRectangle(Brushes.Black, PosX + primaColonnaA3 + traColonneA3 * 4 - DifferenzaMarcheTopA3(), PosY + LinhaRifTopA3, MarcaRifTopWA3, MarcaRifTopHA3)
        e.Graphics.FillRectangle(Brushes.Black, PosX + primaColonnaA3 + traColonneA3 * 6 - DifferenzaMarcheTopA3(), PosY + LinhaRifTopA3, MarcaRifTopWA3, MarcaRifTopHA3)

        ' This corner mark shares the top marks' row and height but takes the left column's x
        ' position and width.
        e.Graphics.FillRectangle(Brushes.Black, PosX + ColunaRifSxA3, PosY + LinhaRifTopA3, marcaRifSxWA3, MarcaRifTopHA3)

        ' Each group has seven marks spaced traRigheA3 apart, at multipliers 0 through 6 from the
        ' group's start.
        e.Graphics.FillRectangle(Brushes.Black, PosX + ColunaRifSxA3, PosY + primoGruppoA3, marcaRifSxWA3, MarcaRifSxHA3)
        e.Graphics.FillRectangle(Brushes.Black, PosX + ColunaRifSxA3, PosY + primoGruppoA3 + traRigheA3, marcaRifSxWA3, MarcaRifSxHA3)
        e.Graphics.FillRectangle(Brushes.Black, PosX + ColunaRifSxA3, PosY + primoGruppoA3 + traRigheA3 * 2, marcaRifSxWA3, MarcaRifSxHA3)
        e.Graphics.FillRectangle(Brushes.Black, PosX + ColunaRifSxA3, PosY + primoGruppoA3 + traRigheA3 * 3, marcaRifSxWA3, MarcaRifSxHA3)
        e.Graphics.FillRectangle(Brushes.Black, PosX + ColunaRifSxA3, PosY + primoGruppoA3 + traRigheA3 * 4, marcaRifSxWA3, MarcaRifSxHA3)
        e.Graphics.FillRectangle(Brushes.Black, PosX + ColunaRifSxA3, PosY + primoGruppoA3 + traRigheA3 * 5, marcaRifSxWA3, MarcaRifSxHA3)
        ' The seventh mark of each group uses the top-mark height MarcaRifTopHA3 rather than
        ' MarcaRifSxHA3, so it can differ in size from the six above it.
        e.Graphics.FillRectangle(Brushes.Black, PosX + ColunaRifSxA3, PosY + primoGruppoA3 + traRigheA3 * 6, marcaRifSxWA3, MarcaRifTopHA3)

        ' The second group repeats the same seven-row pattern, starting at secondoGruppoA3.
        e.Graphics.FillRectangle(Brushes.Black, PosX + ColunaRifSxA3, PosY + secondoGruppoA3, marcaRifSxWA3, MarcaRifSxHA3)
        e.Graphics.FillRectangle(Brushes.Black, PosX + ColunaRifSxA3, PosY + secondoGruppoA3 + traRigheA3, marcaRifSxWA3, MarcaRifSxHA3)
        e.Graphics.FillRectangle(Brushes.Black, PosX + ColunaRifSxA3, PosY + secondoGruppoA3 + traRigheA3 * 2, marcaRifSxWA3, MarcaRifSxHA3)
        e.Graphics.FillRectangle(Brushes.Black, PosX + ColunaRifSxA3, PosY + secondoGruppoA3 + traRigheA3 * 3, marcaRifSxWA3, MarcaRifSxHA3)
        e.Graphics.FillRectangle(Brushes.Black, PosX + ColunaRifSxA3, PosY + secondoGruppoA3 + traRigheA3 * 4, marcaRifSxWA3, MarcaRifSxHA3)
        e.Graphics.FillRectangle(Brushes.Black, PosX + ColunaRifSxA3, PosY + secondoGruppoA3 + traRigheA3 * 5, marcaRifSxWA3, MarcaRifSxHA3)
        e.Graphics.FillRectangle(Brushes.Black, PosX + ColunaRifSxA3, PosY + secondoGruppoA3 + traRigheA3 * 6, marcaRifSxWA3, MarcaRifTopHA3)

        ' The third group repeats the pattern again from terzoGruppoA3.
        e.Graphics.FillRectangle(Brushes.Black, PosX + ColunaRifSxA3, PosY + terzoGruppoA3, marcaRifSxWA3, MarcaRifSxHA3)
        e.Graphics.FillRectangle(Brushes.Black, PosX + ColunaRifSxA3, PosY + terzoGruppoA3 + traRigheA3, marcaRifSxWA3, MarcaRifSxHA3)
        e.Graphics.FillRectangle(Brushes.Black, PosX + ColunaRifSxA3, PosY + terzoGruppoA3 + traRigheA3 * 2, marcaRifSxWA3, MarcaRifSxHA3)
        e.Graphics.FillRectangle(Brushes.Black, PosX + ColunaRifSxA3, PosY + terzoGruppoA3 + traRigheA3 * 3, marcaRifSxWA3, MarcaRifSxHA3)
        e.Graphics.FillRectangle(Brushes.Black, PosX + ColunaRifSxA3, PosY + terzoGruppoA3 + traRigheA3 * 4, marcaRifSxWA3, MarcaRifSxHA3)
        e.Graphics.FillRectangle(Brushes.Black, PosX + ColunaRifSxA3, PosY + terzoGruppoA3 + traRigheA3 * 5, marcaRifSxWA3, MarcaRifSxHA3)
        e.Graphics.FillRectangle(Brushes.Black, PosX + ColunaRifSxA3, PosY + terzoGruppoA3 + traRigheA3 * 6, marcaRifSxWA3, MarcaRifTopHA3)

        ' From here on, each mark is a single left-column rectangle at its own fixed row offset,
        ' with no spacing multiplier.
        e.Graphics.FillRectangle(Brushes.Black, PosX + ColunaRifSxA3, PosY + numJogoA3, marcaRifSxWA3, MarcaRifSxHA3)

        e.Graphics.FillRectangle(Brushes.Black, PosX + ColunaRifSxA3, PosY + LinhaSurpresinhaA3, marcaRifSxWA3, MarcaRifSxHA3)
        e.Graphics.FillRectangle(Brushes.Black, PosX + ColunaRifSxA3, PosY + LinhaTeimosinhaA3, marcaRifSxWA3, MarcaRifSxHA3)

        ' The three cotas marks use independent offsets rather than a base plus traRigheA3 steps,
        ' so changing one of them does not move the others.
        e.Graphics.FillRectangle(Brushes.Black, PosX + ColunaRifSxA3, PosY + cotas1A3, marcaRifSxWA3, MarcaRifSxHA3)
        e.Graphics.FillRectangle(Brushes.Black, PosX + ColunaRifSxA3, PosY + cotas2A3, marcaRifSxWA3, MarcaRifSxHA3)
        e.Graphics.FillRectangle(Brushes.Black, PosX + ColunaRifSxA3, PosY + cotas3A3, marcaRifSxWA3, MarcaRifSxHA3)


    End Sub

End Class
