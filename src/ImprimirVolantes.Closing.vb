' Disposes the form through the base Form's Dispose whenever its FormClosing event fires.
Partial Public Class ImprimirVolantes
    Inherits System.Windows.Forms.Form

    Private Sub ImprimirVolantes_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        MyBase.Dispose()
    End Sub
End Class
