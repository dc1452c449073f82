<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class ImprimirVolantes
    Inherits System.Windows.Forms.Form

    'Il componente Designer è richiesto da Windows Form Designer.
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Holds, as WithEvents fields, the controls of a Windows Forms form: picture boxes, panels
    ''' that each pair a NumericUpDown with a label, check boxes, two group boxes and three radio
    ''' buttons. Because every field is WithEvents, a method in this partial class that names one in
    ''' a Handles clause is wired to its events. Assigning a new control to a field moves that
    ''' wiring to the new control. Friend access lets other code in the same assembly reach each
    ''' control.
    ''' </summary>
    Friend WithEvents PbTraRigheNovo3V As PictureBox
    Friend WithEvents PbPrimaRigaNovo3V As PictureBox
    Friend WithEvents PbSecondoGruppoNovo3V As PictureBox
    Friend WithEvents PbTerzoGruppoNovo3V As PictureBox
    Friend WithEvents PbNumeriNovo3V As PictureBox
    Friend WithEvents PbCotasBolaoNovo3V As PictureBox
    Friend WithEvents PbTeimosinhaNovo3V As PictureBox
    Friend WithEvents PanelPrimaRigaNovo3V As Panel
    ''' <summary>
    ''' A NumericUpDown's Value is a Decimal kept between its Minimum and Maximum, so code that uses
    ''' it as an Integer must convert it, and out-of-range entries are clamped.
    ''' </summary>
    Friend WithEvents NUDprimaRigaNovo3V As NumericUpDown
    Friend WithEvents Label2 As Label
    Friend WithEvents CBimprimirNovo3V As CheckBox
    Friend WithEvents PanelTerzoGruppoNovo3V As Panel
    Friend WithEvents NUDterzoGruppoNovo3V As NumericUpDown
    Friend WithEvents Label4 As Label
    Friend WithEvents PanelSecondoGruppoNovo3V As Panel
    Friend WithEvents NUDsecondoGruppoNovo3V As NumericUpDown
    Friend WithEvents Label3 As Label
    Friend WithEvents PanelTraRigheNovo3V As Panel
    Friend WithEvents NUDtraRigheNovo3V As NumericUpDown
    Friend WithEvents Label5 As Label
    Friend WithEvents PanelCotasBolaoNovo3V As Panel
    Friend WithEvents NUDcotasBolaoNovo3V As NumericUpDown
    Friend WithEvents Label9 As Label
    Friend WithEvents PanelNumeriNovo3V As Panel
    Friend WithEvents NUDnumeriNovo3V As NumericUpDown
    Friend WithEvents Label8 As Label
    Friend WithEvents PanelTraColonneNovo3V As Panel
    Friend WithEvents NUDtraColonneNovo3V As NumericUpDown
    Friend WithEvents Label7 As Label
    Friend WithEvents PanelPrimaColonnaNovo3V As Panel
    Friend WithEvents NUDprimaColonnaNovo3V As NumericUpDown
    Friend WithEvents Label6 As Label
    ''' <summary>
    ''' CheckBox.Checked is a Boolean, and the WithEvents field lets a CheckedChanged handler react
    ''' each time it flips.
    ''' </summary>
    Friend WithEvents CbImprimirNumApostasNovo3V As CheckBox
    Friend WithEvents PanelNomeArquivoNovo3V As Panel
    Friend WithEvents NUDlinhaNomeArquivoNovo3V As NumericUpDown
    Friend WithEvents CbImprimirNomeJogoNovo3V As CheckBox
    Friend WithEvents CbImprimirNumVolanteNovo3V As CheckBox
    Friend WithEvents LabelNomeArquivoNovo3V As Label
    Friend WithEvents GroupBoxCotasNovo3V As GroupBox
    Friend WithEvents PanelCotasNovo3V As Panel
    Friend WithEvents Label10 As Label
    Friend WithEvents NUDcotasNovo3V As NumericUpDown
    Friend WithEvents CBativarCotasNovo3V As CheckBox
    Friend WithEvents GroupBoxTeimosinhaNovo3V As GroupBox
    Friend WithEvents PanelRBteimosinhaNovo3V As Panel
    ''' <summary>
    ''' Windows Forms makes radio buttons that share one parent container mutually exclusive, so the
    ''' container these three are added to decides whether only one can be checked.
    ''' </summary>
    Friend WithEvents RB4concursosNovo3V As RadioButton
    Friend WithEvents RB8concursosNovo3V As RadioButton
    Friend WithEvents RB2ConcursosNovo3V As RadioButton
    Friend WithEvents CBattivaTeimosinhaNovo3V As CheckBox
    Friend WithEvents PanelTeimosinhaNovo3V As Panel
    Friend WithEvents NUDteimosinhaNovo3V As NumericUpDown
    Friend WithEvents Label11 As Label

    ''' <summary>
    ''' Dim at class level declares Private fields. Inc and NumVol are both Integer, and they are
    ''' visible to every part of this partial class.
    ''' </summary>
    Dim Inc, NumVol As Integer
End Class
