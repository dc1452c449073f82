Partial Public Class ImprimirPapelA4
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Cut lines of one slip of the Com layout. Posizione is the slip's place on the sheet (1 to 4);
    ''' X, Y, W and H are its red frame, already scaled by MK.
    ''' </summary>
    Sub DesenharLinhasRecorteCom(e As Object, Posizione As Integer, X As Single, Y As Single, W As Single, H As Single)
        DesenharLinhasRecorte(e, ColoreBordoRiquadro, CbMarcasVermelhasCom.Checked, LunghezzaRigaInAltoCom, DistanzaDalBordoCom, X, Y, W, H)
    End Sub

    Sub DesenharLinhasRecorteVir(e As Object, Posizione As Integer, X As Single, Y As Single, W As Single, H As Single)
        DesenharLinhasRecorte(e, ColoreBordoRiquadroVir, CbMarcasVermelhasVir.Checked, LunghezzaRigaInAltoVir, DistanzaDalBordoVir, X, Y, W, H)
    End Sub

    Sub DesenharLinhasRecorteA3(e As Object, Posizione As Integer, X As Single, Y As Single, W As Single, H As Single)
        DesenharLinhasRecorte(e, ColoreBordoRiquadroA3, CbMarcasVermelhasA3.Checked, LunghezzaRigaInAltoA3, DistanzaDalBordoA3, X, Y, W, H)
    End Sub

    ''' <summary>
    ''' e is a PrintPageEventArgs or, in the on-screen preview, a PaintEventArgs: only its Graphics
    ''' is used, with its unit and transform as they are. Completa draws the whole frame; otherwise
    ''' each corner gets a mark of length L along both of its edges, starting D from the corner.
    ''' </summary>
    Private Sub DesenharLinhasRecorte(e As Object, Penna As Pen, Completa As Boolean, L As Single, D As Single, X As Single, Y As Single, W As Single, H As Single)
        Dim g As Graphics = e.Graphics
        If Completa Then
            g.DrawRectangle(Penna, X, Y, W, H)
            Exit Sub
        End If
        For Each Riga As Single In {Y, Y + H}
            g.DrawLine(Penna, X + D, Riga, X + D + L, Riga)
            g.DrawLine(Penna, X + W - D - L, Riga, X + W - D, Riga)
        Next
        For Each Colonna As Single In {X, X + W}
            g.DrawLine(Penna, Colonna, Y + D, Colonna, Y + D + L)
            g.DrawLine(Penna, Colonna, Y + H - D - L, Colonna, Y + H - D)
        Next
    End Sub
End Class
