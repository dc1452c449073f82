<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FormOculto
    Inherits System.Windows.Forms.Form

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormOculto))
        Me.TextBoxSenha = New System.Windows.Forms.TextBox()
        Me.ButtonConfirmar = New System.Windows.Forms.Button()
        Me.PanelGeral = New System.Windows.Forms.Panel()
        Me.ButtonResetReg = New System.Windows.Forms.Button()
        Me.TextBoxMensagem = New System.Windows.Forms.TextBox()
        Me.PanelGeral.SuspendLayout()
        Me.SuspendLayout()
        '
        'TextBoxSenha
        '
        Me.TextBoxSenha.Location = New System.Drawing.Point(12, 12)
        Me.TextBoxSenha.Name = "TextBoxSenha"
        Me.TextBoxSenha.Size = New System.Drawing.Size(140, 20)
        Me.TextBoxSenha.TabIndex = 0
        Me.TextBoxSenha.UseSystemPasswordChar = True
        '
        'ButtonConfirmar
        '
        Me.ButtonConfirmar.Location = New System.Drawing.Point(158, 10)
        Me.ButtonConfirmar.Name = "ButtonConfirmar"
        Me.ButtonConfirmar.Size = New System.Drawing.Size(41, 23)
        Me.ButtonConfirmar.TabIndex = 1
        Me.ButtonConfirmar.Text = "Ok"
        Me.ButtonConfirmar.UseVisualStyleBackColor = True
        '
        'PanelGeral
        '
        Me.PanelGeral.Controls.Add(Me.ButtonResetReg)
        Me.PanelGeral.Controls.Add(Me.TextBoxMensagem)
        Me.PanelGeral.Enabled = False
        Me.PanelGeral.Location = New System.Drawing.Point(12, 39)
        Me.PanelGeral.Name = "PanelGeral"
        Me.PanelGeral.Size = New System.Drawing.Size(367, 210)
        Me.PanelGeral.TabIndex = 2
        '
        'ButtonResetReg
        '
        Me.ButtonResetReg.Location = New System.Drawing.Point(17, 16)
        Me.ButtonResetReg.Name = "ButtonResetReg"
        Me.ButtonResetReg.Size = New System.Drawing.Size(75, 23)
        Me.ButtonResetReg.TabIndex = 1
        Me.ButtonResetReg.Text = "Reset Reg."
        Me.ButtonResetReg.UseVisualStyleBackColor = True
        '
        'TextBoxMensagem
        '
        Me.TextBoxMensagem.Location = New System.Drawing.Point(3, 133)
        Me.TextBoxMensagem.Multiline = True
        Me.TextBoxMensagem.Name = "TextBoxMensagem"
        Me.TextBoxMensagem.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBoxMensagem.Size = New System.Drawing.Size(361, 74)
        Me.TextBoxMensagem.TabIndex = 0
        '
        'FormOculto
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(391, 261)
        Me.Controls.Add(Me.PanelGeral)
        Me.Controls.Add(Me.ButtonConfirmar)
        Me.Controls.Add(Me.TextBoxSenha)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormOculto"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "P.Megasena - Utility"
        Me.PanelGeral.ResumeLayout(False)
        Me.PanelGeral.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents TextBoxSenha As TextBox
    Friend WithEvents ButtonConfirmar As Button
    Friend WithEvents PanelGeral As Panel
    Friend WithEvents ButtonResetReg As Button
    Friend WithEvents TextBoxMensagem As TextBox
End Class
