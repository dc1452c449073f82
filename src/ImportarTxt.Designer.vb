<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ImportarTxt
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ImportarTxt))
        Me.ButtonAbrir = New System.Windows.Forms.Button()
        Me.TextBoxPath = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.CbCabecalho = New System.Windows.Forms.CheckBox()
        Me.CbEliminarLinhas = New System.Windows.Forms.CheckBox()
        Me.CbDelimConsec = New System.Windows.Forms.CheckBox()
        Me.TextBoxCaracter = New System.Windows.Forms.TextBox()
        Me.RbOutroCaracter = New System.Windows.Forms.RadioButton()
        Me.RbHifen = New System.Windows.Forms.RadioButton()
        Me.RbTabulacao = New System.Windows.Forms.RadioButton()
        Me.RbVirgula = New System.Windows.Forms.RadioButton()
        Me.RbEspaco = New System.Windows.Forms.RadioButton()
        Me.RbPontoVirgula = New System.Windows.Forms.RadioButton()
        Me.ButtonOk = New System.Windows.Forms.Button()
        Me.ButtonCancelar = New System.Windows.Forms.Button()
        Me.OpenFileDialogTxt = New System.Windows.Forms.OpenFileDialog()
        Me.PanelPre = New System.Windows.Forms.Panel()
        Me.PanelControlli = New System.Windows.Forms.Panel()
        Me.GroupBox1.SuspendLayout()
        Me.PanelControlli.SuspendLayout()
        Me.SuspendLayout()
        '
        'ButtonAbrir
        '
        Me.ButtonAbrir.Image = My.Resources.Resources.openHS
        Me.ButtonAbrir.Location = New System.Drawing.Point(380, 19)
        Me.ButtonAbrir.Name = "ButtonAbrir"
        Me.ButtonAbrir.Size = New System.Drawing.Size(32, 23)
        Me.ButtonAbrir.TabIndex = 9
        Me.ButtonAbrir.UseVisualStyleBackColor = True
        '
        'TextBoxPath
        '
        Me.TextBoxPath.Location = New System.Drawing.Point(12, 21)
        Me.TextBoxPath.Name = "TextBoxPath"
        Me.TextBoxPath.Size = New System.Drawing.Size(362, 20)
        Me.TextBoxPath.TabIndex = 8
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(9, 4)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(88, 13)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "Nome do arquivo"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.CbCabecalho)
        Me.GroupBox1.Controls.Add(Me.CbEliminarLinhas)
        Me.GroupBox1.Controls.Add(Me.CbDelimConsec)
        Me.GroupBox1.Controls.Add(Me.TextBoxCaracter)
        Me.GroupBox1.Controls.Add(Me.RbOutroCaracter)
        Me.GroupBox1.Controls.Add(Me.RbHifen)
        Me.GroupBox1.Controls.Add(Me.RbTabulacao)
        Me.GroupBox1.Controls.Add(Me.RbVirgula)
        Me.GroupBox1.Controls.Add(Me.RbEspaco)
        Me.GroupBox1.Controls.Add(Me.RbPontoVirgula)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 60)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(330, 211)
        Me.GroupBox1.TabIndex = 10
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Delimitador de números "
        '
        'CbCabecalho
        '
        Me.CbCabecalho.AutoSize = True
        Me.CbCabecalho.Location = New System.Drawing.Point(14, 181)
        Me.CbCabecalho.Name = "CbCabecalho"
        Me.CbCabecalho.Size = New System.Drawing.Size(174, 17)
        Me.CbCabecalho.TabIndex = 13
        Me.CbCabecalho.Text = "Os dados possuem cabeçalhos"
        Me.CbCabecalho.UseVisualStyleBackColor = True
        '
        'CbEliminarLinhas
        '
        Me.CbEliminarLinhas.AutoSize = True
        Me.CbEliminarLinhas.Location = New System.Drawing.Point(14, 158)
        Me.CbEliminarLinhas.Name = "CbEliminarLinhas"
        Me.CbEliminarLinhas.Size = New System.Drawing.Size(307, 17)
        Me.CbEliminarLinhas.TabIndex = 8
        Me.CbEliminarLinhas.Text = "Excluir linhas com valores não reconhesidos, sem perguntar"
        Me.CbEliminarLinhas.UseVisualStyleBackColor = True
        '
        'CbDelimConsec
        '
        Me.CbDelimConsec.AutoSize = True
        Me.CbDelimConsec.Checked = True
        Me.CbDelimConsec.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CbDelimConsec.Location = New System.Drawing.Point(14, 134)
        Me.CbDelimConsec.Name = "CbDelimConsec"
        Me.CbDelimConsec.Size = New System.Drawing.Size(266, 17)
        Me.CbDelimConsec.TabIndex = 7
        Me.CbDelimConsec.Text = "Considerar delimitadores consecutivos como um só"
        Me.CbDelimConsec.UseVisualStyleBackColor = True
        '
        'TextBoxCaracter
        '
        Me.TextBoxCaracter.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxCaracter.Location = New System.Drawing.Point(245, 86)
        Me.TextBoxCaracter.MaxLength = 1
        Me.TextBoxCaracter.Name = "TextBoxCaracter"
        Me.TextBoxCaracter.Size = New System.Drawing.Size(32, 26)
        Me.TextBoxCaracter.TabIndex = 6
        Me.TextBoxCaracter.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RbOutroCaracter
        '
        Me.RbOutroCaracter.AutoSize = True
        Me.RbOutroCaracter.Location = New System.Drawing.Point(146, 86)
        Me.RbOutroCaracter.Name = "RbOutroCaracter"
        Me.RbOutroCaracter.Size = New System.Drawing.Size(93, 17)
        Me.RbOutroCaracter.TabIndex = 5
        Me.RbOutroCaracter.Text = "Outro carácter"
        Me.RbOutroCaracter.UseVisualStyleBackColor = True
        '
        'RbHifen
        '
        Me.RbHifen.AutoSize = True
        Me.RbHifen.Location = New System.Drawing.Point(146, 57)
        Me.RbHifen.Name = "RbHifen"
        Me.RbHifen.Size = New System.Drawing.Size(52, 17)
        Me.RbHifen.TabIndex = 0
        Me.RbHifen.Text = "Hífen"
        Me.RbHifen.UseVisualStyleBackColor = True
        '
        'RbTabulacao
        '
        Me.RbTabulacao.AutoSize = True
        Me.RbTabulacao.Location = New System.Drawing.Point(15, 28)
        Me.RbTabulacao.Name = "RbTabulacao"
        Me.RbTabulacao.Size = New System.Drawing.Size(76, 17)
        Me.RbTabulacao.TabIndex = 4
        Me.RbTabulacao.Text = "Tabulação"
        Me.RbTabulacao.UseVisualStyleBackColor = True
        '
        'RbVirgula
        '
        Me.RbVirgula.AutoSize = True
        Me.RbVirgula.Location = New System.Drawing.Point(15, 57)
        Me.RbVirgula.Name = "RbVirgula"
        Me.RbVirgula.Size = New System.Drawing.Size(59, 17)
        Me.RbVirgula.TabIndex = 1
        Me.RbVirgula.Text = "Vírgula"
        Me.RbVirgula.UseVisualStyleBackColor = True
        '
        'RbEspaco
        '
        Me.RbEspaco.AutoSize = True
        Me.RbEspaco.Location = New System.Drawing.Point(146, 28)
        Me.RbEspaco.Name = "RbEspaco"
        Me.RbEspaco.Size = New System.Drawing.Size(61, 17)
        Me.RbEspaco.TabIndex = 3
        Me.RbEspaco.Text = "Espaço"
        Me.RbEspaco.UseVisualStyleBackColor = True
        '
        'RbPontoVirgula
        '
        Me.RbPontoVirgula.AutoSize = True
        Me.RbPontoVirgula.Checked = True
        Me.RbPontoVirgula.Location = New System.Drawing.Point(14, 86)
        Me.RbPontoVirgula.Name = "RbPontoVirgula"
        Me.RbPontoVirgula.Size = New System.Drawing.Size(99, 17)
        Me.RbPontoVirgula.TabIndex = 2
        Me.RbPontoVirgula.TabStop = True
        Me.RbPontoVirgula.Text = "Ponto e Vírgula"
        Me.RbPontoVirgula.UseVisualStyleBackColor = True
        '
        'ButtonOk
        '
        Me.ButtonOk.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ButtonOk.Location = New System.Drawing.Point(377, 398)
        Me.ButtonOk.Name = "ButtonOk"
        Me.ButtonOk.Size = New System.Drawing.Size(75, 23)
        Me.ButtonOk.TabIndex = 12
        Me.ButtonOk.Text = "Ok"
        Me.ButtonOk.UseVisualStyleBackColor = True
        '
        'ButtonCancelar
        '
        Me.ButtonCancelar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ButtonCancelar.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonCancelar.Location = New System.Drawing.Point(458, 398)
        Me.ButtonCancelar.Name = "ButtonCancelar"
        Me.ButtonCancelar.Size = New System.Drawing.Size(75, 23)
        Me.ButtonCancelar.TabIndex = 11
        Me.ButtonCancelar.Text = "Cancelar"
        Me.ButtonCancelar.UseVisualStyleBackColor = True
        '
        'OpenFileDialogTxt
        '
        Me.OpenFileDialogTxt.DefaultExt = "txt"
        Me.OpenFileDialogTxt.Filter = "File Mega-sena|*.txt;*.csv"
        '
        'PanelPre
        '
        Me.PanelPre.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PanelPre.BackColor = System.Drawing.Color.Transparent
        Me.PanelPre.Location = New System.Drawing.Point(19, 292)
        Me.PanelPre.Name = "PanelPre"
        Me.PanelPre.Size = New System.Drawing.Size(514, 99)
        Me.PanelPre.TabIndex = 13
        '
        'PanelControlli
        '
        Me.PanelControlli.Controls.Add(Me.GroupBox1)
        Me.PanelControlli.Controls.Add(Me.Label1)
        Me.PanelControlli.Controls.Add(Me.TextBoxPath)
        Me.PanelControlli.Controls.Add(Me.ButtonAbrir)
        Me.PanelControlli.Location = New System.Drawing.Point(12, 12)
        Me.PanelControlli.Name = "PanelControlli"
        Me.PanelControlli.Size = New System.Drawing.Size(425, 274)
        Me.PanelControlli.TabIndex = 14
        '
        'ImportarTxt
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.ButtonCancelar
        Me.ClientSize = New System.Drawing.Size(546, 433)
        Me.Controls.Add(Me.PanelControlli)
        Me.Controls.Add(Me.PanelPre)
        Me.Controls.Add(Me.ButtonOk)
        Me.Controls.Add(Me.ButtonCancelar)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ImportarTxt"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "P.Megasena - Importar arquivo de texto (*.txt/*csv)"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.PanelControlli.ResumeLayout(False)
        Me.PanelControlli.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ButtonAbrir As Button
    Friend WithEvents TextBoxPath As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents TextBoxCaracter As TextBox
    Friend WithEvents RbOutroCaracter As RadioButton
    Friend WithEvents RbHifen As RadioButton
    Friend WithEvents RbTabulacao As RadioButton
    Friend WithEvents RbVirgula As RadioButton
    Friend WithEvents RbEspaco As RadioButton
    Friend WithEvents RbPontoVirgula As RadioButton
    Friend WithEvents ButtonOk As Button
    Friend WithEvents ButtonCancelar As Button
    Friend WithEvents OpenFileDialogTxt As OpenFileDialog
    Friend WithEvents PanelPre As Panel
    Friend WithEvents CbDelimConsec As CheckBox
    Friend WithEvents PanelControlli As Panel
    Friend WithEvents CbEliminarLinhas As CheckBox
    Friend WithEvents CbCabecalho As CheckBox
End Class
