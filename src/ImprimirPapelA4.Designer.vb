Partial Class ImprimirPapelA4
    Inherits System.Windows.Forms.Form

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim TabPageVolanteCom As System.Windows.Forms.TabPage
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ImprimirPapelA4))
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.RbVolantesFolhaCom_1 = New System.Windows.Forms.RadioButton()
        Me.RbVolantesFolhaCom_4 = New System.Windows.Forms.RadioButton()
        Me.RbVolantesFolhaCom_2 = New System.Windows.Forms.RadioButton()
        Me.RbVolantesFolhaCom_3 = New System.Windows.Forms.RadioButton()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.PanelCotasCom = New System.Windows.Forms.Panel()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.NUDcotasCom = New System.Windows.Forms.NumericUpDown()
        Me.CbImprimirCotasCom = New System.Windows.Forms.CheckBox()
        Me.RBAtivarVolanteCom = New System.Windows.Forms.RadioButton()
        Me.PanelRBteimosinhaCom = New System.Windows.Forms.Panel()
        Me.RB8concursosCom = New System.Windows.Forms.RadioButton()
        Me.RB4concursosCom = New System.Windows.Forms.RadioButton()
        Me.RB2ConcursosCom = New System.Windows.Forms.RadioButton()
        Me.CBattivaTeimosinhaCom = New System.Windows.Forms.CheckBox()
        Me.CbImprimirApostasEmNumerosCom = New System.Windows.Forms.CheckBox()
        Me.CbImprimirNumeroApostaCom = New System.Windows.Forms.CheckBox()
        Me.CbImprimirNomeJogoCom = New System.Windows.Forms.CheckBox()
        Me.CbImprimirNumeroVolanteCom = New System.Windows.Forms.CheckBox()
        Me.PbVolanteCom = New System.Windows.Forms.PictureBox()
        Me.PanelOmbraVolanteCom = New System.Windows.Forms.Panel()
        Me.MenuP = New System.Windows.Forms.MenuStrip()
        Me.MenuP_SalvarMedidas = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuP_Salvar_Salvar = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuP_Imprimir = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuP_Imprimir_Proprieta = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuP_Imprimir_Test = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuP_Imprimir_Sep1 = New System.Windows.Forms.ToolStripSeparator()
        Me.MenuP_Imprimir_Visualizar = New System.Windows.Forms.ToolStripMenuItem()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ButtonFechar = New System.Windows.Forms.Button()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPageVolanteA3 = New System.Windows.Forms.TabPage()
        Me.PanelRBteimosinhaA3 = New System.Windows.Forms.Panel()
        Me.RB8ConcursosA3 = New System.Windows.Forms.RadioButton()
        Me.RB4ConcursosA3 = New System.Windows.Forms.RadioButton()
        Me.RB2ConcursosA3 = New System.Windows.Forms.RadioButton()
        Me.CbAtivarTeimosinhaA3 = New System.Windows.Forms.CheckBox()
        Me.PanelNudA3 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.CbImprimirNumeroVolanteA3 = New System.Windows.Forms.CheckBox()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.NudLinhaNumeroDoVolanteA3 = New System.Windows.Forms.NumericUpDown()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.NudLInhaNomeFechamentoA3 = New System.Windows.Forms.NumericUpDown()
        Me.CbImprimirNomeJogoA3 = New System.Windows.Forms.CheckBox()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.NudLinhaNumerosApostasA3 = New System.Windows.Forms.NumericUpDown()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.CbImprimirNumApostasA3 = New System.Windows.Forms.CheckBox()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.NudLinhaApostasEmNumerosA3 = New System.Windows.Forms.NumericUpDown()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.CbImprimirApostasEmNumerosA3 = New System.Windows.Forms.CheckBox()
        Me.PanelOcultoA3 = New System.Windows.Forms.Panel()
        Me.NudLinhaTeimosinhaA3 = New System.Windows.Forms.NumericUpDown()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.NudHVolanteGA3 = New System.Windows.Forms.NumericUpDown()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.NudHVolantePA3 = New System.Windows.Forms.NumericUpDown()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.NudTraslateDyA3 = New System.Windows.Forms.NumericUpDown()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.NudEspacoEntreLinhasA3 = New System.Windows.Forms.NumericUpDown()
        Me.NudTraslateDxA3 = New System.Windows.Forms.NumericUpDown()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.NudEspacoEntreColunasA3 = New System.Windows.Forms.NumericUpDown()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.NudColunasSxDezenasA3 = New System.Windows.Forms.NumericUpDown()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.NudEspacamentoCotasA3 = New System.Windows.Forms.NumericUpDown()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.NudLinhaCotasA3 = New System.Windows.Forms.NumericUpDown()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.NudLinhaSurpresinhaA3 = New System.Windows.Forms.NumericUpDown()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.NudLinhaNumJogoA3 = New System.Windows.Forms.NumericUpDown()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.NudLinhaG3A3 = New System.Windows.Forms.NumericUpDown()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.NudLinhaG2A3 = New System.Windows.Forms.NumericUpDown()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.NudLinhaG1A3 = New System.Windows.Forms.NumericUpDown()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.PanelBolaoA32 = New System.Windows.Forms.Panel()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.NUDcotasBolaoA3 = New System.Windows.Forms.NumericUpDown()
        Me.CbAtivarBolaoA3 = New System.Windows.Forms.CheckBox()
        Me.CbMarcasVermelhasA3 = New System.Windows.Forms.CheckBox()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.RbVolantesFolhaA4A3_1 = New System.Windows.Forms.RadioButton()
        Me.RbVolantesFolhaA4A3_4 = New System.Windows.Forms.RadioButton()
        Me.RbVolantesFolhaA4A3_2 = New System.Windows.Forms.RadioButton()
        Me.RbVolantesFolhaA4A3_3 = New System.Windows.Forms.RadioButton()
        Me.NudEsquerdaA3 = New System.Windows.Forms.NumericUpDown()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.NudEspacoVerticalA3 = New System.Windows.Forms.NumericUpDown()
        Me.NudEspacoHorizontalA3 = New System.Windows.Forms.NumericUpDown()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.NudTopoA3 = New System.Windows.Forms.NumericUpDown()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.RBAtivarVolanteA3 = New System.Windows.Forms.RadioButton()
        Me.PbVolanteA3 = New System.Windows.Forms.PictureBox()
        Me.PanelOmbraVolanteA3 = New System.Windows.Forms.Panel()
        Me.TabPageVolanteVirada = New System.Windows.Forms.TabPage()
        Me.PanelNudVir = New System.Windows.Forms.Panel()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.CbImprimirNumeroVolanteVir = New System.Windows.Forms.CheckBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.NudLinhaNumeroDoVolanteVir = New System.Windows.Forms.NumericUpDown()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.NudLInhaNomeFechamentoVir = New System.Windows.Forms.NumericUpDown()
        Me.CbImprimirNomeJogoVir = New System.Windows.Forms.CheckBox()
        Me.PanelImprimirNumerosDasApostas = New System.Windows.Forms.Panel()
        Me.NudLinhaNumerosApostasVir = New System.Windows.Forms.NumericUpDown()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.CbImprimirNumApostasVir = New System.Windows.Forms.CheckBox()
        Me.PanelImprimirApostasEmNumeros = New System.Windows.Forms.Panel()
        Me.NudLinhaApostasEmNumerosVir = New System.Windows.Forms.NumericUpDown()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.CbImprimirApostasEmNumerosVir = New System.Windows.Forms.CheckBox()
        Me.PanelOcultoVir = New System.Windows.Forms.Panel()
        Me.NudHVolanteGVir = New System.Windows.Forms.NumericUpDown()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.NudHVolantePVir = New System.Windows.Forms.NumericUpDown()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.NudTraslateDyVir = New System.Windows.Forms.NumericUpDown()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.NudEspacoEntreLinhasVir = New System.Windows.Forms.NumericUpDown()
        Me.NudTraslateDxVir = New System.Windows.Forms.NumericUpDown()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.NudEspacoEntreColunasVir = New System.Windows.Forms.NumericUpDown()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.NudColunasSxDezenasVir = New System.Windows.Forms.NumericUpDown()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.NudEspacamentoCotasVir = New System.Windows.Forms.NumericUpDown()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.NudLinhaCotasVir = New System.Windows.Forms.NumericUpDown()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.NudLinhaSurpresinhaVir = New System.Windows.Forms.NumericUpDown()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.NudLinhaNumJogoVir = New System.Windows.Forms.NumericUpDown()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.NudLinhaG3Vir = New System.Windows.Forms.NumericUpDown()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.NudLinhaG2Vir = New System.Windows.Forms.NumericUpDown()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.NudLinhaG1Vir = New System.Windows.Forms.NumericUpDown()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.PanelBolaoVir2 = New System.Windows.Forms.Panel()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.NUDcotasBolaoVir = New System.Windows.Forms.NumericUpDown()
        Me.CbAtivarBolaoVir = New System.Windows.Forms.CheckBox()
        Me.CbMarcasVermelhasVir = New System.Windows.Forms.CheckBox()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.RbVolantesFolhaA4Vir_1 = New System.Windows.Forms.RadioButton()
        Me.RbVolantesFolhaA4Vir_4 = New System.Windows.Forms.RadioButton()
        Me.RbVolantesFolhaA4Vir_2 = New System.Windows.Forms.RadioButton()
        Me.RbVolantesFolhaA4Vir_3 = New System.Windows.Forms.RadioButton()
        Me.NudEsquerdaVir = New System.Windows.Forms.NumericUpDown()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.NudEspacoVerticalVir = New System.Windows.Forms.NumericUpDown()
        Me.NudEspacoHorizontalVir = New System.Windows.Forms.NumericUpDown()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.NudTopoVir = New System.Windows.Forms.NumericUpDown()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.RBAtivarVolanteVir = New System.Windows.Forms.RadioButton()
        Me.PbVolanteVir = New System.Windows.Forms.PictureBox()
        Me.PanelOmbraVolanteVir = New System.Windows.Forms.Panel()
        Me.LabelX = New System.Windows.Forms.Label()
        Me.PrintPreviewDialogA4 = New System.Windows.Forms.PrintPreviewDialog()
        Me.PrintDocumentTestA4 = New System.Drawing.Printing.PrintDocument()
        Me.PrintDialogA4 = New System.Windows.Forms.PrintDialog()
        Me.PrintDocumentSistemaA4 = New System.Drawing.Printing.PrintDocument()
        Me.TimerReg = New System.Windows.Forms.Timer(Me.components)
        Me.CbMarcasVermelhasCom = New System.Windows.Forms.CheckBox()
        TabPageVolanteCom = New System.Windows.Forms.TabPage()
        TabPageVolanteCom.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.PanelCotasCom.SuspendLayout()
        CType(Me.NUDcotasCom, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelRBteimosinhaCom.SuspendLayout()
        CType(Me.PbVolanteCom, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuP.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPageVolanteA3.SuspendLayout()
        Me.PanelRBteimosinhaA3.SuspendLayout()
        Me.PanelNudA3.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.NudLinhaNumeroDoVolanteA3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        CType(Me.NudLInhaNomeFechamentoA3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel5.SuspendLayout()
        CType(Me.NudLinhaNumerosApostasA3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel6.SuspendLayout()
        CType(Me.NudLinhaApostasEmNumerosA3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelOcultoA3.SuspendLayout()
        CType(Me.NudLinhaTeimosinhaA3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NudHVolanteGA3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NudHVolantePA3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NudTraslateDyA3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NudEspacoEntreLinhasA3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NudTraslateDxA3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NudEspacoEntreColunasA3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NudColunasSxDezenasA3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NudEspacamentoCotasA3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NudLinhaCotasA3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NudLinhaSurpresinhaA3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NudLinhaNumJogoA3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NudLinhaG3A3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NudLinhaG2A3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NudLinhaG1A3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelBolaoA32.SuspendLayout()
        CType(Me.NUDcotasBolaoA3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel9.SuspendLayout()
        CType(Me.NudEsquerdaA3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NudEspacoVerticalA3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NudEspacoHorizontalA3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NudTopoA3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PbVolanteA3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageVolanteVirada.SuspendLayout()
        Me.PanelNudVir.SuspendLayout()
        Me.Panel7.SuspendLayout()
        CType(Me.NudLinhaNumeroDoVolanteVir, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel8.SuspendLayout()
        CType(Me.NudLInhaNomeFechamentoVir, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelImprimirNumerosDasApostas.SuspendLayout()
        CType(Me.NudLinhaNumerosApostasVir, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelImprimirApostasEmNumeros.SuspendLayout()
        CType(Me.NudLinhaApostasEmNumerosVir, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelOcultoVir.SuspendLayout()
        CType(Me.NudHVolanteGVir, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NudHVolantePVir, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NudTraslateDyVir, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NudEspacoEntreLinhasVir, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NudTraslateDxVir, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NudEspacoEntreColunasVir, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NudColunasSxDezenasVir, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NudEspacamentoCotasVir, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NudLinhaCotasVir, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NudLinhaSurpresinhaVir, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NudLinhaNumJogoVir, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NudLinhaG3Vir, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NudLinhaG2Vir, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NudLinhaG1Vir, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelBolaoVir2.SuspendLayout()
        CType(Me.NUDcotasBolaoVir, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel11.SuspendLayout()
        CType(Me.NudEsquerdaVir, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NudEspacoVerticalVir, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NudEspacoHorizontalVir, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NudTopoVir, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PbVolanteVir, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabPageVolanteCom
        '
        TabPageVolanteCom.Controls.Add(Me.CbMarcasVermelhasCom)
        TabPageVolanteCom.Controls.Add(Me.Panel2)
        TabPageVolanteCom.Controls.Add(Me.PanelCotasCom)
        TabPageVolanteCom.Controls.Add(Me.CbImprimirCotasCom)
        TabPageVolanteCom.Controls.Add(Me.RBAtivarVolanteCom)
        TabPageVolanteCom.Controls.Add(Me.PanelRBteimosinhaCom)
        TabPageVolanteCom.Controls.Add(Me.CBattivaTeimosinhaCom)
        TabPageVolanteCom.Controls.Add(Me.CbImprimirApostasEmNumerosCom)
        TabPageVolanteCom.Controls.Add(Me.CbImprimirNumeroApostaCom)
        TabPageVolanteCom.Controls.Add(Me.CbImprimirNomeJogoCom)
        TabPageVolanteCom.Controls.Add(Me.CbImprimirNumeroVolanteCom)
        TabPageVolanteCom.Controls.Add(Me.PbVolanteCom)
        TabPageVolanteCom.Controls.Add(Me.PanelOmbraVolanteCom)
        TabPageVolanteCom.Location = New System.Drawing.Point(4, 22)
        TabPageVolanteCom.Name = "TabPageVolanteCom"
        TabPageVolanteCom.Padding = New System.Windows.Forms.Padding(3)
        TabPageVolanteCom.Size = New System.Drawing.Size(808, 455)
        TabPageVolanteCom.TabIndex = 0
        TabPageVolanteCom.Text = "Volante 2 apostas"
        TabPageVolanteCom.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Panel1)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Location = New System.Drawing.Point(844, 20)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(200, 412)
        Me.Panel2.TabIndex = 41
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.RbVolantesFolhaCom_1)
        Me.Panel1.Controls.Add(Me.RbVolantesFolhaCom_4)
        Me.Panel1.Controls.Add(Me.RbVolantesFolhaCom_2)
        Me.Panel1.Controls.Add(Me.RbVolantesFolhaCom_3)
        Me.Panel1.Location = New System.Drawing.Point(15, 27)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(152, 32)
        Me.Panel1.TabIndex = 5
        '
        'RbVolantesFolhaCom_1
        '
        Me.RbVolantesFolhaCom_1.AutoSize = True
        Me.RbVolantesFolhaCom_1.Location = New System.Drawing.Point(5, 6)
        Me.RbVolantesFolhaCom_1.Name = "RbVolantesFolhaCom_1"
        Me.RbVolantesFolhaCom_1.Size = New System.Drawing.Size(31, 17)
        Me.RbVolantesFolhaCom_1.TabIndex = 0
        Me.RbVolantesFolhaCom_1.Text = "1"
        Me.RbVolantesFolhaCom_1.UseVisualStyleBackColor = True
        '
        'RbVolantesFolhaCom_4
        '
        Me.RbVolantesFolhaCom_4.AutoSize = True
        Me.RbVolantesFolhaCom_4.Checked = True
        Me.RbVolantesFolhaCom_4.Location = New System.Drawing.Point(116, 6)
        Me.RbVolantesFolhaCom_4.Name = "RbVolantesFolhaCom_4"
        Me.RbVolantesFolhaCom_4.Size = New System.Drawing.Size(31, 17)
        Me.RbVolantesFolhaCom_4.TabIndex = 3
        Me.RbVolantesFolhaCom_4.TabStop = True
        Me.RbVolantesFolhaCom_4.Text = "4"
        Me.RbVolantesFolhaCom_4.UseVisualStyleBackColor = True
        '
        'RbVolantesFolhaCom_2
        '
        Me.RbVolantesFolhaCom_2.AutoSize = True
        Me.RbVolantesFolhaCom_2.Location = New System.Drawing.Point(42, 6)
        Me.RbVolantesFolhaCom_2.Name = "RbVolantesFolhaCom_2"
        Me.RbVolantesFolhaCom_2.Size = New System.Drawing.Size(31, 17)
        Me.RbVolantesFolhaCom_2.TabIndex = 1
        Me.RbVolantesFolhaCom_2.Text = "2"
        Me.RbVolantesFolhaCom_2.UseVisualStyleBackColor = True
        '
        'RbVolantesFolhaCom_3
        '
        Me.RbVolantesFolhaCom_3.AutoSize = True
        Me.RbVolantesFolhaCom_3.Location = New System.Drawing.Point(79, 6)
        Me.RbVolantesFolhaCom_3.Name = "RbVolantesFolhaCom_3"
        Me.RbVolantesFolhaCom_3.Size = New System.Drawing.Size(31, 17)
        Me.RbVolantesFolhaCom_3.TabIndex = 2
        Me.RbVolantesFolhaCom_3.Text = "3"
        Me.RbVolantesFolhaCom_3.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(15, 11)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(92, 13)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Volantes por folha"
        '
        'PanelCotasCom
        '
        Me.PanelCotasCom.Controls.Add(Me.Label33)
        Me.PanelCotasCom.Controls.Add(Me.NUDcotasCom)
        Me.PanelCotasCom.Enabled = False
        Me.PanelCotasCom.Location = New System.Drawing.Point(548, 326)
        Me.PanelCotasCom.Name = "PanelCotasCom"
        Me.PanelCotasCom.Size = New System.Drawing.Size(114, 54)
        Me.PanelCotasCom.TabIndex = 40
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(3, 5)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(34, 13)
        Me.Label33.TabIndex = 1
        Me.Label33.Text = "Cotas"
        '
        'NUDcotasCom
        '
        Me.NUDcotasCom.Location = New System.Drawing.Point(3, 21)
        Me.NUDcotasCom.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUDcotasCom.Name = "NUDcotasCom"
        Me.NUDcotasCom.Size = New System.Drawing.Size(67, 20)
        Me.NUDcotasCom.TabIndex = 0
        Me.NUDcotasCom.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'CbImprimirCotasCom
        '
        Me.CbImprimirCotasCom.AutoSize = True
        Me.CbImprimirCotasCom.Location = New System.Drawing.Point(548, 303)
        Me.CbImprimirCotasCom.Name = "CbImprimirCotasCom"
        Me.CbImprimirCotasCom.Size = New System.Drawing.Size(119, 17)
        Me.CbImprimirCotasCom.TabIndex = 39
        Me.CbImprimirCotasCom.Text = "Imprimir cotas bolão"
        Me.CbImprimirCotasCom.UseVisualStyleBackColor = True
        '
        'RBAtivarVolanteCom
        '
        Me.RBAtivarVolanteCom.AutoSize = True
        Me.RBAtivarVolanteCom.Checked = True
        Me.RBAtivarVolanteCom.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RBAtivarVolanteCom.Location = New System.Drawing.Point(440, 8)
        Me.RBAtivarVolanteCom.Name = "RBAtivarVolanteCom"
        Me.RBAtivarVolanteCom.Size = New System.Drawing.Size(164, 17)
        Me.RBAtivarVolanteCom.TabIndex = 38
        Me.RBAtivarVolanteCom.TabStop = True
        Me.RBAtivarVolanteCom.Text = "Imprimir nesse tipo de volante"
        Me.RBAtivarVolanteCom.UseVisualStyleBackColor = True
        '
        'PanelRBteimosinhaCom
        '
        Me.PanelRBteimosinhaCom.Controls.Add(Me.RB8concursosCom)
        Me.PanelRBteimosinhaCom.Controls.Add(Me.RB4concursosCom)
        Me.PanelRBteimosinhaCom.Controls.Add(Me.RB2ConcursosCom)
        Me.PanelRBteimosinhaCom.Enabled = False
        Me.PanelRBteimosinhaCom.Location = New System.Drawing.Point(416, 326)
        Me.PanelRBteimosinhaCom.Name = "PanelRBteimosinhaCom"
        Me.PanelRBteimosinhaCom.Size = New System.Drawing.Size(114, 81)
        Me.PanelRBteimosinhaCom.TabIndex = 4
        '
        'RB8concursosCom
        '
        Me.RB8concursosCom.AutoSize = True
        Me.RB8concursosCom.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RB8concursosCom.Location = New System.Drawing.Point(3, 52)
        Me.RB8concursosCom.Name = "RB8concursosCom"
        Me.RB8concursosCom.Size = New System.Drawing.Size(83, 17)
        Me.RB8concursosCom.TabIndex = 5
        Me.RB8concursosCom.Text = "8 concursos"
        Me.RB8concursosCom.UseVisualStyleBackColor = True
        '
        'RB4concursosCom
        '
        Me.RB4concursosCom.AutoSize = True
        Me.RB4concursosCom.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RB4concursosCom.Location = New System.Drawing.Point(3, 29)
        Me.RB4concursosCom.Name = "RB4concursosCom"
        Me.RB4concursosCom.Size = New System.Drawing.Size(83, 17)
        Me.RB4concursosCom.TabIndex = 2
        Me.RB4concursosCom.Text = "4 concursos"
        Me.RB4concursosCom.UseVisualStyleBackColor = True
        '
        'RB2ConcursosCom
        '
        Me.RB2ConcursosCom.AutoSize = True
        Me.RB2ConcursosCom.Checked = True
        Me.RB2ConcursosCom.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RB2ConcursosCom.Location = New System.Drawing.Point(3, 5)
        Me.RB2ConcursosCom.Name = "RB2ConcursosCom"
        Me.RB2ConcursosCom.Size = New System.Drawing.Size(83, 17)
        Me.RB2ConcursosCom.TabIndex = 1
        Me.RB2ConcursosCom.TabStop = True
        Me.RB2ConcursosCom.Text = "2 concursos"
        Me.RB2ConcursosCom.UseVisualStyleBackColor = True
        '
        'CBattivaTeimosinhaCom
        '
        Me.CBattivaTeimosinhaCom.AutoSize = True
        Me.CBattivaTeimosinhaCom.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CBattivaTeimosinhaCom.Location = New System.Drawing.Point(416, 303)
        Me.CBattivaTeimosinhaCom.Name = "CBattivaTeimosinhaCom"
        Me.CBattivaTeimosinhaCom.Size = New System.Drawing.Size(114, 17)
        Me.CBattivaTeimosinhaCom.TabIndex = 0
        Me.CBattivaTeimosinhaCom.Text = "Imprimir teimosinha"
        Me.CBattivaTeimosinhaCom.UseVisualStyleBackColor = True
        '
        'CbImprimirApostasEmNumerosCom
        '
        Me.CbImprimirApostasEmNumerosCom.AutoSize = True
        Me.CbImprimirApostasEmNumerosCom.Checked = True
        Me.CbImprimirApostasEmNumerosCom.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CbImprimirApostasEmNumerosCom.Location = New System.Drawing.Point(440, 225)
        Me.CbImprimirApostasEmNumerosCom.Name = "CbImprimirApostasEmNumerosCom"
        Me.CbImprimirApostasEmNumerosCom.Size = New System.Drawing.Size(161, 17)
        Me.CbImprimirApostasEmNumerosCom.TabIndex = 11
        Me.CbImprimirApostasEmNumerosCom.Text = "Imprimir apostas em números"
        Me.CbImprimirApostasEmNumerosCom.UseVisualStyleBackColor = True
        '
        'CbImprimirNumeroApostaCom
        '
        Me.CbImprimirNumeroApostaCom.AutoSize = True
        Me.CbImprimirNumeroApostaCom.Checked = True
        Me.CbImprimirNumeroApostaCom.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CbImprimirNumeroApostaCom.Location = New System.Drawing.Point(440, 197)
        Me.CbImprimirNumeroApostaCom.Name = "CbImprimirNumeroApostaCom"
        Me.CbImprimirNumeroApostaCom.Size = New System.Drawing.Size(178, 17)
        Me.CbImprimirNumeroApostaCom.TabIndex = 9
        Me.CbImprimirNumeroApostaCom.Text = "Imprimir os números das apostas"
        Me.CbImprimirNumeroApostaCom.UseVisualStyleBackColor = True
        '
        'CbImprimirNomeJogoCom
        '
        Me.CbImprimirNomeJogoCom.AutoSize = True
        Me.CbImprimirNomeJogoCom.Checked = True
        Me.CbImprimirNomeJogoCom.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CbImprimirNomeJogoCom.Location = New System.Drawing.Point(440, 165)
        Me.CbImprimirNomeJogoCom.Name = "CbImprimirNomeJogoCom"
        Me.CbImprimirNomeJogoCom.Size = New System.Drawing.Size(173, 17)
        Me.CbImprimirNomeJogoCom.TabIndex = 8
        Me.CbImprimirNomeJogoCom.Text = "Imprimir o nome do fechamento"
        Me.CbImprimirNomeJogoCom.UseVisualStyleBackColor = True
        '
        'CbImprimirNumeroVolanteCom
        '
        Me.CbImprimirNumeroVolanteCom.AutoSize = True
        Me.CbImprimirNumeroVolanteCom.Checked = True
        Me.CbImprimirNumeroVolanteCom.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CbImprimirNumeroVolanteCom.Location = New System.Drawing.Point(440, 133)
        Me.CbImprimirNumeroVolanteCom.Name = "CbImprimirNumeroVolanteCom"
        Me.CbImprimirNumeroVolanteCom.Size = New System.Drawing.Size(161, 17)
        Me.CbImprimirNumeroVolanteCom.TabIndex = 7
        Me.CbImprimirNumeroVolanteCom.Text = "Imprimir o número do volante"
        Me.CbImprimirNumeroVolanteCom.UseVisualStyleBackColor = True
        '
        'PbVolanteCom
        '
        Me.PbVolanteCom.BackColor = System.Drawing.Color.White
        Me.PbVolanteCom.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PbVolanteCom.Location = New System.Drawing.Point(20, 15)
        Me.PbVolanteCom.Name = "PbVolanteCom"
        Me.PbVolanteCom.Size = New System.Drawing.Size(294, 416)
        Me.PbVolanteCom.TabIndex = 0
        Me.PbVolanteCom.TabStop = False
        '
        'PanelOmbraVolanteCom
        '
        Me.PanelOmbraVolanteCom.BackColor = System.Drawing.Color.DarkGray
        Me.PanelOmbraVolanteCom.Location = New System.Drawing.Point(25, 20)
        Me.PanelOmbraVolanteCom.Name = "PanelOmbraVolanteCom"
        Me.PanelOmbraVolanteCom.Size = New System.Drawing.Size(294, 416)
        Me.PanelOmbraVolanteCom.TabIndex = 1
        '
        'MenuP
        '
        Me.MenuP.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuP_SalvarMedidas, Me.MenuP_Imprimir})
        Me.MenuP.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.MenuP.Location = New System.Drawing.Point(0, 0)
        Me.MenuP.Name = "MenuP"
        Me.MenuP.Size = New System.Drawing.Size(853, 24)
        Me.MenuP.TabIndex = 3
        Me.MenuP.Text = "MenuStrip1"
        '
        'MenuP_SalvarMedidas
        '
        Me.MenuP_SalvarMedidas.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuP_Salvar_Salvar})
        Me.MenuP_SalvarMedidas.Name = "MenuP_SalvarMedidas"
        Me.MenuP_SalvarMedidas.Size = New System.Drawing.Size(98, 20)
        Me.MenuP_SalvarMedidas.Text = "Salvar medidas"
        '
        'MenuP_Salvar_Salvar
        '
        Me.MenuP_Salvar_Salvar.Name = "MenuP_Salvar_Salvar"
        Me.MenuP_Salvar_Salvar.Size = New System.Drawing.Size(105, 22)
        Me.MenuP_Salvar_Salvar.Text = "Salvar"
        '
        'MenuP_Imprimir
        '
        Me.MenuP_Imprimir.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuP_Imprimir_Proprieta, Me.MenuP_Imprimir_Test, Me.MenuP_Imprimir_Sep1, Me.MenuP_Imprimir_Visualizar})
        Me.MenuP_Imprimir.Name = "MenuP_Imprimir"
        Me.MenuP_Imprimir.Size = New System.Drawing.Size(65, 20)
        Me.MenuP_Imprimir.Text = "Imprimir"
        '
        'MenuP_Imprimir_Proprieta
        '
        Me.MenuP_Imprimir_Proprieta.Name = "MenuP_Imprimir_Proprieta"
        Me.MenuP_Imprimir_Proprieta.Size = New System.Drawing.Size(226, 22)
        Me.MenuP_Imprimir_Proprieta.Text = "Imprimir fechamento"
        '
        'MenuP_Imprimir_Test
        '
        Me.MenuP_Imprimir_Test.Name = "MenuP_Imprimir_Test"
        Me.MenuP_Imprimir_Test.Size = New System.Drawing.Size(226, 22)
        Me.MenuP_Imprimir_Test.Text = "Imprimir página de teste"
        '
        'MenuP_Imprimir_Sep1
        '
        Me.MenuP_Imprimir_Sep1.Name = "MenuP_Imprimir_Sep1"
        Me.MenuP_Imprimir_Sep1.Size = New System.Drawing.Size(223, 6)
        '
        'MenuP_Imprimir_Visualizar
        '
        Me.MenuP_Imprimir_Visualizar.Checked = True
        Me.MenuP_Imprimir_Visualizar.CheckOnClick = True
        Me.MenuP_Imprimir_Visualizar.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MenuP_Imprimir_Visualizar.Name = "MenuP_Imprimir_Visualizar"
        Me.MenuP_Imprimir_Visualizar.Size = New System.Drawing.Size(226, 22)
        Me.MenuP_Imprimir_Visualizar.Text = "visualizar a impressão na tela"
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.ButtonFechar)
        Me.GroupBox1.Controls.Add(Me.TabControl1)
        Me.GroupBox1.Controls.Add(Me.LabelX)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 27)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(828, 518)
        Me.GroupBox1.TabIndex = 4
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Opções para a impressão das apostas"
        '
        'ButtonFechar
        '
        Me.ButtonFechar.Location = New System.Drawing.Point(743, 12)
        Me.ButtonFechar.Name = "ButtonFechar"
        Me.ButtonFechar.Size = New System.Drawing.Size(75, 23)
        Me.ButtonFechar.TabIndex = 6
        Me.ButtonFechar.Text = "Fechar"
        Me.ButtonFechar.UseVisualStyleBackColor = True
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(TabPageVolanteCom)
        Me.TabControl1.Controls.Add(Me.TabPageVolanteA3)
        Me.TabControl1.Controls.Add(Me.TabPageVolanteVirada)
        Me.TabControl1.Location = New System.Drawing.Point(6, 31)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(816, 481)
        Me.TabControl1.TabIndex = 7
        '
        'TabPageVolanteA3
        '
        Me.TabPageVolanteA3.Controls.Add(Me.PanelRBteimosinhaA3)
        Me.TabPageVolanteA3.Controls.Add(Me.CbAtivarTeimosinhaA3)
        Me.TabPageVolanteA3.Controls.Add(Me.PanelNudA3)
        Me.TabPageVolanteA3.Controls.Add(Me.PanelOcultoA3)
        Me.TabPageVolanteA3.Controls.Add(Me.PanelBolaoA32)
        Me.TabPageVolanteA3.Controls.Add(Me.CbAtivarBolaoA3)
        Me.TabPageVolanteA3.Controls.Add(Me.CbMarcasVermelhasA3)
        Me.TabPageVolanteA3.Controls.Add(Me.Label87)
        Me.TabPageVolanteA3.Controls.Add(Me.Panel9)
        Me.TabPageVolanteA3.Controls.Add(Me.NudEsquerdaA3)
        Me.TabPageVolanteA3.Controls.Add(Me.Label88)
        Me.TabPageVolanteA3.Controls.Add(Me.NudEspacoVerticalA3)
        Me.TabPageVolanteA3.Controls.Add(Me.NudEspacoHorizontalA3)
        Me.TabPageVolanteA3.Controls.Add(Me.Label89)
        Me.TabPageVolanteA3.Controls.Add(Me.Label90)
        Me.TabPageVolanteA3.Controls.Add(Me.NudTopoA3)
        Me.TabPageVolanteA3.Controls.Add(Me.Label91)
        Me.TabPageVolanteA3.Controls.Add(Me.RBAtivarVolanteA3)
        Me.TabPageVolanteA3.Controls.Add(Me.PbVolanteA3)
        Me.TabPageVolanteA3.Controls.Add(Me.PanelOmbraVolanteA3)
        Me.TabPageVolanteA3.Location = New System.Drawing.Point(4, 22)
        Me.TabPageVolanteA3.Name = "TabPageVolanteA3"
        Me.TabPageVolanteA3.Size = New System.Drawing.Size(808, 455)
        Me.TabPageVolanteA3.TabIndex = 3
        Me.TabPageVolanteA3.Text = "Volante 3 apostas"
        Me.TabPageVolanteA3.UseVisualStyleBackColor = True
        '
        'PanelRBteimosinhaA3
        '
        Me.PanelRBteimosinhaA3.Controls.Add(Me.RB8ConcursosA3)
        Me.PanelRBteimosinhaA3.Controls.Add(Me.RB4ConcursosA3)
        Me.PanelRBteimosinhaA3.Controls.Add(Me.RB2ConcursosA3)
        Me.PanelRBteimosinhaA3.Enabled = False
        Me.PanelRBteimosinhaA3.Location = New System.Drawing.Point(629, 237)
        Me.PanelRBteimosinhaA3.Name = "PanelRBteimosinhaA3"
        Me.PanelRBteimosinhaA3.Size = New System.Drawing.Size(114, 81)
        Me.PanelRBteimosinhaA3.TabIndex = 132
        '
        'RB8ConcursosA3
        '
        Me.RB8ConcursosA3.AutoSize = True
        Me.RB8ConcursosA3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RB8ConcursosA3.Location = New System.Drawing.Point(3, 52)
        Me.RB8ConcursosA3.Name = "RB8ConcursosA3"
        Me.RB8ConcursosA3.Size = New System.Drawing.Size(83, 17)
        Me.RB8ConcursosA3.TabIndex = 5
        Me.RB8ConcursosA3.Text = "8 concursos"
        Me.RB8ConcursosA3.UseVisualStyleBackColor = True
        '
        'RB4ConcursosA3
        '
        Me.RB4ConcursosA3.AutoSize = True
        Me.RB4ConcursosA3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RB4ConcursosA3.Location = New System.Drawing.Point(3, 29)
        Me.RB4ConcursosA3.Name = "RB4ConcursosA3"
        Me.RB4ConcursosA3.Size = New System.Drawing.Size(83, 17)
        Me.RB4ConcursosA3.TabIndex = 2
        Me.RB4ConcursosA3.Text = "4 concursos"
        Me.RB4ConcursosA3.UseVisualStyleBackColor = True
        '
        'RB2ConcursosA3
        '
        Me.RB2ConcursosA3.AutoSize = True
        Me.RB2ConcursosA3.Checked = True
        Me.RB2ConcursosA3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RB2ConcursosA3.Location = New System.Drawing.Point(3, 5)
        Me.RB2ConcursosA3.Name = "RB2ConcursosA3"
        Me.RB2ConcursosA3.Size = New System.Drawing.Size(83, 17)
        Me.RB2ConcursosA3.TabIndex = 1
        Me.RB2ConcursosA3.TabStop = True
        Me.RB2ConcursosA3.Text = "2 concursos"
        Me.RB2ConcursosA3.UseVisualStyleBackColor = True
        '
        'CbAtivarTeimosinhaA3
        '
        Me.CbAtivarTeimosinhaA3.AutoSize = True
        Me.CbAtivarTeimosinhaA3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.CbAtivarTeimosinhaA3.Location = New System.Drawing.Point(638, 214)
        Me.CbAtivarTeimosinhaA3.Name = "CbAtivarTeimosinhaA3"
        Me.CbAtivarTeimosinhaA3.Size = New System.Drawing.Size(114, 17)
        Me.CbAtivarTeimosinhaA3.TabIndex = 131
        Me.CbAtivarTeimosinhaA3.Text = "Imprimir teimosinha"
        Me.CbAtivarTeimosinhaA3.UseVisualStyleBackColor = True
        '
        'PanelNudA3
        '
        Me.PanelNudA3.Controls.Add(Me.Panel3)
        Me.PanelNudA3.Controls.Add(Me.Panel4)
        Me.PanelNudA3.Controls.Add(Me.Panel5)
        Me.PanelNudA3.Controls.Add(Me.Panel6)
        Me.PanelNudA3.Location = New System.Drawing.Point(377, 149)
        Me.PanelNudA3.Name = "PanelNudA3"
        Me.PanelNudA3.Size = New System.Drawing.Size(195, 273)
        Me.PanelNudA3.TabIndex = 130
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Transparent
        Me.Panel3.Controls.Add(Me.CbImprimirNumeroVolanteA3)
        Me.Panel3.Controls.Add(Me.Label67)
        Me.Panel3.Controls.Add(Me.NudLinhaNumeroDoVolanteA3)
        Me.Panel3.Location = New System.Drawing.Point(2, 2)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(188, 60)
        Me.Panel3.TabIndex = 83
        '
        'CbImprimirNumeroVolanteA3
        '
        Me.CbImprimirNumeroVolanteA3.AutoSize = True
        Me.CbImprimirNumeroVolanteA3.Checked = True
        Me.CbImprimirNumeroVolanteA3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CbImprimirNumeroVolanteA3.Location = New System.Drawing.Point(10, 8)
        Me.CbImprimirNumeroVolanteA3.Name = "CbImprimirNumeroVolanteA3"
        Me.CbImprimirNumeroVolanteA3.Size = New System.Drawing.Size(152, 17)
        Me.CbImprimirNumeroVolanteA3.TabIndex = 42
        Me.CbImprimirNumeroVolanteA3.Text = "Imprimir número do volante"
        Me.CbImprimirNumeroVolanteA3.UseVisualStyleBackColor = True
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Location = New System.Drawing.Point(10, 39)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(45, 13)
        Me.Label67.TabIndex = 68
        Me.Label67.Text = "Posição"
        '
        'NudLinhaNumeroDoVolanteA3
        '
        Me.NudLinhaNumeroDoVolanteA3.DecimalPlaces = 1
        Me.NudLinhaNumeroDoVolanteA3.Increment = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.NudLinhaNumeroDoVolanteA3.Location = New System.Drawing.Point(66, 35)
        Me.NudLinhaNumeroDoVolanteA3.Maximum = New Decimal(New Integer() {185, 0, 0, 0})
        Me.NudLinhaNumeroDoVolanteA3.Name = "NudLinhaNumeroDoVolanteA3"
        Me.NudLinhaNumeroDoVolanteA3.Size = New System.Drawing.Size(72, 20)
        Me.NudLinhaNumeroDoVolanteA3.TabIndex = 67
        Me.NudLinhaNumeroDoVolanteA3.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Transparent
        Me.Panel4.Controls.Add(Me.Label68)
        Me.Panel4.Controls.Add(Me.NudLInhaNomeFechamentoA3)
        Me.Panel4.Controls.Add(Me.CbImprimirNomeJogoA3)
        Me.Panel4.Location = New System.Drawing.Point(2, 68)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(188, 60)
        Me.Panel4.TabIndex = 84
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Location = New System.Drawing.Point(10, 39)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(45, 13)
        Me.Label68.TabIndex = 69
        Me.Label68.Text = "Posição"
        '
        'NudLInhaNomeFechamentoA3
        '
        Me.NudLInhaNomeFechamentoA3.DecimalPlaces = 1
        Me.NudLInhaNomeFechamentoA3.Increment = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.NudLInhaNomeFechamentoA3.Location = New System.Drawing.Point(66, 35)
        Me.NudLInhaNomeFechamentoA3.Maximum = New Decimal(New Integer() {185, 0, 0, 0})
        Me.NudLInhaNomeFechamentoA3.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.NudLInhaNomeFechamentoA3.Name = "NudLInhaNomeFechamentoA3"
        Me.NudLInhaNomeFechamentoA3.Size = New System.Drawing.Size(72, 20)
        Me.NudLInhaNomeFechamentoA3.TabIndex = 68
        Me.NudLInhaNomeFechamentoA3.Value = New Decimal(New Integer() {6, 0, 0, 0})
        '
        'CbImprimirNomeJogoA3
        '
        Me.CbImprimirNomeJogoA3.AutoSize = True
        Me.CbImprimirNomeJogoA3.Checked = True
        Me.CbImprimirNomeJogoA3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CbImprimirNomeJogoA3.Location = New System.Drawing.Point(10, 8)
        Me.CbImprimirNomeJogoA3.Name = "CbImprimirNomeJogoA3"
        Me.CbImprimirNomeJogoA3.Size = New System.Drawing.Size(173, 17)
        Me.CbImprimirNomeJogoA3.TabIndex = 43
        Me.CbImprimirNomeJogoA3.Text = "Imprimir o nome do fechamento"
        Me.CbImprimirNomeJogoA3.UseVisualStyleBackColor = True
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.Transparent
        Me.Panel5.Controls.Add(Me.NudLinhaNumerosApostasA3)
        Me.Panel5.Controls.Add(Me.Label69)
        Me.Panel5.Controls.Add(Me.CbImprimirNumApostasA3)
        Me.Panel5.Location = New System.Drawing.Point(2, 134)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(188, 60)
        Me.Panel5.TabIndex = 85
        '
        'NudLinhaNumerosApostasA3
        '
        Me.NudLinhaNumerosApostasA3.DecimalPlaces = 1
        Me.NudLinhaNumerosApostasA3.Increment = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.NudLinhaNumerosApostasA3.Location = New System.Drawing.Point(66, 35)
        Me.NudLinhaNumerosApostasA3.Maximum = New Decimal(New Integer() {185, 0, 0, 0})
        Me.NudLinhaNumerosApostasA3.Name = "NudLinhaNumerosApostasA3"
        Me.NudLinhaNumerosApostasA3.Size = New System.Drawing.Size(72, 20)
        Me.NudLinhaNumerosApostasA3.TabIndex = 71
        Me.NudLinhaNumerosApostasA3.Value = New Decimal(New Integer() {160, 0, 0, 0})
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Location = New System.Drawing.Point(10, 39)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(45, 13)
        Me.Label69.TabIndex = 70
        Me.Label69.Text = "Posição"
        '
        'CbImprimirNumApostasA3
        '
        Me.CbImprimirNumApostasA3.AutoSize = True
        Me.CbImprimirNumApostasA3.Checked = True
        Me.CbImprimirNumApostasA3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CbImprimirNumApostasA3.Location = New System.Drawing.Point(10, 8)
        Me.CbImprimirNumApostasA3.Name = "CbImprimirNumApostasA3"
        Me.CbImprimirNumApostasA3.Size = New System.Drawing.Size(178, 17)
        Me.CbImprimirNumApostasA3.TabIndex = 44
        Me.CbImprimirNumApostasA3.Text = "Imprimir os números das apostas"
        Me.CbImprimirNumApostasA3.UseVisualStyleBackColor = True
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.Transparent
        Me.Panel6.Controls.Add(Me.NudLinhaApostasEmNumerosA3)
        Me.Panel6.Controls.Add(Me.Label70)
        Me.Panel6.Controls.Add(Me.CbImprimirApostasEmNumerosA3)
        Me.Panel6.Location = New System.Drawing.Point(2, 200)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(188, 60)
        Me.Panel6.TabIndex = 86
        '
        'NudLinhaApostasEmNumerosA3
        '
        Me.NudLinhaApostasEmNumerosA3.DecimalPlaces = 1
        Me.NudLinhaApostasEmNumerosA3.Increment = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.NudLinhaApostasEmNumerosA3.Location = New System.Drawing.Point(66, 35)
        Me.NudLinhaApostasEmNumerosA3.Maximum = New Decimal(New Integer() {185, 0, 0, 0})
        Me.NudLinhaApostasEmNumerosA3.Name = "NudLinhaApostasEmNumerosA3"
        Me.NudLinhaApostasEmNumerosA3.Size = New System.Drawing.Size(72, 20)
        Me.NudLinhaApostasEmNumerosA3.TabIndex = 72
        Me.NudLinhaApostasEmNumerosA3.Value = New Decimal(New Integer() {157, 0, 0, 0})
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Location = New System.Drawing.Point(10, 39)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(45, 13)
        Me.Label70.TabIndex = 71
        Me.Label70.Text = "Posição"
        '
        'CbImprimirApostasEmNumerosA3
        '
        Me.CbImprimirApostasEmNumerosA3.AutoSize = True
        Me.CbImprimirApostasEmNumerosA3.Checked = True
        Me.CbImprimirApostasEmNumerosA3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CbImprimirApostasEmNumerosA3.Location = New System.Drawing.Point(10, 8)
        Me.CbImprimirApostasEmNumerosA3.Name = "CbImprimirApostasEmNumerosA3"
        Me.CbImprimirApostasEmNumerosA3.Size = New System.Drawing.Size(161, 17)
        Me.CbImprimirApostasEmNumerosA3.TabIndex = 45
        Me.CbImprimirApostasEmNumerosA3.Text = "Imprimir apostas em números"
        Me.CbImprimirApostasEmNumerosA3.UseVisualStyleBackColor = True
        '
        'PanelOcultoA3
        '
        Me.PanelOcultoA3.Controls.Add(Me.NudLinhaTeimosinhaA3)
        Me.PanelOcultoA3.Controls.Add(Me.Label1)
        Me.PanelOcultoA3.Controls.Add(Me.NudHVolanteGA3)
        Me.PanelOcultoA3.Controls.Add(Me.Label71)
        Me.PanelOcultoA3.Controls.Add(Me.NudHVolantePA3)
        Me.PanelOcultoA3.Controls.Add(Me.Label72)
        Me.PanelOcultoA3.Controls.Add(Me.NudTraslateDyA3)
        Me.PanelOcultoA3.Controls.Add(Me.Label74)
        Me.PanelOcultoA3.Controls.Add(Me.NudEspacoEntreLinhasA3)
        Me.PanelOcultoA3.Controls.Add(Me.NudTraslateDxA3)
        Me.PanelOcultoA3.Controls.Add(Me.Label75)
        Me.PanelOcultoA3.Controls.Add(Me.Label76)
        Me.PanelOcultoA3.Controls.Add(Me.NudEspacoEntreColunasA3)
        Me.PanelOcultoA3.Controls.Add(Me.Label77)
        Me.PanelOcultoA3.Controls.Add(Me.NudColunasSxDezenasA3)
        Me.PanelOcultoA3.Controls.Add(Me.Label78)
        Me.PanelOcultoA3.Controls.Add(Me.NudEspacamentoCotasA3)
        Me.PanelOcultoA3.Controls.Add(Me.Label79)
        Me.PanelOcultoA3.Controls.Add(Me.NudLinhaCotasA3)
        Me.PanelOcultoA3.Controls.Add(Me.Label80)
        Me.PanelOcultoA3.Controls.Add(Me.NudLinhaSurpresinhaA3)
        Me.PanelOcultoA3.Controls.Add(Me.Label81)
        Me.PanelOcultoA3.Controls.Add(Me.NudLinhaNumJogoA3)
        Me.PanelOcultoA3.Controls.Add(Me.Label82)
        Me.PanelOcultoA3.Controls.Add(Me.NudLinhaG3A3)
        Me.PanelOcultoA3.Controls.Add(Me.Label83)
        Me.PanelOcultoA3.Controls.Add(Me.NudLinhaG2A3)
        Me.PanelOcultoA3.Controls.Add(Me.Label84)
        Me.PanelOcultoA3.Controls.Add(Me.NudLinhaG1A3)
        Me.PanelOcultoA3.Controls.Add(Me.Label85)
        Me.PanelOcultoA3.Location = New System.Drawing.Point(873, 19)
        Me.PanelOcultoA3.Name = "PanelOcultoA3"
        Me.PanelOcultoA3.Size = New System.Drawing.Size(188, 423)
        Me.PanelOcultoA3.TabIndex = 129
        '
        'NudLinhaTeimosinhaA3
        '
        Me.NudLinhaTeimosinhaA3.DecimalPlaces = 1
        Me.NudLinhaTeimosinhaA3.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NudLinhaTeimosinhaA3.Location = New System.Drawing.Point(6, 244)
        Me.NudLinhaTeimosinhaA3.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.NudLinhaTeimosinhaA3.Name = "NudLinhaTeimosinhaA3"
        Me.NudLinhaTeimosinhaA3.Size = New System.Drawing.Size(69, 20)
        Me.NudLinhaTeimosinhaA3.TabIndex = 83
        Me.NudLinhaTeimosinhaA3.Value = New Decimal(New Integer() {1103, 0, 0, 65536})
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(3, 228)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(86, 13)
        Me.Label1.TabIndex = 82
        Me.Label1.Text = "Linha teimosinha"
        '
        'NudHVolanteGA3
        '
        Me.NudHVolanteGA3.Location = New System.Drawing.Point(97, 289)
        Me.NudHVolanteGA3.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NudHVolanteGA3.Name = "NudHVolanteGA3"
        Me.NudHVolanteGA3.Size = New System.Drawing.Size(63, 20)
        Me.NudHVolanteGA3.TabIndex = 81
        Me.NudHVolanteGA3.Value = New Decimal(New Integer() {173, 0, 0, 0})
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Location = New System.Drawing.Point(94, 272)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(64, 13)
        Me.Label71.TabIndex = 80
        Me.Label71.Text = "H volante G"
        '
        'NudHVolantePA3
        '
        Me.NudHVolantePA3.Location = New System.Drawing.Point(97, 244)
        Me.NudHVolantePA3.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NudHVolantePA3.Name = "NudHVolantePA3"
        Me.NudHVolantePA3.Size = New System.Drawing.Size(63, 20)
        Me.NudHVolantePA3.TabIndex = 79
        Me.NudHVolantePA3.Value = New Decimal(New Integer() {144, 0, 0, 0})
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Location = New System.Drawing.Point(95, 228)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(63, 13)
        Me.Label72.TabIndex = 78
        Me.Label72.Text = "H volante P"
        '
        'NudTraslateDyA3
        '
        Me.NudTraslateDyA3.Location = New System.Drawing.Point(97, 198)
        Me.NudTraslateDyA3.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NudTraslateDyA3.Name = "NudTraslateDyA3"
        Me.NudTraslateDyA3.Size = New System.Drawing.Size(63, 20)
        Me.NudTraslateDyA3.TabIndex = 77
        Me.NudTraslateDyA3.Value = New Decimal(New Integer() {158, 0, 0, 0})
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Location = New System.Drawing.Point(94, 182)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(59, 13)
        Me.Label74.TabIndex = 76
        Me.Label74.Text = "Traslate dy"
        '
        'NudEspacoEntreLinhasA3
        '
        Me.NudEspacoEntreLinhasA3.DecimalPlaces = 1
        Me.NudEspacoEntreLinhasA3.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NudEspacoEntreLinhasA3.Location = New System.Drawing.Point(97, 109)
        Me.NudEspacoEntreLinhasA3.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.NudEspacoEntreLinhasA3.Name = "NudEspacoEntreLinhasA3"
        Me.NudEspacoEntreLinhasA3.Size = New System.Drawing.Size(69, 20)
        Me.NudEspacoEntreLinhasA3.TabIndex = 19
        Me.NudEspacoEntreLinhasA3.Value = New Decimal(New Integer() {44, 0, 0, 65536})
        '
        'NudTraslateDxA3
        '
        Me.NudTraslateDxA3.Location = New System.Drawing.Point(97, 153)
        Me.NudTraslateDxA3.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NudTraslateDxA3.Name = "NudTraslateDxA3"
        Me.NudTraslateDxA3.Size = New System.Drawing.Size(65, 20)
        Me.NudTraslateDxA3.TabIndex = 74
        Me.NudTraslateDxA3.Value = New Decimal(New Integer() {359, 0, 0, 0})
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Location = New System.Drawing.Point(94, 138)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(59, 13)
        Me.Label75.TabIndex = 75
        Me.Label75.Text = "Traslate dx"
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Location = New System.Drawing.Point(94, 93)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(73, 13)
        Me.Label76.TabIndex = 18
        Me.Label76.Text = "Espaço linhas"
        '
        'NudEspacoEntreColunasA3
        '
        Me.NudEspacoEntreColunasA3.DecimalPlaces = 1
        Me.NudEspacoEntreColunasA3.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NudEspacoEntreColunasA3.Location = New System.Drawing.Point(97, 64)
        Me.NudEspacoEntreColunasA3.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.NudEspacoEntreColunasA3.Name = "NudEspacoEntreColunasA3"
        Me.NudEspacoEntreColunasA3.Size = New System.Drawing.Size(69, 20)
        Me.NudEspacoEntreColunasA3.TabIndex = 17
        Me.NudEspacoEntreColunasA3.Value = New Decimal(New Integer() {7, 0, 0, 0})
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Location = New System.Drawing.Point(94, 48)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(83, 13)
        Me.Label77.TabIndex = 16
        Me.Label77.Text = "Espaço colunas"
        '
        'NudColunasSxDezenasA3
        '
        Me.NudColunasSxDezenasA3.DecimalPlaces = 1
        Me.NudColunasSxDezenasA3.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NudColunasSxDezenasA3.Location = New System.Drawing.Point(97, 19)
        Me.NudColunasSxDezenasA3.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.NudColunasSxDezenasA3.Name = "NudColunasSxDezenasA3"
        Me.NudColunasSxDezenasA3.Size = New System.Drawing.Size(69, 20)
        Me.NudColunasSxDezenasA3.TabIndex = 15
        Me.NudColunasSxDezenasA3.Value = New Decimal(New Integer() {12, 0, 0, 0})
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Location = New System.Drawing.Point(94, 3)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(79, 13)
        Me.Label78.TabIndex = 14
        Me.Label78.Text = "Coluna sx deze"
        '
        'NudEspacamentoCotasA3
        '
        Me.NudEspacamentoCotasA3.DecimalPlaces = 1
        Me.NudEspacamentoCotasA3.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NudEspacamentoCotasA3.Location = New System.Drawing.Point(6, 334)
        Me.NudEspacamentoCotasA3.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.NudEspacamentoCotasA3.Name = "NudEspacamentoCotasA3"
        Me.NudEspacamentoCotasA3.Size = New System.Drawing.Size(69, 20)
        Me.NudEspacamentoCotasA3.TabIndex = 13
        Me.NudEspacamentoCotasA3.Value = New Decimal(New Integer() {35, 0, 0, 65536})
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Location = New System.Drawing.Point(3, 318)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(80, 13)
        Me.Label79.TabIndex = 12
        Me.Label79.Text = "Espaçam cotas"
        '
        'NudLinhaCotasA3
        '
        Me.NudLinhaCotasA3.DecimalPlaces = 1
        Me.NudLinhaCotasA3.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NudLinhaCotasA3.Location = New System.Drawing.Point(6, 289)
        Me.NudLinhaCotasA3.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.NudLinhaCotasA3.Name = "NudLinhaCotasA3"
        Me.NudLinhaCotasA3.Size = New System.Drawing.Size(69, 20)
        Me.NudLinhaCotasA3.TabIndex = 11
        Me.NudLinhaCotasA3.Value = New Decimal(New Integer() {1181, 0, 0, 65536})
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Location = New System.Drawing.Point(3, 273)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(62, 13)
        Me.Label80.TabIndex = 10
        Me.Label80.Text = "Linha cotas"
        '
        'NudLinhaSurpresinhaA3
        '
        Me.NudLinhaSurpresinhaA3.DecimalPlaces = 1
        Me.NudLinhaSurpresinhaA3.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NudLinhaSurpresinhaA3.Location = New System.Drawing.Point(6, 199)
        Me.NudLinhaSurpresinhaA3.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.NudLinhaSurpresinhaA3.Name = "NudLinhaSurpresinhaA3"
        Me.NudLinhaSurpresinhaA3.Size = New System.Drawing.Size(69, 20)
        Me.NudLinhaSurpresinhaA3.TabIndex = 9
        Me.NudLinhaSurpresinhaA3.Value = New Decimal(New Integer() {1038, 0, 0, 65536})
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Location = New System.Drawing.Point(3, 183)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(78, 13)
        Me.Label81.TabIndex = 8
        Me.Label81.Text = "Linha surpresin"
        '
        'NudLinhaNumJogoA3
        '
        Me.NudLinhaNumJogoA3.DecimalPlaces = 1
        Me.NudLinhaNumJogoA3.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NudLinhaNumJogoA3.Location = New System.Drawing.Point(6, 154)
        Me.NudLinhaNumJogoA3.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.NudLinhaNumJogoA3.Name = "NudLinhaNumJogoA3"
        Me.NudLinhaNumJogoA3.Size = New System.Drawing.Size(69, 20)
        Me.NudLinhaNumJogoA3.TabIndex = 7
        Me.NudLinhaNumJogoA3.Value = New Decimal(New Integer() {978, 0, 0, 65536})
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Location = New System.Drawing.Point(3, 138)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(79, 13)
        Me.Label82.TabIndex = 6
        Me.Label82.Text = "Linha num jogo"
        '
        'NudLinhaG3A3
        '
        Me.NudLinhaG3A3.DecimalPlaces = 1
        Me.NudLinhaG3A3.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NudLinhaG3A3.Location = New System.Drawing.Point(6, 109)
        Me.NudLinhaG3A3.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.NudLinhaG3A3.Name = "NudLinhaG3A3"
        Me.NudLinhaG3A3.Size = New System.Drawing.Size(69, 20)
        Me.NudLinhaG3A3.TabIndex = 5
        Me.NudLinhaG3A3.Value = New Decimal(New Integer() {673, 0, 0, 65536})
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Location = New System.Drawing.Point(3, 93)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(72, 13)
        Me.Label83.TabIndex = 4
        Me.Label83.Text = "Linha grupo 3"
        '
        'NudLinhaG2A3
        '
        Me.NudLinhaG2A3.DecimalPlaces = 1
        Me.NudLinhaG2A3.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NudLinhaG2A3.Location = New System.Drawing.Point(6, 64)
        Me.NudLinhaG2A3.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.NudLinhaG2A3.Name = "NudLinhaG2A3"
        Me.NudLinhaG2A3.Size = New System.Drawing.Size(69, 20)
        Me.NudLinhaG2A3.TabIndex = 3
        Me.NudLinhaG2A3.Value = New Decimal(New Integer() {35, 0, 0, 0})
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Location = New System.Drawing.Point(3, 48)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(72, 13)
        Me.Label84.TabIndex = 2
        Me.Label84.Text = "Linha grupo 2"
        '
        'NudLinhaG1A3
        '
        Me.NudLinhaG1A3.DecimalPlaces = 1
        Me.NudLinhaG1A3.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NudLinhaG1A3.Location = New System.Drawing.Point(6, 19)
        Me.NudLinhaG1A3.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.NudLinhaG1A3.Name = "NudLinhaG1A3"
        Me.NudLinhaG1A3.Size = New System.Drawing.Size(69, 20)
        Me.NudLinhaG1A3.TabIndex = 1
        Me.NudLinhaG1A3.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Location = New System.Drawing.Point(3, 3)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(72, 13)
        Me.Label85.TabIndex = 0
        Me.Label85.Text = "Linha grupo 1"
        '
        'PanelBolaoA32
        '
        Me.PanelBolaoA32.Controls.Add(Me.Label86)
        Me.PanelBolaoA32.Controls.Add(Me.NUDcotasBolaoA3)
        Me.PanelBolaoA32.Enabled = False
        Me.PanelBolaoA32.Location = New System.Drawing.Point(629, 149)
        Me.PanelBolaoA32.Name = "PanelBolaoA32"
        Me.PanelBolaoA32.Size = New System.Drawing.Size(118, 43)
        Me.PanelBolaoA32.TabIndex = 128
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Location = New System.Drawing.Point(5, 6)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(34, 13)
        Me.Label86.TabIndex = 3
        Me.Label86.Text = "Cotas"
        '
        'NUDcotasBolaoA3
        '
        Me.NUDcotasBolaoA3.Location = New System.Drawing.Point(48, 4)
        Me.NUDcotasBolaoA3.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUDcotasBolaoA3.Name = "NUDcotasBolaoA3"
        Me.NUDcotasBolaoA3.Size = New System.Drawing.Size(56, 20)
        Me.NUDcotasBolaoA3.TabIndex = 2
        Me.NUDcotasBolaoA3.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'CbAtivarBolaoA3
        '
        Me.CbAtivarBolaoA3.AutoSize = True
        Me.CbAtivarBolaoA3.Location = New System.Drawing.Point(637, 126)
        Me.CbAtivarBolaoA3.Name = "CbAtivarBolaoA3"
        Me.CbAtivarBolaoA3.Size = New System.Drawing.Size(90, 17)
        Me.CbAtivarBolaoA3.TabIndex = 127
        Me.CbAtivarBolaoA3.Text = "Imprimir bolão"
        Me.CbAtivarBolaoA3.UseVisualStyleBackColor = True
        '
        'CbMarcasVermelhasA3
        '
        Me.CbMarcasVermelhasA3.AutoSize = True
        Me.CbMarcasVermelhasA3.Checked = True
        Me.CbMarcasVermelhasA3.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CbMarcasVermelhasA3.Location = New System.Drawing.Point(637, 93)
        Me.CbMarcasVermelhasA3.Name = "CbMarcasVermelhasA3"
        Me.CbMarcasVermelhasA3.Size = New System.Drawing.Size(151, 17)
        Me.CbMarcasVermelhasA3.TabIndex = 126
        Me.CbMarcasVermelhasA3.Text = "Marcação vermelha inteira"
        Me.CbMarcasVermelhasA3.UseVisualStyleBackColor = True
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Location = New System.Drawing.Point(635, 25)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(92, 13)
        Me.Label87.TabIndex = 125
        Me.Label87.Text = "Volantes por folha"
        '
        'Panel9
        '
        Me.Panel9.Controls.Add(Me.RbVolantesFolhaA4A3_1)
        Me.Panel9.Controls.Add(Me.RbVolantesFolhaA4A3_4)
        Me.Panel9.Controls.Add(Me.RbVolantesFolhaA4A3_2)
        Me.Panel9.Controls.Add(Me.RbVolantesFolhaA4A3_3)
        Me.Panel9.Location = New System.Drawing.Point(633, 41)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(152, 28)
        Me.Panel9.TabIndex = 124
        '
        'RbVolantesFolhaA4A3_1
        '
        Me.RbVolantesFolhaA4A3_1.AutoSize = True
        Me.RbVolantesFolhaA4A3_1.Location = New System.Drawing.Point(5, 6)
        Me.RbVolantesFolhaA4A3_1.Name = "RbVolantesFolhaA4A3_1"
        Me.RbVolantesFolhaA4A3_1.Size = New System.Drawing.Size(31, 17)
        Me.RbVolantesFolhaA4A3_1.TabIndex = 0
        Me.RbVolantesFolhaA4A3_1.Text = "1"
        Me.RbVolantesFolhaA4A3_1.UseVisualStyleBackColor = True
        '
        'RbVolantesFolhaA4A3_4
        '
        Me.RbVolantesFolhaA4A3_4.AutoSize = True
        Me.RbVolantesFolhaA4A3_4.Checked = True
        Me.RbVolantesFolhaA4A3_4.Location = New System.Drawing.Point(116, 6)
        Me.RbVolantesFolhaA4A3_4.Name = "RbVolantesFolhaA4A3_4"
        Me.RbVolantesFolhaA4A3_4.Size = New System.Drawing.Size(31, 17)
        Me.RbVolantesFolhaA4A3_4.TabIndex = 3
        Me.RbVolantesFolhaA4A3_4.TabStop = True
        Me.RbVolantesFolhaA4A3_4.Text = "4"
        Me.RbVolantesFolhaA4A3_4.UseVisualStyleBackColor = True
        '
        'RbVolantesFolhaA4A3_2
        '
        Me.RbVolantesFolhaA4A3_2.AutoSize = True
        Me.RbVolantesFolhaA4A3_2.Location = New System.Drawing.Point(42, 6)
        Me.RbVolantesFolhaA4A3_2.Name = "RbVolantesFolhaA4A3_2"
        Me.RbVolantesFolhaA4A3_2.Size = New System.Drawing.Size(31, 17)
        Me.RbVolantesFolhaA4A3_2.TabIndex = 1
        Me.RbVolantesFolhaA4A3_2.Text = "2"
        Me.RbVolantesFolhaA4A3_2.UseVisualStyleBackColor = True
        '
        'RbVolantesFolhaA4A3_3
        '
        Me.RbVolantesFolhaA4A3_3.AutoSize = True
        Me.RbVolantesFolhaA4A3_3.Location = New System.Drawing.Point(79, 6)
        Me.RbVolantesFolhaA4A3_3.Name = "RbVolantesFolhaA4A3_3"
        Me.RbVolantesFolhaA4A3_3.Size = New System.Drawing.Size(31, 17)
        Me.RbVolantesFolhaA4A3_3.TabIndex = 2
        Me.RbVolantesFolhaA4A3_3.Text = "3"
        Me.RbVolantesFolhaA4A3_3.UseVisualStyleBackColor = True
        '
        'NudEsquerdaA3
        '
        Me.NudEsquerdaA3.DecimalPlaces = 1
        Me.NudEsquerdaA3.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NudEsquerdaA3.Location = New System.Drawing.Point(377, 93)
        Me.NudEsquerdaA3.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NudEsquerdaA3.Name = "NudEsquerdaA3"
        Me.NudEsquerdaA3.Size = New System.Drawing.Size(72, 20)
        Me.NudEsquerdaA3.TabIndex = 119
        Me.NudEsquerdaA3.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Location = New System.Drawing.Point(377, 77)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(52, 13)
        Me.Label88.TabIndex = 118
        Me.Label88.Text = "Esquerda"
        '
        'NudEspacoVerticalA3
        '
        Me.NudEspacoVerticalA3.DecimalPlaces = 2
        Me.NudEspacoVerticalA3.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NudEspacoVerticalA3.Location = New System.Drawing.Point(481, 93)
        Me.NudEspacoVerticalA3.Maximum = New Decimal(New Integer() {19, 0, 0, 65536})
        Me.NudEspacoVerticalA3.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NudEspacoVerticalA3.Name = "NudEspacoVerticalA3"
        Me.NudEspacoVerticalA3.Size = New System.Drawing.Size(72, 20)
        Me.NudEspacoVerticalA3.TabIndex = 123
        Me.NudEspacoVerticalA3.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NudEspacoHorizontalA3
        '
        Me.NudEspacoHorizontalA3.DecimalPlaces = 2
        Me.NudEspacoHorizontalA3.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NudEspacoHorizontalA3.Location = New System.Drawing.Point(481, 48)
        Me.NudEspacoHorizontalA3.Maximum = New Decimal(New Integer() {19, 0, 0, 65536})
        Me.NudEspacoHorizontalA3.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NudEspacoHorizontalA3.Name = "NudEspacoHorizontalA3"
        Me.NudEspacoHorizontalA3.Size = New System.Drawing.Size(72, 20)
        Me.NudEspacoHorizontalA3.TabIndex = 122
        Me.NudEspacoHorizontalA3.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Location = New System.Drawing.Point(377, 32)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(32, 13)
        Me.Label89.TabIndex = 117
        Me.Label89.Text = "Topo"
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Location = New System.Drawing.Point(481, 76)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(109, 13)
        Me.Label90.TabIndex = 121
        Me.Label90.Text = "Espaçamento vertical"
        '
        'NudTopoA3
        '
        Me.NudTopoA3.DecimalPlaces = 1
        Me.NudTopoA3.Increment = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.NudTopoA3.Location = New System.Drawing.Point(377, 48)
        Me.NudTopoA3.Name = "NudTopoA3"
        Me.NudTopoA3.Size = New System.Drawing.Size(72, 20)
        Me.NudTopoA3.TabIndex = 116
        Me.NudTopoA3.Value = New Decimal(New Integer() {65, 0, 0, 65536})
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.Location = New System.Drawing.Point(478, 32)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(120, 13)
        Me.Label91.TabIndex = 120
        Me.Label91.Text = "Espaçamento horizontal"
        '
        'RBAtivarVolanteA3
        '
        Me.RBAtivarVolanteA3.AutoSize = True
        Me.RBAtivarVolanteA3.Checked = True
        Me.RBAtivarVolanteA3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RBAtivarVolanteA3.Location = New System.Drawing.Point(407, 5)
        Me.RBAtivarVolanteA3.Name = "RBAtivarVolanteA3"
        Me.RBAtivarVolanteA3.Size = New System.Drawing.Size(164, 17)
        Me.RBAtivarVolanteA3.TabIndex = 115
        Me.RBAtivarVolanteA3.TabStop = True
        Me.RBAtivarVolanteA3.Text = "Imprimir nesse tipo de volante"
        Me.RBAtivarVolanteA3.UseVisualStyleBackColor = True
        '
        'PbVolanteA3
        '
        Me.PbVolanteA3.BackColor = System.Drawing.Color.White
        Me.PbVolanteA3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PbVolanteA3.Location = New System.Drawing.Point(15, 13)
        Me.PbVolanteA3.Name = "PbVolanteA3"
        Me.PbVolanteA3.Size = New System.Drawing.Size(294, 416)
        Me.PbVolanteA3.TabIndex = 114
        Me.PbVolanteA3.TabStop = False
        '
        'PanelOmbraVolanteA3
        '
        Me.PanelOmbraVolanteA3.BackColor = System.Drawing.Color.DarkGray
        Me.PanelOmbraVolanteA3.Location = New System.Drawing.Point(20, 18)
        Me.PanelOmbraVolanteA3.Name = "PanelOmbraVolanteA3"
        Me.PanelOmbraVolanteA3.Size = New System.Drawing.Size(294, 416)
        Me.PanelOmbraVolanteA3.TabIndex = 113
        '
        'TabPageVolanteVirada
        '
        Me.TabPageVolanteVirada.Controls.Add(Me.PanelNudVir)
        Me.TabPageVolanteVirada.Controls.Add(Me.PanelOcultoVir)
        Me.TabPageVolanteVirada.Controls.Add(Me.PanelBolaoVir2)
        Me.TabPageVolanteVirada.Controls.Add(Me.CbAtivarBolaoVir)
        Me.TabPageVolanteVirada.Controls.Add(Me.CbMarcasVermelhasVir)
        Me.TabPageVolanteVirada.Controls.Add(Me.Label52)
        Me.TabPageVolanteVirada.Controls.Add(Me.Panel11)
        Me.TabPageVolanteVirada.Controls.Add(Me.NudEsquerdaVir)
        Me.TabPageVolanteVirada.Controls.Add(Me.Label43)
        Me.TabPageVolanteVirada.Controls.Add(Me.NudEspacoVerticalVir)
        Me.TabPageVolanteVirada.Controls.Add(Me.NudEspacoHorizontalVir)
        Me.TabPageVolanteVirada.Controls.Add(Me.Label44)
        Me.TabPageVolanteVirada.Controls.Add(Me.Label45)
        Me.TabPageVolanteVirada.Controls.Add(Me.NudTopoVir)
        Me.TabPageVolanteVirada.Controls.Add(Me.Label46)
        Me.TabPageVolanteVirada.Controls.Add(Me.RBAtivarVolanteVir)
        Me.TabPageVolanteVirada.Controls.Add(Me.PbVolanteVir)
        Me.TabPageVolanteVirada.Controls.Add(Me.PanelOmbraVolanteVir)
        Me.TabPageVolanteVirada.Location = New System.Drawing.Point(4, 22)
        Me.TabPageVolanteVirada.Name = "TabPageVolanteVirada"
        Me.TabPageVolanteVirada.Size = New System.Drawing.Size(808, 455)
        Me.TabPageVolanteVirada.TabIndex = 2
        Me.TabPageVolanteVirada.Text = "Volante Mega da virada"
        Me.TabPageVolanteVirada.UseVisualStyleBackColor = True
        '
        'PanelNudVir
        '
        Me.PanelNudVir.Controls.Add(Me.Panel7)
        Me.PanelNudVir.Controls.Add(Me.Panel8)
        Me.PanelNudVir.Controls.Add(Me.PanelImprimirNumerosDasApostas)
        Me.PanelNudVir.Controls.Add(Me.PanelImprimirApostasEmNumeros)
        Me.PanelNudVir.Location = New System.Drawing.Point(379, 152)
        Me.PanelNudVir.Name = "PanelNudVir"
        Me.PanelNudVir.Size = New System.Drawing.Size(195, 273)
        Me.PanelNudVir.TabIndex = 94
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.Transparent
        Me.Panel7.Controls.Add(Me.CbImprimirNumeroVolanteVir)
        Me.Panel7.Controls.Add(Me.Label50)
        Me.Panel7.Controls.Add(Me.NudLinhaNumeroDoVolanteVir)
        Me.Panel7.Location = New System.Drawing.Point(2, 2)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(188, 60)
        Me.Panel7.TabIndex = 83
        '
        'CbImprimirNumeroVolanteVir
        '
        Me.CbImprimirNumeroVolanteVir.AutoSize = True
        Me.CbImprimirNumeroVolanteVir.Checked = True
        Me.CbImprimirNumeroVolanteVir.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CbImprimirNumeroVolanteVir.Location = New System.Drawing.Point(10, 8)
        Me.CbImprimirNumeroVolanteVir.Name = "CbImprimirNumeroVolanteVir"
        Me.CbImprimirNumeroVolanteVir.Size = New System.Drawing.Size(152, 17)
        Me.CbImprimirNumeroVolanteVir.TabIndex = 42
        Me.CbImprimirNumeroVolanteVir.Text = "Imprimir número do volante"
        Me.CbImprimirNumeroVolanteVir.UseVisualStyleBackColor = True
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(10, 39)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(45, 13)
        Me.Label50.TabIndex = 68
        Me.Label50.Text = "Posição"
        '
        'NudLinhaNumeroDoVolanteVir
        '
        Me.NudLinhaNumeroDoVolanteVir.DecimalPlaces = 1
        Me.NudLinhaNumeroDoVolanteVir.Increment = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.NudLinhaNumeroDoVolanteVir.Location = New System.Drawing.Point(66, 35)
        Me.NudLinhaNumeroDoVolanteVir.Maximum = New Decimal(New Integer() {185, 0, 0, 0})
        Me.NudLinhaNumeroDoVolanteVir.Name = "NudLinhaNumeroDoVolanteVir"
        Me.NudLinhaNumeroDoVolanteVir.Size = New System.Drawing.Size(72, 20)
        Me.NudLinhaNumeroDoVolanteVir.TabIndex = 67
        Me.NudLinhaNumeroDoVolanteVir.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.Transparent
        Me.Panel8.Controls.Add(Me.Label49)
        Me.Panel8.Controls.Add(Me.NudLInhaNomeFechamentoVir)
        Me.Panel8.Controls.Add(Me.CbImprimirNomeJogoVir)
        Me.Panel8.Location = New System.Drawing.Point(2, 68)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(188, 60)
        Me.Panel8.TabIndex = 84
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(10, 39)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(45, 13)
        Me.Label49.TabIndex = 69
        Me.Label49.Text = "Posição"
        '
        'NudLInhaNomeFechamentoVir
        '
        Me.NudLInhaNomeFechamentoVir.DecimalPlaces = 1
        Me.NudLInhaNomeFechamentoVir.Increment = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.NudLInhaNomeFechamentoVir.Location = New System.Drawing.Point(66, 35)
        Me.NudLInhaNomeFechamentoVir.Maximum = New Decimal(New Integer() {185, 0, 0, 0})
        Me.NudLInhaNomeFechamentoVir.Minimum = New Decimal(New Integer() {50, 0, 0, -2147483648})
        Me.NudLInhaNomeFechamentoVir.Name = "NudLInhaNomeFechamentoVir"
        Me.NudLInhaNomeFechamentoVir.Size = New System.Drawing.Size(72, 20)
        Me.NudLInhaNomeFechamentoVir.TabIndex = 68
        Me.NudLInhaNomeFechamentoVir.Value = New Decimal(New Integer() {6, 0, 0, 0})
        '
        'CbImprimirNomeJogoVir
        '
        Me.CbImprimirNomeJogoVir.AutoSize = True
        Me.CbImprimirNomeJogoVir.Checked = True
        Me.CbImprimirNomeJogoVir.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CbImprimirNomeJogoVir.Location = New System.Drawing.Point(10, 8)
        Me.CbImprimirNomeJogoVir.Name = "CbImprimirNomeJogoVir"
        Me.CbImprimirNomeJogoVir.Size = New System.Drawing.Size(173, 17)
        Me.CbImprimirNomeJogoVir.TabIndex = 43
        Me.CbImprimirNomeJogoVir.Text = "Imprimir o nome do fechamento"
        Me.CbImprimirNomeJogoVir.UseVisualStyleBackColor = True
        '
        'PanelImprimirNumerosDasApostas
        '
        Me.PanelImprimirNumerosDasApostas.BackColor = System.Drawing.Color.Transparent
        Me.PanelImprimirNumerosDasApostas.Controls.Add(Me.NudLinhaNumerosApostasVir)
        Me.PanelImprimirNumerosDasApostas.Controls.Add(Me.Label47)
        Me.PanelImprimirNumerosDasApostas.Controls.Add(Me.CbImprimirNumApostasVir)
        Me.PanelImprimirNumerosDasApostas.Location = New System.Drawing.Point(2, 134)
        Me.PanelImprimirNumerosDasApostas.Name = "PanelImprimirNumerosDasApostas"
        Me.PanelImprimirNumerosDasApostas.Size = New System.Drawing.Size(188, 60)
        Me.PanelImprimirNumerosDasApostas.TabIndex = 85
        '
        'NudLinhaNumerosApostasVir
        '
        Me.NudLinhaNumerosApostasVir.DecimalPlaces = 1
        Me.NudLinhaNumerosApostasVir.Increment = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.NudLinhaNumerosApostasVir.Location = New System.Drawing.Point(66, 35)
        Me.NudLinhaNumerosApostasVir.Maximum = New Decimal(New Integer() {185, 0, 0, 0})
        Me.NudLinhaNumerosApostasVir.Name = "NudLinhaNumerosApostasVir"
        Me.NudLinhaNumerosApostasVir.Size = New System.Drawing.Size(72, 20)
        Me.NudLinhaNumerosApostasVir.TabIndex = 71
        Me.NudLinhaNumerosApostasVir.Value = New Decimal(New Integer() {150, 0, 0, 0})
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(10, 39)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(45, 13)
        Me.Label47.TabIndex = 70
        Me.Label47.Text = "Posição"
        '
        'CbImprimirNumApostasVir
        '
        Me.CbImprimirNumApostasVir.AutoSize = True
        Me.CbImprimirNumApostasVir.Checked = True
        Me.CbImprimirNumApostasVir.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CbImprimirNumApostasVir.Location = New System.Drawing.Point(10, 8)
        Me.CbImprimirNumApostasVir.Name = "CbImprimirNumApostasVir"
        Me.CbImprimirNumApostasVir.Size = New System.Drawing.Size(178, 17)
        Me.CbImprimirNumApostasVir.TabIndex = 44
        Me.CbImprimirNumApostasVir.Text = "Imprimir os números das apostas"
        Me.CbImprimirNumApostasVir.UseVisualStyleBackColor = True
        '
        'PanelImprimirApostasEmNumeros
        '
        Me.PanelImprimirApostasEmNumeros.BackColor = System.Drawing.Color.Transparent
        Me.PanelImprimirApostasEmNumeros.Controls.Add(Me.NudLinhaApostasEmNumerosVir)
        Me.PanelImprimirApostasEmNumeros.Controls.Add(Me.Label48)
        Me.PanelImprimirApostasEmNumeros.Controls.Add(Me.CbImprimirApostasEmNumerosVir)
        Me.PanelImprimirApostasEmNumeros.Location = New System.Drawing.Point(2, 200)
        Me.PanelImprimirApostasEmNumeros.Name = "PanelImprimirApostasEmNumeros"
        Me.PanelImprimirApostasEmNumeros.Size = New System.Drawing.Size(188, 60)
        Me.PanelImprimirApostasEmNumeros.TabIndex = 86
        '
        'NudLinhaApostasEmNumerosVir
        '
        Me.NudLinhaApostasEmNumerosVir.DecimalPlaces = 1
        Me.NudLinhaApostasEmNumerosVir.Increment = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.NudLinhaApostasEmNumerosVir.Location = New System.Drawing.Point(66, 35)
        Me.NudLinhaApostasEmNumerosVir.Maximum = New Decimal(New Integer() {185, 0, 0, 0})
        Me.NudLinhaApostasEmNumerosVir.Name = "NudLinhaApostasEmNumerosVir"
        Me.NudLinhaApostasEmNumerosVir.Size = New System.Drawing.Size(72, 20)
        Me.NudLinhaApostasEmNumerosVir.TabIndex = 72
        Me.NudLinhaApostasEmNumerosVir.Value = New Decimal(New Integer() {150, 0, 0, 0})
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(10, 39)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(45, 13)
        Me.Label48.TabIndex = 71
        Me.Label48.Text = "Posição"
        '
        'CbImprimirApostasEmNumerosVir
        '
        Me.CbImprimirApostasEmNumerosVir.AutoSize = True
        Me.CbImprimirApostasEmNumerosVir.Checked = True
        Me.CbImprimirApostasEmNumerosVir.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CbImprimirApostasEmNumerosVir.Location = New System.Drawing.Point(10, 8)
        Me.CbImprimirApostasEmNumerosVir.Name = "CbImprimirApostasEmNumerosVir"
        Me.CbImprimirApostasEmNumerosVir.Size = New System.Drawing.Size(161, 17)
        Me.CbImprimirApostasEmNumerosVir.TabIndex = 45
        Me.CbImprimirApostasEmNumerosVir.Text = "Imprimir apostas em números"
        Me.CbImprimirApostasEmNumerosVir.UseVisualStyleBackColor = True
        '
        'PanelOcultoVir
        '
        Me.PanelOcultoVir.Controls.Add(Me.NudHVolanteGVir)
        Me.PanelOcultoVir.Controls.Add(Me.Label66)
        Me.PanelOcultoVir.Controls.Add(Me.NudHVolantePVir)
        Me.PanelOcultoVir.Controls.Add(Me.Label65)
        Me.PanelOcultoVir.Controls.Add(Me.NudTraslateDyVir)
        Me.PanelOcultoVir.Controls.Add(Me.Label64)
        Me.PanelOcultoVir.Controls.Add(Me.NudEspacoEntreLinhasVir)
        Me.PanelOcultoVir.Controls.Add(Me.NudTraslateDxVir)
        Me.PanelOcultoVir.Controls.Add(Me.Label63)
        Me.PanelOcultoVir.Controls.Add(Me.Label62)
        Me.PanelOcultoVir.Controls.Add(Me.NudEspacoEntreColunasVir)
        Me.PanelOcultoVir.Controls.Add(Me.Label61)
        Me.PanelOcultoVir.Controls.Add(Me.NudColunasSxDezenasVir)
        Me.PanelOcultoVir.Controls.Add(Me.Label60)
        Me.PanelOcultoVir.Controls.Add(Me.NudEspacamentoCotasVir)
        Me.PanelOcultoVir.Controls.Add(Me.Label59)
        Me.PanelOcultoVir.Controls.Add(Me.NudLinhaCotasVir)
        Me.PanelOcultoVir.Controls.Add(Me.Label58)
        Me.PanelOcultoVir.Controls.Add(Me.NudLinhaSurpresinhaVir)
        Me.PanelOcultoVir.Controls.Add(Me.Label57)
        Me.PanelOcultoVir.Controls.Add(Me.NudLinhaNumJogoVir)
        Me.PanelOcultoVir.Controls.Add(Me.Label56)
        Me.PanelOcultoVir.Controls.Add(Me.NudLinhaG3Vir)
        Me.PanelOcultoVir.Controls.Add(Me.Label55)
        Me.PanelOcultoVir.Controls.Add(Me.NudLinhaG2Vir)
        Me.PanelOcultoVir.Controls.Add(Me.Label54)
        Me.PanelOcultoVir.Controls.Add(Me.NudLinhaG1Vir)
        Me.PanelOcultoVir.Controls.Add(Me.Label53)
        Me.PanelOcultoVir.Location = New System.Drawing.Point(873, 19)
        Me.PanelOcultoVir.Name = "PanelOcultoVir"
        Me.PanelOcultoVir.Size = New System.Drawing.Size(182, 418)
        Me.PanelOcultoVir.TabIndex = 93
        '
        'NudHVolanteGVir
        '
        Me.NudHVolanteGVir.Location = New System.Drawing.Point(95, 307)
        Me.NudHVolanteGVir.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NudHVolanteGVir.Name = "NudHVolanteGVir"
        Me.NudHVolanteGVir.Size = New System.Drawing.Size(63, 20)
        Me.NudHVolanteGVir.TabIndex = 81
        Me.NudHVolanteGVir.Value = New Decimal(New Integer() {167, 0, 0, 0})
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Location = New System.Drawing.Point(93, 291)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(64, 13)
        Me.Label66.TabIndex = 80
        Me.Label66.Text = "H volante G"
        '
        'NudHVolantePVir
        '
        Me.NudHVolantePVir.Location = New System.Drawing.Point(94, 259)
        Me.NudHVolantePVir.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NudHVolantePVir.Name = "NudHVolantePVir"
        Me.NudHVolantePVir.Size = New System.Drawing.Size(63, 20)
        Me.NudHVolantePVir.TabIndex = 79
        Me.NudHVolantePVir.Value = New Decimal(New Integer() {144, 0, 0, 0})
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Location = New System.Drawing.Point(91, 243)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(63, 13)
        Me.Label65.TabIndex = 78
        Me.Label65.Text = "H volante P"
        '
        'NudTraslateDyVir
        '
        Me.NudTraslateDyVir.Location = New System.Drawing.Point(94, 209)
        Me.NudTraslateDyVir.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NudTraslateDyVir.Name = "NudTraslateDyVir"
        Me.NudTraslateDyVir.Size = New System.Drawing.Size(63, 20)
        Me.NudTraslateDyVir.TabIndex = 77
        Me.NudTraslateDyVir.Value = New Decimal(New Integer() {152, 0, 0, 0})
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(91, 195)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(59, 13)
        Me.Label64.TabIndex = 76
        Me.Label64.Text = "Traslate dy"
        '
        'NudEspacoEntreLinhasVir
        '
        Me.NudEspacoEntreLinhasVir.DecimalPlaces = 1
        Me.NudEspacoEntreLinhasVir.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NudEspacoEntreLinhasVir.Location = New System.Drawing.Point(95, 115)
        Me.NudEspacoEntreLinhasVir.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.NudEspacoEntreLinhasVir.Name = "NudEspacoEntreLinhasVir"
        Me.NudEspacoEntreLinhasVir.Size = New System.Drawing.Size(69, 20)
        Me.NudEspacoEntreLinhasVir.TabIndex = 19
        Me.NudEspacoEntreLinhasVir.Value = New Decimal(New Integer() {44, 0, 0, 65536})
        '
        'NudTraslateDxVir
        '
        Me.NudTraslateDxVir.Location = New System.Drawing.Point(95, 163)
        Me.NudTraslateDxVir.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NudTraslateDxVir.Name = "NudTraslateDxVir"
        Me.NudTraslateDxVir.Size = New System.Drawing.Size(65, 20)
        Me.NudTraslateDxVir.TabIndex = 74
        Me.NudTraslateDxVir.Value = New Decimal(New Integer() {353, 0, 0, 0})
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Location = New System.Drawing.Point(92, 147)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(59, 13)
        Me.Label63.TabIndex = 75
        Me.Label63.Text = "Traslate dx"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Location = New System.Drawing.Point(91, 99)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(73, 13)
        Me.Label62.TabIndex = 18
        Me.Label62.Text = "Espaço linhas"
        '
        'NudEspacoEntreColunasVir
        '
        Me.NudEspacoEntreColunasVir.DecimalPlaces = 1
        Me.NudEspacoEntreColunasVir.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NudEspacoEntreColunasVir.Location = New System.Drawing.Point(95, 67)
        Me.NudEspacoEntreColunasVir.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.NudEspacoEntreColunasVir.Name = "NudEspacoEntreColunasVir"
        Me.NudEspacoEntreColunasVir.Size = New System.Drawing.Size(69, 20)
        Me.NudEspacoEntreColunasVir.TabIndex = 17
        Me.NudEspacoEntreColunasVir.Value = New Decimal(New Integer() {7, 0, 0, 0})
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Location = New System.Drawing.Point(92, 51)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(83, 13)
        Me.Label61.TabIndex = 16
        Me.Label61.Text = "Espaço colunas"
        '
        'NudColunasSxDezenasVir
        '
        Me.NudColunasSxDezenasVir.DecimalPlaces = 1
        Me.NudColunasSxDezenasVir.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NudColunasSxDezenasVir.Location = New System.Drawing.Point(95, 19)
        Me.NudColunasSxDezenasVir.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.NudColunasSxDezenasVir.Name = "NudColunasSxDezenasVir"
        Me.NudColunasSxDezenasVir.Size = New System.Drawing.Size(69, 20)
        Me.NudColunasSxDezenasVir.TabIndex = 15
        Me.NudColunasSxDezenasVir.Value = New Decimal(New Integer() {12, 0, 0, 0})
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(92, 3)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(79, 13)
        Me.Label60.TabIndex = 14
        Me.Label60.Text = "Coluna sx deze"
        '
        'NudEspacamentoCotasVir
        '
        Me.NudEspacamentoCotasVir.DecimalPlaces = 1
        Me.NudEspacamentoCotasVir.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NudEspacamentoCotasVir.Location = New System.Drawing.Point(6, 307)
        Me.NudEspacamentoCotasVir.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.NudEspacamentoCotasVir.Name = "NudEspacamentoCotasVir"
        Me.NudEspacamentoCotasVir.Size = New System.Drawing.Size(69, 20)
        Me.NudEspacamentoCotasVir.TabIndex = 13
        Me.NudEspacamentoCotasVir.Value = New Decimal(New Integer() {35, 0, 0, 65536})
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(3, 291)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(80, 13)
        Me.Label59.TabIndex = 12
        Me.Label59.Text = "Espaçam cotas"
        '
        'NudLinhaCotasVir
        '
        Me.NudLinhaCotasVir.DecimalPlaces = 1
        Me.NudLinhaCotasVir.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NudLinhaCotasVir.Location = New System.Drawing.Point(6, 259)
        Me.NudLinhaCotasVir.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.NudLinhaCotasVir.Name = "NudLinhaCotasVir"
        Me.NudLinhaCotasVir.Size = New System.Drawing.Size(69, 20)
        Me.NudLinhaCotasVir.TabIndex = 11
        Me.NudLinhaCotasVir.Value = New Decimal(New Integer() {110, 0, 0, 0})
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(3, 243)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(62, 13)
        Me.Label58.TabIndex = 10
        Me.Label58.Text = "Linha cotas"
        '
        'NudLinhaSurpresinhaVir
        '
        Me.NudLinhaSurpresinhaVir.DecimalPlaces = 1
        Me.NudLinhaSurpresinhaVir.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NudLinhaSurpresinhaVir.Location = New System.Drawing.Point(6, 211)
        Me.NudLinhaSurpresinhaVir.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.NudLinhaSurpresinhaVir.Name = "NudLinhaSurpresinhaVir"
        Me.NudLinhaSurpresinhaVir.Size = New System.Drawing.Size(69, 20)
        Me.NudLinhaSurpresinhaVir.TabIndex = 9
        Me.NudLinhaSurpresinhaVir.Value = New Decimal(New Integer() {1047, 0, 0, 65536})
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(3, 195)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(78, 13)
        Me.Label57.TabIndex = 8
        Me.Label57.Text = "Linha surpresin"
        '
        'NudLinhaNumJogoVir
        '
        Me.NudLinhaNumJogoVir.DecimalPlaces = 1
        Me.NudLinhaNumJogoVir.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NudLinhaNumJogoVir.Location = New System.Drawing.Point(6, 163)
        Me.NudLinhaNumJogoVir.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.NudLinhaNumJogoVir.Name = "NudLinhaNumJogoVir"
        Me.NudLinhaNumJogoVir.Size = New System.Drawing.Size(69, 20)
        Me.NudLinhaNumJogoVir.TabIndex = 7
        Me.NudLinhaNumJogoVir.Value = New Decimal(New Integer() {993, 0, 0, 65536})
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(3, 147)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(79, 13)
        Me.Label56.TabIndex = 6
        Me.Label56.Text = "Linha num jogo"
        '
        'NudLinhaG3Vir
        '
        Me.NudLinhaG3Vir.DecimalPlaces = 1
        Me.NudLinhaG3Vir.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NudLinhaG3Vir.Location = New System.Drawing.Point(6, 115)
        Me.NudLinhaG3Vir.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.NudLinhaG3Vir.Name = "NudLinhaG3Vir"
        Me.NudLinhaG3Vir.Size = New System.Drawing.Size(69, 20)
        Me.NudLinhaG3Vir.TabIndex = 5
        Me.NudLinhaG3Vir.Value = New Decimal(New Integer() {673, 0, 0, 65536})
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(3, 99)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(72, 13)
        Me.Label55.TabIndex = 4
        Me.Label55.Text = "Linha grupo 3"
        '
        'NudLinhaG2Vir
        '
        Me.NudLinhaG2Vir.DecimalPlaces = 1
        Me.NudLinhaG2Vir.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NudLinhaG2Vir.Location = New System.Drawing.Point(6, 67)
        Me.NudLinhaG2Vir.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.NudLinhaG2Vir.Name = "NudLinhaG2Vir"
        Me.NudLinhaG2Vir.Size = New System.Drawing.Size(69, 20)
        Me.NudLinhaG2Vir.TabIndex = 3
        Me.NudLinhaG2Vir.Value = New Decimal(New Integer() {35, 0, 0, 0})
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(3, 51)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(72, 13)
        Me.Label54.TabIndex = 2
        Me.Label54.Text = "Linha grupo 2"
        '
        'NudLinhaG1Vir
        '
        Me.NudLinhaG1Vir.DecimalPlaces = 1
        Me.NudLinhaG1Vir.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NudLinhaG1Vir.Location = New System.Drawing.Point(6, 19)
        Me.NudLinhaG1Vir.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.NudLinhaG1Vir.Name = "NudLinhaG1Vir"
        Me.NudLinhaG1Vir.Size = New System.Drawing.Size(69, 20)
        Me.NudLinhaG1Vir.TabIndex = 1
        Me.NudLinhaG1Vir.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(3, 3)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(72, 13)
        Me.Label53.TabIndex = 0
        Me.Label53.Text = "Linha grupo 1"
        '
        'PanelBolaoVir2
        '
        Me.PanelBolaoVir2.Controls.Add(Me.Label51)
        Me.PanelBolaoVir2.Controls.Add(Me.NUDcotasBolaoVir)
        Me.PanelBolaoVir2.Enabled = False
        Me.PanelBolaoVir2.Location = New System.Drawing.Point(631, 152)
        Me.PanelBolaoVir2.Name = "PanelBolaoVir2"
        Me.PanelBolaoVir2.Size = New System.Drawing.Size(118, 43)
        Me.PanelBolaoVir2.TabIndex = 92
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(5, 6)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(34, 13)
        Me.Label51.TabIndex = 3
        Me.Label51.Text = "Cotas"
        '
        'NUDcotasBolaoVir
        '
        Me.NUDcotasBolaoVir.Location = New System.Drawing.Point(48, 4)
        Me.NUDcotasBolaoVir.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUDcotasBolaoVir.Name = "NUDcotasBolaoVir"
        Me.NUDcotasBolaoVir.Size = New System.Drawing.Size(56, 20)
        Me.NUDcotasBolaoVir.TabIndex = 2
        Me.NUDcotasBolaoVir.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'CbAtivarBolaoVir
        '
        Me.CbAtivarBolaoVir.AutoSize = True
        Me.CbAtivarBolaoVir.Location = New System.Drawing.Point(639, 129)
        Me.CbAtivarBolaoVir.Name = "CbAtivarBolaoVir"
        Me.CbAtivarBolaoVir.Size = New System.Drawing.Size(90, 17)
        Me.CbAtivarBolaoVir.TabIndex = 91
        Me.CbAtivarBolaoVir.Text = "Imprimir bolão"
        Me.CbAtivarBolaoVir.UseVisualStyleBackColor = True
        '
        'CbMarcasVermelhasVir
        '
        Me.CbMarcasVermelhasVir.AutoSize = True
        Me.CbMarcasVermelhasVir.Checked = True
        Me.CbMarcasVermelhasVir.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CbMarcasVermelhasVir.Location = New System.Drawing.Point(639, 96)
        Me.CbMarcasVermelhasVir.Name = "CbMarcasVermelhasVir"
        Me.CbMarcasVermelhasVir.Size = New System.Drawing.Size(151, 17)
        Me.CbMarcasVermelhasVir.TabIndex = 90
        Me.CbMarcasVermelhasVir.Text = "Marcação vermelha inteira"
        Me.CbMarcasVermelhasVir.UseVisualStyleBackColor = True
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(637, 28)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(92, 13)
        Me.Label52.TabIndex = 89
        Me.Label52.Text = "Volantes por folha"
        '
        'Panel11
        '
        Me.Panel11.Controls.Add(Me.RbVolantesFolhaA4Vir_1)
        Me.Panel11.Controls.Add(Me.RbVolantesFolhaA4Vir_4)
        Me.Panel11.Controls.Add(Me.RbVolantesFolhaA4Vir_2)
        Me.Panel11.Controls.Add(Me.RbVolantesFolhaA4Vir_3)
        Me.Panel11.Location = New System.Drawing.Point(635, 44)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(152, 28)
        Me.Panel11.TabIndex = 88
        '
        'RbVolantesFolhaA4Vir_1
        '
        Me.RbVolantesFolhaA4Vir_1.AutoSize = True
        Me.RbVolantesFolhaA4Vir_1.Location = New System.Drawing.Point(5, 6)
        Me.RbVolantesFolhaA4Vir_1.Name = "RbVolantesFolhaA4Vir_1"
        Me.RbVolantesFolhaA4Vir_1.Size = New System.Drawing.Size(31, 17)
        Me.RbVolantesFolhaA4Vir_1.TabIndex = 0
        Me.RbVolantesFolhaA4Vir_1.Text = "1"
        Me.RbVolantesFolhaA4Vir_1.UseVisualStyleBackColor = True
        '
        'RbVolantesFolhaA4Vir_4
        '
        Me.RbVolantesFolhaA4Vir_4.AutoSize = True
        Me.RbVolantesFolhaA4Vir_4.Checked = True
        Me.RbVolantesFolhaA4Vir_4.Location = New System.Drawing.Point(116, 6)
        Me.RbVolantesFolhaA4Vir_4.Name = "RbVolantesFolhaA4Vir_4"
        Me.RbVolantesFolhaA4Vir_4.Size = New System.Drawing.Size(31, 17)
        Me.RbVolantesFolhaA4Vir_4.TabIndex = 3
        Me.RbVolantesFolhaA4Vir_4.TabStop = True
        Me.RbVolantesFolhaA4Vir_4.Text = "4"
        Me.RbVolantesFolhaA4Vir_4.UseVisualStyleBackColor = True
        '
        'RbVolantesFolhaA4Vir_2
        '
        Me.RbVolantesFolhaA4Vir_2.AutoSize = True
        Me.RbVolantesFolhaA4Vir_2.Location = New System.Drawing.Point(42, 6)
        Me.RbVolantesFolhaA4Vir_2.Name = "RbVolantesFolhaA4Vir_2"
        Me.RbVolantesFolhaA4Vir_2.Size = New System.Drawing.Size(31, 17)
        Me.RbVolantesFolhaA4Vir_2.TabIndex = 1
        Me.RbVolantesFolhaA4Vir_2.Text = "2"
        Me.RbVolantesFolhaA4Vir_2.UseVisualStyleBackColor = True
        '
        'RbVolantesFolhaA4Vir_3
        '
        Me.RbVolantesFolhaA4Vir_3.AutoSize = True
        Me.RbVolantesFolhaA4Vir_3.Location = New System.Drawing.Point(79, 6)
        Me.RbVolantesFolhaA4Vir_3.Name = "RbVolantesFolhaA4Vir_3"
        Me.RbVolantesFolhaA4Vir_3.Size = New System.Drawing.Size(31, 17)
        Me.RbVolantesFolhaA4Vir_3.TabIndex = 2
        Me.RbVolantesFolhaA4Vir_3.Text = "3"
        Me.RbVolantesFolhaA4Vir_3.UseVisualStyleBackColor = True
        '
        'NudEsquerdaVir
        '
        Me.NudEsquerdaVir.DecimalPlaces = 1
        Me.NudEsquerdaVir.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NudEsquerdaVir.Location = New System.Drawing.Point(379, 96)
        Me.NudEsquerdaVir.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NudEsquerdaVir.Name = "NudEsquerdaVir"
        Me.NudEsquerdaVir.Size = New System.Drawing.Size(72, 20)
        Me.NudEsquerdaVir.TabIndex = 78
        Me.NudEsquerdaVir.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(379, 80)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(52, 13)
        Me.Label43.TabIndex = 77
        Me.Label43.Text = "Esquerda"
        '
        'NudEspacoVerticalVir
        '
        Me.NudEspacoVerticalVir.DecimalPlaces = 2
        Me.NudEspacoVerticalVir.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NudEspacoVerticalVir.Location = New System.Drawing.Point(483, 96)
        Me.NudEspacoVerticalVir.Maximum = New Decimal(New Integer() {19, 0, 0, 65536})
        Me.NudEspacoVerticalVir.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NudEspacoVerticalVir.Name = "NudEspacoVerticalVir"
        Me.NudEspacoVerticalVir.Size = New System.Drawing.Size(72, 20)
        Me.NudEspacoVerticalVir.TabIndex = 82
        Me.NudEspacoVerticalVir.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NudEspacoHorizontalVir
        '
        Me.NudEspacoHorizontalVir.DecimalPlaces = 2
        Me.NudEspacoHorizontalVir.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.NudEspacoHorizontalVir.Location = New System.Drawing.Point(483, 51)
        Me.NudEspacoHorizontalVir.Maximum = New Decimal(New Integer() {19, 0, 0, 65536})
        Me.NudEspacoHorizontalVir.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NudEspacoHorizontalVir.Name = "NudEspacoHorizontalVir"
        Me.NudEspacoHorizontalVir.Size = New System.Drawing.Size(72, 20)
        Me.NudEspacoHorizontalVir.TabIndex = 81
        Me.NudEspacoHorizontalVir.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(379, 35)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(32, 13)
        Me.Label44.TabIndex = 76
        Me.Label44.Text = "Topo"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(483, 79)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(109, 13)
        Me.Label45.TabIndex = 80
        Me.Label45.Text = "Espaçamento vertical"
        '
        'NudTopoVir
        '
        Me.NudTopoVir.DecimalPlaces = 1
        Me.NudTopoVir.Increment = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.NudTopoVir.Location = New System.Drawing.Point(379, 51)
        Me.NudTopoVir.Name = "NudTopoVir"
        Me.NudTopoVir.Size = New System.Drawing.Size(72, 20)
        Me.NudTopoVir.TabIndex = 75
        Me.NudTopoVir.Value = New Decimal(New Integer() {65, 0, 0, 65536})
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(480, 35)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(120, 13)
        Me.Label46.TabIndex = 79
        Me.Label46.Text = "Espaçamento horizontal"
        '
        'RBAtivarVolanteVir
        '
        Me.RBAtivarVolanteVir.AutoSize = True
        Me.RBAtivarVolanteVir.Checked = True
        Me.RBAtivarVolanteVir.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.RBAtivarVolanteVir.Location = New System.Drawing.Point(409, 8)
        Me.RBAtivarVolanteVir.Name = "RBAtivarVolanteVir"
        Me.RBAtivarVolanteVir.Size = New System.Drawing.Size(164, 17)
        Me.RBAtivarVolanteVir.TabIndex = 41
        Me.RBAtivarVolanteVir.TabStop = True
        Me.RBAtivarVolanteVir.Text = "Imprimir nesse tipo de volante"
        Me.RBAtivarVolanteVir.UseVisualStyleBackColor = True
        '
        'PbVolanteVir
        '
        Me.PbVolanteVir.BackColor = System.Drawing.Color.White
        Me.PbVolanteVir.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PbVolanteVir.Location = New System.Drawing.Point(17, 16)
        Me.PbVolanteVir.Name = "PbVolanteVir"
        Me.PbVolanteVir.Size = New System.Drawing.Size(294, 416)
        Me.PbVolanteVir.TabIndex = 7
        Me.PbVolanteVir.TabStop = False
        '
        'PanelOmbraVolanteVir
        '
        Me.PanelOmbraVolanteVir.BackColor = System.Drawing.Color.DarkGray
        Me.PanelOmbraVolanteVir.Location = New System.Drawing.Point(22, 21)
        Me.PanelOmbraVolanteVir.Name = "PanelOmbraVolanteVir"
        Me.PanelOmbraVolanteVir.Size = New System.Drawing.Size(294, 416)
        Me.PanelOmbraVolanteVir.TabIndex = 6
        '
        'LabelX
        '
        Me.LabelX.AutoSize = True
        Me.LabelX.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LabelX.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX.ForeColor = System.Drawing.Color.Red
        Me.LabelX.Location = New System.Drawing.Point(1059, 12)
        Me.LabelX.Name = "LabelX"
        Me.LabelX.Size = New System.Drawing.Size(15, 13)
        Me.LabelX.TabIndex = 20
        Me.LabelX.Text = "X"
        '
        'PrintPreviewDialogA4
        '
        Me.PrintPreviewDialogA4.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialogA4.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialogA4.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialogA4.Enabled = True
        Me.PrintPreviewDialogA4.Icon = CType(resources.GetObject("PrintPreviewDialogA4.Icon"), System.Drawing.Icon)
        Me.PrintPreviewDialogA4.Name = "PrintPreviewDialog1"
        Me.PrintPreviewDialogA4.Visible = False
        '
        'PrintDocumentTestA4
        '
        '
        'PrintDialogA4
        '
        Me.PrintDialogA4.UseEXDialog = True
        '
        'PrintDocumentSistemaA4
        '
        '
        'TimerReg
        '
        Me.TimerReg.Interval = 1000
        '
        'CbMarcasVermelhasCom
        '
        Me.CbMarcasVermelhasCom.AutoSize = True
        Me.CbMarcasVermelhasCom.Checked = True
        Me.CbMarcasVermelhasCom.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CbMarcasVermelhasCom.Location = New System.Drawing.Point(440, 74)
        Me.CbMarcasVermelhasCom.Name = "CbMarcasVermelhasCom"
        Me.CbMarcasVermelhasCom.Size = New System.Drawing.Size(163, 17)
        Me.CbMarcasVermelhasCom.TabIndex = 42
        Me.CbMarcasVermelhasCom.Text = "Marcas vermelhas completas"
        Me.CbMarcasVermelhasCom.UseVisualStyleBackColor = True
        '
        'ImprimirPapelA4
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(853, 557)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.MenuP)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ImprimirPapelA4"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ImprimirPapelA4"
        TabPageVolanteCom.ResumeLayout(False)
        TabPageVolanteCom.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.PanelCotasCom.ResumeLayout(False)
        Me.PanelCotasCom.PerformLayout()
        CType(Me.NUDcotasCom, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelRBteimosinhaCom.ResumeLayout(False)
        Me.PanelRBteimosinhaCom.PerformLayout()
        CType(Me.PbVolanteCom, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuP.ResumeLayout(False)
        Me.MenuP.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPageVolanteA3.ResumeLayout(False)
        Me.TabPageVolanteA3.PerformLayout()
        Me.PanelRBteimosinhaA3.ResumeLayout(False)
        Me.PanelRBteimosinhaA3.PerformLayout()
        Me.PanelNudA3.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.NudLinhaNumeroDoVolanteA3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.NudLInhaNomeFechamentoA3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        CType(Me.NudLinhaNumerosApostasA3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        CType(Me.NudLinhaApostasEmNumerosA3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelOcultoA3.ResumeLayout(False)
        Me.PanelOcultoA3.PerformLayout()
        CType(Me.NudLinhaTeimosinhaA3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NudHVolanteGA3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NudHVolantePA3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NudTraslateDyA3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NudEspacoEntreLinhasA3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NudTraslateDxA3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NudEspacoEntreColunasA3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NudColunasSxDezenasA3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NudEspacamentoCotasA3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NudLinhaCotasA3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NudLinhaSurpresinhaA3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NudLinhaNumJogoA3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NudLinhaG3A3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NudLinhaG2A3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NudLinhaG1A3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelBolaoA32.ResumeLayout(False)
        Me.PanelBolaoA32.PerformLayout()
        CType(Me.NUDcotasBolaoA3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        CType(Me.NudEsquerdaA3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NudEspacoVerticalA3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NudEspacoHorizontalA3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NudTopoA3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PbVolanteA3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageVolanteVirada.ResumeLayout(False)
        Me.TabPageVolanteVirada.PerformLayout()
        Me.PanelNudVir.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        CType(Me.NudLinhaNumeroDoVolanteVir, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        CType(Me.NudLInhaNomeFechamentoVir, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelImprimirNumerosDasApostas.ResumeLayout(False)
        Me.PanelImprimirNumerosDasApostas.PerformLayout()
        CType(Me.NudLinhaNumerosApostasVir, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelImprimirApostasEmNumeros.ResumeLayout(False)
        Me.PanelImprimirApostasEmNumeros.PerformLayout()
        CType(Me.NudLinhaApostasEmNumerosVir, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelOcultoVir.ResumeLayout(False)
        Me.PanelOcultoVir.PerformLayout()
        CType(Me.NudHVolanteGVir, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NudHVolantePVir, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NudTraslateDyVir, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NudEspacoEntreLinhasVir, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NudTraslateDxVir, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NudEspacoEntreColunasVir, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NudColunasSxDezenasVir, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NudEspacamentoCotasVir, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NudLinhaCotasVir, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NudLinhaSurpresinhaVir, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NudLinhaNumJogoVir, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NudLinhaG3Vir, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NudLinhaG2Vir, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NudLinhaG1Vir, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelBolaoVir2.ResumeLayout(False)
        Me.PanelBolaoVir2.PerformLayout()
        CType(Me.NUDcotasBolaoVir, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel11.ResumeLayout(False)
        Me.Panel11.PerformLayout()
        CType(Me.NudEsquerdaVir, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NudEspacoVerticalVir, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NudEspacoHorizontalVir, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NudTopoVir, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PbVolanteVir, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
