Imports System.Drawing.Drawing2D
Imports System.Drawing.Text
Imports System.Drawing.Printing
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class ImprimirPapelA4
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets procedures attach to these controls' events through Handles clauses, and
    ''' assigning a new control to one of these fields moves those attachments to the new instance.
    ''' Friend makes the fields reachable from any code in the same assembly.
    ''' </summary>
    Friend WithEvents NudLinhaG3A3 As NumericUpDown
    Friend WithEvents Label83 As Label
    Friend WithEvents NudLinhaG2A3 As NumericUpDown
    Friend WithEvents Label84 As Label
    Friend WithEvents NudLinhaG1A3 As NumericUpDown
    Friend WithEvents Label85 As Label
    Friend WithEvents PanelBolaoA32 As Panel
    Friend WithEvents Label86 As Label
    Friend WithEvents NUDcotasBolaoA3 As NumericUpDown
    Friend WithEvents CbAtivarBolaoA3 As CheckBox
    Friend WithEvents CbMarcasVermelhasA3 As CheckBox
    Friend WithEvents Label87 As Label
    Friend WithEvents Panel9 As Panel
    ''' <summary>
    ''' The four numbered radio buttons are separate fields with no array or list tying them
    ''' together. WinForms makes radio buttons mutually exclusive only among buttons that share one
    ''' parent container.
    ''' </summary>
    Friend WithEvents RbVolantesFolhaA4A3_1 As RadioButton
    Friend WithEvents RbVolantesFolhaA4A3_4 As RadioButton
    Friend WithEvents RbVolantesFolhaA4A3_2 As RadioButton
    Friend WithEvents RbVolantesFolhaA4A3_3 As RadioButton
    Friend WithEvents NudEsquerdaA3 As NumericUpDown
    Friend WithEvents Label88 As Label
    Friend WithEvents NudEspacoVerticalA3 As NumericUpDown
    Friend WithEvents NudEspacoHorizontalA3 As NumericUpDown
    Friend WithEvents Label89 As Label
    Friend WithEvents Label90 As Label
    Friend WithEvents NudTopoA3 As NumericUpDown
    Friend WithEvents Label91 As Label
    Friend WithEvents RBAtivarVolanteA3 As RadioButton
    Friend WithEvents PbVolanteA3 As PictureBox
    Friend WithEvents PanelOmbraVolanteA3 As Panel
    Friend WithEvents NudLinhaTeimosinhaA3 As NumericUpDown
    Friend WithEvents Label1 As Label
    Friend WithEvents PanelRBteimosinhaA3 As Panel
    Friend WithEvents RB8ConcursosA3 As RadioButton
    Friend WithEvents RB4ConcursosA3 As RadioButton
    Friend WithEvents RB2ConcursosA3 As RadioButton
    Friend WithEvents CbAtivarTeimosinhaA3 As CheckBox
    Friend WithEvents Panel2 As Panel
    ''' <summary>
    ''' Unlike the controls above it, this checkbox ends in Com, which matches the Com measurement
    ''' group below rather than the A3 controls.
    ''' </summary>
    Friend WithEvents CbMarcasVermelhasCom As CheckBox

    ''' <summary>
    ''' Byte holds 0 to 255. With overflow checks on, incrementing past 255 throws
    ''' OverflowException, so the count must be reset before it reaches the top.
    ''' </summary>
    Private IncTimerReg As Byte

#Region "imposta costanti in mm "


    ''' <summary>
    ''' Unlike the Vir and A3 groups, this group declares no sheet size or border pen of its own, so
    ''' it keeps no private copy of FoglioW, FoglioH or ColoreBordoRiquadro.
    ''' </summary>
    Private TestoCom As Single
    ''' <summary>
    ''' Each Com measure is a Single instance field, not a Const, so it is 0 until code assigns it
    ''' and can change at run time; Single keeps about seven significant digits.
    ''' </summary>
    Private VolanteWCom As Single
    Private VolanteGrandeHCom As Single
    Private VolantePiccoloHCom As Single
    Private VolanteHCom As Single
    Private MarcaDezenasWCom As Single
    Private MarcaDezenasHCom As Single
    ''' <summary>
    ''' The Vir and A3 groups name the left reference column ColunaRifSx, while this group uses
    ''' RifBordoSxCom, so searching for the shared name skips this field.
    ''' </summary>
    Private LinhaRifTopCom As Single
    Private RifBordoSxCom As Single
    Private MarcaRifTopHCom As Single
    Private MarcaRifTopWCom As Single
    ''' <summary>
    ''' Here the side reference mark is split into a Min pair and a Max pair of width and height,
    ''' whereas the Vir and A3 groups each keep a single MarcaRifSxH and marcaRifSxW.
    ''' </summary>
    Private MarcaRifSxMinWCom As Single
    Private MarcaRifSxMinHCom As Single
    Private MarcaRifSxMaxWCom As Single
    Private MarcaRifSxMaxHCom As Single
    ''' <summary>
    ''' Visual Basic identifiers are case-insensitive, so the lowercase first letter is only
    ''' cosmetic, and adding a field named MarcaRifPHCom would clash with this one.
    ''' </summary>
    Private marcaRifPHCom As Single
    Private SpostaMarcaCom As Single
    ''' <summary>
    ''' The digit rows here come in two groups, G1 and G2, whereas the Vir and A3 groups carry
    ''' three: primoGruppo, secondoGruppo and terzoGruppo.
    ''' </summary>
    Private PrimaRigaTopDezenasG1Com As Single
    Private PrimaColonnaSxDezenasCom As Single
    Private TraColonneDezenasCom As Single
    Private TraRigheDezenasCom As Single
    Private PrimaRigaTopDezenasG2Com As Single
    Private LinhaNumJogoCom As Single
    Private LinhaTeimosinhaCom As Single
    Private LinhaNumeroVolanteCom As Single
    Private LinhaNomeJogoCom As Single
    Private LinhaSurpresinhaCom As Single
    ''' <summary>
    ''' This group names the third quota line cotas100TopCom, where the Vir and A3 groups use
    ''' cotas3.
    ''' </summary>
    Private cotas1TopCom As Single
    Private cotas2TopCom As Single
    Private cotas100TopCom As Single
    Private LinhaApostasEmNumerosCom As Single
    Private EspacoAposta1Aposta2Com As Single
    Private InizioSxNumeriCom As Single
    Private SecondaRigaCom As Single
    Private LunghezzaRigaInAltoCom As Single
    Private DistanzaDalBordoCom As Single
    ''' <summary>
    ''' These counters start at 0 and keep their value between print runs on the same form instance,
    ''' so each run must reset them.
    ''' </summary>
    Private NumeroPaginaCom As Integer
    ''' <summary>
    ''' Being Integer, these counters can pass 255 without the Byte limit that applies to
    ''' IncTimerReg; with overflow checks on, they throw only beyond 2,147,483,647.
    ''' </summary>
    Private IncApostaCom As Integer
    Private IncVolanteCom As Integer
    ''' <summary>
    ''' This field sits among the counters but is a Single, so unlike the Integer counters it can
    ''' hold fractional values.
    ''' </summary>
    Private RiduciVolanteCom As Single

    ''' <summary>
    ''' The Vir group has its own names for the same kinds of measures and adds a MarcaPiccolaW and
    ''' MarcaPiccolaH pair that is absent from the Com fields above.
    ''' </summary>
    Private TestoVir As Single
    Private VolanteWVir As Single
    Private VolanteHVir As Single
    Private VolantePiccoloHVir As Single
    Private VolanteGrandeHVir As Single
    Private MarcaDezenasWVir As Single
    Private MarcaDezenasHVir As Single
    Private MarcaPiccolaWVir As Single
    Private MarcaPiccolaHVir As Single
    Private LinhaRifTopVir As Single
    Private ColunaRifSxVir As Single
    Private MarcaRifTopHVir As Single
    Private MarcaRifTopWVir As Single
    Private MarcaRifSxHVir As Single
    Private marcaRifSxWVir As Single
    Private marcaRifPHVir As Single
    Private SpostaMarcaVir As Single
    Private primaColonnaVir As Single
    Private traColonneVir As Single
    Private traRigheVir As Single
    Private primoGruppoVir As Single
    Private secondoGruppoVir As Single
    Private terzoGruppoVir As Single
    Private numJogoVir As Single
    ''' <summary>
    ''' The A3 group names this value LinhaTeimosinhaA3, not teimosinhaA3, so searching by this name
    ''' misses its counterpart.
    ''' </summary>
    Private teimosinhaVir As Single
    Private LinhaCabecalhoVir As Single
    Private LinhaNomeJogoVir As Single
    Private LinhaSurpresinhaVir As Single
    Private cotas1Vir As Single
    Private cotas2Vir As Single
    Private cotas3Vir As Single
    Private Aposta1Vir As Single
    Private Aposta2Vir As Single
    Private LinhaApostasEmNumerosVir As Single
    Private LinhaNumerosDasApostasVir As Single
    Private InizioSxNumeriVir As Single
    Private SecondaRigaVir As Single
    Private LunghezzaRigaInAltoVir As Single
    Private DistanzaDalBordoVir As Single
    ''' <summary>
    ''' The Vir counters are separate from the Com ones, so advancing IncApostaVir leaves
    ''' IncApostaCom unchanged, and each group's counters need their own reset.
    ''' </summary>
    Private NumeroPaginaVir As Integer
    Private IncApostaVir As Integer
    Private IncVolanteVir As Integer
    ''' <summary>
    ''' These positions are Integer while the other Vir measures are Single, so a computed position
    ''' loses its fraction as it is stored.
    ''' </summary>
    Private PosYRiquadroVermelhoVir As Integer
    Private PosXRiquadroVermelhoVir As Integer

    ''' <summary>
    ''' Most Vir measures have an A3 twin found by swapping the suffix; the exceptions here are
    ''' TestoVir and NumeroPaginaVir, which have no A3 declaration among these fields, and
    ''' teimosinhaVir, whose twin is LinhaTeimosinhaA3.
    ''' </summary>
    Private VolanteWA3 As Single
    Private VolanteHA3 As Single
    Private VolantePiccoloHA3 As Single
    Private VolanteGrandeHA3 As Single
    Private MarcaDezenasWA3 As Single
    Private MarcaDezenasHA3 As Single
    Private MarcaPiccolaWA3 As Single
    Private MarcaPiccolaHA3 As Single
    Private LinhaRifTopA3 As Single
    Private ColunaRifSxA3 As Single
    Private MarcaRifTopHA3 As Single
    Private MarcaRifTopWA3 As Single
    Private MarcaRifSxHA3 As Single
    Private marcaRifSxWA3 As Single
    Private marcaRifPHA3 As Single
    Private SpostaMarcaA3 As Single
    Private primaColonnaA3 As Single
    Private traColonneA3 As Single
    Private traRigheA3 As Single
    Private primoGruppoA3 As Single
    Private secondoGruppoA3 As Single
    Private terzoGruppoA3 As Single
    Private numJogoA3 As Single
    Private LinhaCabecalhoA3 As Single
    Private LinhaNomeJogoA3 As Single
    Private LinhaSurpresinhaA3 As Single
    Private LinhaTeimosinhaA3 As Single
    Private cotas1A3 As Single
    Private cotas2A3 As Single
    Private cotas3A3 As Single
    Private Aposta1A3 As Single
    Private Aposta2A3 As Single
    Private LinhaApostasEmNumerosA3 As Single
    Private LinhaNumerosDasApostasA3 As Single
    Private InizioSxNumeriA3 As Single
    Private SecondaRigaA3 As Single
    Private LunghezzaRigaInAltoA3 As Single
    Private DistanzaDalBordoA3 As Single
    Private IncApostaA3 As Integer
    Private IncVolanteA3 As Integer
    ''' <summary>
    ''' Like their Vir counterparts, these positions are Integer. Visual Basic converts a Single to
    ''' an Integer by rounding to the nearest whole number with ties going to even, so 12.5 becomes
    ''' 12 and 13.5 becomes 14.
    ''' </summary>
    Private PosYRiquadroVermelhoA3 As Integer
    Private PosXRiquadroVermelhoA3 As Integer

#End Region


End Class
