' Handles the form's own events. On load it reads saved settings, hooks the print preview's
' toolbar, sets up the wheel tabs and sets the factor K that MK multiplies sizes by. Switching
' tabs checks the activation radio button that belongs to the visible tab. Holding the mouse on
' the wheel picture starts a timer that can widen the form, and a label shrinks it back.
Partial Public Class ImprimirPapelA4
    Inherits System.Windows.Forms.Form

#Region " Eventi Form "

    Private Sub ImprimirPapelA4_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Me.Dispose()
    End Sub

    Private Sub ImprimirPapelA4_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If My.Computer.Name = "DEVPC.example" Then FormBorderStyle = FormBorderStyle.Sizable

        LeggeRegistro()
        For Each Barra As ToolBar In PrintPreviewDialogA4.Controls.OfType(Of ToolBar)()
            AddHandler Barra.ButtonClick, AddressOf RidaStampante
            AddHandler PrintPreviewDialogA4.VisibleChanged, AddressOf RidaStampante
        Next

        ' If this changes the index, it raises SelectedIndexChanged, which checks the radio button
        ' of the tab shown.
        TabControl1.SelectedIndex = 1
        CBattivaTeimosinhaCom.Checked = False
        DimFoglioCom()
        PbVolanteCom.Refresh()
        PbVolanteA3.Refresh()

        ' MK scales by K: with K = 2.2, MK(10) returns 22; with K = 1.4 it returns 14.
        If RbVolantesFolhaA4Vir_1.Checked = True Then
            K = 2.2
            DimFoglioVir_1V()
        Else
            K = 1.4
            DimFoglioVir_4V()
        End If

    End Sub
    ''' <summary>
    ''' Only Mono's preview window has a ToolBar (.NET's has a ToolStrip), and only it prints,
    ''' instead of showing, a document whose controller shows a status dialog, leaves its own
    ''' controller on the document, and has a print button that does not print. So there the
    ''' document gets a plain controller as the preview opens and closes, and that button (Tag 0)
    ''' prints it.
    ''' </summary>
    Private Sub RidaStampante(sender As Object, e As EventArgs)
        Dim Documento As Printing.PrintDocument = PrintPreviewDialogA4.Document
        If Documento Is Nothing Then Exit Sub
        Documento.PrintController = New Printing.StandardPrintController()
        ' Only a toolbar button click brings ToolBarButtonClickEventArgs; on VisibleChanged the
        ' cast gives Nothing, so only the controller is set.
        Dim Bottone = TryCast(e, ToolBarButtonClickEventArgs)
        ' Equals compares the boxed Tag with the Integer 0 by value, so a Tag holding "0" or a
        ' Long 0 does not print.
        If Bottone IsNot Nothing AndAlso Equals(Bottone.Button.Tag, 0) Then Documento.Print()
    End Sub
    Private Sub ButtonFechar_Click(sender As Object, e As EventArgs) Handles ButtonFechar.Click
        Me.Close()
    End Sub
    Private Sub PbVolanteVir_MouseDown(sender As Object, e As MouseEventArgs) Handles PbVolanteVir.MouseDown
        ' Resets the tick count so each press starts its own count.
        IncTimerReg = 0
        TimerReg.Start()
    End Sub
    Private Sub PbVolanteVir_MouseUp(sender As Object, e As MouseEventArgs) Handles PbVolanteVir.MouseUp
        TimerReg.Stop()
    End Sub
    Private Sub TimerReg_Tick(sender As Object, e As EventArgs) Handles TimerReg.Tick
        ' The keys are checked only on the sixth tick (count 5). Ctrl, Alt and Caps Lock must all
        ' be on, and the plain And evaluates every operand.
        If IncTimerReg = 5 And My.Computer.Keyboard.CtrlKeyDown And My.Computer.Keyboard.AltKeyDown And My.Computer.Keyboard.CapsLock Then
            Me.Size = New Size(1125, 596)
            TimerReg.Stop()
        End If
        IncTimerReg += 1
        ' Stops after ten ticks even if the mouse stays down.
        If IncTimerReg >= 10 Then TimerReg.Stop()
    End Sub
    Private Sub LabelX_Click(sender As Object, e As EventArgs) Handles LabelX.Click
        Me.Size = New Size(868, 596)
    End Sub

    Public Function MK(N As Single) As Single
        Return N * K
    End Function

    Private Sub TabControl1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TabControl1.SelectedIndexChanged
        ' Matches by tab Name, so a tab with any other name leaves the radio buttons as they were.
        If TabControl1.SelectedTab.Name = "TabPageVolanteCom" Then
            RBAtivarVolanteCom.Checked = True
            RBAtivarVolanteVir.Checked = False
            RBAtivarVolanteA3.Checked = False
        ElseIf TabControl1.SelectedTab.Name = "TabPageVolanteVirada" Then
            RBAtivarVolanteCom.Checked = False
            RBAtivarVolanteVir.Checked = True
            RBAtivarVolanteA3.Checked = False
        ElseIf TabControl1.SelectedTab.Name = "TabPageVolanteA3" Then
            RBAtivarVolanteCom.Checked = False
            RBAtivarVolanteVir.Checked = False
            RBAtivarVolanteA3.Checked = True
        End If

    End Sub

#End Region

#Region " Toolbar menu "

    Private Sub MenuP_Salvar_Salvar_Click(sender As Object, e As EventArgs) Handles MenuP_Salvar_Salvar.Click
        SalvarMedidas()
    End Sub

#End Region

End Class
