' Holds the form's constructor and disposal, plus sheet and sticker sizes in millimetres, border
' pens and small-sticker flags kept as instance fields.
Imports System.Drawing.Printing


Partial Public Class ImprimirPapelA4
    Inherits System.Windows.Forms.Form

    'Richiesto da Progettazione Windows Form

    Dim FoglioW As Integer = 210  'mm
    Dim FoglioH As Integer = 297  'mm
    Dim K As Single = 1.4

    Dim ColoreBordoRiquadro As New Pen(Color.Red, 0.1)

    Dim StampaVolantePiccoloCom As Boolean = False

    Dim Foglio4V_WVir As Integer = 210  'foglio A4
    Dim Foglio4V_HVir As Integer = 297

    Dim Foglio1V_WVir As Integer = 83   'Volante di Virola
    Dim Foglio1V_HVir As Integer = 187
    Dim ColoreBordoRiquadroVir As New Pen(Color.Tomato, 0.1)
    Dim StampaVolantePiccoloVir As Boolean = False


    Dim Foglio4V_WA3 As Integer = 210  'foglio A4
    Dim Foglio4V_HA3 As Integer = 297

    ''' <summary>
    ''' The A3 group repeats the Vir group's sizes, pen colour and flag value.
    ''' </summary>
    Dim Foglio1V_WA3 As Integer = 83   'Volante di Virola
    Dim Foglio1V_HA3 As Integer = 187
    Dim ColoreBordoRiquadroA3 As New Pen(Color.Tomato, 0.1)
    Dim StampaVolantePiccoloA3 As Boolean = False

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The three pens are created with each form instance and owned by it, so they are released
        ' only on an explicit Dispose, not from the finalizer.
        If disposing Then
            ColoreBordoRiquadro.Dispose()
            ColoreBordoRiquadroVir.Dispose()
            ColoreBordoRiquadroA3.Dispose()
        End If
        ' The base call comes last, after the form's own resources are freed.
        MyBase.Dispose(disposing)
    End Sub

End Class
