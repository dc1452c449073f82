<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Inicio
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Inicio))
        Me.MenuP = New System.Windows.Forms.MenuStrip()
        Me.MenuP_Ativar = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuP_Abrir = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuP_Imprimir = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuP_Imprimir_Volantes = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuP_Imprimir_PapelA4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuP_Imprimir_Online = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuP_Conferir = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuP_About = New System.Windows.Forms.ToolStripMenuItem()
        Me.PanelDezenas = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.LabelDezenasFixas = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LabelNumDezenas = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.BMudarCustoAposta = New System.Windows.Forms.Button()
        Me.TextBoxCustoApostaSimples = New System.Windows.Forms.TextBox()
        Me.LabelCustoSimples = New System.Windows.Forms.Label()
        Me.LabelCusto = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.LabelDezenasPorAposta = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.LabelCarregadas = New System.Windows.Forms.Label()
        Me.LinkLabelTelmetec = New System.Windows.Forms.LinkLabel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ButtonSair = New System.Windows.Forms.Button()
        Me.TimerAtivar = New System.Windows.Forms.Timer(Me.components)
        Me.TimerReg = New System.Windows.Forms.Timer(Me.components)
        Me.MenuP.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuP
        '
        Me.MenuP.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuP_Ativar, Me.MenuP_Abrir, Me.MenuP_Imprimir, Me.MenuP_Conferir, Me.MenuP_About})
        Me.MenuP.Location = New System.Drawing.Point(0, 0)
        Me.MenuP.Name = "MenuP"
        Me.MenuP.Size = New System.Drawing.Size(633, 24)
        Me.MenuP.TabIndex = 1
        Me.MenuP.Text = "MenuStrip1"
        '
        'MenuP_Ativar
        '
        Me.MenuP_Ativar.Name = "MenuP_Ativar"
        Me.MenuP_Ativar.Size = New System.Drawing.Size(50, 20)
        Me.MenuP_Ativar.Text = "Ativar"
        '
        'MenuP_Abrir
        '
        Me.MenuP_Abrir.Name = "MenuP_Abrir"
        Me.MenuP_Abrir.Size = New System.Drawing.Size(91, 20)
        Me.MenuP_Abrir.Text = "Carregar jogo"
        '
        'MenuP_Imprimir
        '
        Me.MenuP_Imprimir.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuP_Imprimir_Volantes, Me.MenuP_Imprimir_PapelA4, Me.MenuP_Imprimir_Online})
        Me.MenuP_Imprimir.Name = "MenuP_Imprimir"
        Me.MenuP_Imprimir.Size = New System.Drawing.Size(65, 20)
        Me.MenuP_Imprimir.Text = "Imprimir"
        '
        'MenuP_Imprimir_Volantes
        '
        Me.MenuP_Imprimir_Volantes.Name = "MenuP_Imprimir_Volantes"
        Me.MenuP_Imprimir_Volantes.Size = New System.Drawing.Size(120, 22)
        Me.MenuP_Imprimir_Volantes.Text = "Volantes"
        '
        'MenuP_Imprimir_PapelA4
        '
        Me.MenuP_Imprimir_PapelA4.Name = "MenuP_Imprimir_PapelA4"
        Me.MenuP_Imprimir_PapelA4.Size = New System.Drawing.Size(120, 22)
        Me.MenuP_Imprimir_PapelA4.Text = "Papel A4"
        '
        'MenuP_Imprimir_Online
        '
        Me.MenuP_Imprimir_Online.Name = "MenuP_Imprimir_Online"
        Me.MenuP_Imprimir_Online.Size = New System.Drawing.Size(120, 22)
        Me.MenuP_Imprimir_Online.Text = "Online"
        '
        'MenuP_Conferir
        '
        Me.MenuP_Conferir.Name = "MenuP_Conferir"
        Me.MenuP_Conferir.Size = New System.Drawing.Size(62, 20)
        Me.MenuP_Conferir.Text = "Conferir"
        '
        'MenuP_About
        '
        Me.MenuP_About.Name = "MenuP_About"
        Me.MenuP_About.Size = New System.Drawing.Size(24, 20)
        Me.MenuP_About.Text = "?"
        '
        'PanelDezenas
        '
        Me.PanelDezenas.AutoSize = True
        Me.PanelDezenas.BackColor = System.Drawing.Color.Transparent
        Me.PanelDezenas.Location = New System.Drawing.Point(25, 39)
        Me.PanelDezenas.Name = "PanelDezenas"
        Me.PanelDezenas.Size = New System.Drawing.Size(229, 226)
        Me.PanelDezenas.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(395, 183)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(84, 15)
        Me.Label2.TabIndex = 78
        Me.Label2.Text = "Dezenas fixas"
        '
        'LabelDezenasFixas
        '
        Me.LabelDezenasFixas.BackColor = System.Drawing.Color.Silver
        Me.LabelDezenasFixas.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDezenasFixas.ForeColor = System.Drawing.Color.DarkBlue
        Me.LabelDezenasFixas.Location = New System.Drawing.Point(485, 183)
        Me.LabelDezenasFixas.Name = "LabelDezenasFixas"
        Me.LabelDezenasFixas.Size = New System.Drawing.Size(90, 20)
        Me.LabelDezenasFixas.TabIndex = 79
        Me.LabelDezenasFixas.Text = "0"
        Me.LabelDezenasFixas.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(423, 122)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(56, 15)
        Me.Label1.TabIndex = 76
        Me.Label1.Text = "Dezenas"
        '
        'LabelNumDezenas
        '
        Me.LabelNumDezenas.BackColor = System.Drawing.Color.Silver
        Me.LabelNumDezenas.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelNumDezenas.ForeColor = System.Drawing.Color.Black
        Me.LabelNumDezenas.Location = New System.Drawing.Point(485, 118)
        Me.LabelNumDezenas.Name = "LabelNumDezenas"
        Me.LabelNumDezenas.Size = New System.Drawing.Size(90, 23)
        Me.LabelNumDezenas.TabIndex = 77
        Me.LabelNumDezenas.Text = "0"
        Me.LabelNumDezenas.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(455, 250)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(21, 13)
        Me.Label6.TabIndex = 75
        Me.Label6.Text = "R$"
        '
        'BMudarCustoAposta
        '
        Me.BMudarCustoAposta.Location = New System.Drawing.Point(524, 55)
        Me.BMudarCustoAposta.Name = "BMudarCustoAposta"
        Me.BMudarCustoAposta.Size = New System.Drawing.Size(51, 20)
        Me.BMudarCustoAposta.TabIndex = 74
        Me.BMudarCustoAposta.Text = "Mudar"
        Me.BMudarCustoAposta.UseVisualStyleBackColor = True
        '
        'TextBoxCustoApostaSimples
        '
        Me.TextBoxCustoApostaSimples.Location = New System.Drawing.Point(477, 55)
        Me.TextBoxCustoApostaSimples.MaxLength = 4
        Me.TextBoxCustoApostaSimples.Name = "TextBoxCustoApostaSimples"
        Me.TextBoxCustoApostaSimples.Size = New System.Drawing.Size(39, 20)
        Me.TextBoxCustoApostaSimples.TabIndex = 73
        '
        'LabelCustoSimples
        '
        Me.LabelCustoSimples.AutoSize = True
        Me.LabelCustoSimples.Location = New System.Drawing.Point(365, 58)
        Me.LabelCustoSimples.Name = "LabelCustoSimples"
        Me.LabelCustoSimples.Size = New System.Drawing.Size(106, 13)
        Me.LabelCustoSimples.TabIndex = 72
        Me.LabelCustoSimples.Text = "Custo aposta simples"
        '
        'LabelCusto
        '
        Me.LabelCusto.BackColor = System.Drawing.Color.Silver
        Me.LabelCusto.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCusto.ForeColor = System.Drawing.Color.Black
        Me.LabelCusto.Location = New System.Drawing.Point(485, 245)
        Me.LabelCusto.Name = "LabelCusto"
        Me.LabelCusto.Size = New System.Drawing.Size(90, 20)
        Me.LabelCusto.TabIndex = 71
        Me.LabelCusto.Text = "0"
        Me.LabelCusto.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(361, 155)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(118, 15)
        Me.Label4.TabIndex = 66
        Me.Label4.Text = "Dezenas por aposta"
        '
        'LabelDezenasPorAposta
        '
        Me.LabelDezenasPorAposta.BackColor = System.Drawing.Color.Silver
        Me.LabelDezenasPorAposta.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelDezenasPorAposta.ForeColor = System.Drawing.Color.Black
        Me.LabelDezenasPorAposta.Location = New System.Drawing.Point(485, 152)
        Me.LabelDezenasPorAposta.Name = "LabelDezenasPorAposta"
        Me.LabelDezenasPorAposta.Size = New System.Drawing.Size(90, 20)
        Me.LabelDezenasPorAposta.TabIndex = 67
        Me.LabelDezenasPorAposta.Text = "0"
        Me.LabelDezenasPorAposta.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(409, 248)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(40, 15)
        Me.Label9.TabIndex = 70
        Me.Label9.Text = "Custo"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(361, 217)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(118, 15)
        Me.Label5.TabIndex = 68
        Me.Label5.Text = "Apostas carregadas"
        '
        'LabelCarregadas
        '
        Me.LabelCarregadas.BackColor = System.Drawing.Color.Silver
        Me.LabelCarregadas.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelCarregadas.ForeColor = System.Drawing.Color.Black
        Me.LabelCarregadas.Location = New System.Drawing.Point(485, 214)
        Me.LabelCarregadas.Name = "LabelCarregadas"
        Me.LabelCarregadas.Size = New System.Drawing.Size(90, 20)
        Me.LabelCarregadas.TabIndex = 69
        Me.LabelCarregadas.Text = "0"
        Me.LabelCarregadas.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LinkLabelTelmetec
        '
        Me.LinkLabelTelmetec.AutoSize = True
        Me.LinkLabelTelmetec.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LinkLabelTelmetec.Location = New System.Drawing.Point(121, 337)
        Me.LinkLabelTelmetec.Name = "LinkLabelTelmetec"
        Me.LinkLabelTelmetec.Size = New System.Drawing.Size(101, 13)
        Me.LinkLabelTelmetec.TabIndex = 81
        Me.LinkLabelTelmetec.TabStop = True
        Me.LinkLabelTelmetec.Text = "www.telmetec.example"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(22, 337)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(93, 13)
        Me.Label3.TabIndex = 80
        Me.Label3.Text = "Desenvolvido por:"
        '
        'ButtonSair
        '
        Me.ButtonSair.Location = New System.Drawing.Point(500, 332)
        Me.ButtonSair.Name = "ButtonSair"
        Me.ButtonSair.Size = New System.Drawing.Size(75, 23)
        Me.ButtonSair.TabIndex = 82
        Me.ButtonSair.Text = "Sair"
        Me.ButtonSair.UseVisualStyleBackColor = True
        '
        'TimerAtivar
        '
        '
        'TimerReg
        '
        Me.TimerReg.Interval = 1000
        '
        'Inicio
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(633, 375)
        Me.Controls.Add(Me.ButtonSair)
        Me.Controls.Add(Me.LinkLabelTelmetec)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.LabelDezenasFixas)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.LabelNumDezenas)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.BMudarCustoAposta)
        Me.Controls.Add(Me.TextBoxCustoApostaSimples)
        Me.Controls.Add(Me.LabelCustoSimples)
        Me.Controls.Add(Me.LabelCusto)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.LabelDezenasPorAposta)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.LabelCarregadas)
        Me.Controls.Add(Me.PanelDezenas)
        Me.Controls.Add(Me.MenuP)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Inicio"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "P.Megasena - Imprimir jogos da Mega-sena"
        Me.MenuP.ResumeLayout(False)
        Me.MenuP.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents MenuP As MenuStrip
    Friend WithEvents MenuP_Ativar As ToolStripMenuItem
    Friend WithEvents MenuP_Abrir As ToolStripMenuItem
    Friend WithEvents MenuP_Imprimir As ToolStripMenuItem
    Friend WithEvents MenuP_Imprimir_Volantes As ToolStripMenuItem
    Friend WithEvents MenuP_Imprimir_PapelA4 As ToolStripMenuItem
    Friend WithEvents MenuP_Imprimir_Online As ToolStripMenuItem
    Friend WithEvents MenuP_Conferir As ToolStripMenuItem
    Friend WithEvents MenuP_About As ToolStripMenuItem
    Friend WithEvents PanelDezenas As Panel
    Friend WithEvents Label2 As Label
    Friend WithEvents LabelDezenasFixas As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents LabelNumDezenas As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents BMudarCustoAposta As Button
    Friend WithEvents TextBoxCustoApostaSimples As TextBox
    Friend WithEvents LabelCustoSimples As Label
    Friend WithEvents LabelCusto As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents LabelDezenasPorAposta As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents LabelCarregadas As Label
    Friend WithEvents LinkLabelTelmetec As LinkLabel
    Friend WithEvents Label3 As Label
    Friend WithEvents ButtonSair As Button
    Friend WithEvents TimerAtivar As Timer
    Friend WithEvents TimerReg As Timer
End Class
