Imports System.Windows.Forms

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Navegador
    Inherits System.Windows.Forms.Form

    'Descartar substituições de formulário para limpar a lista de componentes.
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

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Navegador))
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.MenuS = New System.Windows.Forms.MenuStrip()
        Me.MenuS_Pratras = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuS_PraFrente = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuS_ColocarNoCarrinho = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuS_ColocarNoCarrinho_Iniciar = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.NUDapostaInicio = New System.Windows.Forms.NumericUpDown()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.NUDapostaFim = New System.Windows.Forms.NumericUpDown()
        Me.TimerInicio = New System.Windows.Forms.Timer(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.PanelAguarde = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.MenuS.SuspendLayout()
        CType(Me.NUDapostaInicio, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUDapostaFim, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelAguarde.SuspendLayout()
        Me.SuspendLayout()
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser1.Location = New System.Drawing.Point(0, 24)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.ScriptErrorsSuppressed = True
        Me.WebBrowser1.Size = New System.Drawing.Size(781, 467)
        Me.WebBrowser1.TabIndex = 0
        '
        'MenuS
        '
        Me.MenuS.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuS_Pratras, Me.MenuS_PraFrente, Me.MenuS_ColocarNoCarrinho})
        Me.MenuS.Location = New System.Drawing.Point(0, 0)
        Me.MenuS.Name = "MenuS"
        Me.MenuS.Size = New System.Drawing.Size(781, 24)
        Me.MenuS.TabIndex = 1
        Me.MenuS.Text = "MenuStrip1"
        '
        'MenuS_Pratras
        '
        Me.MenuS_Pratras.Name = "MenuS_Pratras"
        Me.MenuS_Pratras.Size = New System.Drawing.Size(12, 20)
        '
        'MenuS_PraFrente
        '
        Me.MenuS_PraFrente.Name = "MenuS_PraFrente"
        Me.MenuS_PraFrente.Size = New System.Drawing.Size(12, 20)
        '
        'MenuS_ColocarNoCarrinho
        '
        Me.MenuS_ColocarNoCarrinho.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuS_ColocarNoCarrinho_Iniciar})
        Me.MenuS_ColocarNoCarrinho.Name = "MenuS_ColocarNoCarrinho"
        Me.MenuS_ColocarNoCarrinho.Size = New System.Drawing.Size(124, 20)
        Me.MenuS_ColocarNoCarrinho.Text = "Colocar no carrinho"
        '
        'MenuS_ColocarNoCarrinho_Iniciar
        '
        Me.MenuS_ColocarNoCarrinho_Iniciar.Name = "MenuS_ColocarNoCarrinho_Iniciar"
        Me.MenuS_ColocarNoCarrinho_Iniciar.Size = New System.Drawing.Size(106, 22)
        Me.MenuS_ColocarNoCarrinho_Iniciar.Text = "Iniciar"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(203, 4)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(69, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Aposta início"
        '
        'NUDapostaInicio
        '
        Me.NUDapostaInicio.Location = New System.Drawing.Point(278, 2)
        Me.NUDapostaInicio.Name = "NUDapostaInicio"
        Me.NUDapostaInicio.Size = New System.Drawing.Size(73, 20)
        Me.NUDapostaInicio.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(388, 4)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(56, 13)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Aposta fim"
        '
        'NUDapostaFim
        '
        Me.NUDapostaFim.Location = New System.Drawing.Point(450, 2)
        Me.NUDapostaFim.Name = "NUDapostaFim"
        Me.NUDapostaFim.Size = New System.Drawing.Size(73, 20)
        Me.NUDapostaFim.TabIndex = 5
        '
        'TimerInicio
        '
        Me.TimerInicio.Interval = 500
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'Timer2
        '
        Me.Timer2.Interval = 1000
        '
        'PanelAguarde
        '
        Me.PanelAguarde.BackColor = System.Drawing.Color.NavajoWhite
        Me.PanelAguarde.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelAguarde.Controls.Add(Me.Label3)
        Me.PanelAguarde.Location = New System.Drawing.Point(103, 123)
        Me.PanelAguarde.Name = "PanelAguarde"
        Me.PanelAguarde.Size = New System.Drawing.Size(560, 100)
        Me.PanelAguarde.TabIndex = 6
        Me.PanelAguarde.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(41, 33)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(483, 31)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Aguarde! O processo já vai recomeçar."
        '
        'Navegador
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(781, 491)
        Me.Controls.Add(Me.PanelAguarde)
        Me.Controls.Add(Me.NUDapostaFim)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.NUDapostaInicio)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.WebBrowser1)
        Me.Controls.Add(Me.MenuS)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuS
        Me.Name = "Navegador"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "P.Megasena - "
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuS.ResumeLayout(False)
        Me.MenuS.PerformLayout()
        CType(Me.NUDapostaInicio, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUDapostaFim, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelAguarde.ResumeLayout(False)
        Me.PanelAguarde.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents MenuS As System.Windows.Forms.MenuStrip
    Friend WithEvents MenuS_Pratras As ToolStripMenuItem
    Friend WithEvents MenuS_PraFrente As ToolStripMenuItem
    Friend WithEvents MenuS_ColocarNoCarrinho As ToolStripMenuItem
    Friend WithEvents Label1 As Label
    Friend WithEvents NUDapostaInicio As NumericUpDown
    Friend WithEvents Label2 As Label
    Friend WithEvents NUDapostaFim As NumericUpDown
    Friend WithEvents TimerInicio As Timer
    Friend WithEvents Timer1 As Timer
    Friend WithEvents Timer2 As Timer
    Friend WithEvents MenuS_ColocarNoCarrinho_Iniciar As ToolStripMenuItem
    Friend WithEvents PanelAguarde As Panel
    Friend WithEvents Label3 As Label
End Class
