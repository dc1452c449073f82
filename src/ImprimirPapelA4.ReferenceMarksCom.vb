' Draws solid black reference marks for one form onto a printed page, with every mark offset by
' the PosX/PosY origin. All positions and sizes come from class-level fields of this partial
' class, and DisegnaRiferimentiCom only combines them. The e argument must expose a Graphics
' property, as PrintPageEventArgs does, so the method must run while a page is being rendered.
Imports System.Drawing.Printing

Partial Public Class ImprimirPapelA4
    Inherits Form

    ''' <summary>
    ''' Because e is declared as Object, each e.Graphics call is bound at run time, and an argument
    ''' without a Graphics member fails only when the call executes.
    ''' </summary>
    Public Sub DisegnaRiferimentiCom(ByVal e As Object, ByVal PosX As Integer, ByVal PosY As Integer)
        ' The top row holds four marks at -1, 0, +1 and +3 column spacings from the first number
        ' column, each shifted left by SpostaMarcaCom. For example, with a spacing of 40 the x
        ' offsets are -40, 0, 40 and 120, and no mark is drawn at +2.
        e.Graphics.FillRectangle(Brushes.Black, PosX + PrimaColonnaSxDezenasCom - TraColonneDezenasCom - SpostaMarcaCom, PosY + LinhaRifTopCom, MarcaRifTopWCom, MarcaRifTopHCom)
        e.Graphics.FillRectangle(Brushes.Black, PosX + PrimaColonnaSxDezenasCom - SpostaMarcaCom, PosY + LinhaRifTopCom, MarcaRifTopWCom, MarcaRifTopHCom)
        e.Graphics.FillRectangle(Brushes.Black, PosX + PrimaColonnaSxDezenasCom + TraColonneDezenasCom - SpostaMarcaCom, PosY + LinhaRifTopCom, MarcaRifTopWCom, MarcaRifTopHCom)
        e.Graphics.FillRectangle(Brushes.Black, PosX + PrimaColonnaSxDezenasCom + TraColonneDezenasCom * 3 - SpostaMarcaCom, PosY + LinhaRifTopCom, MarcaRifTopWCom, MarcaRifTopHCom)

        ' This left-edge mark sits on the same top line as the row above, with the small width but
        ' the top-mark height.
        e.Graphics.FillRectangle(Brushes.Black, PosX + RifBordoSxCom, PosY + LinhaRifTopCom, MarcaRifSxMinWCom, MarcaRifTopHCom)
        ' The first group has one large mark per row for steps 0 to 5 of TraRigheDezenasCom, then
        ' a small mark at step 6.
        e.Graphics.FillRectangle(Brushes.Black, PosX + RifBordoSxCom, PosY + PrimaRigaTopDezenasG1Com, MarcaRifSxMaxWCom, MarcaRifSxMaxHCom)
        e.Graphics.FillRectangle(Brushes.Black, PosX + RifBordoSxCom, PosY + PrimaRigaTopDezenasG1Com + TraRigheDezenasCom, MarcaRifSxMaxWCom, MarcaRifSxMaxHCom)
        e.Graphics.FillRectangle(Brushes.Black, PosX + RifBordoSxCom, PosY + PrimaRigaTopDezenasG1Com + TraRigheDezenasCom * 2, MarcaRifSxMaxWCom, MarcaRifSxMaxHCom)
        e.Graphics.FillRectangle(Brushes.Black, PosX + RifBordoSxCom, PosY + PrimaRigaTopDezenasG1Com + TraRigheDezenasCom * 3, MarcaRifSxMaxWCom, MarcaRifSxMaxHCom)
        e.Graphics.FillRectangle(Brushes.Black, PosX + RifBordoSxCom, PosY + PrimaRigaTopDezenasG1Com + TraRigheDezenasCom * 4, MarcaRifSxMaxWCom, MarcaRifSxMaxHCom)
        e.Graphics.FillRectangle(Brushes.Black, PosX + RifBordoSxCom, PosY + PrimaRigaTopDezenasG1Com + TraRigheDezenasCom * 5, MarcaRifSxMaxWCom, MarcaRifSxMaxHCom)
        e.Graphics.FillRectangle(Brushes.Black, PosX + RifBordoSxCom, PosY + PrimaRigaTopDezenasG1Com + TraRigheDezenasCom * 6, MarcaRifSxMinWCom, MarcaRifSxMinHCom)

        ' The second group repeats the same six-large-plus-one-small pattern, starting from
        ' PrimaRigaTopDezenasG2Com.
        e.Graphics.FillRectangle(Brushes.Black, PosX + RifBordoSxCom, PosY + PrimaRigaTopDezenasG2Com, MarcaRifSxMaxWCom, MarcaRifSxMaxHCom)
        e.Graphics.FillRectangle(Brushes.Black, PosX + RifBordoSxCom, PosY + PrimaRigaTopDezenasG2Com + TraRigheDezenasCom, MarcaRifSxMaxWCom, MarcaRifSxMaxHCom)
        e.Graphics.FillRectangle(Brushes.Black, PosX + RifBordoSxCom, PosY + PrimaRigaTopDezenasG2Com + TraRigheDezenasCom * 2, MarcaRifSxMaxWCom, MarcaRifSxMaxHCom)
        e.Graphics.FillRectangle(Brushes.Black, PosX + RifBordoSxCom, PosY + PrimaRigaTopDezenasG2Com + TraRigheDezenasCom * 3, MarcaRifSxMaxWCom, MarcaRifSxMaxHCom)
        e.Graphics.FillRectangle(Brushes.Black, PosX + RifBordoSxCom, PosY + PrimaRigaTopDezenasG2Com + TraRigheDezenasCom * 4, MarcaRifSxMaxWCom, MarcaRifSxMaxHCom)
        e.Graphics.FillRectangle(Brushes.Black, PosX + RifBordoSxCom, PosY + PrimaRigaTopDezenasG2Com + TraRigheDezenasCom * 5, MarcaRifSxMaxWCom, MarcaRifSxMaxHCom)
        e.Graphics.FillRectangle(Brushes.Black, PosX + RifBordoSxCom, PosY + PrimaRigaTopDezenasG2Com + TraRigheDezenasCom * 6, MarcaRifSxMinWCom, MarcaRifSxMinHCom)

        ' The result of DifferenzaMarchePCom is used directly as Y, so it must return an absolute
        ' page coordinate that already includes PosY. The surpresinha line in between is not
        ' adjusted this way.
        e.Graphics.FillRectangle(Brushes.Black, PosX + RifBordoSxCom, DifferenzaMarchePCom(PosY + LinhaNumJogoCom), MarcaRifSxMinWCom, MarcaRifSxMinHCom)
        e.Graphics.FillRectangle(Brushes.Black, PosX + RifBordoSxCom, PosY + LinhaSurpresinhaCom, MarcaRifSxMinWCom, MarcaRifSxMinHCom)
        e.Graphics.FillRectangle(Brushes.Black, PosX + RifBordoSxCom, DifferenzaMarchePCom(PosY + LinhaTeimosinhaCom), MarcaRifSxMinWCom, MarcaRifSxMinHCom)

        ' Three large marks are drawn at the cotas rows.
        e.Graphics.FillRectangle(Brushes.Black, PosX + RifBordoSxCom, PosY + cotas1TopCom, MarcaRifSxMaxWCom, MarcaRifSxMaxHCom)
        e.Graphics.FillRectangle(Brushes.Black, PosX + RifBordoSxCom, PosY + cotas2TopCom, MarcaRifSxMaxWCom, MarcaRifSxMaxHCom)
        e.Graphics.FillRectangle(Brushes.Black, PosX + RifBordoSxCom, PosY + cotas100TopCom, MarcaRifSxMaxWCom, MarcaRifSxMaxHCom)
    End Sub

End Class
