Partial Public Class ImprimirVolantes
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Components may be Nothing, and are released only on explicit disposal, not from the
            ' finalizer.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' In Finally so the base form is still disposed even when disposing the components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer

    Dim YscrittaSito As Integer = 15
    Dim ScrittaNomeSistema As Integer = 450

    Dim YscrittaSitoVirada As Integer = 15
    Dim ScrittaNomeSistemaVirada As Integer = 50

    Dim TondoW As Integer = 10
    Dim TondoH As Integer = 6
    Dim ApostasEmVolante As Byte = 3


End Class
