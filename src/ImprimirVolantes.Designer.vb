Partial Class ImprimirVolantes
    Inherits System.Windows.Forms.Form

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ImprimirVolantes))
        Dim LabelScrittaNomeJogoBolao As System.Windows.Forms.Label
        Me.NUDlinhaNomeArquivoVirada = New System.Windows.Forms.NumericUpDown()
        Me.CbImprimirNumApostasVirada = New System.Windows.Forms.CheckBox()
        Me.CbImprimirNumVolanteVirada = New System.Windows.Forms.CheckBox()
        Me.CbImprimirNomeJogoVirada = New System.Windows.Forms.CheckBox()
        Me.NUDlinhaNomeArquivoBolao = New System.Windows.Forms.NumericUpDown()
        Me.CbImprimirNumApostasBolao = New System.Windows.Forms.CheckBox()
        Me.CbImprimirNumVolanteBolao = New System.Windows.Forms.CheckBox()
        Me.CbImprimirNomeJogoBolao = New System.Windows.Forms.CheckBox()
        Me.MenuP = New System.Windows.Forms.MenuStrip()
        Me.MenuP_Salva = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuP_Salva_Salva = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuP_Imprimir = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuP_Imprimir_Proprieta = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuP_Imprimir_Test = New System.Windows.Forms.ToolStripMenuItem()
        Me.GroupBoxAdjustarMedidas = New System.Windows.Forms.GroupBox()
        Me.ButtonFechar = New System.Windows.Forms.Button()
        Me.CbPreView = New System.Windows.Forms.CheckBox()
        Me.TabControlVolantes = New System.Windows.Forms.TabControl()
        Me.TabPageV3 = New System.Windows.Forms.TabPage()
        Me.CbImprimirNumApostasOld = New System.Windows.Forms.CheckBox()
        Me.CbImprimirNumVolanteOld = New System.Windows.Forms.CheckBox()
        Me.CbImprimirNomeJogoOld = New System.Windows.Forms.CheckBox()
        Me.LabelNomeArquivoOld = New System.Windows.Forms.Label()
        Me.PanelNomeArquivoOld = New System.Windows.Forms.Panel()
        Me.NUDlinhaNomeArquivoOld = New System.Windows.Forms.NumericUpDown()
        Me.CBimprimirOld = New System.Windows.Forms.CheckBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.PanelRBteimosinhaOld = New System.Windows.Forms.Panel()
        Me.RB4concursosOld = New System.Windows.Forms.RadioButton()
        Me.RB8concursosOld = New System.Windows.Forms.RadioButton()
        Me.RB2ConcursosOld = New System.Windows.Forms.RadioButton()
        Me.CBattivaTeimosinhaOld = New System.Windows.Forms.CheckBox()
        Me.PanelVolanteAtual = New System.Windows.Forms.Panel()
        Me.LabelScrittaNomeJogoOld = New System.Windows.Forms.Label()
        Me.PbPrimaColonnaOld = New System.Windows.Forms.PictureBox()
        Me.PbTraColonneOld = New System.Windows.Forms.PictureBox()
        Me.PbLinhaNomeArquivoOld = New System.Windows.Forms.PictureBox()
        Me.PbTeimosinhaOld = New System.Windows.Forms.PictureBox()
        Me.PbTraRigheOld = New System.Windows.Forms.PictureBox()
        Me.PbPrimaRigaOld = New System.Windows.Forms.PictureBox()
        Me.PbSecondoGruppoOld = New System.Windows.Forms.PictureBox()
        Me.PbTerzoGruppoOld = New System.Windows.Forms.PictureBox()
        Me.PbNumeriOld = New System.Windows.Forms.PictureBox()
        Me.PanelPrimaRigaOld = New System.Windows.Forms.Panel()
        Me.NUDprimaRigaOld = New System.Windows.Forms.NumericUpDown()
        Me.LabelPrimaColonnaOld = New System.Windows.Forms.Label()
        Me.PanelNumeriOld = New System.Windows.Forms.Panel()
        Me.NUDnumeriOld = New System.Windows.Forms.NumericUpDown()
        Me.LabelNumeriOld = New System.Windows.Forms.Label()
        Me.PanelSecondoGruppoOld = New System.Windows.Forms.Panel()
        Me.NUDsecondoGruppoOld = New System.Windows.Forms.NumericUpDown()
        Me.LabelSecondoGruppoOld = New System.Windows.Forms.Label()
        Me.PanelTraColonneOld = New System.Windows.Forms.Panel()
        Me.NUDtraColonneOld = New System.Windows.Forms.NumericUpDown()
        Me.LabelTraRigheOld = New System.Windows.Forms.Label()
        Me.PanelTerzoGruppoOld = New System.Windows.Forms.Panel()
        Me.NUDterzoGruppoOld = New System.Windows.Forms.NumericUpDown()
        Me.LabelTerzoGruppoOld = New System.Windows.Forms.Label()
        Me.PanelPrimaColonnaOld = New System.Windows.Forms.Panel()
        Me.NUDprimaColonnaOld = New System.Windows.Forms.NumericUpDown()
        Me.LabelPrimaRigaOld = New System.Windows.Forms.Label()
        Me.PanelTeimosinhaOld = New System.Windows.Forms.Panel()
        Me.NUDteimosinhaOld = New System.Windows.Forms.NumericUpDown()
        Me.LabelTeimosinhaOld = New System.Windows.Forms.Label()
        Me.PanelTraRigheOld = New System.Windows.Forms.Panel()
        Me.NUDtraRigheOld = New System.Windows.Forms.NumericUpDown()
        Me.LabelTraColonneOld = New System.Windows.Forms.Label()
        Me.TabPageV2 = New System.Windows.Forms.TabPage()
        Me.PanelNomeArquivoBolao = New System.Windows.Forms.Panel()
        Me.LabelNomeArquivoBolao = New System.Windows.Forms.Label()
        Me.GroupBoxCotas = New System.Windows.Forms.GroupBox()
        Me.PanelCotas = New System.Windows.Forms.Panel()
        Me.LabelCotas = New System.Windows.Forms.Label()
        Me.NUDcotas = New System.Windows.Forms.NumericUpDown()
        Me.CBativarCotas = New System.Windows.Forms.CheckBox()
        Me.CBimprimirBolao = New System.Windows.Forms.CheckBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.PanelRBteimosinhaBolao = New System.Windows.Forms.Panel()
        Me.RB4concursosBolao = New System.Windows.Forms.RadioButton()
        Me.RB8concursosBolao = New System.Windows.Forms.RadioButton()
        Me.RB2ConcursosBolao = New System.Windows.Forms.RadioButton()
        Me.CBattivaTeimosinhaBolao = New System.Windows.Forms.CheckBox()
        Me.PanelTeimosinhaBolao = New System.Windows.Forms.Panel()
        Me.NUDteimosinhaBolao = New System.Windows.Forms.NumericUpDown()
        Me.LabelTeimosinhaBolao = New System.Windows.Forms.Label()
        Me.PanelNumeriBolao = New System.Windows.Forms.Panel()
        Me.NUDnumeriBolao = New System.Windows.Forms.NumericUpDown()
        Me.LabelNumeriBolao = New System.Windows.Forms.Label()
        Me.PanelTraColonneBoalo = New System.Windows.Forms.Panel()
        Me.NUDtraColonneBolao = New System.Windows.Forms.NumericUpDown()
        Me.LabelTraRigheBolao = New System.Windows.Forms.Label()
        Me.PanelPrimaColonnaBolao = New System.Windows.Forms.Panel()
        Me.NUDprimaColonnaBolao = New System.Windows.Forms.NumericUpDown()
        Me.LabelPrimaRigaBolao = New System.Windows.Forms.Label()
        Me.PanelTraRigheBolao = New System.Windows.Forms.Panel()
        Me.NUDtraRigheBolao = New System.Windows.Forms.NumericUpDown()
        Me.LabelTraColonneBolao = New System.Windows.Forms.Label()
        Me.PanelCotasBolao = New System.Windows.Forms.Panel()
        Me.NUDcotasBolao = New System.Windows.Forms.NumericUpDown()
        Me.LabelCotasBolao = New System.Windows.Forms.Label()
        Me.PanelSecondoGruppoBolao = New System.Windows.Forms.Panel()
        Me.NUDsecondoGruppoBolao = New System.Windows.Forms.NumericUpDown()
        Me.LabelSecondoGruppoBolao = New System.Windows.Forms.Label()
        Me.PanelPrimaRigaBolao = New System.Windows.Forms.Panel()
        Me.NUDprimaRigaBolao = New System.Windows.Forms.NumericUpDown()
        Me.LabelPrimaColonnaBolao = New System.Windows.Forms.Label()
        Me.PanelVolanteBolao = New System.Windows.Forms.Panel()
        Me.PbLinhaNomeArquivoBolao = New System.Windows.Forms.PictureBox()
        Me.PbTraColonneBolao = New System.Windows.Forms.PictureBox()
        Me.PbPrimaColonnaBolao = New System.Windows.Forms.PictureBox()
        Me.PbTeimosinhaBolao = New System.Windows.Forms.PictureBox()
        Me.PbTraRigheBolao = New System.Windows.Forms.PictureBox()
        Me.PbPrimaRigaBolao = New System.Windows.Forms.PictureBox()
        Me.PbSecondoGruppoBolao = New System.Windows.Forms.PictureBox()
        Me.PbNumeriBolao = New System.Windows.Forms.PictureBox()
        Me.PbCotasBolao = New System.Windows.Forms.PictureBox()
        Me.TabPageVirada = New System.Windows.Forms.TabPage()
        Me.PanelNomeArquivoVirada = New System.Windows.Forms.Panel()
        Me.LabelNomeArquivoVirada = New System.Windows.Forms.Label()
        Me.PanelCotasBolaoVirada = New System.Windows.Forms.Panel()
        Me.NUDcotasBolaoVirada = New System.Windows.Forms.NumericUpDown()
        Me.LabelCotasBolaoVirada = New System.Windows.Forms.Label()
        Me.GroupBoxCotasVirada = New System.Windows.Forms.GroupBox()
        Me.PanelCotasVirada = New System.Windows.Forms.Panel()
        Me.LabelCotasVirada = New System.Windows.Forms.Label()
        Me.NUDcotasVirada = New System.Windows.Forms.NumericUpDown()
        Me.CBativarCotasVirada = New System.Windows.Forms.CheckBox()
        Me.PanelNumeriVirada = New System.Windows.Forms.Panel()
        Me.NUDnumeriVirada = New System.Windows.Forms.NumericUpDown()
        Me.LabelNumeriVirada = New System.Windows.Forms.Label()
        Me.PanelTraColonneVirada = New System.Windows.Forms.Panel()
        Me.NUDtraColonneVirada = New System.Windows.Forms.NumericUpDown()
        Me.LabelTraRigheVirada = New System.Windows.Forms.Label()
        Me.PanelPrimaColonnaVirada = New System.Windows.Forms.Panel()
        Me.NUDprimaColonnaVirada = New System.Windows.Forms.NumericUpDown()
        Me.LabelPrimaRigaVirada = New System.Windows.Forms.Label()
        Me.PanelTraRigheVirada = New System.Windows.Forms.Panel()
        Me.NUDtraRigheVirada = New System.Windows.Forms.NumericUpDown()
        Me.LabelTraColonneVirada = New System.Windows.Forms.Label()
        Me.PanelTerzoGruppoVirada = New System.Windows.Forms.Panel()
        Me.NUDterzoGruppoVirada = New System.Windows.Forms.NumericUpDown()
        Me.LabelTerzoGruppoVirada = New System.Windows.Forms.Label()
        Me.PanelSecondoGruppoVirada = New System.Windows.Forms.Panel()
        Me.NUDsecondoGruppoVirada = New System.Windows.Forms.NumericUpDown()
        Me.LabelSecondoGruppoVirada = New System.Windows.Forms.Label()
        Me.PanelPrimaRigaVirada = New System.Windows.Forms.Panel()
        Me.NUDprimaRigaVirada = New System.Windows.Forms.NumericUpDown()
        Me.LabelPrimaColonnaVirada = New System.Windows.Forms.Label()
        Me.CBimprimirVirada = New System.Windows.Forms.CheckBox()
        Me.PanelVolanteVirada = New System.Windows.Forms.Panel()
        Me.LabelScrittaNomeJogoVirada = New System.Windows.Forms.Label()
        Me.PbLinhaNomeArquivoVirada = New System.Windows.Forms.PictureBox()
        Me.PbTraColonneVirada = New System.Windows.Forms.PictureBox()
        Me.PbPrimaColonnaVirada = New System.Windows.Forms.PictureBox()
        Me.PbTraRigheVirada = New System.Windows.Forms.PictureBox()
        Me.PbPrimaRigaVirada = New System.Windows.Forms.PictureBox()
        Me.PbSecondoGruppoVirada = New System.Windows.Forms.PictureBox()
        Me.PbTerzoGruppoVirada2 = New System.Windows.Forms.PictureBox()
        Me.PbNumeriVirada = New System.Windows.Forms.PictureBox()
        Me.PbCotasBolaoVirada = New System.Windows.Forms.PictureBox()
        Me.TabPageNovo3V = New System.Windows.Forms.TabPage()
        Me.PanelTeimosinhaNovo3V = New System.Windows.Forms.Panel()
        Me.NUDteimosinhaNovo3V = New System.Windows.Forms.NumericUpDown()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.GroupBoxTeimosinhaNovo3V = New System.Windows.Forms.GroupBox()
        Me.PanelRBteimosinhaNovo3V = New System.Windows.Forms.Panel()
        Me.RB4concursosNovo3V = New System.Windows.Forms.RadioButton()
        Me.RB8concursosNovo3V = New System.Windows.Forms.RadioButton()
        Me.RB2ConcursosNovo3V = New System.Windows.Forms.RadioButton()
        Me.CBattivaTeimosinhaNovo3V = New System.Windows.Forms.CheckBox()
        Me.CbImprimirNumApostasNovo3V = New System.Windows.Forms.CheckBox()
        Me.PanelNomeArquivoNovo3V = New System.Windows.Forms.Panel()
        Me.NUDlinhaNomeArquivoNovo3V = New System.Windows.Forms.NumericUpDown()
        Me.CbImprimirNomeJogoNovo3V = New System.Windows.Forms.CheckBox()
        Me.CbImprimirNumVolanteNovo3V = New System.Windows.Forms.CheckBox()
        Me.LabelNomeArquivoNovo3V = New System.Windows.Forms.Label()
        Me.GroupBoxCotasNovo3V = New System.Windows.Forms.GroupBox()
        Me.PanelCotasNovo3V = New System.Windows.Forms.Panel()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.NUDcotasNovo3V = New System.Windows.Forms.NumericUpDown()
        Me.CBativarCotasNovo3V = New System.Windows.Forms.CheckBox()
        Me.PanelCotasBolaoNovo3V = New System.Windows.Forms.Panel()
        Me.NUDcotasBolaoNovo3V = New System.Windows.Forms.NumericUpDown()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.PanelNumeriNovo3V = New System.Windows.Forms.Panel()
        Me.NUDnumeriNovo3V = New System.Windows.Forms.NumericUpDown()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.PanelTraColonneNovo3V = New System.Windows.Forms.Panel()
        Me.NUDtraColonneNovo3V = New System.Windows.Forms.NumericUpDown()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.PanelPrimaColonnaNovo3V = New System.Windows.Forms.Panel()
        Me.NUDprimaColonnaNovo3V = New System.Windows.Forms.NumericUpDown()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.PanelTraRigheNovo3V = New System.Windows.Forms.Panel()
        Me.NUDtraRigheNovo3V = New System.Windows.Forms.NumericUpDown()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.PanelTerzoGruppoNovo3V = New System.Windows.Forms.Panel()
        Me.NUDterzoGruppoNovo3V = New System.Windows.Forms.NumericUpDown()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.PanelSecondoGruppoNovo3V = New System.Windows.Forms.Panel()
        Me.NUDsecondoGruppoNovo3V = New System.Windows.Forms.NumericUpDown()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.PanelPrimaRigaNovo3V = New System.Windows.Forms.Panel()
        Me.NUDprimaRigaNovo3V = New System.Windows.Forms.NumericUpDown()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.CBimprimirNovo3V = New System.Windows.Forms.CheckBox()
        Me.PanelVolanteNovo3V = New System.Windows.Forms.Panel()
        Me.PbTeimosinhaNovo3V = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PbLinhaNomeArquivoNovo3V = New System.Windows.Forms.PictureBox()
        Me.PbTraColonneNovo3V = New System.Windows.Forms.PictureBox()
        Me.PbPrimaColonnaNovo3V = New System.Windows.Forms.PictureBox()
        Me.PbTraRigheNovo3V = New System.Windows.Forms.PictureBox()
        Me.PbPrimaRigaNovo3V = New System.Windows.Forms.PictureBox()
        Me.PbSecondoGruppoNovo3V = New System.Windows.Forms.PictureBox()
        Me.PbTerzoGruppoNovo3V = New System.Windows.Forms.PictureBox()
        Me.PbNumeriNovo3V = New System.Windows.Forms.PictureBox()
        Me.PbCotasBolaoNovo3V = New System.Windows.Forms.PictureBox()
        Me.PrintDocumentSistema = New System.Drawing.Printing.PrintDocument()
        Me.PrintDocumentTest = New System.Drawing.Printing.PrintDocument()
        Me.PrintPreviewDialogFechamento = New System.Windows.Forms.PrintPreviewDialog()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        LabelScrittaNomeJogoBolao = New System.Windows.Forms.Label()
        CType(Me.NUDlinhaNomeArquivoVirada, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NUDlinhaNomeArquivoBolao, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuP.SuspendLayout()
        Me.GroupBoxAdjustarMedidas.SuspendLayout()
        Me.TabControlVolantes.SuspendLayout()
        Me.TabPageV3.SuspendLayout()
        Me.PanelNomeArquivoOld.SuspendLayout()
        CType(Me.NUDlinhaNomeArquivoOld, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.PanelRBteimosinhaOld.SuspendLayout()
        Me.PanelVolanteAtual.SuspendLayout()
        CType(Me.PbPrimaColonnaOld, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PbTraColonneOld, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PbLinhaNomeArquivoOld, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PbTeimosinhaOld, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PbTraRigheOld, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PbPrimaRigaOld, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PbSecondoGruppoOld, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PbTerzoGruppoOld, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PbNumeriOld, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelPrimaRigaOld.SuspendLayout()
        CType(Me.NUDprimaRigaOld, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelNumeriOld.SuspendLayout()
        CType(Me.NUDnumeriOld, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelSecondoGruppoOld.SuspendLayout()
        CType(Me.NUDsecondoGruppoOld, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelTraColonneOld.SuspendLayout()
        CType(Me.NUDtraColonneOld, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelTerzoGruppoOld.SuspendLayout()
        CType(Me.NUDterzoGruppoOld, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelPrimaColonnaOld.SuspendLayout()
        CType(Me.NUDprimaColonnaOld, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelTeimosinhaOld.SuspendLayout()
        CType(Me.NUDteimosinhaOld, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelTraRigheOld.SuspendLayout()
        CType(Me.NUDtraRigheOld, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageV2.SuspendLayout()
        Me.PanelNomeArquivoBolao.SuspendLayout()
        Me.GroupBoxCotas.SuspendLayout()
        Me.PanelCotas.SuspendLayout()
        CType(Me.NUDcotas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.PanelRBteimosinhaBolao.SuspendLayout()
        Me.PanelTeimosinhaBolao.SuspendLayout()
        CType(Me.NUDteimosinhaBolao, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelNumeriBolao.SuspendLayout()
        CType(Me.NUDnumeriBolao, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelTraColonneBoalo.SuspendLayout()
        CType(Me.NUDtraColonneBolao, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelPrimaColonnaBolao.SuspendLayout()
        CType(Me.NUDprimaColonnaBolao, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelTraRigheBolao.SuspendLayout()
        CType(Me.NUDtraRigheBolao, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelCotasBolao.SuspendLayout()
        CType(Me.NUDcotasBolao, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelSecondoGruppoBolao.SuspendLayout()
        CType(Me.NUDsecondoGruppoBolao, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelPrimaRigaBolao.SuspendLayout()
        CType(Me.NUDprimaRigaBolao, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelVolanteBolao.SuspendLayout()
        CType(Me.PbLinhaNomeArquivoBolao, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PbTraColonneBolao, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PbPrimaColonnaBolao, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PbTeimosinhaBolao, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PbTraRigheBolao, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PbPrimaRigaBolao, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PbSecondoGruppoBolao, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PbNumeriBolao, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PbCotasBolao, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageVirada.SuspendLayout()
        Me.PanelNomeArquivoVirada.SuspendLayout()
        Me.PanelCotasBolaoVirada.SuspendLayout()
        CType(Me.NUDcotasBolaoVirada, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxCotasVirada.SuspendLayout()
        Me.PanelCotasVirada.SuspendLayout()
        CType(Me.NUDcotasVirada, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelNumeriVirada.SuspendLayout()
        CType(Me.NUDnumeriVirada, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelTraColonneVirada.SuspendLayout()
        CType(Me.NUDtraColonneVirada, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelPrimaColonnaVirada.SuspendLayout()
        CType(Me.NUDprimaColonnaVirada, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelTraRigheVirada.SuspendLayout()
        CType(Me.NUDtraRigheVirada, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelTerzoGruppoVirada.SuspendLayout()
        CType(Me.NUDterzoGruppoVirada, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelSecondoGruppoVirada.SuspendLayout()
        CType(Me.NUDsecondoGruppoVirada, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelPrimaRigaVirada.SuspendLayout()
        CType(Me.NUDprimaRigaVirada, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelVolanteVirada.SuspendLayout()
        CType(Me.PbLinhaNomeArquivoVirada, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PbTraColonneVirada, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PbPrimaColonnaVirada, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PbTraRigheVirada, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PbPrimaRigaVirada, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PbSecondoGruppoVirada, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PbTerzoGruppoVirada2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PbNumeriVirada, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PbCotasBolaoVirada, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageNovo3V.SuspendLayout()
        Me.PanelTeimosinhaNovo3V.SuspendLayout()
        CType(Me.NUDteimosinhaNovo3V, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxTeimosinhaNovo3V.SuspendLayout()
        Me.PanelRBteimosinhaNovo3V.SuspendLayout()
        Me.PanelNomeArquivoNovo3V.SuspendLayout()
        CType(Me.NUDlinhaNomeArquivoNovo3V, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBoxCotasNovo3V.SuspendLayout()
        Me.PanelCotasNovo3V.SuspendLayout()
        CType(Me.NUDcotasNovo3V, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelCotasBolaoNovo3V.SuspendLayout()
        CType(Me.NUDcotasBolaoNovo3V, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelNumeriNovo3V.SuspendLayout()
        CType(Me.NUDnumeriNovo3V, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelTraColonneNovo3V.SuspendLayout()
        CType(Me.NUDtraColonneNovo3V, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelPrimaColonnaNovo3V.SuspendLayout()
        CType(Me.NUDprimaColonnaNovo3V, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelTraRigheNovo3V.SuspendLayout()
        CType(Me.NUDtraRigheNovo3V, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelTerzoGruppoNovo3V.SuspendLayout()
        CType(Me.NUDterzoGruppoNovo3V, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelSecondoGruppoNovo3V.SuspendLayout()
        CType(Me.NUDsecondoGruppoNovo3V, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelPrimaRigaNovo3V.SuspendLayout()
        CType(Me.NUDprimaRigaNovo3V, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelVolanteNovo3V.SuspendLayout()
        CType(Me.PbTeimosinhaNovo3V, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PbLinhaNomeArquivoNovo3V, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PbTraColonneNovo3V, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PbPrimaColonnaNovo3V, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PbTraRigheNovo3V, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PbPrimaRigaNovo3V, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PbSecondoGruppoNovo3V, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PbTerzoGruppoNovo3V, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PbNumeriNovo3V, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PbCotasBolaoNovo3V, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabelScrittaNomeJogoBolao
        '
        LabelScrittaNomeJogoBolao.AutoSize = True
        LabelScrittaNomeJogoBolao.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        LabelScrittaNomeJogoBolao.Location = New System.Drawing.Point(53, 389)
        LabelScrittaNomeJogoBolao.Name = "LabelScrittaNomeJogoBolao"
        LabelScrittaNomeJogoBolao.Size = New System.Drawing.Size(140, 13)
        LabelScrittaNomeJogoBolao.TabIndex = 46
        LabelScrittaNomeJogoBolao.Text = "Nome do Arquivo - XXX"
        '
        'NUDlinhaNomeArquivoVirada
        '
        Me.NUDlinhaNomeArquivoVirada.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUDlinhaNomeArquivoVirada.Location = New System.Drawing.Point(9, 3)
        Me.NUDlinhaNomeArquivoVirada.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NUDlinhaNomeArquivoVirada.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUDlinhaNomeArquivoVirada.Name = "NUDlinhaNomeArquivoVirada"
        Me.NUDlinhaNomeArquivoVirada.Size = New System.Drawing.Size(106, 23)
        Me.NUDlinhaNomeArquivoVirada.TabIndex = 3
        Me.NUDlinhaNomeArquivoVirada.Value = New Decimal(New Integer() {680, 0, 0, 0})
        '
        'CbImprimirNumApostasVirada
        '
        Me.CbImprimirNumApostasVirada.AutoSize = True
        Me.CbImprimirNumApostasVirada.Checked = True
        Me.CbImprimirNumApostasVirada.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CbImprimirNumApostasVirada.Location = New System.Drawing.Point(551, 414)
        Me.CbImprimirNumApostasVirada.Name = "CbImprimirNumApostasVirada"
        Me.CbImprimirNumApostasVirada.Size = New System.Drawing.Size(204, 17)
        Me.CbImprimirNumApostasVirada.TabIndex = 2
        Me.CbImprimirNumApostasVirada.Text = "Imprimir os números das combinações"
        Me.CbImprimirNumApostasVirada.UseVisualStyleBackColor = True
        '
        'CbImprimirNumVolanteVirada
        '
        Me.CbImprimirNumVolanteVirada.AutoSize = True
        Me.CbImprimirNumVolanteVirada.Checked = True
        Me.CbImprimirNumVolanteVirada.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CbImprimirNumVolanteVirada.Location = New System.Drawing.Point(551, 391)
        Me.CbImprimirNumVolanteVirada.Name = "CbImprimirNumVolanteVirada"
        Me.CbImprimirNumVolanteVirada.Size = New System.Drawing.Size(161, 17)
        Me.CbImprimirNumVolanteVirada.TabIndex = 1
        Me.CbImprimirNumVolanteVirada.Text = "Imprimir o número do volante"
        Me.CbImprimirNumVolanteVirada.UseVisualStyleBackColor = True
        '
        'CbImprimirNomeJogoVirada
        '
        Me.CbImprimirNomeJogoVirada.AutoSize = True
        Me.CbImprimirNomeJogoVirada.Checked = True
        Me.CbImprimirNomeJogoVirada.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CbImprimirNomeJogoVirada.Location = New System.Drawing.Point(552, 368)
        Me.CbImprimirNomeJogoVirada.Name = "CbImprimirNomeJogoVirada"
        Me.CbImprimirNomeJogoVirada.Size = New System.Drawing.Size(137, 17)
        Me.CbImprimirNomeJogoVirada.TabIndex = 0
        Me.CbImprimirNomeJogoVirada.Text = "Imprimir o nome do jogo"
        Me.CbImprimirNomeJogoVirada.UseVisualStyleBackColor = True
        '
        'NUDlinhaNomeArquivoBolao
        '
        Me.NUDlinhaNomeArquivoBolao.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUDlinhaNomeArquivoBolao.Location = New System.Drawing.Point(3, 5)
        Me.NUDlinhaNomeArquivoBolao.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NUDlinhaNomeArquivoBolao.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUDlinhaNomeArquivoBolao.Name = "NUDlinhaNomeArquivoBolao"
        Me.NUDlinhaNomeArquivoBolao.Size = New System.Drawing.Size(106, 23)
        Me.NUDlinhaNomeArquivoBolao.TabIndex = 3
        Me.NUDlinhaNomeArquivoBolao.Value = New Decimal(New Integer() {500, 0, 0, 0})
        '
        'CbImprimirNumApostasBolao
        '
        Me.CbImprimirNumApostasBolao.AutoSize = True
        Me.CbImprimirNumApostasBolao.Checked = True
        Me.CbImprimirNumApostasBolao.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CbImprimirNumApostasBolao.Location = New System.Drawing.Point(532, 425)
        Me.CbImprimirNumApostasBolao.Name = "CbImprimirNumApostasBolao"
        Me.CbImprimirNumApostasBolao.Size = New System.Drawing.Size(204, 17)
        Me.CbImprimirNumApostasBolao.TabIndex = 2
        Me.CbImprimirNumApostasBolao.Text = "Imprimir os números das combinações"
        Me.CbImprimirNumApostasBolao.UseVisualStyleBackColor = True
        '
        'CbImprimirNumVolanteBolao
        '
        Me.CbImprimirNumVolanteBolao.AutoSize = True
        Me.CbImprimirNumVolanteBolao.Checked = True
        Me.CbImprimirNumVolanteBolao.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CbImprimirNumVolanteBolao.Location = New System.Drawing.Point(533, 402)
        Me.CbImprimirNumVolanteBolao.Name = "CbImprimirNumVolanteBolao"
        Me.CbImprimirNumVolanteBolao.Size = New System.Drawing.Size(161, 17)
        Me.CbImprimirNumVolanteBolao.TabIndex = 1
        Me.CbImprimirNumVolanteBolao.Text = "Imprimir o número do volante"
        Me.CbImprimirNumVolanteBolao.UseVisualStyleBackColor = True
        '
        'CbImprimirNomeJogoBolao
        '
        Me.CbImprimirNomeJogoBolao.AutoSize = True
        Me.CbImprimirNomeJogoBolao.Checked = True
        Me.CbImprimirNomeJogoBolao.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CbImprimirNomeJogoBolao.Location = New System.Drawing.Point(533, 379)
        Me.CbImprimirNomeJogoBolao.Name = "CbImprimirNomeJogoBolao"
        Me.CbImprimirNomeJogoBolao.Size = New System.Drawing.Size(137, 17)
        Me.CbImprimirNomeJogoBolao.TabIndex = 0
        Me.CbImprimirNomeJogoBolao.Text = "Imprimir o nome do jogo"
        Me.CbImprimirNomeJogoBolao.UseVisualStyleBackColor = True
        '
        'MenuP
        '
        Me.MenuP.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuP_Salva, Me.MenuP_Imprimir})
        Me.MenuP.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.MenuP.Location = New System.Drawing.Point(0, 0)
        Me.MenuP.Name = "MenuP"
        Me.MenuP.Size = New System.Drawing.Size(848, 24)
        Me.MenuP.TabIndex = 3
        Me.MenuP.Text = "MenuStrip1"
        '
        'MenuP_Salva
        '
        Me.MenuP_Salva.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuP_Salva_Salva})
        Me.MenuP_Salva.Name = "MenuP_Salva"
        Me.MenuP_Salva.Size = New System.Drawing.Size(98, 20)
        Me.MenuP_Salva.Text = "Salvar medidas"
        '
        'MenuP_Salva_Salva
        '
        Me.MenuP_Salva_Salva.Name = "MenuP_Salva_Salva"
        Me.MenuP_Salva_Salva.Size = New System.Drawing.Size(105, 22)
        Me.MenuP_Salva_Salva.Text = "Salvar"
        '
        'MenuP_Imprimir
        '
        Me.MenuP_Imprimir.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuP_Imprimir_Proprieta, Me.MenuP_Imprimir_Test})
        Me.MenuP_Imprimir.Name = "MenuP_Imprimir"
        Me.MenuP_Imprimir.Size = New System.Drawing.Size(65, 20)
        Me.MenuP_Imprimir.Text = "Imprimir"
        '
        'MenuP_Imprimir_Proprieta
        '
        Me.MenuP_Imprimir_Proprieta.Name = "MenuP_Imprimir_Proprieta"
        Me.MenuP_Imprimir_Proprieta.Size = New System.Drawing.Size(206, 22)
        Me.MenuP_Imprimir_Proprieta.Text = "Imprimir fechamento"
        '
        'MenuP_Imprimir_Test
        '
        Me.MenuP_Imprimir_Test.Name = "MenuP_Imprimir_Test"
        Me.MenuP_Imprimir_Test.Size = New System.Drawing.Size(206, 22)
        Me.MenuP_Imprimir_Test.Text = "Imprimir volante de teste"
        '
        'GroupBoxAdjustarMedidas
        '
        Me.GroupBoxAdjustarMedidas.Controls.Add(Me.ButtonFechar)
        Me.GroupBoxAdjustarMedidas.Controls.Add(Me.CbPreView)
        Me.GroupBoxAdjustarMedidas.Controls.Add(Me.TabControlVolantes)
        Me.GroupBoxAdjustarMedidas.Location = New System.Drawing.Point(12, 27)
        Me.GroupBoxAdjustarMedidas.Name = "GroupBoxAdjustarMedidas"
        Me.GroupBoxAdjustarMedidas.Size = New System.Drawing.Size(824, 532)
        Me.GroupBoxAdjustarMedidas.TabIndex = 8
        Me.GroupBoxAdjustarMedidas.TabStop = False
        Me.GroupBoxAdjustarMedidas.Text = "Ajustar medidas do volante"
        '
        'ButtonFechar
        '
        Me.ButtonFechar.Location = New System.Drawing.Point(731, 19)
        Me.ButtonFechar.Name = "ButtonFechar"
        Me.ButtonFechar.Size = New System.Drawing.Size(75, 23)
        Me.ButtonFechar.TabIndex = 5
        Me.ButtonFechar.Text = "Fechar"
        Me.ButtonFechar.UseVisualStyleBackColor = True
        '
        'CbPreView
        '
        Me.CbPreView.AutoSize = True
        Me.CbPreView.Location = New System.Drawing.Point(520, 19)
        Me.CbPreView.Name = "CbPreView"
        Me.CbPreView.Size = New System.Drawing.Size(67, 17)
        Me.CbPreView.TabIndex = 41
        Me.CbPreView.Text = "Pre view"
        Me.CbPreView.UseVisualStyleBackColor = True
        Me.CbPreView.Visible = False
        '
        'TabControlVolantes
        '
        Me.TabControlVolantes.Controls.Add(Me.TabPageV3)
        Me.TabControlVolantes.Controls.Add(Me.TabPageV2)
        Me.TabControlVolantes.Controls.Add(Me.TabPageVirada)
        Me.TabControlVolantes.Controls.Add(Me.TabPageNovo3V)
        Me.TabControlVolantes.Location = New System.Drawing.Point(16, 32)
        Me.TabControlVolantes.Name = "TabControlVolantes"
        Me.TabControlVolantes.SelectedIndex = 0
        Me.TabControlVolantes.Size = New System.Drawing.Size(794, 485)
        Me.TabControlVolantes.TabIndex = 39
        '
        'TabPageV3
        '
        Me.TabPageV3.Controls.Add(Me.CbImprimirNumApostasOld)
        Me.TabPageV3.Controls.Add(Me.CbImprimirNumVolanteOld)
        Me.TabPageV3.Controls.Add(Me.CbImprimirNomeJogoOld)
        Me.TabPageV3.Controls.Add(Me.LabelNomeArquivoOld)
        Me.TabPageV3.Controls.Add(Me.PanelNomeArquivoOld)
        Me.TabPageV3.Controls.Add(Me.CBimprimirOld)
        Me.TabPageV3.Controls.Add(Me.GroupBox1)
        Me.TabPageV3.Controls.Add(Me.PanelVolanteAtual)
        Me.TabPageV3.Controls.Add(Me.PanelPrimaRigaOld)
        Me.TabPageV3.Controls.Add(Me.PanelNumeriOld)
        Me.TabPageV3.Controls.Add(Me.PanelSecondoGruppoOld)
        Me.TabPageV3.Controls.Add(Me.PanelTraColonneOld)
        Me.TabPageV3.Controls.Add(Me.PanelTerzoGruppoOld)
        Me.TabPageV3.Controls.Add(Me.PanelPrimaColonnaOld)
        Me.TabPageV3.Controls.Add(Me.PanelTeimosinhaOld)
        Me.TabPageV3.Controls.Add(Me.PanelTraRigheOld)
        Me.TabPageV3.Location = New System.Drawing.Point(4, 22)
        Me.TabPageV3.Name = "TabPageV3"
        Me.TabPageV3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageV3.Size = New System.Drawing.Size(786, 459)
        Me.TabPageV3.TabIndex = 0
        Me.TabPageV3.Text = "Antigo com 3 apostas"
        Me.TabPageV3.UseVisualStyleBackColor = True
        '
        'CbImprimirNumApostasOld
        '
        Me.CbImprimirNumApostasOld.AutoSize = True
        Me.CbImprimirNumApostasOld.Checked = True
        Me.CbImprimirNumApostasOld.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CbImprimirNumApostasOld.Location = New System.Drawing.Point(544, 408)
        Me.CbImprimirNumApostasOld.Name = "CbImprimirNumApostasOld"
        Me.CbImprimirNumApostasOld.Size = New System.Drawing.Size(204, 17)
        Me.CbImprimirNumApostasOld.TabIndex = 2
        Me.CbImprimirNumApostasOld.Text = "Imprimir os números das combinações"
        Me.CbImprimirNumApostasOld.UseVisualStyleBackColor = True
        '
        'CbImprimirNumVolanteOld
        '
        Me.CbImprimirNumVolanteOld.AutoSize = True
        Me.CbImprimirNumVolanteOld.Checked = True
        Me.CbImprimirNumVolanteOld.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CbImprimirNumVolanteOld.Location = New System.Drawing.Point(544, 385)
        Me.CbImprimirNumVolanteOld.Name = "CbImprimirNumVolanteOld"
        Me.CbImprimirNumVolanteOld.Size = New System.Drawing.Size(161, 17)
        Me.CbImprimirNumVolanteOld.TabIndex = 1
        Me.CbImprimirNumVolanteOld.Text = "Imprimir o número do volante"
        Me.CbImprimirNumVolanteOld.UseVisualStyleBackColor = True
        '
        'CbImprimirNomeJogoOld
        '
        Me.CbImprimirNomeJogoOld.AutoSize = True
        Me.CbImprimirNomeJogoOld.Checked = True
        Me.CbImprimirNomeJogoOld.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CbImprimirNomeJogoOld.Location = New System.Drawing.Point(544, 362)
        Me.CbImprimirNomeJogoOld.Name = "CbImprimirNomeJogoOld"
        Me.CbImprimirNomeJogoOld.Size = New System.Drawing.Size(137, 17)
        Me.CbImprimirNomeJogoOld.TabIndex = 0
        Me.CbImprimirNomeJogoOld.Text = "Imprimir o nome do jogo"
        Me.CbImprimirNomeJogoOld.UseVisualStyleBackColor = True
        '
        'LabelNomeArquivoOld
        '
        Me.LabelNomeArquivoOld.AutoSize = True
        Me.LabelNomeArquivoOld.Location = New System.Drawing.Point(541, 308)
        Me.LabelNomeArquivoOld.Name = "LabelNomeArquivoOld"
        Me.LabelNomeArquivoOld.Size = New System.Drawing.Size(146, 13)
        Me.LabelNomeArquivoOld.TabIndex = 58
        Me.LabelNomeArquivoOld.Text = "Distância linha nome do jogo "
        '
        'PanelNomeArquivoOld
        '
        Me.PanelNomeArquivoOld.Controls.Add(Me.NUDlinhaNomeArquivoOld)
        Me.PanelNomeArquivoOld.Location = New System.Drawing.Point(540, 324)
        Me.PanelNomeArquivoOld.Name = "PanelNomeArquivoOld"
        Me.PanelNomeArquivoOld.Size = New System.Drawing.Size(115, 32)
        Me.PanelNomeArquivoOld.TabIndex = 57
        '
        'NUDlinhaNomeArquivoOld
        '
        Me.NUDlinhaNomeArquivoOld.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUDlinhaNomeArquivoOld.Location = New System.Drawing.Point(4, 2)
        Me.NUDlinhaNomeArquivoOld.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NUDlinhaNomeArquivoOld.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUDlinhaNomeArquivoOld.Name = "NUDlinhaNomeArquivoOld"
        Me.NUDlinhaNomeArquivoOld.Size = New System.Drawing.Size(106, 23)
        Me.NUDlinhaNomeArquivoOld.TabIndex = 3
        Me.NUDlinhaNomeArquivoOld.Value = New Decimal(New Integer() {500, 0, 0, 0})
        '
        'CBimprimirOld
        '
        Me.CBimprimirOld.AutoSize = True
        Me.CBimprimirOld.Checked = True
        Me.CBimprimirOld.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CBimprimirOld.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBimprimirOld.ForeColor = System.Drawing.Color.Blue
        Me.CBimprimirOld.Location = New System.Drawing.Point(434, 8)
        Me.CBimprimirOld.Name = "CBimprimirOld"
        Me.CBimprimirOld.Size = New System.Drawing.Size(163, 17)
        Me.CBimprimirOld.TabIndex = 45
        Me.CBimprimirOld.Text = "Imprimir neste tipo de volante"
        Me.CBimprimirOld.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.PanelRBteimosinhaOld)
        Me.GroupBox1.Controls.Add(Me.CBattivaTeimosinhaOld)
        Me.GroupBox1.Location = New System.Drawing.Point(538, 38)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(149, 154)
        Me.GroupBox1.TabIndex = 4
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Teimosinha"
        '
        'PanelRBteimosinhaOld
        '
        Me.PanelRBteimosinhaOld.Controls.Add(Me.RB4concursosOld)
        Me.PanelRBteimosinhaOld.Controls.Add(Me.RB8concursosOld)
        Me.PanelRBteimosinhaOld.Controls.Add(Me.RB2ConcursosOld)
        Me.PanelRBteimosinhaOld.Location = New System.Drawing.Point(6, 55)
        Me.PanelRBteimosinhaOld.Name = "PanelRBteimosinhaOld"
        Me.PanelRBteimosinhaOld.Size = New System.Drawing.Size(128, 84)
        Me.PanelRBteimosinhaOld.TabIndex = 4
        '
        'RB4concursosOld
        '
        Me.RB4concursosOld.AutoSize = True
        Me.RB4concursosOld.Location = New System.Drawing.Point(17, 30)
        Me.RB4concursosOld.Name = "RB4concursosOld"
        Me.RB4concursosOld.Size = New System.Drawing.Size(83, 17)
        Me.RB4concursosOld.TabIndex = 2
        Me.RB4concursosOld.TabStop = True
        Me.RB4concursosOld.Text = "4 concursos"
        Me.RB4concursosOld.UseVisualStyleBackColor = True
        '
        'RB8concursosOld
        '
        Me.RB8concursosOld.AutoSize = True
        Me.RB8concursosOld.Location = New System.Drawing.Point(17, 54)
        Me.RB8concursosOld.Name = "RB8concursosOld"
        Me.RB8concursosOld.Size = New System.Drawing.Size(83, 17)
        Me.RB8concursosOld.TabIndex = 3
        Me.RB8concursosOld.TabStop = True
        Me.RB8concursosOld.Text = "8 concursos"
        Me.RB8concursosOld.UseVisualStyleBackColor = True
        '
        'RB2ConcursosOld
        '
        Me.RB2ConcursosOld.AutoSize = True
        Me.RB2ConcursosOld.Location = New System.Drawing.Point(17, 6)
        Me.RB2ConcursosOld.Name = "RB2ConcursosOld"
        Me.RB2ConcursosOld.Size = New System.Drawing.Size(83, 17)
        Me.RB2ConcursosOld.TabIndex = 1
        Me.RB2ConcursosOld.TabStop = True
        Me.RB2ConcursosOld.Text = "2 concursos"
        Me.RB2ConcursosOld.UseVisualStyleBackColor = True
        '
        'CBattivaTeimosinhaOld
        '
        Me.CBattivaTeimosinhaOld.AutoSize = True
        Me.CBattivaTeimosinhaOld.Location = New System.Drawing.Point(16, 19)
        Me.CBattivaTeimosinhaOld.Name = "CBattivaTeimosinhaOld"
        Me.CBattivaTeimosinhaOld.Size = New System.Drawing.Size(53, 17)
        Me.CBattivaTeimosinhaOld.TabIndex = 0
        Me.CBattivaTeimosinhaOld.Text = "Ativar"
        Me.CBattivaTeimosinhaOld.UseVisualStyleBackColor = True
        '
        'PanelVolanteAtual
        '
        Me.PanelVolanteAtual.BackgroundImage = My.Resources.Resources.VMegasena
        Me.PanelVolanteAtual.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PanelVolanteAtual.Controls.Add(Me.LabelScrittaNomeJogoOld)
        Me.PanelVolanteAtual.Controls.Add(Me.PbPrimaColonnaOld)
        Me.PanelVolanteAtual.Controls.Add(Me.PbTraColonneOld)
        Me.PanelVolanteAtual.Controls.Add(Me.PbLinhaNomeArquivoOld)
        Me.PanelVolanteAtual.Controls.Add(Me.PbTeimosinhaOld)
        Me.PanelVolanteAtual.Controls.Add(Me.PbTraRigheOld)
        Me.PanelVolanteAtual.Controls.Add(Me.PbPrimaRigaOld)
        Me.PanelVolanteAtual.Controls.Add(Me.PbSecondoGruppoOld)
        Me.PanelVolanteAtual.Controls.Add(Me.PbTerzoGruppoOld)
        Me.PanelVolanteAtual.Controls.Add(Me.PbNumeriOld)
        Me.PanelVolanteAtual.Location = New System.Drawing.Point(6, 8)
        Me.PanelVolanteAtual.Name = "PanelVolanteAtual"
        Me.PanelVolanteAtual.Size = New System.Drawing.Size(285, 445)
        Me.PanelVolanteAtual.TabIndex = 2
        '
        'LabelScrittaNomeJogoOld
        '
        Me.LabelScrittaNomeJogoOld.AutoSize = True
        Me.LabelScrittaNomeJogoOld.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelScrittaNomeJogoOld.Location = New System.Drawing.Point(54, 391)
        Me.LabelScrittaNomeJogoOld.Name = "LabelScrittaNomeJogoOld"
        Me.LabelScrittaNomeJogoOld.Size = New System.Drawing.Size(140, 13)
        Me.LabelScrittaNomeJogoOld.TabIndex = 42
        Me.LabelScrittaNomeJogoOld.Text = "Nome do Arquivo - XXX"
        '
        'PbPrimaColonnaOld
        '
        Me.PbPrimaColonnaOld.BackColor = System.Drawing.Color.Transparent
        Me.PbPrimaColonnaOld.Image = My.Resources.Resources.VolPrimaLineaOld
        Me.PbPrimaColonnaOld.Location = New System.Drawing.Point(11, 45)
        Me.PbPrimaColonnaOld.Name = "PbPrimaColonnaOld"
        Me.PbPrimaColonnaOld.Size = New System.Drawing.Size(53, 31)
        Me.PbPrimaColonnaOld.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PbPrimaColonnaOld.TabIndex = 1
        Me.PbPrimaColonnaOld.TabStop = False
        Me.PbPrimaColonnaOld.Visible = False
        '
        'PbTraColonneOld
        '
        Me.PbTraColonneOld.BackColor = System.Drawing.Color.Transparent
        Me.PbTraColonneOld.Image = My.Resources.Resources.VolTraLineeOld
        Me.PbTraColonneOld.Location = New System.Drawing.Point(54, 45)
        Me.PbTraColonneOld.Name = "PbTraColonneOld"
        Me.PbTraColonneOld.Size = New System.Drawing.Size(30, 32)
        Me.PbTraColonneOld.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PbTraColonneOld.TabIndex = 4
        Me.PbTraColonneOld.TabStop = False
        Me.PbTraColonneOld.Visible = False
        '
        'PbLinhaNomeArquivoOld
        '
        Me.PbLinhaNomeArquivoOld.BackColor = System.Drawing.Color.Transparent
        Me.PbLinhaNomeArquivoOld.Image = My.Resources.Resources.VolLinhaNomeArquivo
        Me.PbLinhaNomeArquivoOld.Location = New System.Drawing.Point(4, 7)
        Me.PbLinhaNomeArquivoOld.Name = "PbLinhaNomeArquivoOld"
        Me.PbLinhaNomeArquivoOld.Size = New System.Drawing.Size(44, 397)
        Me.PbLinhaNomeArquivoOld.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PbLinhaNomeArquivoOld.TabIndex = 23
        Me.PbLinhaNomeArquivoOld.TabStop = False
        Me.PbLinhaNomeArquivoOld.Visible = False
        '
        'PbTeimosinhaOld
        '
        Me.PbTeimosinhaOld.BackColor = System.Drawing.Color.Transparent
        Me.PbTeimosinhaOld.Image = My.Resources.Resources.VolTeimosinhaOld
        Me.PbTeimosinhaOld.Location = New System.Drawing.Point(147, 6)
        Me.PbTeimosinhaOld.Name = "PbTeimosinhaOld"
        Me.PbTeimosinhaOld.Size = New System.Drawing.Size(33, 364)
        Me.PbTeimosinhaOld.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PbTeimosinhaOld.TabIndex = 19
        Me.PbTeimosinhaOld.TabStop = False
        Me.PbTeimosinhaOld.Visible = False
        '
        'PbTraRigheOld
        '
        Me.PbTraRigheOld.BackColor = System.Drawing.Color.Transparent
        Me.PbTraRigheOld.Image = My.Resources.Resources.VolTraColonneOld
        Me.PbTraRigheOld.Location = New System.Drawing.Point(246, 73)
        Me.PbTraRigheOld.Name = "PbTraRigheOld"
        Me.PbTraRigheOld.Size = New System.Drawing.Size(33, 20)
        Me.PbTraRigheOld.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PbTraRigheOld.TabIndex = 2
        Me.PbTraRigheOld.TabStop = False
        Me.PbTraRigheOld.Visible = False
        '
        'PbPrimaRigaOld
        '
        Me.PbPrimaRigaOld.BackColor = System.Drawing.Color.Transparent
        Me.PbPrimaRigaOld.Image = My.Resources.Resources.VolPrimoGruppoOld
        Me.PbPrimaRigaOld.Location = New System.Drawing.Point(247, 6)
        Me.PbPrimaRigaOld.Name = "PbPrimaRigaOld"
        Me.PbPrimaRigaOld.Size = New System.Drawing.Size(32, 77)
        Me.PbPrimaRigaOld.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PbPrimaRigaOld.TabIndex = 0
        Me.PbPrimaRigaOld.TabStop = False
        Me.PbPrimaRigaOld.Visible = False
        '
        'PbSecondoGruppoOld
        '
        Me.PbSecondoGruppoOld.BackColor = System.Drawing.Color.Transparent
        Me.PbSecondoGruppoOld.Image = My.Resources.Resources.VolSecondoGruppoOld
        Me.PbSecondoGruppoOld.Location = New System.Drawing.Point(247, 7)
        Me.PbSecondoGruppoOld.Name = "PbSecondoGruppoOld"
        Me.PbSecondoGruppoOld.Size = New System.Drawing.Size(32, 151)
        Me.PbSecondoGruppoOld.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PbSecondoGruppoOld.TabIndex = 20
        Me.PbSecondoGruppoOld.TabStop = False
        Me.PbSecondoGruppoOld.Visible = False
        '
        'PbTerzoGruppoOld
        '
        Me.PbTerzoGruppoOld.BackColor = System.Drawing.Color.Transparent
        Me.PbTerzoGruppoOld.Image = My.Resources.Resources.VolTerzoGruppoOld
        Me.PbTerzoGruppoOld.Location = New System.Drawing.Point(247, 6)
        Me.PbTerzoGruppoOld.Name = "PbTerzoGruppoOld"
        Me.PbTerzoGruppoOld.Size = New System.Drawing.Size(32, 228)
        Me.PbTerzoGruppoOld.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PbTerzoGruppoOld.TabIndex = 21
        Me.PbTerzoGruppoOld.TabStop = False
        Me.PbTerzoGruppoOld.Visible = False
        '
        'PbNumeriOld
        '
        Me.PbNumeriOld.BackColor = System.Drawing.Color.Transparent
        Me.PbNumeriOld.Image = My.Resources.Resources.VolNumeriOld
        Me.PbNumeriOld.Location = New System.Drawing.Point(246, 6)
        Me.PbNumeriOld.Name = "PbNumeriOld"
        Me.PbNumeriOld.Size = New System.Drawing.Size(33, 308)
        Me.PbNumeriOld.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PbNumeriOld.TabIndex = 22
        Me.PbNumeriOld.TabStop = False
        Me.PbNumeriOld.Visible = False
        '
        'PanelPrimaRigaOld
        '
        Me.PanelPrimaRigaOld.Controls.Add(Me.NUDprimaRigaOld)
        Me.PanelPrimaRigaOld.Controls.Add(Me.LabelPrimaColonnaOld)
        Me.PanelPrimaRigaOld.Location = New System.Drawing.Point(312, 38)
        Me.PanelPrimaRigaOld.Name = "PanelPrimaRigaOld"
        Me.PanelPrimaRigaOld.Size = New System.Drawing.Size(200, 46)
        Me.PanelPrimaRigaOld.TabIndex = 6
        '
        'NUDprimaRigaOld
        '
        Me.NUDprimaRigaOld.BackColor = System.Drawing.Color.White
        Me.NUDprimaRigaOld.DecimalPlaces = 1
        Me.NUDprimaRigaOld.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUDprimaRigaOld.Increment = New Decimal(New Integer() {2, 0, 0, 65536})
        Me.NUDprimaRigaOld.Location = New System.Drawing.Point(3, 20)
        Me.NUDprimaRigaOld.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NUDprimaRigaOld.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUDprimaRigaOld.Name = "NUDprimaRigaOld"
        Me.NUDprimaRigaOld.Size = New System.Drawing.Size(106, 23)
        Me.NUDprimaRigaOld.TabIndex = 3
        Me.NUDprimaRigaOld.Value = New Decimal(New Integer() {72, 0, 0, 0})
        '
        'LabelPrimaColonnaOld
        '
        Me.LabelPrimaColonnaOld.AutoSize = True
        Me.LabelPrimaColonnaOld.Location = New System.Drawing.Point(2, 4)
        Me.LabelPrimaColonnaOld.Name = "LabelPrimaColonnaOld"
        Me.LabelPrimaColonnaOld.Size = New System.Drawing.Size(178, 13)
        Me.LabelPrimaColonnaOld.TabIndex = 4
        Me.LabelPrimaColonnaOld.Text = "Distância primeiro grupo de números"
        '
        'PanelNumeriOld
        '
        Me.PanelNumeriOld.Controls.Add(Me.NUDnumeriOld)
        Me.PanelNumeriOld.Controls.Add(Me.LabelNumeriOld)
        Me.PanelNumeriOld.Location = New System.Drawing.Point(312, 354)
        Me.PanelNumeriOld.Name = "PanelNumeriOld"
        Me.PanelNumeriOld.Size = New System.Drawing.Size(200, 46)
        Me.PanelNumeriOld.TabIndex = 38
        '
        'NUDnumeriOld
        '
        Me.NUDnumeriOld.BackColor = System.Drawing.Color.White
        Me.NUDnumeriOld.DecimalPlaces = 1
        Me.NUDnumeriOld.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUDnumeriOld.Increment = New Decimal(New Integer() {2, 0, 0, 65536})
        Me.NUDnumeriOld.Location = New System.Drawing.Point(3, 20)
        Me.NUDnumeriOld.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NUDnumeriOld.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUDnumeriOld.Name = "NUDnumeriOld"
        Me.NUDnumeriOld.Size = New System.Drawing.Size(106, 23)
        Me.NUDnumeriOld.TabIndex = 3
        Me.NUDnumeriOld.Value = New Decimal(New Integer() {3600, 0, 0, 65536})
        '
        'LabelNumeriOld
        '
        Me.LabelNumeriOld.AutoSize = True
        Me.LabelNumeriOld.Location = New System.Drawing.Point(2, 5)
        Me.LabelNumeriOld.Name = "LabelNumeriOld"
        Me.LabelNumeriOld.Size = New System.Drawing.Size(157, 13)
        Me.LabelNumeriOld.TabIndex = 37
        Me.LabelNumeriOld.Text = "Distância linha números do jogo"
        '
        'PanelSecondoGruppoOld
        '
        Me.PanelSecondoGruppoOld.Controls.Add(Me.NUDsecondoGruppoOld)
        Me.PanelSecondoGruppoOld.Controls.Add(Me.LabelSecondoGruppoOld)
        Me.PanelSecondoGruppoOld.Location = New System.Drawing.Point(312, 90)
        Me.PanelSecondoGruppoOld.Name = "PanelSecondoGruppoOld"
        Me.PanelSecondoGruppoOld.Size = New System.Drawing.Size(200, 46)
        Me.PanelSecondoGruppoOld.TabIndex = 14
        '
        'NUDsecondoGruppoOld
        '
        Me.NUDsecondoGruppoOld.BackColor = System.Drawing.Color.White
        Me.NUDsecondoGruppoOld.DecimalPlaces = 1
        Me.NUDsecondoGruppoOld.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUDsecondoGruppoOld.Increment = New Decimal(New Integer() {2, 0, 0, 65536})
        Me.NUDsecondoGruppoOld.Location = New System.Drawing.Point(3, 20)
        Me.NUDsecondoGruppoOld.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NUDsecondoGruppoOld.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUDsecondoGruppoOld.Name = "NUDsecondoGruppoOld"
        Me.NUDsecondoGruppoOld.Size = New System.Drawing.Size(106, 23)
        Me.NUDsecondoGruppoOld.TabIndex = 3
        Me.NUDsecondoGruppoOld.Value = New Decimal(New Integer() {1676, 0, 0, 65536})
        '
        'LabelSecondoGruppoOld
        '
        Me.LabelSecondoGruppoOld.AutoSize = True
        Me.LabelSecondoGruppoOld.Location = New System.Drawing.Point(2, 4)
        Me.LabelSecondoGruppoOld.Name = "LabelSecondoGruppoOld"
        Me.LabelSecondoGruppoOld.Size = New System.Drawing.Size(188, 13)
        Me.LabelSecondoGruppoOld.TabIndex = 13
        Me.LabelSecondoGruppoOld.Text = "Distância segundo grupos de números"
        '
        'PanelTraColonneOld
        '
        Me.PanelTraColonneOld.Controls.Add(Me.NUDtraColonneOld)
        Me.PanelTraColonneOld.Controls.Add(Me.LabelTraRigheOld)
        Me.PanelTraColonneOld.Location = New System.Drawing.Point(312, 300)
        Me.PanelTraColonneOld.Name = "PanelTraColonneOld"
        Me.PanelTraColonneOld.Size = New System.Drawing.Size(200, 46)
        Me.PanelTraColonneOld.TabIndex = 10
        '
        'NUDtraColonneOld
        '
        Me.NUDtraColonneOld.BackColor = System.Drawing.Color.White
        Me.NUDtraColonneOld.DecimalPlaces = 1
        Me.NUDtraColonneOld.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUDtraColonneOld.Increment = New Decimal(New Integer() {2, 0, 0, 65536})
        Me.NUDtraColonneOld.Location = New System.Drawing.Point(3, 20)
        Me.NUDtraColonneOld.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NUDtraColonneOld.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUDtraColonneOld.Name = "NUDtraColonneOld"
        Me.NUDtraColonneOld.Size = New System.Drawing.Size(106, 23)
        Me.NUDtraColonneOld.TabIndex = 3
        Me.NUDtraColonneOld.Value = New Decimal(New Integer() {254, 0, 0, 65536})
        '
        'LabelTraRigheOld
        '
        Me.LabelTraRigheOld.AutoSize = True
        Me.LabelTraRigheOld.Location = New System.Drawing.Point(2, 4)
        Me.LabelTraRigheOld.Name = "LabelTraRigheOld"
        Me.LabelTraRigheOld.Size = New System.Drawing.Size(118, 13)
        Me.LabelTraRigheOld.TabIndex = 9
        Me.LabelTraRigheOld.Text = "Distância entre colunas"
        '
        'PanelTerzoGruppoOld
        '
        Me.PanelTerzoGruppoOld.Controls.Add(Me.NUDterzoGruppoOld)
        Me.PanelTerzoGruppoOld.Controls.Add(Me.LabelTerzoGruppoOld)
        Me.PanelTerzoGruppoOld.Location = New System.Drawing.Point(312, 143)
        Me.PanelTerzoGruppoOld.Name = "PanelTerzoGruppoOld"
        Me.PanelTerzoGruppoOld.Size = New System.Drawing.Size(200, 46)
        Me.PanelTerzoGruppoOld.TabIndex = 36
        '
        'NUDterzoGruppoOld
        '
        Me.NUDterzoGruppoOld.BackColor = System.Drawing.Color.White
        Me.NUDterzoGruppoOld.DecimalPlaces = 1
        Me.NUDterzoGruppoOld.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUDterzoGruppoOld.Increment = New Decimal(New Integer() {2, 0, 0, 65536})
        Me.NUDterzoGruppoOld.Location = New System.Drawing.Point(3, 20)
        Me.NUDterzoGruppoOld.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NUDterzoGruppoOld.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUDterzoGruppoOld.Name = "NUDterzoGruppoOld"
        Me.NUDterzoGruppoOld.Size = New System.Drawing.Size(106, 23)
        Me.NUDterzoGruppoOld.TabIndex = 3
        Me.NUDterzoGruppoOld.Value = New Decimal(New Integer() {2618, 0, 0, 65536})
        '
        'LabelTerzoGruppoOld
        '
        Me.LabelTerzoGruppoOld.AutoSize = True
        Me.LabelTerzoGruppoOld.Location = New System.Drawing.Point(2, 4)
        Me.LabelTerzoGruppoOld.Name = "LabelTerzoGruppoOld"
        Me.LabelTerzoGruppoOld.Size = New System.Drawing.Size(182, 13)
        Me.LabelTerzoGruppoOld.TabIndex = 35
        Me.LabelTerzoGruppoOld.Text = "Distância terceiro grupos de números"
        '
        'PanelPrimaColonnaOld
        '
        Me.PanelPrimaColonnaOld.Controls.Add(Me.NUDprimaColonnaOld)
        Me.PanelPrimaColonnaOld.Controls.Add(Me.LabelPrimaRigaOld)
        Me.PanelPrimaColonnaOld.Location = New System.Drawing.Point(312, 248)
        Me.PanelPrimaColonnaOld.Name = "PanelPrimaColonnaOld"
        Me.PanelPrimaColonnaOld.Size = New System.Drawing.Size(200, 46)
        Me.PanelPrimaColonnaOld.TabIndex = 8
        '
        'NUDprimaColonnaOld
        '
        Me.NUDprimaColonnaOld.BackColor = System.Drawing.Color.White
        Me.NUDprimaColonnaOld.DecimalPlaces = 1
        Me.NUDprimaColonnaOld.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUDprimaColonnaOld.Increment = New Decimal(New Integer() {2, 0, 0, 65536})
        Me.NUDprimaColonnaOld.Location = New System.Drawing.Point(3, 21)
        Me.NUDprimaColonnaOld.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NUDprimaColonnaOld.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUDprimaColonnaOld.Name = "NUDprimaColonnaOld"
        Me.NUDprimaColonnaOld.Size = New System.Drawing.Size(106, 23)
        Me.NUDprimaColonnaOld.TabIndex = 3
        Me.NUDprimaColonnaOld.Value = New Decimal(New Integer() {368, 0, 0, 65536})
        '
        'LabelPrimaRigaOld
        '
        Me.LabelPrimaRigaOld.AutoSize = True
        Me.LabelPrimaRigaOld.Location = New System.Drawing.Point(2, 6)
        Me.LabelPrimaRigaOld.Name = "LabelPrimaRigaOld"
        Me.LabelPrimaRigaOld.Size = New System.Drawing.Size(183, 13)
        Me.LabelPrimaRigaOld.TabIndex = 7
        Me.LabelPrimaRigaOld.Text = "Distância primeira coluna de números"
        '
        'PanelTeimosinhaOld
        '
        Me.PanelTeimosinhaOld.Controls.Add(Me.NUDteimosinhaOld)
        Me.PanelTeimosinhaOld.Controls.Add(Me.LabelTeimosinhaOld)
        Me.PanelTeimosinhaOld.Location = New System.Drawing.Point(312, 406)
        Me.PanelTeimosinhaOld.Name = "PanelTeimosinhaOld"
        Me.PanelTeimosinhaOld.Size = New System.Drawing.Size(200, 46)
        Me.PanelTeimosinhaOld.TabIndex = 18
        '
        'NUDteimosinhaOld
        '
        Me.NUDteimosinhaOld.BackColor = System.Drawing.Color.White
        Me.NUDteimosinhaOld.DecimalPlaces = 1
        Me.NUDteimosinhaOld.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUDteimosinhaOld.Increment = New Decimal(New Integer() {2, 0, 0, 65536})
        Me.NUDteimosinhaOld.Location = New System.Drawing.Point(3, 20)
        Me.NUDteimosinhaOld.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NUDteimosinhaOld.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUDteimosinhaOld.Name = "NUDteimosinhaOld"
        Me.NUDteimosinhaOld.Size = New System.Drawing.Size(106, 23)
        Me.NUDteimosinhaOld.TabIndex = 3
        Me.NUDteimosinhaOld.Value = New Decimal(New Integer() {4280, 0, 0, 65536})
        '
        'LabelTeimosinhaOld
        '
        Me.LabelTeimosinhaOld.AutoSize = True
        Me.LabelTeimosinhaOld.Location = New System.Drawing.Point(2, 4)
        Me.LabelTeimosinhaOld.Name = "LabelTeimosinhaOld"
        Me.LabelTeimosinhaOld.Size = New System.Drawing.Size(129, 13)
        Me.LabelTeimosinhaOld.TabIndex = 17
        Me.LabelTeimosinhaOld.Text = "Distância linha teimosinha"
        '
        'PanelTraRigheOld
        '
        Me.PanelTraRigheOld.Controls.Add(Me.NUDtraRigheOld)
        Me.PanelTraRigheOld.Controls.Add(Me.LabelTraColonneOld)
        Me.PanelTraRigheOld.Location = New System.Drawing.Point(312, 195)
        Me.PanelTraRigheOld.Name = "PanelTraRigheOld"
        Me.PanelTraRigheOld.Size = New System.Drawing.Size(200, 46)
        Me.PanelTraRigheOld.TabIndex = 12
        '
        'NUDtraRigheOld
        '
        Me.NUDtraRigheOld.BackColor = System.Drawing.Color.White
        Me.NUDtraRigheOld.DecimalPlaces = 1
        Me.NUDtraRigheOld.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUDtraRigheOld.Increment = New Decimal(New Integer() {2, 0, 0, 65536})
        Me.NUDtraRigheOld.Location = New System.Drawing.Point(3, 21)
        Me.NUDtraRigheOld.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NUDtraRigheOld.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUDtraRigheOld.Name = "NUDtraRigheOld"
        Me.NUDtraRigheOld.Size = New System.Drawing.Size(106, 23)
        Me.NUDtraRigheOld.TabIndex = 3
        Me.NUDtraRigheOld.Value = New Decimal(New Integer() {128, 0, 0, 65536})
        '
        'LabelTraColonneOld
        '
        Me.LabelTraColonneOld.AutoSize = True
        Me.LabelTraColonneOld.Location = New System.Drawing.Point(2, 5)
        Me.LabelTraColonneOld.Name = "LabelTraColonneOld"
        Me.LabelTraColonneOld.Size = New System.Drawing.Size(108, 13)
        Me.LabelTraColonneOld.TabIndex = 11
        Me.LabelTraColonneOld.Text = "Distância entre linhas"
        '
        'TabPageV2
        '
        Me.TabPageV2.Controls.Add(Me.CbImprimirNumApostasBolao)
        Me.TabPageV2.Controls.Add(Me.PanelNomeArquivoBolao)
        Me.TabPageV2.Controls.Add(Me.CbImprimirNomeJogoBolao)
        Me.TabPageV2.Controls.Add(Me.CbImprimirNumVolanteBolao)
        Me.TabPageV2.Controls.Add(Me.LabelNomeArquivoBolao)
        Me.TabPageV2.Controls.Add(Me.GroupBoxCotas)
        Me.TabPageV2.Controls.Add(Me.CBimprimirBolao)
        Me.TabPageV2.Controls.Add(Me.GroupBox2)
        Me.TabPageV2.Controls.Add(Me.PanelTeimosinhaBolao)
        Me.TabPageV2.Controls.Add(Me.PanelNumeriBolao)
        Me.TabPageV2.Controls.Add(Me.PanelTraColonneBoalo)
        Me.TabPageV2.Controls.Add(Me.PanelPrimaColonnaBolao)
        Me.TabPageV2.Controls.Add(Me.PanelTraRigheBolao)
        Me.TabPageV2.Controls.Add(Me.PanelCotasBolao)
        Me.TabPageV2.Controls.Add(Me.PanelSecondoGruppoBolao)
        Me.TabPageV2.Controls.Add(Me.PanelPrimaRigaBolao)
        Me.TabPageV2.Controls.Add(Me.PanelVolanteBolao)
        Me.TabPageV2.Location = New System.Drawing.Point(4, 22)
        Me.TabPageV2.Name = "TabPageV2"
        Me.TabPageV2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageV2.Size = New System.Drawing.Size(786, 459)
        Me.TabPageV2.TabIndex = 1
        Me.TabPageV2.Text = "Bolão com 2 apostas"
        Me.TabPageV2.UseVisualStyleBackColor = True
        '
        'PanelNomeArquivoBolao
        '
        Me.PanelNomeArquivoBolao.Controls.Add(Me.NUDlinhaNomeArquivoBolao)
        Me.PanelNomeArquivoBolao.Location = New System.Drawing.Point(530, 336)
        Me.PanelNomeArquivoBolao.Name = "PanelNomeArquivoBolao"
        Me.PanelNomeArquivoBolao.Size = New System.Drawing.Size(116, 37)
        Me.PanelNomeArquivoBolao.TabIndex = 9
        '
        'LabelNomeArquivoBolao
        '
        Me.LabelNomeArquivoBolao.AutoSize = True
        Me.LabelNomeArquivoBolao.Location = New System.Drawing.Point(530, 320)
        Me.LabelNomeArquivoBolao.Name = "LabelNomeArquivoBolao"
        Me.LabelNomeArquivoBolao.Size = New System.Drawing.Size(143, 13)
        Me.LabelNomeArquivoBolao.TabIndex = 58
        Me.LabelNomeArquivoBolao.Text = "Distância linha nome do jogo"
        '
        'GroupBoxCotas
        '
        Me.GroupBoxCotas.Controls.Add(Me.PanelCotas)
        Me.GroupBoxCotas.Controls.Add(Me.CBativarCotas)
        Me.GroupBoxCotas.Location = New System.Drawing.Point(652, 38)
        Me.GroupBoxCotas.Name = "GroupBoxCotas"
        Me.GroupBoxCotas.Size = New System.Drawing.Size(122, 138)
        Me.GroupBoxCotas.TabIndex = 45
        Me.GroupBoxCotas.TabStop = False
        Me.GroupBoxCotas.Text = "Cotas"
        '
        'PanelCotas
        '
        Me.PanelCotas.Controls.Add(Me.LabelCotas)
        Me.PanelCotas.Controls.Add(Me.NUDcotas)
        Me.PanelCotas.Enabled = False
        Me.PanelCotas.Location = New System.Drawing.Point(6, 55)
        Me.PanelCotas.Name = "PanelCotas"
        Me.PanelCotas.Size = New System.Drawing.Size(110, 65)
        Me.PanelCotas.TabIndex = 1
        '
        'LabelCotas
        '
        Me.LabelCotas.AutoSize = True
        Me.LabelCotas.Location = New System.Drawing.Point(7, 10)
        Me.LabelCotas.Name = "LabelCotas"
        Me.LabelCotas.Size = New System.Drawing.Size(93, 13)
        Me.LabelCotas.TabIndex = 1
        Me.LabelCotas.Text = "Máximo 100 cotas"
        '
        'NUDcotas
        '
        Me.NUDcotas.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUDcotas.Location = New System.Drawing.Point(6, 26)
        Me.NUDcotas.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUDcotas.Name = "NUDcotas"
        Me.NUDcotas.Size = New System.Drawing.Size(61, 23)
        Me.NUDcotas.TabIndex = 0
        Me.NUDcotas.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'CBativarCotas
        '
        Me.CBativarCotas.AutoSize = True
        Me.CBativarCotas.Location = New System.Drawing.Point(16, 20)
        Me.CBativarCotas.Name = "CBativarCotas"
        Me.CBativarCotas.Size = New System.Drawing.Size(53, 17)
        Me.CBativarCotas.TabIndex = 0
        Me.CBativarCotas.Text = "Ativar"
        Me.CBativarCotas.UseVisualStyleBackColor = True
        '
        'CBimprimirBolao
        '
        Me.CBimprimirBolao.AutoSize = True
        Me.CBimprimirBolao.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBimprimirBolao.ForeColor = System.Drawing.Color.Blue
        Me.CBimprimirBolao.Location = New System.Drawing.Point(434, 8)
        Me.CBimprimirBolao.Name = "CBimprimirBolao"
        Me.CBimprimirBolao.Size = New System.Drawing.Size(163, 17)
        Me.CBimprimirBolao.TabIndex = 44
        Me.CBimprimirBolao.Text = "Imprimir neste tipo de volante"
        Me.CBimprimirBolao.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.PanelRBteimosinhaBolao)
        Me.GroupBox2.Controls.Add(Me.CBattivaTeimosinhaBolao)
        Me.GroupBox2.Location = New System.Drawing.Point(524, 38)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(122, 138)
        Me.GroupBox2.TabIndex = 43
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Teimosinha"
        '
        'PanelRBteimosinhaBolao
        '
        Me.PanelRBteimosinhaBolao.Controls.Add(Me.RB4concursosBolao)
        Me.PanelRBteimosinhaBolao.Controls.Add(Me.RB8concursosBolao)
        Me.PanelRBteimosinhaBolao.Controls.Add(Me.RB2ConcursosBolao)
        Me.PanelRBteimosinhaBolao.Location = New System.Drawing.Point(6, 55)
        Me.PanelRBteimosinhaBolao.Name = "PanelRBteimosinhaBolao"
        Me.PanelRBteimosinhaBolao.Size = New System.Drawing.Size(100, 74)
        Me.PanelRBteimosinhaBolao.TabIndex = 4
        '
        'RB4concursosBolao
        '
        Me.RB4concursosBolao.AutoSize = True
        Me.RB4concursosBolao.Location = New System.Drawing.Point(3, 26)
        Me.RB4concursosBolao.Name = "RB4concursosBolao"
        Me.RB4concursosBolao.Size = New System.Drawing.Size(83, 17)
        Me.RB4concursosBolao.TabIndex = 2
        Me.RB4concursosBolao.TabStop = True
        Me.RB4concursosBolao.Text = "4 concursos"
        Me.RB4concursosBolao.UseVisualStyleBackColor = True
        '
        'RB8concursosBolao
        '
        Me.RB8concursosBolao.AutoSize = True
        Me.RB8concursosBolao.Location = New System.Drawing.Point(3, 50)
        Me.RB8concursosBolao.Name = "RB8concursosBolao"
        Me.RB8concursosBolao.Size = New System.Drawing.Size(83, 17)
        Me.RB8concursosBolao.TabIndex = 3
        Me.RB8concursosBolao.TabStop = True
        Me.RB8concursosBolao.Text = "8 concursos"
        Me.RB8concursosBolao.UseVisualStyleBackColor = True
        '
        'RB2ConcursosBolao
        '
        Me.RB2ConcursosBolao.AutoSize = True
        Me.RB2ConcursosBolao.Location = New System.Drawing.Point(3, 2)
        Me.RB2ConcursosBolao.Name = "RB2ConcursosBolao"
        Me.RB2ConcursosBolao.Size = New System.Drawing.Size(83, 17)
        Me.RB2ConcursosBolao.TabIndex = 1
        Me.RB2ConcursosBolao.TabStop = True
        Me.RB2ConcursosBolao.Text = "2 concursos"
        Me.RB2ConcursosBolao.UseVisualStyleBackColor = True
        '
        'CBattivaTeimosinhaBolao
        '
        Me.CBattivaTeimosinhaBolao.AutoSize = True
        Me.CBattivaTeimosinhaBolao.Location = New System.Drawing.Point(16, 19)
        Me.CBattivaTeimosinhaBolao.Name = "CBattivaTeimosinhaBolao"
        Me.CBattivaTeimosinhaBolao.Size = New System.Drawing.Size(53, 17)
        Me.CBattivaTeimosinhaBolao.TabIndex = 0
        Me.CBattivaTeimosinhaBolao.Text = "Ativar"
        Me.CBattivaTeimosinhaBolao.UseVisualStyleBackColor = True
        '
        'PanelTeimosinhaBolao
        '
        Me.PanelTeimosinhaBolao.Controls.Add(Me.NUDteimosinhaBolao)
        Me.PanelTeimosinhaBolao.Controls.Add(Me.LabelTeimosinhaBolao)
        Me.PanelTeimosinhaBolao.Location = New System.Drawing.Point(312, 350)
        Me.PanelTeimosinhaBolao.Name = "PanelTeimosinhaBolao"
        Me.PanelTeimosinhaBolao.Size = New System.Drawing.Size(200, 46)
        Me.PanelTeimosinhaBolao.TabIndex = 42
        '
        'NUDteimosinhaBolao
        '
        Me.NUDteimosinhaBolao.BackColor = System.Drawing.Color.White
        Me.NUDteimosinhaBolao.DecimalPlaces = 1
        Me.NUDteimosinhaBolao.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUDteimosinhaBolao.Increment = New Decimal(New Integer() {2, 0, 0, 65536})
        Me.NUDteimosinhaBolao.Location = New System.Drawing.Point(3, 20)
        Me.NUDteimosinhaBolao.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NUDteimosinhaBolao.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUDteimosinhaBolao.Name = "NUDteimosinhaBolao"
        Me.NUDteimosinhaBolao.Size = New System.Drawing.Size(106, 23)
        Me.NUDteimosinhaBolao.TabIndex = 3
        Me.NUDteimosinhaBolao.Value = New Decimal(New Integer() {3600, 0, 0, 65536})
        '
        'LabelTeimosinhaBolao
        '
        Me.LabelTeimosinhaBolao.AutoSize = True
        Me.LabelTeimosinhaBolao.Location = New System.Drawing.Point(2, 4)
        Me.LabelTeimosinhaBolao.Name = "LabelTeimosinhaBolao"
        Me.LabelTeimosinhaBolao.Size = New System.Drawing.Size(129, 13)
        Me.LabelTeimosinhaBolao.TabIndex = 17
        Me.LabelTeimosinhaBolao.Text = "Distância linha teimosinha"
        '
        'PanelNumeriBolao
        '
        Me.PanelNumeriBolao.Controls.Add(Me.NUDnumeriBolao)
        Me.PanelNumeriBolao.Controls.Add(Me.LabelNumeriBolao)
        Me.PanelNumeriBolao.Location = New System.Drawing.Point(312, 298)
        Me.PanelNumeriBolao.Name = "PanelNumeriBolao"
        Me.PanelNumeriBolao.Size = New System.Drawing.Size(200, 46)
        Me.PanelNumeriBolao.TabIndex = 41
        '
        'NUDnumeriBolao
        '
        Me.NUDnumeriBolao.BackColor = System.Drawing.Color.White
        Me.NUDnumeriBolao.DecimalPlaces = 1
        Me.NUDnumeriBolao.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUDnumeriBolao.Increment = New Decimal(New Integer() {2, 0, 0, 65536})
        Me.NUDnumeriBolao.Location = New System.Drawing.Point(3, 20)
        Me.NUDnumeriBolao.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NUDnumeriBolao.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUDnumeriBolao.Name = "NUDnumeriBolao"
        Me.NUDnumeriBolao.Size = New System.Drawing.Size(106, 23)
        Me.NUDnumeriBolao.TabIndex = 3
        Me.NUDnumeriBolao.Value = New Decimal(New Integer() {2820, 0, 0, 65536})
        '
        'LabelNumeriBolao
        '
        Me.LabelNumeriBolao.AutoSize = True
        Me.LabelNumeriBolao.Location = New System.Drawing.Point(2, 5)
        Me.LabelNumeriBolao.Name = "LabelNumeriBolao"
        Me.LabelNumeriBolao.Size = New System.Drawing.Size(157, 13)
        Me.LabelNumeriBolao.TabIndex = 37
        Me.LabelNumeriBolao.Text = "Distância linha números do jogo"
        '
        'PanelTraColonneBoalo
        '
        Me.PanelTraColonneBoalo.Controls.Add(Me.NUDtraColonneBolao)
        Me.PanelTraColonneBoalo.Controls.Add(Me.LabelTraRigheBolao)
        Me.PanelTraColonneBoalo.Location = New System.Drawing.Point(312, 246)
        Me.PanelTraColonneBoalo.Name = "PanelTraColonneBoalo"
        Me.PanelTraColonneBoalo.Size = New System.Drawing.Size(200, 46)
        Me.PanelTraColonneBoalo.TabIndex = 40
        '
        'NUDtraColonneBolao
        '
        Me.NUDtraColonneBolao.BackColor = System.Drawing.Color.White
        Me.NUDtraColonneBolao.DecimalPlaces = 1
        Me.NUDtraColonneBolao.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUDtraColonneBolao.Increment = New Decimal(New Integer() {2, 0, 0, 65536})
        Me.NUDtraColonneBolao.Location = New System.Drawing.Point(3, 20)
        Me.NUDtraColonneBolao.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NUDtraColonneBolao.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUDtraColonneBolao.Name = "NUDtraColonneBolao"
        Me.NUDtraColonneBolao.Size = New System.Drawing.Size(106, 23)
        Me.NUDtraColonneBolao.TabIndex = 3
        Me.NUDtraColonneBolao.Value = New Decimal(New Integer() {252, 0, 0, 65536})
        '
        'LabelTraRigheBolao
        '
        Me.LabelTraRigheBolao.AutoSize = True
        Me.LabelTraRigheBolao.Location = New System.Drawing.Point(2, 4)
        Me.LabelTraRigheBolao.Name = "LabelTraRigheBolao"
        Me.LabelTraRigheBolao.Size = New System.Drawing.Size(118, 13)
        Me.LabelTraRigheBolao.TabIndex = 9
        Me.LabelTraRigheBolao.Text = "Distância entre colunas"
        '
        'PanelPrimaColonnaBolao
        '
        Me.PanelPrimaColonnaBolao.Controls.Add(Me.NUDprimaColonnaBolao)
        Me.PanelPrimaColonnaBolao.Controls.Add(Me.LabelPrimaRigaBolao)
        Me.PanelPrimaColonnaBolao.Location = New System.Drawing.Point(312, 194)
        Me.PanelPrimaColonnaBolao.Name = "PanelPrimaColonnaBolao"
        Me.PanelPrimaColonnaBolao.Size = New System.Drawing.Size(200, 46)
        Me.PanelPrimaColonnaBolao.TabIndex = 39
        '
        'NUDprimaColonnaBolao
        '
        Me.NUDprimaColonnaBolao.BackColor = System.Drawing.Color.White
        Me.NUDprimaColonnaBolao.DecimalPlaces = 1
        Me.NUDprimaColonnaBolao.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUDprimaColonnaBolao.Increment = New Decimal(New Integer() {2, 0, 0, 65536})
        Me.NUDprimaColonnaBolao.Location = New System.Drawing.Point(3, 21)
        Me.NUDprimaColonnaBolao.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NUDprimaColonnaBolao.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUDprimaColonnaBolao.Name = "NUDprimaColonnaBolao"
        Me.NUDprimaColonnaBolao.Size = New System.Drawing.Size(106, 23)
        Me.NUDprimaColonnaBolao.TabIndex = 3
        Me.NUDprimaColonnaBolao.Value = New Decimal(New Integer() {338, 0, 0, 65536})
        '
        'LabelPrimaRigaBolao
        '
        Me.LabelPrimaRigaBolao.AutoSize = True
        Me.LabelPrimaRigaBolao.Location = New System.Drawing.Point(2, 6)
        Me.LabelPrimaRigaBolao.Name = "LabelPrimaRigaBolao"
        Me.LabelPrimaRigaBolao.Size = New System.Drawing.Size(183, 13)
        Me.LabelPrimaRigaBolao.TabIndex = 7
        Me.LabelPrimaRigaBolao.Text = "Distância primeira coluna de números"
        '
        'PanelTraRigheBolao
        '
        Me.PanelTraRigheBolao.Controls.Add(Me.NUDtraRigheBolao)
        Me.PanelTraRigheBolao.Controls.Add(Me.LabelTraColonneBolao)
        Me.PanelTraRigheBolao.Location = New System.Drawing.Point(312, 142)
        Me.PanelTraRigheBolao.Name = "PanelTraRigheBolao"
        Me.PanelTraRigheBolao.Size = New System.Drawing.Size(200, 46)
        Me.PanelTraRigheBolao.TabIndex = 38
        '
        'NUDtraRigheBolao
        '
        Me.NUDtraRigheBolao.BackColor = System.Drawing.Color.White
        Me.NUDtraRigheBolao.DecimalPlaces = 1
        Me.NUDtraRigheBolao.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUDtraRigheBolao.Increment = New Decimal(New Integer() {2, 0, 0, 65536})
        Me.NUDtraRigheBolao.Location = New System.Drawing.Point(3, 21)
        Me.NUDtraRigheBolao.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NUDtraRigheBolao.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUDtraRigheBolao.Name = "NUDtraRigheBolao"
        Me.NUDtraRigheBolao.Size = New System.Drawing.Size(106, 23)
        Me.NUDtraRigheBolao.TabIndex = 3
        Me.NUDtraRigheBolao.Value = New Decimal(New Integer() {128, 0, 0, 65536})
        '
        'LabelTraColonneBolao
        '
        Me.LabelTraColonneBolao.AutoSize = True
        Me.LabelTraColonneBolao.Location = New System.Drawing.Point(2, 5)
        Me.LabelTraColonneBolao.Name = "LabelTraColonneBolao"
        Me.LabelTraColonneBolao.Size = New System.Drawing.Size(108, 13)
        Me.LabelTraColonneBolao.TabIndex = 11
        Me.LabelTraColonneBolao.Text = "Distância entre linhas"
        '
        'PanelCotasBolao
        '
        Me.PanelCotasBolao.Controls.Add(Me.NUDcotasBolao)
        Me.PanelCotasBolao.Controls.Add(Me.LabelCotasBolao)
        Me.PanelCotasBolao.Location = New System.Drawing.Point(312, 402)
        Me.PanelCotasBolao.Name = "PanelCotasBolao"
        Me.PanelCotasBolao.Size = New System.Drawing.Size(200, 46)
        Me.PanelCotasBolao.TabIndex = 37
        '
        'NUDcotasBolao
        '
        Me.NUDcotasBolao.BackColor = System.Drawing.Color.White
        Me.NUDcotasBolao.DecimalPlaces = 1
        Me.NUDcotasBolao.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUDcotasBolao.Increment = New Decimal(New Integer() {2, 0, 0, 65536})
        Me.NUDcotasBolao.Location = New System.Drawing.Point(3, 20)
        Me.NUDcotasBolao.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NUDcotasBolao.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUDcotasBolao.Name = "NUDcotasBolao"
        Me.NUDcotasBolao.Size = New System.Drawing.Size(106, 23)
        Me.NUDcotasBolao.TabIndex = 3
        Me.NUDcotasBolao.Value = New Decimal(New Integer() {4000, 0, 0, 65536})
        '
        'LabelCotasBolao
        '
        Me.LabelCotasBolao.AutoSize = True
        Me.LabelCotasBolao.Location = New System.Drawing.Point(2, 4)
        Me.LabelCotasBolao.Name = "LabelCotasBolao"
        Me.LabelCotasBolao.Size = New System.Drawing.Size(105, 13)
        Me.LabelCotasBolao.TabIndex = 35
        Me.LabelCotasBolao.Text = "Distância linha cotas"
        '
        'PanelSecondoGruppoBolao
        '
        Me.PanelSecondoGruppoBolao.Controls.Add(Me.NUDsecondoGruppoBolao)
        Me.PanelSecondoGruppoBolao.Controls.Add(Me.LabelSecondoGruppoBolao)
        Me.PanelSecondoGruppoBolao.Location = New System.Drawing.Point(312, 90)
        Me.PanelSecondoGruppoBolao.Name = "PanelSecondoGruppoBolao"
        Me.PanelSecondoGruppoBolao.Size = New System.Drawing.Size(200, 46)
        Me.PanelSecondoGruppoBolao.TabIndex = 15
        '
        'NUDsecondoGruppoBolao
        '
        Me.NUDsecondoGruppoBolao.BackColor = System.Drawing.Color.White
        Me.NUDsecondoGruppoBolao.DecimalPlaces = 1
        Me.NUDsecondoGruppoBolao.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUDsecondoGruppoBolao.Increment = New Decimal(New Integer() {2, 0, 0, 65536})
        Me.NUDsecondoGruppoBolao.Location = New System.Drawing.Point(3, 20)
        Me.NUDsecondoGruppoBolao.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NUDsecondoGruppoBolao.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUDsecondoGruppoBolao.Name = "NUDsecondoGruppoBolao"
        Me.NUDsecondoGruppoBolao.Size = New System.Drawing.Size(106, 23)
        Me.NUDsecondoGruppoBolao.TabIndex = 3
        Me.NUDsecondoGruppoBolao.Value = New Decimal(New Integer() {1740, 0, 0, 65536})
        '
        'LabelSecondoGruppoBolao
        '
        Me.LabelSecondoGruppoBolao.AutoSize = True
        Me.LabelSecondoGruppoBolao.Location = New System.Drawing.Point(2, 4)
        Me.LabelSecondoGruppoBolao.Name = "LabelSecondoGruppoBolao"
        Me.LabelSecondoGruppoBolao.Size = New System.Drawing.Size(188, 13)
        Me.LabelSecondoGruppoBolao.TabIndex = 13
        Me.LabelSecondoGruppoBolao.Text = "Distância segundo grupos de números"
        '
        'PanelPrimaRigaBolao
        '
        Me.PanelPrimaRigaBolao.Controls.Add(Me.NUDprimaRigaBolao)
        Me.PanelPrimaRigaBolao.Controls.Add(Me.LabelPrimaColonnaBolao)
        Me.PanelPrimaRigaBolao.Location = New System.Drawing.Point(312, 38)
        Me.PanelPrimaRigaBolao.Name = "PanelPrimaRigaBolao"
        Me.PanelPrimaRigaBolao.Size = New System.Drawing.Size(200, 46)
        Me.PanelPrimaRigaBolao.TabIndex = 7
        '
        'NUDprimaRigaBolao
        '
        Me.NUDprimaRigaBolao.BackColor = System.Drawing.Color.White
        Me.NUDprimaRigaBolao.DecimalPlaces = 1
        Me.NUDprimaRigaBolao.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUDprimaRigaBolao.Increment = New Decimal(New Integer() {2, 0, 0, 65536})
        Me.NUDprimaRigaBolao.Location = New System.Drawing.Point(3, 20)
        Me.NUDprimaRigaBolao.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NUDprimaRigaBolao.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUDprimaRigaBolao.Name = "NUDprimaRigaBolao"
        Me.NUDprimaRigaBolao.Size = New System.Drawing.Size(106, 23)
        Me.NUDprimaRigaBolao.TabIndex = 3
        Me.NUDprimaRigaBolao.Value = New Decimal(New Integer() {764, 0, 0, 65536})
        '
        'LabelPrimaColonnaBolao
        '
        Me.LabelPrimaColonnaBolao.AutoSize = True
        Me.LabelPrimaColonnaBolao.Location = New System.Drawing.Point(2, 4)
        Me.LabelPrimaColonnaBolao.Name = "LabelPrimaColonnaBolao"
        Me.LabelPrimaColonnaBolao.Size = New System.Drawing.Size(178, 13)
        Me.LabelPrimaColonnaBolao.TabIndex = 4
        Me.LabelPrimaColonnaBolao.Text = "Distância primeiro grupo de números"
        '
        'PanelVolanteBolao
        '
        Me.PanelVolanteBolao.BackgroundImage = My.Resources.Resources.VolanteBolaoMegasena
        Me.PanelVolanteBolao.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PanelVolanteBolao.Controls.Add(LabelScrittaNomeJogoBolao)
        Me.PanelVolanteBolao.Controls.Add(Me.PbLinhaNomeArquivoBolao)
        Me.PanelVolanteBolao.Controls.Add(Me.PbTraColonneBolao)
        Me.PanelVolanteBolao.Controls.Add(Me.PbPrimaColonnaBolao)
        Me.PanelVolanteBolao.Controls.Add(Me.PbTeimosinhaBolao)
        Me.PanelVolanteBolao.Controls.Add(Me.PbTraRigheBolao)
        Me.PanelVolanteBolao.Controls.Add(Me.PbPrimaRigaBolao)
        Me.PanelVolanteBolao.Controls.Add(Me.PbSecondoGruppoBolao)
        Me.PanelVolanteBolao.Controls.Add(Me.PbNumeriBolao)
        Me.PanelVolanteBolao.Controls.Add(Me.PbCotasBolao)
        Me.PanelVolanteBolao.Location = New System.Drawing.Point(6, 8)
        Me.PanelVolanteBolao.Name = "PanelVolanteBolao"
        Me.PanelVolanteBolao.Size = New System.Drawing.Size(285, 445)
        Me.PanelVolanteBolao.TabIndex = 3
        '
        'PbLinhaNomeArquivoBolao
        '
        Me.PbLinhaNomeArquivoBolao.BackColor = System.Drawing.Color.Transparent
        Me.PbLinhaNomeArquivoBolao.Image = My.Resources.Resources.VolLinhaNomeArquivo
        Me.PbLinhaNomeArquivoBolao.Location = New System.Drawing.Point(3, 5)
        Me.PbLinhaNomeArquivoBolao.Name = "PbLinhaNomeArquivoBolao"
        Me.PbLinhaNomeArquivoBolao.Size = New System.Drawing.Size(44, 397)
        Me.PbLinhaNomeArquivoBolao.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PbLinhaNomeArquivoBolao.TabIndex = 44
        Me.PbLinhaNomeArquivoBolao.TabStop = False
        Me.PbLinhaNomeArquivoBolao.Visible = False
        '
        'PbTraColonneBolao
        '
        Me.PbTraColonneBolao.BackColor = System.Drawing.Color.Transparent
        Me.PbTraColonneBolao.Image = My.Resources.Resources.VolTraLineeOld
        Me.PbTraColonneBolao.Location = New System.Drawing.Point(51, 45)
        Me.PbTraColonneBolao.Name = "PbTraColonneBolao"
        Me.PbTraColonneBolao.Size = New System.Drawing.Size(30, 32)
        Me.PbTraColonneBolao.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PbTraColonneBolao.TabIndex = 4
        Me.PbTraColonneBolao.TabStop = False
        Me.PbTraColonneBolao.Visible = False
        '
        'PbPrimaColonnaBolao
        '
        Me.PbPrimaColonnaBolao.BackColor = System.Drawing.Color.Transparent
        Me.PbPrimaColonnaBolao.Location = New System.Drawing.Point(8, 45)
        Me.PbPrimaColonnaBolao.Name = "PbPrimaColonnaBolao"
        Me.PbPrimaColonnaBolao.Size = New System.Drawing.Size(53, 31)
        Me.PbPrimaColonnaBolao.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PbPrimaColonnaBolao.TabIndex = 1
        Me.PbPrimaColonnaBolao.TabStop = False
        Me.PbPrimaColonnaBolao.Visible = False
        '
        'PbTeimosinhaBolao
        '
        Me.PbTeimosinhaBolao.BackColor = System.Drawing.Color.Transparent
        Me.PbTeimosinhaBolao.Image = My.Resources.Resources.VolTeimosinhaOld
        Me.PbTeimosinhaBolao.Location = New System.Drawing.Point(147, 6)
        Me.PbTeimosinhaBolao.Name = "PbTeimosinhaBolao"
        Me.PbTeimosinhaBolao.Size = New System.Drawing.Size(33, 310)
        Me.PbTeimosinhaBolao.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PbTeimosinhaBolao.TabIndex = 19
        Me.PbTeimosinhaBolao.TabStop = False
        Me.PbTeimosinhaBolao.Visible = False
        '
        'PbTraRigheBolao
        '
        Me.PbTraRigheBolao.BackColor = System.Drawing.Color.Transparent
        Me.PbTraRigheBolao.Image = My.Resources.Resources.VolTraColonneOld
        Me.PbTraRigheBolao.Location = New System.Drawing.Point(246, 78)
        Me.PbTraRigheBolao.Name = "PbTraRigheBolao"
        Me.PbTraRigheBolao.Size = New System.Drawing.Size(33, 20)
        Me.PbTraRigheBolao.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PbTraRigheBolao.TabIndex = 2
        Me.PbTraRigheBolao.TabStop = False
        Me.PbTraRigheBolao.Visible = False
        '
        'PbPrimaRigaBolao
        '
        Me.PbPrimaRigaBolao.BackColor = System.Drawing.Color.Transparent
        Me.PbPrimaRigaBolao.Image = My.Resources.Resources.VolPrimoGruppoOld
        Me.PbPrimaRigaBolao.Location = New System.Drawing.Point(247, 5)
        Me.PbPrimaRigaBolao.Name = "PbPrimaRigaBolao"
        Me.PbPrimaRigaBolao.Size = New System.Drawing.Size(32, 83)
        Me.PbPrimaRigaBolao.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PbPrimaRigaBolao.TabIndex = 0
        Me.PbPrimaRigaBolao.TabStop = False
        Me.PbPrimaRigaBolao.Visible = False
        '
        'PbSecondoGruppoBolao
        '
        Me.PbSecondoGruppoBolao.BackColor = System.Drawing.Color.Transparent
        Me.PbSecondoGruppoBolao.Image = My.Resources.Resources.VolSecondoGruppoOld
        Me.PbSecondoGruppoBolao.Location = New System.Drawing.Point(247, 7)
        Me.PbSecondoGruppoBolao.Name = "PbSecondoGruppoBolao"
        Me.PbSecondoGruppoBolao.Size = New System.Drawing.Size(32, 161)
        Me.PbSecondoGruppoBolao.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PbSecondoGruppoBolao.TabIndex = 20
        Me.PbSecondoGruppoBolao.TabStop = False
        Me.PbSecondoGruppoBolao.Visible = False
        '
        'PbNumeriBolao
        '
        Me.PbNumeriBolao.BackColor = System.Drawing.Color.Transparent
        Me.PbNumeriBolao.Image = My.Resources.Resources.VolNumeriOld
        Me.PbNumeriBolao.Location = New System.Drawing.Point(246, 6)
        Me.PbNumeriBolao.Name = "PbNumeriBolao"
        Me.PbNumeriBolao.Size = New System.Drawing.Size(33, 247)
        Me.PbNumeriBolao.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PbNumeriBolao.TabIndex = 22
        Me.PbNumeriBolao.TabStop = False
        Me.PbNumeriBolao.Visible = False
        '
        'PbCotasBolao
        '
        Me.PbCotasBolao.BackColor = System.Drawing.Color.Transparent
        Me.PbCotasBolao.Image = My.Resources.Resources.VolCotasBolao
        Me.PbCotasBolao.Location = New System.Drawing.Point(247, 3)
        Me.PbCotasBolao.Name = "PbCotasBolao"
        Me.PbCotasBolao.Size = New System.Drawing.Size(32, 345)
        Me.PbCotasBolao.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PbCotasBolao.TabIndex = 21
        Me.PbCotasBolao.TabStop = False
        Me.PbCotasBolao.Visible = False
        '
        'TabPageVirada
        '
        Me.TabPageVirada.Controls.Add(Me.CbImprimirNumApostasVirada)
        Me.TabPageVirada.Controls.Add(Me.PanelNomeArquivoVirada)
        Me.TabPageVirada.Controls.Add(Me.CbImprimirNomeJogoVirada)
        Me.TabPageVirada.Controls.Add(Me.CbImprimirNumVolanteVirada)
        Me.TabPageVirada.Controls.Add(Me.LabelNomeArquivoVirada)
        Me.TabPageVirada.Controls.Add(Me.PanelCotasBolaoVirada)
        Me.TabPageVirada.Controls.Add(Me.GroupBoxCotasVirada)
        Me.TabPageVirada.Controls.Add(Me.PanelNumeriVirada)
        Me.TabPageVirada.Controls.Add(Me.PanelTraColonneVirada)
        Me.TabPageVirada.Controls.Add(Me.PanelPrimaColonnaVirada)
        Me.TabPageVirada.Controls.Add(Me.PanelTraRigheVirada)
        Me.TabPageVirada.Controls.Add(Me.PanelTerzoGruppoVirada)
        Me.TabPageVirada.Controls.Add(Me.PanelSecondoGruppoVirada)
        Me.TabPageVirada.Controls.Add(Me.PanelPrimaRigaVirada)
        Me.TabPageVirada.Controls.Add(Me.CBimprimirVirada)
        Me.TabPageVirada.Controls.Add(Me.PanelVolanteVirada)
        Me.TabPageVirada.Location = New System.Drawing.Point(4, 22)
        Me.TabPageVirada.Name = "TabPageVirada"
        Me.TabPageVirada.Size = New System.Drawing.Size(786, 459)
        Me.TabPageVirada.TabIndex = 2
        Me.TabPageVirada.Text = "Mega da virada"
        Me.TabPageVirada.UseVisualStyleBackColor = True
        '
        'PanelNomeArquivoVirada
        '
        Me.PanelNomeArquivoVirada.Controls.Add(Me.NUDlinhaNomeArquivoVirada)
        Me.PanelNomeArquivoVirada.Location = New System.Drawing.Point(543, 329)
        Me.PanelNomeArquivoVirada.Name = "PanelNomeArquivoVirada"
        Me.PanelNomeArquivoVirada.Size = New System.Drawing.Size(133, 30)
        Me.PanelNomeArquivoVirada.TabIndex = 9
        '
        'LabelNomeArquivoVirada
        '
        Me.LabelNomeArquivoVirada.AutoSize = True
        Me.LabelNomeArquivoVirada.Location = New System.Drawing.Point(540, 313)
        Me.LabelNomeArquivoVirada.Name = "LabelNomeArquivoVirada"
        Me.LabelNomeArquivoVirada.Size = New System.Drawing.Size(161, 13)
        Me.LabelNomeArquivoVirada.TabIndex = 57
        Me.LabelNomeArquivoVirada.Text = "Distância linha nome do arquivo "
        '
        'PanelCotasBolaoVirada
        '
        Me.PanelCotasBolaoVirada.Controls.Add(Me.NUDcotasBolaoVirada)
        Me.PanelCotasBolaoVirada.Controls.Add(Me.LabelCotasBolaoVirada)
        Me.PanelCotasBolaoVirada.Location = New System.Drawing.Point(309, 400)
        Me.PanelCotasBolaoVirada.Name = "PanelCotasBolaoVirada"
        Me.PanelCotasBolaoVirada.Size = New System.Drawing.Size(200, 46)
        Me.PanelCotasBolaoVirada.TabIndex = 55
        '
        'NUDcotasBolaoVirada
        '
        Me.NUDcotasBolaoVirada.BackColor = System.Drawing.Color.White
        Me.NUDcotasBolaoVirada.DecimalPlaces = 1
        Me.NUDcotasBolaoVirada.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUDcotasBolaoVirada.Increment = New Decimal(New Integer() {2, 0, 0, 65536})
        Me.NUDcotasBolaoVirada.Location = New System.Drawing.Point(3, 20)
        Me.NUDcotasBolaoVirada.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NUDcotasBolaoVirada.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUDcotasBolaoVirada.Name = "NUDcotasBolaoVirada"
        Me.NUDcotasBolaoVirada.Size = New System.Drawing.Size(106, 23)
        Me.NUDcotasBolaoVirada.TabIndex = 3
        Me.NUDcotasBolaoVirada.Value = New Decimal(New Integer() {5000, 0, 0, 65536})
        '
        'LabelCotasBolaoVirada
        '
        Me.LabelCotasBolaoVirada.AutoSize = True
        Me.LabelCotasBolaoVirada.Location = New System.Drawing.Point(2, 4)
        Me.LabelCotasBolaoVirada.Name = "LabelCotasBolaoVirada"
        Me.LabelCotasBolaoVirada.Size = New System.Drawing.Size(105, 13)
        Me.LabelCotasBolaoVirada.TabIndex = 35
        Me.LabelCotasBolaoVirada.Text = "Distância linha cotas"
        '
        'GroupBoxCotasVirada
        '
        Me.GroupBoxCotasVirada.Controls.Add(Me.PanelCotasVirada)
        Me.GroupBoxCotasVirada.Controls.Add(Me.CBativarCotasVirada)
        Me.GroupBoxCotasVirada.Location = New System.Drawing.Point(527, 58)
        Me.GroupBoxCotasVirada.Name = "GroupBoxCotasVirada"
        Me.GroupBoxCotasVirada.Size = New System.Drawing.Size(149, 129)
        Me.GroupBoxCotasVirada.TabIndex = 54
        Me.GroupBoxCotasVirada.TabStop = False
        Me.GroupBoxCotasVirada.Text = "Cotas"
        '
        'PanelCotasVirada
        '
        Me.PanelCotasVirada.Controls.Add(Me.LabelCotasVirada)
        Me.PanelCotasVirada.Controls.Add(Me.NUDcotasVirada)
        Me.PanelCotasVirada.Enabled = False
        Me.PanelCotasVirada.Location = New System.Drawing.Point(16, 51)
        Me.PanelCotasVirada.Name = "PanelCotasVirada"
        Me.PanelCotasVirada.Size = New System.Drawing.Size(118, 65)
        Me.PanelCotasVirada.TabIndex = 1
        '
        'LabelCotasVirada
        '
        Me.LabelCotasVirada.AutoSize = True
        Me.LabelCotasVirada.Location = New System.Drawing.Point(13, 10)
        Me.LabelCotasVirada.Name = "LabelCotasVirada"
        Me.LabelCotasVirada.Size = New System.Drawing.Size(93, 13)
        Me.LabelCotasVirada.TabIndex = 1
        Me.LabelCotasVirada.Text = "Máximo 100 cotas"
        '
        'NUDcotasVirada
        '
        Me.NUDcotasVirada.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUDcotasVirada.Location = New System.Drawing.Point(29, 35)
        Me.NUDcotasVirada.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUDcotasVirada.Name = "NUDcotasVirada"
        Me.NUDcotasVirada.Size = New System.Drawing.Size(61, 23)
        Me.NUDcotasVirada.TabIndex = 0
        Me.NUDcotasVirada.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'CBativarCotasVirada
        '
        Me.CBativarCotasVirada.AutoSize = True
        Me.CBativarCotasVirada.Location = New System.Drawing.Point(16, 20)
        Me.CBativarCotasVirada.Name = "CBativarCotasVirada"
        Me.CBativarCotasVirada.Size = New System.Drawing.Size(53, 17)
        Me.CBativarCotasVirada.TabIndex = 0
        Me.CBativarCotasVirada.Text = "Ativar"
        Me.CBativarCotasVirada.UseVisualStyleBackColor = True
        '
        'PanelNumeriVirada
        '
        Me.PanelNumeriVirada.Controls.Add(Me.NUDnumeriVirada)
        Me.PanelNumeriVirada.Controls.Add(Me.LabelNumeriVirada)
        Me.PanelNumeriVirada.Location = New System.Drawing.Point(309, 348)
        Me.PanelNumeriVirada.Name = "PanelNumeriVirada"
        Me.PanelNumeriVirada.Size = New System.Drawing.Size(200, 46)
        Me.PanelNumeriVirada.TabIndex = 53
        '
        'NUDnumeriVirada
        '
        Me.NUDnumeriVirada.BackColor = System.Drawing.Color.White
        Me.NUDnumeriVirada.DecimalPlaces = 1
        Me.NUDnumeriVirada.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUDnumeriVirada.Increment = New Decimal(New Integer() {2, 0, 0, 65536})
        Me.NUDnumeriVirada.Location = New System.Drawing.Point(3, 20)
        Me.NUDnumeriVirada.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NUDnumeriVirada.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUDnumeriVirada.Name = "NUDnumeriVirada"
        Me.NUDnumeriVirada.Size = New System.Drawing.Size(106, 23)
        Me.NUDnumeriVirada.TabIndex = 3
        Me.NUDnumeriVirada.Value = New Decimal(New Integer() {3600, 0, 0, 65536})
        '
        'LabelNumeriVirada
        '
        Me.LabelNumeriVirada.AutoSize = True
        Me.LabelNumeriVirada.Location = New System.Drawing.Point(2, 5)
        Me.LabelNumeriVirada.Name = "LabelNumeriVirada"
        Me.LabelNumeriVirada.Size = New System.Drawing.Size(157, 13)
        Me.LabelNumeriVirada.TabIndex = 37
        Me.LabelNumeriVirada.Text = "Distância linha números do jogo"
        '
        'PanelTraColonneVirada
        '
        Me.PanelTraColonneVirada.Controls.Add(Me.NUDtraColonneVirada)
        Me.PanelTraColonneVirada.Controls.Add(Me.LabelTraRigheVirada)
        Me.PanelTraColonneVirada.Location = New System.Drawing.Point(309, 296)
        Me.PanelTraColonneVirada.Name = "PanelTraColonneVirada"
        Me.PanelTraColonneVirada.Size = New System.Drawing.Size(200, 46)
        Me.PanelTraColonneVirada.TabIndex = 52
        '
        'NUDtraColonneVirada
        '
        Me.NUDtraColonneVirada.BackColor = System.Drawing.Color.White
        Me.NUDtraColonneVirada.DecimalPlaces = 1
        Me.NUDtraColonneVirada.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUDtraColonneVirada.Increment = New Decimal(New Integer() {2, 0, 0, 65536})
        Me.NUDtraColonneVirada.Location = New System.Drawing.Point(3, 20)
        Me.NUDtraColonneVirada.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NUDtraColonneVirada.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUDtraColonneVirada.Name = "NUDtraColonneVirada"
        Me.NUDtraColonneVirada.Size = New System.Drawing.Size(106, 23)
        Me.NUDtraColonneVirada.TabIndex = 3
        Me.NUDtraColonneVirada.Value = New Decimal(New Integer() {254, 0, 0, 65536})
        '
        'LabelTraRigheVirada
        '
        Me.LabelTraRigheVirada.AutoSize = True
        Me.LabelTraRigheVirada.Location = New System.Drawing.Point(2, 4)
        Me.LabelTraRigheVirada.Name = "LabelTraRigheVirada"
        Me.LabelTraRigheVirada.Size = New System.Drawing.Size(118, 13)
        Me.LabelTraRigheVirada.TabIndex = 9
        Me.LabelTraRigheVirada.Text = "Distância entre colunas"
        '
        'PanelPrimaColonnaVirada
        '
        Me.PanelPrimaColonnaVirada.Controls.Add(Me.NUDprimaColonnaVirada)
        Me.PanelPrimaColonnaVirada.Controls.Add(Me.LabelPrimaRigaVirada)
        Me.PanelPrimaColonnaVirada.Location = New System.Drawing.Point(309, 244)
        Me.PanelPrimaColonnaVirada.Name = "PanelPrimaColonnaVirada"
        Me.PanelPrimaColonnaVirada.Size = New System.Drawing.Size(200, 46)
        Me.PanelPrimaColonnaVirada.TabIndex = 51
        '
        'NUDprimaColonnaVirada
        '
        Me.NUDprimaColonnaVirada.BackColor = System.Drawing.Color.White
        Me.NUDprimaColonnaVirada.DecimalPlaces = 1
        Me.NUDprimaColonnaVirada.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUDprimaColonnaVirada.Increment = New Decimal(New Integer() {2, 0, 0, 65536})
        Me.NUDprimaColonnaVirada.Location = New System.Drawing.Point(3, 21)
        Me.NUDprimaColonnaVirada.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NUDprimaColonnaVirada.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUDprimaColonnaVirada.Name = "NUDprimaColonnaVirada"
        Me.NUDprimaColonnaVirada.Size = New System.Drawing.Size(106, 23)
        Me.NUDprimaColonnaVirada.TabIndex = 3
        Me.NUDprimaColonnaVirada.Value = New Decimal(New Integer() {368, 0, 0, 65536})
        '
        'LabelPrimaRigaVirada
        '
        Me.LabelPrimaRigaVirada.AutoSize = True
        Me.LabelPrimaRigaVirada.Location = New System.Drawing.Point(2, 6)
        Me.LabelPrimaRigaVirada.Name = "LabelPrimaRigaVirada"
        Me.LabelPrimaRigaVirada.Size = New System.Drawing.Size(183, 13)
        Me.LabelPrimaRigaVirada.TabIndex = 7
        Me.LabelPrimaRigaVirada.Text = "Distância primeira coluna de números"
        '
        'PanelTraRigheVirada
        '
        Me.PanelTraRigheVirada.Controls.Add(Me.NUDtraRigheVirada)
        Me.PanelTraRigheVirada.Controls.Add(Me.LabelTraColonneVirada)
        Me.PanelTraRigheVirada.Location = New System.Drawing.Point(309, 192)
        Me.PanelTraRigheVirada.Name = "PanelTraRigheVirada"
        Me.PanelTraRigheVirada.Size = New System.Drawing.Size(200, 46)
        Me.PanelTraRigheVirada.TabIndex = 50
        '
        'NUDtraRigheVirada
        '
        Me.NUDtraRigheVirada.BackColor = System.Drawing.Color.White
        Me.NUDtraRigheVirada.DecimalPlaces = 1
        Me.NUDtraRigheVirada.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUDtraRigheVirada.Increment = New Decimal(New Integer() {2, 0, 0, 65536})
        Me.NUDtraRigheVirada.Location = New System.Drawing.Point(3, 21)
        Me.NUDtraRigheVirada.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NUDtraRigheVirada.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUDtraRigheVirada.Name = "NUDtraRigheVirada"
        Me.NUDtraRigheVirada.Size = New System.Drawing.Size(106, 23)
        Me.NUDtraRigheVirada.TabIndex = 3
        Me.NUDtraRigheVirada.Value = New Decimal(New Integer() {128, 0, 0, 65536})
        '
        'LabelTraColonneVirada
        '
        Me.LabelTraColonneVirada.AutoSize = True
        Me.LabelTraColonneVirada.Location = New System.Drawing.Point(2, 5)
        Me.LabelTraColonneVirada.Name = "LabelTraColonneVirada"
        Me.LabelTraColonneVirada.Size = New System.Drawing.Size(108, 13)
        Me.LabelTraColonneVirada.TabIndex = 11
        Me.LabelTraColonneVirada.Text = "Distância entre linhas"
        '
        'PanelTerzoGruppoVirada
        '
        Me.PanelTerzoGruppoVirada.Controls.Add(Me.NUDterzoGruppoVirada)
        Me.PanelTerzoGruppoVirada.Controls.Add(Me.LabelTerzoGruppoVirada)
        Me.PanelTerzoGruppoVirada.Location = New System.Drawing.Point(309, 140)
        Me.PanelTerzoGruppoVirada.Name = "PanelTerzoGruppoVirada"
        Me.PanelTerzoGruppoVirada.Size = New System.Drawing.Size(200, 46)
        Me.PanelTerzoGruppoVirada.TabIndex = 49
        '
        'NUDterzoGruppoVirada
        '
        Me.NUDterzoGruppoVirada.BackColor = System.Drawing.Color.White
        Me.NUDterzoGruppoVirada.DecimalPlaces = 1
        Me.NUDterzoGruppoVirada.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUDterzoGruppoVirada.Increment = New Decimal(New Integer() {2, 0, 0, 65536})
        Me.NUDterzoGruppoVirada.Location = New System.Drawing.Point(3, 20)
        Me.NUDterzoGruppoVirada.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NUDterzoGruppoVirada.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUDterzoGruppoVirada.Name = "NUDterzoGruppoVirada"
        Me.NUDterzoGruppoVirada.Size = New System.Drawing.Size(106, 23)
        Me.NUDterzoGruppoVirada.TabIndex = 3
        Me.NUDterzoGruppoVirada.Value = New Decimal(New Integer() {2618, 0, 0, 65536})
        '
        'LabelTerzoGruppoVirada
        '
        Me.LabelTerzoGruppoVirada.AutoSize = True
        Me.LabelTerzoGruppoVirada.Location = New System.Drawing.Point(2, 4)
        Me.LabelTerzoGruppoVirada.Name = "LabelTerzoGruppoVirada"
        Me.LabelTerzoGruppoVirada.Size = New System.Drawing.Size(182, 13)
        Me.LabelTerzoGruppoVirada.TabIndex = 35
        Me.LabelTerzoGruppoVirada.Text = "Distância terceiro grupos de números"
        '
        'PanelSecondoGruppoVirada
        '
        Me.PanelSecondoGruppoVirada.Controls.Add(Me.NUDsecondoGruppoVirada)
        Me.PanelSecondoGruppoVirada.Controls.Add(Me.LabelSecondoGruppoVirada)
        Me.PanelSecondoGruppoVirada.Location = New System.Drawing.Point(309, 88)
        Me.PanelSecondoGruppoVirada.Name = "PanelSecondoGruppoVirada"
        Me.PanelSecondoGruppoVirada.Size = New System.Drawing.Size(200, 46)
        Me.PanelSecondoGruppoVirada.TabIndex = 48
        '
        'NUDsecondoGruppoVirada
        '
        Me.NUDsecondoGruppoVirada.BackColor = System.Drawing.Color.White
        Me.NUDsecondoGruppoVirada.DecimalPlaces = 1
        Me.NUDsecondoGruppoVirada.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUDsecondoGruppoVirada.Increment = New Decimal(New Integer() {2, 0, 0, 65536})
        Me.NUDsecondoGruppoVirada.Location = New System.Drawing.Point(3, 20)
        Me.NUDsecondoGruppoVirada.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NUDsecondoGruppoVirada.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUDsecondoGruppoVirada.Name = "NUDsecondoGruppoVirada"
        Me.NUDsecondoGruppoVirada.Size = New System.Drawing.Size(106, 23)
        Me.NUDsecondoGruppoVirada.TabIndex = 3
        Me.NUDsecondoGruppoVirada.Value = New Decimal(New Integer() {1676, 0, 0, 65536})
        '
        'LabelSecondoGruppoVirada
        '
        Me.LabelSecondoGruppoVirada.AutoSize = True
        Me.LabelSecondoGruppoVirada.Location = New System.Drawing.Point(2, 4)
        Me.LabelSecondoGruppoVirada.Name = "LabelSecondoGruppoVirada"
        Me.LabelSecondoGruppoVirada.Size = New System.Drawing.Size(188, 13)
        Me.LabelSecondoGruppoVirada.TabIndex = 13
        Me.LabelSecondoGruppoVirada.Text = "Distância segundo grupos de números"
        '
        'PanelPrimaRigaVirada
        '
        Me.PanelPrimaRigaVirada.Controls.Add(Me.NUDprimaRigaVirada)
        Me.PanelPrimaRigaVirada.Controls.Add(Me.LabelPrimaColonnaVirada)
        Me.PanelPrimaRigaVirada.Location = New System.Drawing.Point(309, 36)
        Me.PanelPrimaRigaVirada.Name = "PanelPrimaRigaVirada"
        Me.PanelPrimaRigaVirada.Size = New System.Drawing.Size(200, 46)
        Me.PanelPrimaRigaVirada.TabIndex = 47
        '
        'NUDprimaRigaVirada
        '
        Me.NUDprimaRigaVirada.BackColor = System.Drawing.Color.White
        Me.NUDprimaRigaVirada.DecimalPlaces = 1
        Me.NUDprimaRigaVirada.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUDprimaRigaVirada.Increment = New Decimal(New Integer() {2, 0, 0, 65536})
        Me.NUDprimaRigaVirada.Location = New System.Drawing.Point(3, 20)
        Me.NUDprimaRigaVirada.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NUDprimaRigaVirada.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUDprimaRigaVirada.Name = "NUDprimaRigaVirada"
        Me.NUDprimaRigaVirada.Size = New System.Drawing.Size(106, 23)
        Me.NUDprimaRigaVirada.TabIndex = 3
        Me.NUDprimaRigaVirada.Value = New Decimal(New Integer() {72, 0, 0, 0})
        '
        'LabelPrimaColonnaVirada
        '
        Me.LabelPrimaColonnaVirada.AutoSize = True
        Me.LabelPrimaColonnaVirada.Location = New System.Drawing.Point(2, 4)
        Me.LabelPrimaColonnaVirada.Name = "LabelPrimaColonnaVirada"
        Me.LabelPrimaColonnaVirada.Size = New System.Drawing.Size(178, 13)
        Me.LabelPrimaColonnaVirada.TabIndex = 4
        Me.LabelPrimaColonnaVirada.Text = "Distância primeiro grupo de números"
        '
        'CBimprimirVirada
        '
        Me.CBimprimirVirada.AutoSize = True
        Me.CBimprimirVirada.Checked = True
        Me.CBimprimirVirada.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CBimprimirVirada.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBimprimirVirada.ForeColor = System.Drawing.Color.Blue
        Me.CBimprimirVirada.Location = New System.Drawing.Point(427, 13)
        Me.CBimprimirVirada.Name = "CBimprimirVirada"
        Me.CBimprimirVirada.Size = New System.Drawing.Size(163, 17)
        Me.CBimprimirVirada.TabIndex = 46
        Me.CBimprimirVirada.Text = "Imprimir neste tipo de volante"
        Me.CBimprimirVirada.UseVisualStyleBackColor = True
        '
        'PanelVolanteVirada
        '
        Me.PanelVolanteVirada.BackgroundImage = My.Resources.Resources.VolMegaVirada
        Me.PanelVolanteVirada.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PanelVolanteVirada.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelVolanteVirada.Controls.Add(Me.LabelScrittaNomeJogoVirada)
        Me.PanelVolanteVirada.Controls.Add(Me.PbLinhaNomeArquivoVirada)
        Me.PanelVolanteVirada.Controls.Add(Me.PbTraColonneVirada)
        Me.PanelVolanteVirada.Controls.Add(Me.PbPrimaColonnaVirada)
        Me.PanelVolanteVirada.Controls.Add(Me.PbTraRigheVirada)
        Me.PanelVolanteVirada.Controls.Add(Me.PbPrimaRigaVirada)
        Me.PanelVolanteVirada.Controls.Add(Me.PbSecondoGruppoVirada)
        Me.PanelVolanteVirada.Controls.Add(Me.PbTerzoGruppoVirada2)
        Me.PanelVolanteVirada.Controls.Add(Me.PbNumeriVirada)
        Me.PanelVolanteVirada.Controls.Add(Me.PbCotasBolaoVirada)
        Me.PanelVolanteVirada.Location = New System.Drawing.Point(6, 6)
        Me.PanelVolanteVirada.Name = "PanelVolanteVirada"
        Me.PanelVolanteVirada.Size = New System.Drawing.Size(285, 445)
        Me.PanelVolanteVirada.TabIndex = 3
        '
        'LabelScrittaNomeJogoVirada
        '
        Me.LabelScrittaNomeJogoVirada.AutoSize = True
        Me.LabelScrittaNomeJogoVirada.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelScrittaNomeJogoVirada.Location = New System.Drawing.Point(53, 423)
        Me.LabelScrittaNomeJogoVirada.Name = "LabelScrittaNomeJogoVirada"
        Me.LabelScrittaNomeJogoVirada.Size = New System.Drawing.Size(140, 13)
        Me.LabelScrittaNomeJogoVirada.TabIndex = 47
        Me.LabelScrittaNomeJogoVirada.Text = "Nome do Arquivo - XXX"
        '
        'PbLinhaNomeArquivoVirada
        '
        Me.PbLinhaNomeArquivoVirada.BackColor = System.Drawing.Color.Transparent
        Me.PbLinhaNomeArquivoVirada.Image = My.Resources.Resources.VolLinhaNomeArquivo
        Me.PbLinhaNomeArquivoVirada.Location = New System.Drawing.Point(3, 1)
        Me.PbLinhaNomeArquivoVirada.Name = "PbLinhaNomeArquivoVirada"
        Me.PbLinhaNomeArquivoVirada.Size = New System.Drawing.Size(44, 435)
        Me.PbLinhaNomeArquivoVirada.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PbLinhaNomeArquivoVirada.TabIndex = 44
        Me.PbLinhaNomeArquivoVirada.TabStop = False
        Me.PbLinhaNomeArquivoVirada.Visible = False
        '
        'PbTraColonneVirada
        '
        Me.PbTraColonneVirada.BackColor = System.Drawing.Color.Transparent
        Me.PbTraColonneVirada.Image = My.Resources.Resources.VolTraLineeOld
        Me.PbTraColonneVirada.Location = New System.Drawing.Point(57, 101)
        Me.PbTraColonneVirada.Name = "PbTraColonneVirada"
        Me.PbTraColonneVirada.Size = New System.Drawing.Size(29, 32)
        Me.PbTraColonneVirada.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PbTraColonneVirada.TabIndex = 4
        Me.PbTraColonneVirada.TabStop = False
        Me.PbTraColonneVirada.Visible = False
        '
        'PbPrimaColonnaVirada
        '
        Me.PbPrimaColonnaVirada.BackColor = System.Drawing.Color.Transparent
        Me.PbPrimaColonnaVirada.Location = New System.Drawing.Point(16, 101)
        Me.PbPrimaColonnaVirada.Name = "PbPrimaColonnaVirada"
        Me.PbPrimaColonnaVirada.Size = New System.Drawing.Size(52, 31)
        Me.PbPrimaColonnaVirada.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PbPrimaColonnaVirada.TabIndex = 1
        Me.PbPrimaColonnaVirada.TabStop = False
        Me.PbPrimaColonnaVirada.Visible = False
        '
        'PbTraRigheVirada
        '
        Me.PbTraRigheVirada.BackColor = System.Drawing.Color.Transparent
        Me.PbTraRigheVirada.Image = My.Resources.Resources.VolTraColonneOld
        Me.PbTraRigheVirada.Location = New System.Drawing.Point(244, 128)
        Me.PbTraRigheVirada.Name = "PbTraRigheVirada"
        Me.PbTraRigheVirada.Size = New System.Drawing.Size(33, 20)
        Me.PbTraRigheVirada.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PbTraRigheVirada.TabIndex = 2
        Me.PbTraRigheVirada.TabStop = False
        Me.PbTraRigheVirada.Visible = False
        '
        'PbPrimaRigaVirada
        '
        Me.PbPrimaRigaVirada.BackColor = System.Drawing.Color.Transparent
        Me.PbPrimaRigaVirada.Image = My.Resources.Resources.VolPrimoGruppoVirada
        Me.PbPrimaRigaVirada.Location = New System.Drawing.Point(245, 1)
        Me.PbPrimaRigaVirada.Name = "PbPrimaRigaVirada"
        Me.PbPrimaRigaVirada.Size = New System.Drawing.Size(32, 138)
        Me.PbPrimaRigaVirada.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PbPrimaRigaVirada.TabIndex = 0
        Me.PbPrimaRigaVirada.TabStop = False
        Me.PbPrimaRigaVirada.Visible = False
        '
        'PbSecondoGruppoVirada
        '
        Me.PbSecondoGruppoVirada.BackColor = System.Drawing.Color.Transparent
        Me.PbSecondoGruppoVirada.Image = My.Resources.Resources.VolSecondoGruppoVirada
        Me.PbSecondoGruppoVirada.Location = New System.Drawing.Point(245, 1)
        Me.PbSecondoGruppoVirada.Name = "PbSecondoGruppoVirada"
        Me.PbSecondoGruppoVirada.Size = New System.Drawing.Size(32, 210)
        Me.PbSecondoGruppoVirada.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PbSecondoGruppoVirada.TabIndex = 20
        Me.PbSecondoGruppoVirada.TabStop = False
        Me.PbSecondoGruppoVirada.Visible = False
        '
        'PbTerzoGruppoVirada2
        '
        Me.PbTerzoGruppoVirada2.Image = My.Resources.Resources.VolTerzoGruppoVirada
        Me.PbTerzoGruppoVirada2.Location = New System.Drawing.Point(245, 1)
        Me.PbTerzoGruppoVirada2.Name = "PbTerzoGruppoVirada2"
        Me.PbTerzoGruppoVirada2.Size = New System.Drawing.Size(32, 279)
        Me.PbTerzoGruppoVirada2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PbTerzoGruppoVirada2.TabIndex = 23
        Me.PbTerzoGruppoVirada2.TabStop = False
        Me.PbTerzoGruppoVirada2.Visible = False
        '
        'PbNumeriVirada
        '
        Me.PbNumeriVirada.BackColor = System.Drawing.Color.Transparent
        Me.PbNumeriVirada.Image = My.Resources.Resources.VolNumeriVirada
        Me.PbNumeriVirada.Location = New System.Drawing.Point(246, 1)
        Me.PbNumeriVirada.Name = "PbNumeriVirada"
        Me.PbNumeriVirada.Size = New System.Drawing.Size(32, 357)
        Me.PbNumeriVirada.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PbNumeriVirada.TabIndex = 22
        Me.PbNumeriVirada.TabStop = False
        Me.PbNumeriVirada.Visible = False
        '
        'PbCotasBolaoVirada
        '
        Me.PbCotasBolaoVirada.Image = My.Resources.Resources.VolCotasBolaoVirada
        Me.PbCotasBolaoVirada.Location = New System.Drawing.Point(246, 1)
        Me.PbCotasBolaoVirada.Name = "PbCotasBolaoVirada"
        Me.PbCotasBolaoVirada.Size = New System.Drawing.Size(32, 406)
        Me.PbCotasBolaoVirada.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PbCotasBolaoVirada.TabIndex = 24
        Me.PbCotasBolaoVirada.TabStop = False
        Me.PbCotasBolaoVirada.Visible = False
        '
        'TabPageNovo3V
        '
        Me.TabPageNovo3V.Controls.Add(Me.PanelTeimosinhaNovo3V)
        Me.TabPageNovo3V.Controls.Add(Me.GroupBoxTeimosinhaNovo3V)
        Me.TabPageNovo3V.Controls.Add(Me.CbImprimirNumApostasNovo3V)
        Me.TabPageNovo3V.Controls.Add(Me.PanelNomeArquivoNovo3V)
        Me.TabPageNovo3V.Controls.Add(Me.CbImprimirNomeJogoNovo3V)
        Me.TabPageNovo3V.Controls.Add(Me.CbImprimirNumVolanteNovo3V)
        Me.TabPageNovo3V.Controls.Add(Me.LabelNomeArquivoNovo3V)
        Me.TabPageNovo3V.Controls.Add(Me.GroupBoxCotasNovo3V)
        Me.TabPageNovo3V.Controls.Add(Me.PanelCotasBolaoNovo3V)
        Me.TabPageNovo3V.Controls.Add(Me.PanelNumeriNovo3V)
        Me.TabPageNovo3V.Controls.Add(Me.PanelTraColonneNovo3V)
        Me.TabPageNovo3V.Controls.Add(Me.PanelPrimaColonnaNovo3V)
        Me.TabPageNovo3V.Controls.Add(Me.PanelTraRigheNovo3V)
        Me.TabPageNovo3V.Controls.Add(Me.PanelTerzoGruppoNovo3V)
        Me.TabPageNovo3V.Controls.Add(Me.PanelSecondoGruppoNovo3V)
        Me.TabPageNovo3V.Controls.Add(Me.PanelPrimaRigaNovo3V)
        Me.TabPageNovo3V.Controls.Add(Me.CBimprimirNovo3V)
        Me.TabPageNovo3V.Controls.Add(Me.PanelVolanteNovo3V)
        Me.TabPageNovo3V.Location = New System.Drawing.Point(4, 22)
        Me.TabPageNovo3V.Name = "TabPageNovo3V"
        Me.TabPageNovo3V.Size = New System.Drawing.Size(786, 459)
        Me.TabPageNovo3V.TabIndex = 3
        Me.TabPageNovo3V.Text = "Novo com 3 apostas"
        Me.TabPageNovo3V.UseVisualStyleBackColor = True
        '
        'PanelTeimosinhaNovo3V
        '
        Me.PanelTeimosinhaNovo3V.Controls.Add(Me.NUDteimosinhaNovo3V)
        Me.PanelTeimosinhaNovo3V.Controls.Add(Me.Label11)
        Me.PanelTeimosinhaNovo3V.Location = New System.Drawing.Point(519, 204)
        Me.PanelTeimosinhaNovo3V.Name = "PanelTeimosinhaNovo3V"
        Me.PanelTeimosinhaNovo3V.Size = New System.Drawing.Size(200, 46)
        Me.PanelTeimosinhaNovo3V.TabIndex = 64
        '
        'NUDteimosinhaNovo3V
        '
        Me.NUDteimosinhaNovo3V.BackColor = System.Drawing.Color.White
        Me.NUDteimosinhaNovo3V.DecimalPlaces = 1
        Me.NUDteimosinhaNovo3V.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUDteimosinhaNovo3V.Increment = New Decimal(New Integer() {2, 0, 0, 65536})
        Me.NUDteimosinhaNovo3V.Location = New System.Drawing.Point(3, 20)
        Me.NUDteimosinhaNovo3V.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NUDteimosinhaNovo3V.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUDteimosinhaNovo3V.Name = "NUDteimosinhaNovo3V"
        Me.NUDteimosinhaNovo3V.Size = New System.Drawing.Size(106, 23)
        Me.NUDteimosinhaNovo3V.TabIndex = 3
        Me.NUDteimosinhaNovo3V.Value = New Decimal(New Integer() {580, 0, 0, 0})
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(2, 4)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(129, 13)
        Me.Label11.TabIndex = 17
        Me.Label11.Text = "Distância linha teimosinha"
        '
        'GroupBoxTeimosinhaNovo3V
        '
        Me.GroupBoxTeimosinhaNovo3V.Controls.Add(Me.PanelRBteimosinhaNovo3V)
        Me.GroupBoxTeimosinhaNovo3V.Controls.Add(Me.CBattivaTeimosinhaNovo3V)
        Me.GroupBoxTeimosinhaNovo3V.Location = New System.Drawing.Point(519, 49)
        Me.GroupBoxTeimosinhaNovo3V.Name = "GroupBoxTeimosinhaNovo3V"
        Me.GroupBoxTeimosinhaNovo3V.Size = New System.Drawing.Size(122, 138)
        Me.GroupBoxTeimosinhaNovo3V.TabIndex = 63
        Me.GroupBoxTeimosinhaNovo3V.TabStop = False
        Me.GroupBoxTeimosinhaNovo3V.Text = "Teimosinha"
        '
        'PanelRBteimosinhaNovo3V
        '
        Me.PanelRBteimosinhaNovo3V.Controls.Add(Me.RB4concursosNovo3V)
        Me.PanelRBteimosinhaNovo3V.Controls.Add(Me.RB8concursosNovo3V)
        Me.PanelRBteimosinhaNovo3V.Controls.Add(Me.RB2ConcursosNovo3V)
        Me.PanelRBteimosinhaNovo3V.Location = New System.Drawing.Point(6, 55)
        Me.PanelRBteimosinhaNovo3V.Name = "PanelRBteimosinhaNovo3V"
        Me.PanelRBteimosinhaNovo3V.Size = New System.Drawing.Size(100, 74)
        Me.PanelRBteimosinhaNovo3V.TabIndex = 4
        '
        'RB4concursosNovo3V
        '
        Me.RB4concursosNovo3V.AutoSize = True
        Me.RB4concursosNovo3V.Location = New System.Drawing.Point(3, 26)
        Me.RB4concursosNovo3V.Name = "RB4concursosNovo3V"
        Me.RB4concursosNovo3V.Size = New System.Drawing.Size(83, 17)
        Me.RB4concursosNovo3V.TabIndex = 2
        Me.RB4concursosNovo3V.TabStop = True
        Me.RB4concursosNovo3V.Text = "4 concursos"
        Me.RB4concursosNovo3V.UseVisualStyleBackColor = True
        '
        'RB8concursosNovo3V
        '
        Me.RB8concursosNovo3V.AutoSize = True
        Me.RB8concursosNovo3V.Location = New System.Drawing.Point(3, 50)
        Me.RB8concursosNovo3V.Name = "RB8concursosNovo3V"
        Me.RB8concursosNovo3V.Size = New System.Drawing.Size(83, 17)
        Me.RB8concursosNovo3V.TabIndex = 3
        Me.RB8concursosNovo3V.TabStop = True
        Me.RB8concursosNovo3V.Text = "8 concursos"
        Me.RB8concursosNovo3V.UseVisualStyleBackColor = True
        '
        'RB2ConcursosNovo3V
        '
        Me.RB2ConcursosNovo3V.AutoSize = True
        Me.RB2ConcursosNovo3V.Location = New System.Drawing.Point(3, 2)
        Me.RB2ConcursosNovo3V.Name = "RB2ConcursosNovo3V"
        Me.RB2ConcursosNovo3V.Size = New System.Drawing.Size(83, 17)
        Me.RB2ConcursosNovo3V.TabIndex = 1
        Me.RB2ConcursosNovo3V.TabStop = True
        Me.RB2ConcursosNovo3V.Text = "2 concursos"
        Me.RB2ConcursosNovo3V.UseVisualStyleBackColor = True
        '
        'CBattivaTeimosinhaNovo3V
        '
        Me.CBattivaTeimosinhaNovo3V.AutoSize = True
        Me.CBattivaTeimosinhaNovo3V.Location = New System.Drawing.Point(16, 19)
        Me.CBattivaTeimosinhaNovo3V.Name = "CBattivaTeimosinhaNovo3V"
        Me.CBattivaTeimosinhaNovo3V.Size = New System.Drawing.Size(53, 17)
        Me.CBattivaTeimosinhaNovo3V.TabIndex = 0
        Me.CBattivaTeimosinhaNovo3V.Text = "Ativar"
        Me.CBattivaTeimosinhaNovo3V.UseVisualStyleBackColor = True
        '
        'CbImprimirNumApostasNovo3V
        '
        Me.CbImprimirNumApostasNovo3V.AutoSize = True
        Me.CbImprimirNumApostasNovo3V.Checked = True
        Me.CbImprimirNumApostasNovo3V.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CbImprimirNumApostasNovo3V.Location = New System.Drawing.Point(557, 394)
        Me.CbImprimirNumApostasNovo3V.Name = "CbImprimirNumApostasNovo3V"
        Me.CbImprimirNumApostasNovo3V.Size = New System.Drawing.Size(204, 17)
        Me.CbImprimirNumApostasNovo3V.TabIndex = 60
        Me.CbImprimirNumApostasNovo3V.Text = "Imprimir os números das combinações"
        Me.CbImprimirNumApostasNovo3V.UseVisualStyleBackColor = True
        '
        'PanelNomeArquivoNovo3V
        '
        Me.PanelNomeArquivoNovo3V.Controls.Add(Me.NUDlinhaNomeArquivoNovo3V)
        Me.PanelNomeArquivoNovo3V.Location = New System.Drawing.Point(549, 309)
        Me.PanelNomeArquivoNovo3V.Name = "PanelNomeArquivoNovo3V"
        Me.PanelNomeArquivoNovo3V.Size = New System.Drawing.Size(133, 30)
        Me.PanelNomeArquivoNovo3V.TabIndex = 61
        '
        'NUDlinhaNomeArquivoNovo3V
        '
        Me.NUDlinhaNomeArquivoNovo3V.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUDlinhaNomeArquivoNovo3V.Location = New System.Drawing.Point(9, 3)
        Me.NUDlinhaNomeArquivoNovo3V.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NUDlinhaNomeArquivoNovo3V.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUDlinhaNomeArquivoNovo3V.Name = "NUDlinhaNomeArquivoNovo3V"
        Me.NUDlinhaNomeArquivoNovo3V.Size = New System.Drawing.Size(106, 23)
        Me.NUDlinhaNomeArquivoNovo3V.TabIndex = 3
        Me.NUDlinhaNomeArquivoNovo3V.Value = New Decimal(New Integer() {50, 0, 0, 0})
        '
        'CbImprimirNomeJogoNovo3V
        '
        Me.CbImprimirNomeJogoNovo3V.AutoSize = True
        Me.CbImprimirNomeJogoNovo3V.Checked = True
        Me.CbImprimirNomeJogoNovo3V.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CbImprimirNomeJogoNovo3V.Location = New System.Drawing.Point(558, 348)
        Me.CbImprimirNomeJogoNovo3V.Name = "CbImprimirNomeJogoNovo3V"
        Me.CbImprimirNomeJogoNovo3V.Size = New System.Drawing.Size(137, 17)
        Me.CbImprimirNomeJogoNovo3V.TabIndex = 58
        Me.CbImprimirNomeJogoNovo3V.Text = "Imprimir o nome do jogo"
        Me.CbImprimirNomeJogoNovo3V.UseVisualStyleBackColor = True
        '
        'CbImprimirNumVolanteNovo3V
        '
        Me.CbImprimirNumVolanteNovo3V.AutoSize = True
        Me.CbImprimirNumVolanteNovo3V.Checked = True
        Me.CbImprimirNumVolanteNovo3V.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CbImprimirNumVolanteNovo3V.Location = New System.Drawing.Point(557, 371)
        Me.CbImprimirNumVolanteNovo3V.Name = "CbImprimirNumVolanteNovo3V"
        Me.CbImprimirNumVolanteNovo3V.Size = New System.Drawing.Size(161, 17)
        Me.CbImprimirNumVolanteNovo3V.TabIndex = 59
        Me.CbImprimirNumVolanteNovo3V.Text = "Imprimir o número do volante"
        Me.CbImprimirNumVolanteNovo3V.UseVisualStyleBackColor = True
        '
        'LabelNomeArquivoNovo3V
        '
        Me.LabelNomeArquivoNovo3V.AutoSize = True
        Me.LabelNomeArquivoNovo3V.Location = New System.Drawing.Point(546, 293)
        Me.LabelNomeArquivoNovo3V.Name = "LabelNomeArquivoNovo3V"
        Me.LabelNomeArquivoNovo3V.Size = New System.Drawing.Size(161, 13)
        Me.LabelNomeArquivoNovo3V.TabIndex = 62
        Me.LabelNomeArquivoNovo3V.Text = "Distância linha nome do arquivo "
        '
        'GroupBoxCotasNovo3V
        '
        Me.GroupBoxCotasNovo3V.Controls.Add(Me.PanelCotasNovo3V)
        Me.GroupBoxCotasNovo3V.Controls.Add(Me.CBativarCotasNovo3V)
        Me.GroupBoxCotasNovo3V.Location = New System.Drawing.Point(647, 47)
        Me.GroupBoxCotasNovo3V.Name = "GroupBoxCotasNovo3V"
        Me.GroupBoxCotasNovo3V.Size = New System.Drawing.Size(125, 140)
        Me.GroupBoxCotasNovo3V.TabIndex = 57
        Me.GroupBoxCotasNovo3V.TabStop = False
        Me.GroupBoxCotasNovo3V.Text = "Cotas"
        '
        'PanelCotasNovo3V
        '
        Me.PanelCotasNovo3V.Controls.Add(Me.Label10)
        Me.PanelCotasNovo3V.Controls.Add(Me.NUDcotasNovo3V)
        Me.PanelCotasNovo3V.Enabled = False
        Me.PanelCotasNovo3V.Location = New System.Drawing.Point(16, 51)
        Me.PanelCotasNovo3V.Name = "PanelCotasNovo3V"
        Me.PanelCotasNovo3V.Size = New System.Drawing.Size(101, 65)
        Me.PanelCotasNovo3V.TabIndex = 1
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(3, 7)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(93, 13)
        Me.Label10.TabIndex = 1
        Me.Label10.Text = "Máximo 100 cotas"
        '
        'NUDcotasNovo3V
        '
        Me.NUDcotasNovo3V.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUDcotasNovo3V.Location = New System.Drawing.Point(17, 28)
        Me.NUDcotasNovo3V.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUDcotasNovo3V.Name = "NUDcotasNovo3V"
        Me.NUDcotasNovo3V.Size = New System.Drawing.Size(61, 23)
        Me.NUDcotasNovo3V.TabIndex = 0
        Me.NUDcotasNovo3V.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'CBativarCotasNovo3V
        '
        Me.CBativarCotasNovo3V.AutoSize = True
        Me.CBativarCotasNovo3V.Location = New System.Drawing.Point(16, 20)
        Me.CBativarCotasNovo3V.Name = "CBativarCotasNovo3V"
        Me.CBativarCotasNovo3V.Size = New System.Drawing.Size(53, 17)
        Me.CBativarCotasNovo3V.TabIndex = 0
        Me.CBativarCotasNovo3V.Text = "Ativar"
        Me.CBativarCotasNovo3V.UseVisualStyleBackColor = True
        '
        'PanelCotasBolaoNovo3V
        '
        Me.PanelCotasBolaoNovo3V.Controls.Add(Me.NUDcotasBolaoNovo3V)
        Me.PanelCotasBolaoNovo3V.Controls.Add(Me.Label9)
        Me.PanelCotasBolaoNovo3V.Location = New System.Drawing.Point(312, 393)
        Me.PanelCotasBolaoNovo3V.Name = "PanelCotasBolaoNovo3V"
        Me.PanelCotasBolaoNovo3V.Size = New System.Drawing.Size(200, 46)
        Me.PanelCotasBolaoNovo3V.TabIndex = 56
        '
        'NUDcotasBolaoNovo3V
        '
        Me.NUDcotasBolaoNovo3V.BackColor = System.Drawing.Color.White
        Me.NUDcotasBolaoNovo3V.DecimalPlaces = 1
        Me.NUDcotasBolaoNovo3V.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUDcotasBolaoNovo3V.Increment = New Decimal(New Integer() {2, 0, 0, 65536})
        Me.NUDcotasBolaoNovo3V.Location = New System.Drawing.Point(3, 20)
        Me.NUDcotasBolaoNovo3V.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NUDcotasBolaoNovo3V.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUDcotasBolaoNovo3V.Name = "NUDcotasBolaoNovo3V"
        Me.NUDcotasBolaoNovo3V.Size = New System.Drawing.Size(106, 23)
        Me.NUDcotasBolaoNovo3V.TabIndex = 3
        Me.NUDcotasBolaoNovo3V.Value = New Decimal(New Integer() {615, 0, 0, 0})
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(2, 4)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(105, 13)
        Me.Label9.TabIndex = 35
        Me.Label9.Text = "Distância linha cotas"
        '
        'PanelNumeriNovo3V
        '
        Me.PanelNumeriNovo3V.Controls.Add(Me.NUDnumeriNovo3V)
        Me.PanelNumeriNovo3V.Controls.Add(Me.Label8)
        Me.PanelNumeriNovo3V.Location = New System.Drawing.Point(312, 341)
        Me.PanelNumeriNovo3V.Name = "PanelNumeriNovo3V"
        Me.PanelNumeriNovo3V.Size = New System.Drawing.Size(200, 46)
        Me.PanelNumeriNovo3V.TabIndex = 54
        '
        'NUDnumeriNovo3V
        '
        Me.NUDnumeriNovo3V.BackColor = System.Drawing.Color.White
        Me.NUDnumeriNovo3V.DecimalPlaces = 1
        Me.NUDnumeriNovo3V.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUDnumeriNovo3V.Increment = New Decimal(New Integer() {2, 0, 0, 65536})
        Me.NUDnumeriNovo3V.Location = New System.Drawing.Point(3, 20)
        Me.NUDnumeriNovo3V.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NUDnumeriNovo3V.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUDnumeriNovo3V.Name = "NUDnumeriNovo3V"
        Me.NUDnumeriNovo3V.Size = New System.Drawing.Size(106, 23)
        Me.NUDnumeriNovo3V.TabIndex = 3
        Me.NUDnumeriNovo3V.Value = New Decimal(New Integer() {503, 0, 0, 0})
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(2, 5)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(157, 13)
        Me.Label8.TabIndex = 37
        Me.Label8.Text = "Distância linha números do jogo"
        '
        'PanelTraColonneNovo3V
        '
        Me.PanelTraColonneNovo3V.Controls.Add(Me.NUDtraColonneNovo3V)
        Me.PanelTraColonneNovo3V.Controls.Add(Me.Label7)
        Me.PanelTraColonneNovo3V.Location = New System.Drawing.Point(312, 289)
        Me.PanelTraColonneNovo3V.Name = "PanelTraColonneNovo3V"
        Me.PanelTraColonneNovo3V.Size = New System.Drawing.Size(200, 46)
        Me.PanelTraColonneNovo3V.TabIndex = 53
        '
        'NUDtraColonneNovo3V
        '
        Me.NUDtraColonneNovo3V.BackColor = System.Drawing.Color.White
        Me.NUDtraColonneNovo3V.DecimalPlaces = 1
        Me.NUDtraColonneNovo3V.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUDtraColonneNovo3V.Increment = New Decimal(New Integer() {2, 0, 0, 65536})
        Me.NUDtraColonneNovo3V.Location = New System.Drawing.Point(3, 20)
        Me.NUDtraColonneNovo3V.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NUDtraColonneNovo3V.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUDtraColonneNovo3V.Name = "NUDtraColonneNovo3V"
        Me.NUDtraColonneNovo3V.Size = New System.Drawing.Size(106, 23)
        Me.NUDtraColonneNovo3V.TabIndex = 3
        Me.NUDtraColonneNovo3V.Value = New Decimal(New Integer() {254, 0, 0, 65536})
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(2, 4)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(118, 13)
        Me.Label7.TabIndex = 9
        Me.Label7.Text = "Distância entre colunas"
        '
        'PanelPrimaColonnaNovo3V
        '
        Me.PanelPrimaColonnaNovo3V.Controls.Add(Me.NUDprimaColonnaNovo3V)
        Me.PanelPrimaColonnaNovo3V.Controls.Add(Me.Label6)
        Me.PanelPrimaColonnaNovo3V.Location = New System.Drawing.Point(312, 237)
        Me.PanelPrimaColonnaNovo3V.Name = "PanelPrimaColonnaNovo3V"
        Me.PanelPrimaColonnaNovo3V.Size = New System.Drawing.Size(200, 46)
        Me.PanelPrimaColonnaNovo3V.TabIndex = 52
        '
        'NUDprimaColonnaNovo3V
        '
        Me.NUDprimaColonnaNovo3V.BackColor = System.Drawing.Color.White
        Me.NUDprimaColonnaNovo3V.DecimalPlaces = 1
        Me.NUDprimaColonnaNovo3V.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUDprimaColonnaNovo3V.Increment = New Decimal(New Integer() {2, 0, 0, 65536})
        Me.NUDprimaColonnaNovo3V.Location = New System.Drawing.Point(3, 21)
        Me.NUDprimaColonnaNovo3V.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NUDprimaColonnaNovo3V.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUDprimaColonnaNovo3V.Name = "NUDprimaColonnaNovo3V"
        Me.NUDprimaColonnaNovo3V.Size = New System.Drawing.Size(106, 23)
        Me.NUDprimaColonnaNovo3V.TabIndex = 3
        Me.NUDprimaColonnaNovo3V.Value = New Decimal(New Integer() {368, 0, 0, 65536})
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(2, 6)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(183, 13)
        Me.Label6.TabIndex = 7
        Me.Label6.Text = "Distância primeira coluna de números"
        '
        'PanelTraRigheNovo3V
        '
        Me.PanelTraRigheNovo3V.Controls.Add(Me.NUDtraRigheNovo3V)
        Me.PanelTraRigheNovo3V.Controls.Add(Me.Label5)
        Me.PanelTraRigheNovo3V.Location = New System.Drawing.Point(312, 185)
        Me.PanelTraRigheNovo3V.Name = "PanelTraRigheNovo3V"
        Me.PanelTraRigheNovo3V.Size = New System.Drawing.Size(200, 46)
        Me.PanelTraRigheNovo3V.TabIndex = 51
        '
        'NUDtraRigheNovo3V
        '
        Me.NUDtraRigheNovo3V.BackColor = System.Drawing.Color.White
        Me.NUDtraRigheNovo3V.DecimalPlaces = 1
        Me.NUDtraRigheNovo3V.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUDtraRigheNovo3V.Increment = New Decimal(New Integer() {2, 0, 0, 65536})
        Me.NUDtraRigheNovo3V.Location = New System.Drawing.Point(3, 21)
        Me.NUDtraRigheNovo3V.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NUDtraRigheNovo3V.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUDtraRigheNovo3V.Name = "NUDtraRigheNovo3V"
        Me.NUDtraRigheNovo3V.Size = New System.Drawing.Size(106, 23)
        Me.NUDtraRigheNovo3V.TabIndex = 3
        Me.NUDtraRigheNovo3V.Value = New Decimal(New Integer() {128, 0, 0, 65536})
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(2, 5)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(108, 13)
        Me.Label5.TabIndex = 11
        Me.Label5.Text = "Distância entre linhas"
        '
        'PanelTerzoGruppoNovo3V
        '
        Me.PanelTerzoGruppoNovo3V.Controls.Add(Me.NUDterzoGruppoNovo3V)
        Me.PanelTerzoGruppoNovo3V.Controls.Add(Me.Label4)
        Me.PanelTerzoGruppoNovo3V.Location = New System.Drawing.Point(312, 133)
        Me.PanelTerzoGruppoNovo3V.Name = "PanelTerzoGruppoNovo3V"
        Me.PanelTerzoGruppoNovo3V.Size = New System.Drawing.Size(200, 46)
        Me.PanelTerzoGruppoNovo3V.TabIndex = 50
        '
        'NUDterzoGruppoNovo3V
        '
        Me.NUDterzoGruppoNovo3V.BackColor = System.Drawing.Color.White
        Me.NUDterzoGruppoNovo3V.DecimalPlaces = 1
        Me.NUDterzoGruppoNovo3V.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUDterzoGruppoNovo3V.Increment = New Decimal(New Integer() {2, 0, 0, 65536})
        Me.NUDterzoGruppoNovo3V.Location = New System.Drawing.Point(3, 20)
        Me.NUDterzoGruppoNovo3V.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NUDterzoGruppoNovo3V.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUDterzoGruppoNovo3V.Name = "NUDterzoGruppoNovo3V"
        Me.NUDterzoGruppoNovo3V.Size = New System.Drawing.Size(106, 23)
        Me.NUDterzoGruppoNovo3V.TabIndex = 3
        Me.NUDterzoGruppoNovo3V.Value = New Decimal(New Integer() {395, 0, 0, 0})
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(2, 4)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(182, 13)
        Me.Label4.TabIndex = 35
        Me.Label4.Text = "Distância terceiro grupos de números"
        '
        'PanelSecondoGruppoNovo3V
        '
        Me.PanelSecondoGruppoNovo3V.Controls.Add(Me.NUDsecondoGruppoNovo3V)
        Me.PanelSecondoGruppoNovo3V.Controls.Add(Me.Label3)
        Me.PanelSecondoGruppoNovo3V.Location = New System.Drawing.Point(312, 81)
        Me.PanelSecondoGruppoNovo3V.Name = "PanelSecondoGruppoNovo3V"
        Me.PanelSecondoGruppoNovo3V.Size = New System.Drawing.Size(200, 46)
        Me.PanelSecondoGruppoNovo3V.TabIndex = 49
        '
        'NUDsecondoGruppoNovo3V
        '
        Me.NUDsecondoGruppoNovo3V.BackColor = System.Drawing.Color.White
        Me.NUDsecondoGruppoNovo3V.DecimalPlaces = 1
        Me.NUDsecondoGruppoNovo3V.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUDsecondoGruppoNovo3V.Increment = New Decimal(New Integer() {2, 0, 0, 65536})
        Me.NUDsecondoGruppoNovo3V.Location = New System.Drawing.Point(3, 20)
        Me.NUDsecondoGruppoNovo3V.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NUDsecondoGruppoNovo3V.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUDsecondoGruppoNovo3V.Name = "NUDsecondoGruppoNovo3V"
        Me.NUDsecondoGruppoNovo3V.Size = New System.Drawing.Size(106, 23)
        Me.NUDsecondoGruppoNovo3V.TabIndex = 3
        Me.NUDsecondoGruppoNovo3V.Value = New Decimal(New Integer() {295, 0, 0, 0})
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(2, 4)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(188, 13)
        Me.Label3.TabIndex = 13
        Me.Label3.Text = "Distância segundo grupos de números"
        '
        'PanelPrimaRigaNovo3V
        '
        Me.PanelPrimaRigaNovo3V.Controls.Add(Me.NUDprimaRigaNovo3V)
        Me.PanelPrimaRigaNovo3V.Controls.Add(Me.Label2)
        Me.PanelPrimaRigaNovo3V.Location = New System.Drawing.Point(312, 29)
        Me.PanelPrimaRigaNovo3V.Name = "PanelPrimaRigaNovo3V"
        Me.PanelPrimaRigaNovo3V.Size = New System.Drawing.Size(200, 46)
        Me.PanelPrimaRigaNovo3V.TabIndex = 48
        '
        'NUDprimaRigaNovo3V
        '
        Me.NUDprimaRigaNovo3V.BackColor = System.Drawing.Color.White
        Me.NUDprimaRigaNovo3V.DecimalPlaces = 1
        Me.NUDprimaRigaNovo3V.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NUDprimaRigaNovo3V.Increment = New Decimal(New Integer() {2, 0, 0, 65536})
        Me.NUDprimaRigaNovo3V.Location = New System.Drawing.Point(3, 20)
        Me.NUDprimaRigaNovo3V.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.NUDprimaRigaNovo3V.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NUDprimaRigaNovo3V.Name = "NUDprimaRigaNovo3V"
        Me.NUDprimaRigaNovo3V.Size = New System.Drawing.Size(106, 23)
        Me.NUDprimaRigaNovo3V.TabIndex = 3
        Me.NUDprimaRigaNovo3V.Value = New Decimal(New Integer() {195, 0, 0, 0})
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(2, 4)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(178, 13)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Distância primeiro grupo de números"
        '
        'CBimprimirNovo3V
        '
        Me.CBimprimirNovo3V.AutoSize = True
        Me.CBimprimirNovo3V.Checked = True
        Me.CBimprimirNovo3V.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CBimprimirNovo3V.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBimprimirNovo3V.ForeColor = System.Drawing.Color.Blue
        Me.CBimprimirNovo3V.Location = New System.Drawing.Point(447, 6)
        Me.CBimprimirNovo3V.Name = "CBimprimirNovo3V"
        Me.CBimprimirNovo3V.Size = New System.Drawing.Size(163, 17)
        Me.CBimprimirNovo3V.TabIndex = 47
        Me.CBimprimirNovo3V.Text = "Imprimir neste tipo de volante"
        Me.CBimprimirNovo3V.UseVisualStyleBackColor = True
        '
        'PanelVolanteNovo3V
        '
        Me.PanelVolanteNovo3V.BackgroundImage = My.Resources.Resources.VolMegasenaNew3
        Me.PanelVolanteNovo3V.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PanelVolanteNovo3V.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelVolanteNovo3V.Controls.Add(Me.PbTeimosinhaNovo3V)
        Me.PanelVolanteNovo3V.Controls.Add(Me.Label1)
        Me.PanelVolanteNovo3V.Controls.Add(Me.PbLinhaNomeArquivoNovo3V)
        Me.PanelVolanteNovo3V.Controls.Add(Me.PbTraColonneNovo3V)
        Me.PanelVolanteNovo3V.Controls.Add(Me.PbPrimaColonnaNovo3V)
        Me.PanelVolanteNovo3V.Controls.Add(Me.PbTraRigheNovo3V)
        Me.PanelVolanteNovo3V.Controls.Add(Me.PbPrimaRigaNovo3V)
        Me.PanelVolanteNovo3V.Controls.Add(Me.PbSecondoGruppoNovo3V)
        Me.PanelVolanteNovo3V.Controls.Add(Me.PbTerzoGruppoNovo3V)
        Me.PanelVolanteNovo3V.Controls.Add(Me.PbNumeriNovo3V)
        Me.PanelVolanteNovo3V.Controls.Add(Me.PbCotasBolaoNovo3V)
        Me.PanelVolanteNovo3V.Location = New System.Drawing.Point(6, 6)
        Me.PanelVolanteNovo3V.Name = "PanelVolanteNovo3V"
        Me.PanelVolanteNovo3V.Size = New System.Drawing.Size(285, 445)
        Me.PanelVolanteNovo3V.TabIndex = 4
        '
        'PbTeimosinhaNovo3V
        '
        Me.PbTeimosinhaNovo3V.BackColor = System.Drawing.Color.Transparent
        Me.PbTeimosinhaNovo3V.Image = My.Resources.Resources.VolTeimosinhaOld
        Me.PbTeimosinhaNovo3V.Location = New System.Drawing.Point(151, -1)
        Me.PbTeimosinhaNovo3V.Name = "PbTeimosinhaNovo3V"
        Me.PbTeimosinhaNovo3V.Size = New System.Drawing.Size(33, 386)
        Me.PbTeimosinhaNovo3V.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PbTeimosinhaNovo3V.TabIndex = 48
        Me.PbTeimosinhaNovo3V.TabStop = False
        Me.PbTeimosinhaNovo3V.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(54, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(140, 13)
        Me.Label1.TabIndex = 47
        Me.Label1.Text = "Nome do Arquivo - XXX"
        '
        'PbLinhaNomeArquivoNovo3V
        '
        Me.PbLinhaNomeArquivoNovo3V.BackColor = System.Drawing.Color.Transparent
        Me.PbLinhaNomeArquivoNovo3V.Image = My.Resources.Resources.VolNomeSiteNovo3V
        Me.PbLinhaNomeArquivoNovo3V.Location = New System.Drawing.Point(3, 1)
        Me.PbLinhaNomeArquivoNovo3V.Name = "PbLinhaNomeArquivoNovo3V"
        Me.PbLinhaNomeArquivoNovo3V.Size = New System.Drawing.Size(26, 28)
        Me.PbLinhaNomeArquivoNovo3V.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PbLinhaNomeArquivoNovo3V.TabIndex = 44
        Me.PbLinhaNomeArquivoNovo3V.TabStop = False
        Me.PbLinhaNomeArquivoNovo3V.Visible = False
        '
        'PbTraColonneNovo3V
        '
        Me.PbTraColonneNovo3V.BackColor = System.Drawing.Color.Transparent
        Me.PbTraColonneNovo3V.Image = My.Resources.Resources.VolTraLineeOld
        Me.PbTraColonneNovo3V.Location = New System.Drawing.Point(57, 53)
        Me.PbTraColonneNovo3V.Name = "PbTraColonneNovo3V"
        Me.PbTraColonneNovo3V.Size = New System.Drawing.Size(29, 32)
        Me.PbTraColonneNovo3V.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PbTraColonneNovo3V.TabIndex = 4
        Me.PbTraColonneNovo3V.TabStop = False
        Me.PbTraColonneNovo3V.Visible = False
        '
        'PbPrimaColonnaNovo3V
        '
        Me.PbPrimaColonnaNovo3V.BackColor = System.Drawing.Color.Transparent
        Me.PbPrimaColonnaNovo3V.Image = My.Resources.Resources.VolPrimaLineaOld
        Me.PbPrimaColonnaNovo3V.Location = New System.Drawing.Point(16, 101)
        Me.PbPrimaColonnaNovo3V.Name = "PbPrimaColonnaNovo3V"
        Me.PbPrimaColonnaNovo3V.Size = New System.Drawing.Size(52, 31)
        Me.PbPrimaColonnaNovo3V.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PbPrimaColonnaNovo3V.TabIndex = 1
        Me.PbPrimaColonnaNovo3V.TabStop = False
        Me.PbPrimaColonnaNovo3V.Visible = False
        '
        'PbTraRigheNovo3V
        '
        Me.PbTraRigheNovo3V.BackColor = System.Drawing.Color.Transparent
        Me.PbTraRigheNovo3V.Image = My.Resources.Resources.VolTraColonneOld
        Me.PbTraRigheNovo3V.Location = New System.Drawing.Point(244, 85)
        Me.PbTraRigheNovo3V.Name = "PbTraRigheNovo3V"
        Me.PbTraRigheNovo3V.Size = New System.Drawing.Size(33, 20)
        Me.PbTraRigheNovo3V.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PbTraRigheNovo3V.TabIndex = 2
        Me.PbTraRigheNovo3V.TabStop = False
        Me.PbTraRigheNovo3V.Visible = False
        '
        'PbPrimaRigaNovo3V
        '
        Me.PbPrimaRigaNovo3V.BackColor = System.Drawing.Color.Transparent
        Me.PbPrimaRigaNovo3V.Image = My.Resources.Resources.VolPrimoGruppoVirada
        Me.PbPrimaRigaNovo3V.Location = New System.Drawing.Point(245, 1)
        Me.PbPrimaRigaNovo3V.Name = "PbPrimaRigaNovo3V"
        Me.PbPrimaRigaNovo3V.Size = New System.Drawing.Size(32, 92)
        Me.PbPrimaRigaNovo3V.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PbPrimaRigaNovo3V.TabIndex = 0
        Me.PbPrimaRigaNovo3V.TabStop = False
        Me.PbPrimaRigaNovo3V.Visible = False
        '
        'PbSecondoGruppoNovo3V
        '
        Me.PbSecondoGruppoNovo3V.BackColor = System.Drawing.Color.Transparent
        Me.PbSecondoGruppoNovo3V.Image = My.Resources.Resources.VolSecondoGruppoVirada
        Me.PbSecondoGruppoNovo3V.Location = New System.Drawing.Point(245, 1)
        Me.PbSecondoGruppoNovo3V.Name = "PbSecondoGruppoNovo3V"
        Me.PbSecondoGruppoNovo3V.Size = New System.Drawing.Size(32, 168)
        Me.PbSecondoGruppoNovo3V.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PbSecondoGruppoNovo3V.TabIndex = 20
        Me.PbSecondoGruppoNovo3V.TabStop = False
        Me.PbSecondoGruppoNovo3V.Visible = False
        '
        'PbTerzoGruppoNovo3V
        '
        Me.PbTerzoGruppoNovo3V.Image = My.Resources.Resources.VolTerzoGruppoVirada
        Me.PbTerzoGruppoNovo3V.Location = New System.Drawing.Point(245, 1)
        Me.PbTerzoGruppoNovo3V.Name = "PbTerzoGruppoNovo3V"
        Me.PbTerzoGruppoNovo3V.Size = New System.Drawing.Size(32, 242)
        Me.PbTerzoGruppoNovo3V.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PbTerzoGruppoNovo3V.TabIndex = 23
        Me.PbTerzoGruppoNovo3V.TabStop = False
        Me.PbTerzoGruppoNovo3V.Visible = False
        '
        'PbNumeriNovo3V
        '
        Me.PbNumeriNovo3V.BackColor = System.Drawing.Color.Transparent
        Me.PbNumeriNovo3V.Image = My.Resources.Resources.VolNumeriVirada
        Me.PbNumeriNovo3V.Location = New System.Drawing.Point(246, 1)
        Me.PbNumeriNovo3V.Name = "PbNumeriNovo3V"
        Me.PbNumeriNovo3V.Size = New System.Drawing.Size(32, 324)
        Me.PbNumeriNovo3V.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PbNumeriNovo3V.TabIndex = 22
        Me.PbNumeriNovo3V.TabStop = False
        Me.PbNumeriNovo3V.Visible = False
        '
        'PbCotasBolaoNovo3V
        '
        Me.PbCotasBolaoNovo3V.Image = My.Resources.Resources.VolCotasBolaoVirada
        Me.PbCotasBolaoNovo3V.Location = New System.Drawing.Point(246, 1)
        Me.PbCotasBolaoNovo3V.Name = "PbCotasBolaoNovo3V"
        Me.PbCotasBolaoNovo3V.Size = New System.Drawing.Size(32, 406)
        Me.PbCotasBolaoNovo3V.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PbCotasBolaoNovo3V.TabIndex = 24
        Me.PbCotasBolaoNovo3V.TabStop = False
        Me.PbCotasBolaoNovo3V.Visible = False
        '
        'PrintPreviewDialogFechamento
        '
        Me.PrintPreviewDialogFechamento.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialogFechamento.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialogFechamento.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialogFechamento.Enabled = True
        Me.PrintPreviewDialogFechamento.Icon = CType(resources.GetObject("PrintPreviewDialogFechamento.Icon"), System.Drawing.Icon)
        Me.PrintPreviewDialogFechamento.Name = "PrintPreviewDialog1"
        Me.PrintPreviewDialogFechamento.Visible = False
        '
        'PrintDialog1
        '
        Me.PrintDialog1.UseEXDialog = True
        '
        'ImprimirVolantes
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(848, 570)
        Me.Controls.Add(Me.GroupBoxAdjustarMedidas)
        Me.Controls.Add(Me.MenuP)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ImprimirVolantes"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ImprimirVolantes"
        CType(Me.NUDlinhaNomeArquivoVirada, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NUDlinhaNomeArquivoBolao, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuP.ResumeLayout(False)
        Me.MenuP.PerformLayout()
        Me.GroupBoxAdjustarMedidas.ResumeLayout(False)
        Me.GroupBoxAdjustarMedidas.PerformLayout()
        Me.TabControlVolantes.ResumeLayout(False)
        Me.TabPageV3.ResumeLayout(False)
        Me.TabPageV3.PerformLayout()
        Me.PanelNomeArquivoOld.ResumeLayout(False)
        CType(Me.NUDlinhaNomeArquivoOld, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.PanelRBteimosinhaOld.ResumeLayout(False)
        Me.PanelRBteimosinhaOld.PerformLayout()
        Me.PanelVolanteAtual.ResumeLayout(False)
        Me.PanelVolanteAtual.PerformLayout()
        CType(Me.PbPrimaColonnaOld, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PbTraColonneOld, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PbLinhaNomeArquivoOld, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PbTeimosinhaOld, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PbTraRigheOld, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PbPrimaRigaOld, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PbSecondoGruppoOld, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PbTerzoGruppoOld, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PbNumeriOld, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelPrimaRigaOld.ResumeLayout(False)
        Me.PanelPrimaRigaOld.PerformLayout()
        CType(Me.NUDprimaRigaOld, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelNumeriOld.ResumeLayout(False)
        Me.PanelNumeriOld.PerformLayout()
        CType(Me.NUDnumeriOld, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelSecondoGruppoOld.ResumeLayout(False)
        Me.PanelSecondoGruppoOld.PerformLayout()
        CType(Me.NUDsecondoGruppoOld, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelTraColonneOld.ResumeLayout(False)
        Me.PanelTraColonneOld.PerformLayout()
        CType(Me.NUDtraColonneOld, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelTerzoGruppoOld.ResumeLayout(False)
        Me.PanelTerzoGruppoOld.PerformLayout()
        CType(Me.NUDterzoGruppoOld, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelPrimaColonnaOld.ResumeLayout(False)
        Me.PanelPrimaColonnaOld.PerformLayout()
        CType(Me.NUDprimaColonnaOld, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelTeimosinhaOld.ResumeLayout(False)
        Me.PanelTeimosinhaOld.PerformLayout()
        CType(Me.NUDteimosinhaOld, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelTraRigheOld.ResumeLayout(False)
        Me.PanelTraRigheOld.PerformLayout()
        CType(Me.NUDtraRigheOld, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageV2.ResumeLayout(False)
        Me.TabPageV2.PerformLayout()
        Me.PanelNomeArquivoBolao.ResumeLayout(False)
        Me.GroupBoxCotas.ResumeLayout(False)
        Me.GroupBoxCotas.PerformLayout()
        Me.PanelCotas.ResumeLayout(False)
        Me.PanelCotas.PerformLayout()
        CType(Me.NUDcotas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.PanelRBteimosinhaBolao.ResumeLayout(False)
        Me.PanelRBteimosinhaBolao.PerformLayout()
        Me.PanelTeimosinhaBolao.ResumeLayout(False)
        Me.PanelTeimosinhaBolao.PerformLayout()
        CType(Me.NUDteimosinhaBolao, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelNumeriBolao.ResumeLayout(False)
        Me.PanelNumeriBolao.PerformLayout()
        CType(Me.NUDnumeriBolao, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelTraColonneBoalo.ResumeLayout(False)
        Me.PanelTraColonneBoalo.PerformLayout()
        CType(Me.NUDtraColonneBolao, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelPrimaColonnaBolao.ResumeLayout(False)
        Me.PanelPrimaColonnaBolao.PerformLayout()
        CType(Me.NUDprimaColonnaBolao, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelTraRigheBolao.ResumeLayout(False)
        Me.PanelTraRigheBolao.PerformLayout()
        CType(Me.NUDtraRigheBolao, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelCotasBolao.ResumeLayout(False)
        Me.PanelCotasBolao.PerformLayout()
        CType(Me.NUDcotasBolao, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelSecondoGruppoBolao.ResumeLayout(False)
        Me.PanelSecondoGruppoBolao.PerformLayout()
        CType(Me.NUDsecondoGruppoBolao, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelPrimaRigaBolao.ResumeLayout(False)
        Me.PanelPrimaRigaBolao.PerformLayout()
        CType(Me.NUDprimaRigaBolao, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelVolanteBolao.ResumeLayout(False)
        Me.PanelVolanteBolao.PerformLayout()
        CType(Me.PbLinhaNomeArquivoBolao, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PbTraColonneBolao, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PbPrimaColonnaBolao, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PbTeimosinhaBolao, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PbTraRigheBolao, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PbPrimaRigaBolao, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PbSecondoGruppoBolao, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PbNumeriBolao, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PbCotasBolao, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageVirada.ResumeLayout(False)
        Me.TabPageVirada.PerformLayout()
        Me.PanelNomeArquivoVirada.ResumeLayout(False)
        Me.PanelCotasBolaoVirada.ResumeLayout(False)
        Me.PanelCotasBolaoVirada.PerformLayout()
        CType(Me.NUDcotasBolaoVirada, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxCotasVirada.ResumeLayout(False)
        Me.GroupBoxCotasVirada.PerformLayout()
        Me.PanelCotasVirada.ResumeLayout(False)
        Me.PanelCotasVirada.PerformLayout()
        CType(Me.NUDcotasVirada, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelNumeriVirada.ResumeLayout(False)
        Me.PanelNumeriVirada.PerformLayout()
        CType(Me.NUDnumeriVirada, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelTraColonneVirada.ResumeLayout(False)
        Me.PanelTraColonneVirada.PerformLayout()
        CType(Me.NUDtraColonneVirada, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelPrimaColonnaVirada.ResumeLayout(False)
        Me.PanelPrimaColonnaVirada.PerformLayout()
        CType(Me.NUDprimaColonnaVirada, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelTraRigheVirada.ResumeLayout(False)
        Me.PanelTraRigheVirada.PerformLayout()
        CType(Me.NUDtraRigheVirada, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelTerzoGruppoVirada.ResumeLayout(False)
        Me.PanelTerzoGruppoVirada.PerformLayout()
        CType(Me.NUDterzoGruppoVirada, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelSecondoGruppoVirada.ResumeLayout(False)
        Me.PanelSecondoGruppoVirada.PerformLayout()
        CType(Me.NUDsecondoGruppoVirada, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelPrimaRigaVirada.ResumeLayout(False)
        Me.PanelPrimaRigaVirada.PerformLayout()
        CType(Me.NUDprimaRigaVirada, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelVolanteVirada.ResumeLayout(False)
        Me.PanelVolanteVirada.PerformLayout()
        CType(Me.PbLinhaNomeArquivoVirada, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PbTraColonneVirada, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PbPrimaColonnaVirada, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PbTraRigheVirada, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PbPrimaRigaVirada, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PbSecondoGruppoVirada, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PbTerzoGruppoVirada2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PbNumeriVirada, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PbCotasBolaoVirada, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageNovo3V.ResumeLayout(False)
        Me.TabPageNovo3V.PerformLayout()
        Me.PanelTeimosinhaNovo3V.ResumeLayout(False)
        Me.PanelTeimosinhaNovo3V.PerformLayout()
        CType(Me.NUDteimosinhaNovo3V, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxTeimosinhaNovo3V.ResumeLayout(False)
        Me.GroupBoxTeimosinhaNovo3V.PerformLayout()
        Me.PanelRBteimosinhaNovo3V.ResumeLayout(False)
        Me.PanelRBteimosinhaNovo3V.PerformLayout()
        Me.PanelNomeArquivoNovo3V.ResumeLayout(False)
        CType(Me.NUDlinhaNomeArquivoNovo3V, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBoxCotasNovo3V.ResumeLayout(False)
        Me.GroupBoxCotasNovo3V.PerformLayout()
        Me.PanelCotasNovo3V.ResumeLayout(False)
        Me.PanelCotasNovo3V.PerformLayout()
        CType(Me.NUDcotasNovo3V, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelCotasBolaoNovo3V.ResumeLayout(False)
        Me.PanelCotasBolaoNovo3V.PerformLayout()
        CType(Me.NUDcotasBolaoNovo3V, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelNumeriNovo3V.ResumeLayout(False)
        Me.PanelNumeriNovo3V.PerformLayout()
        CType(Me.NUDnumeriNovo3V, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelTraColonneNovo3V.ResumeLayout(False)
        Me.PanelTraColonneNovo3V.PerformLayout()
        CType(Me.NUDtraColonneNovo3V, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelPrimaColonnaNovo3V.ResumeLayout(False)
        Me.PanelPrimaColonnaNovo3V.PerformLayout()
        CType(Me.NUDprimaColonnaNovo3V, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelTraRigheNovo3V.ResumeLayout(False)
        Me.PanelTraRigheNovo3V.PerformLayout()
        CType(Me.NUDtraRigheNovo3V, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelTerzoGruppoNovo3V.ResumeLayout(False)
        Me.PanelTerzoGruppoNovo3V.PerformLayout()
        CType(Me.NUDterzoGruppoNovo3V, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelSecondoGruppoNovo3V.ResumeLayout(False)
        Me.PanelSecondoGruppoNovo3V.PerformLayout()
        CType(Me.NUDsecondoGruppoNovo3V, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelPrimaRigaNovo3V.ResumeLayout(False)
        Me.PanelPrimaRigaNovo3V.PerformLayout()
        CType(Me.NUDprimaRigaNovo3V, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelVolanteNovo3V.ResumeLayout(False)
        Me.PanelVolanteNovo3V.PerformLayout()
        CType(Me.PbTeimosinhaNovo3V, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PbLinhaNomeArquivoNovo3V, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PbTraColonneNovo3V, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PbPrimaColonnaNovo3V, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PbTraRigheNovo3V, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PbPrimaRigaNovo3V, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PbSecondoGruppoNovo3V, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PbTerzoGruppoNovo3V, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PbNumeriNovo3V, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PbCotasBolaoNovo3V, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
