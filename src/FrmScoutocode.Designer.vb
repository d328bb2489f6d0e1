<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmScoutocode
    Inherits System.Windows.Forms.Form

    'Form UserPropre outrepasse la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()

        'Cet appel est nécessaire pour le Concepteur Windows Form.
        InitializeComponent()

    End Sub
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    Friend WithEvents MnuMenu As MenuStrip
    Friend WithEvents MnuFichier As ToolStripMenuItem
    Friend WithEvents MnuNouveau As ToolStripMenuItem
    Friend WithEvents MnuQuitter As ToolStripMenuItem
    Friend WithEvents MnuEdition As ToolStripMenuItem
    Friend WithEvents MnuColler As ToolStripMenuItem
    Friend WithEvents MnuCopier As ToolStripMenuItem
    Friend WithEvents MnuAffichage As ToolStripMenuItem
    Friend WithEvents MnuMessageACoder As ToolStripMenuItem
    Friend WithEvents MnuMessageCode As ToolStripMenuItem
    Friend WithEvents MnuPretraitement As ToolStripMenuItem
    Friend WithEvents MnuRemplacerAccents As ToolStripMenuItem
    Friend WithEvents MnuRemplacerChiffres As ToolStripMenuItem
    Friend WithEvents MnuCode As ToolStripMenuItem
    Friend WithEvents MnuMorse As ToolStripMenuItem
    Friend WithEvents MnuBinaire As ToolStripMenuItem
    Friend WithEvents MnuDecalage As ToolStripMenuItem
    Friend WithEvents MnuClef As ToolStripMenuItem
    Friend WithEvents MnuInverse As ToolStripMenuItem
    Friend WithEvents MnuRenverse As ToolStripMenuItem
    Friend WithEvents MnuPortable As ToolStripMenuItem
    Friend WithEvents MnuPerso As ToolStripMenuItem
    Friend WithEvents MnuLiens As ToolStripMenuItem
    Friend WithEvents MnuForum As ToolStripMenuItem
    Friend WithEvents MnuAnnuaire As ToolStripMenuItem
    Friend WithEvents Conteneur As ToolStripContainer
    Friend WithEvents Barre As ToolStrip
    Friend WithEvents Diviseur As SplitContainer
    Friend WithEvents TabHaut As TabControl
    Friend WithEvents TabMessageACoder As TabPage
    Friend WithEvents TabMessageCode As TabPage
    Friend WithEvents TabBas As TabControl
    Friend WithEvents TabMorse As TabPage
    Friend WithEvents TabBinaire As TabPage
    Friend WithEvents TabDecalage As TabPage
    Friend WithEvents TabClef As TabPage
    Friend WithEvents TabInverse As TabPage
    Friend WithEvents TabRenverse As TabPage
    Friend WithEvents TabPortable As TabPage
    Friend WithEvents TabPerso As TabPage
    Friend WithEvents TxtACoder As TextBox
    Friend WithEvents TxtCode As TextBox
    Friend WithEvents BtNouveau As ToolStripButton
    Friend WithEvents BtQuitter As ToolStripButton
    Friend WithEvents Sep1 As ToolStripSeparator
    Friend WithEvents BtAfficheACoder As ToolStripButton
    Friend WithEvents BtAfficheCode As ToolStripButton
    Friend WithEvents Sep2 As ToolStripSeparator
    Friend WithEvents BtColler As ToolStripButton
    Friend WithEvents BtCopier As ToolStripButton
    Friend WithEvents Sep3 As ToolStripSeparator
    Friend WithEvents BtAccents As ToolStripButton
    Friend WithEvents BtChiffres As ToolStripButton
    Friend WithEvents Sep4 As ToolStripSeparator
    Friend WithEvents BtForum As ToolStripButton
    Friend WithEvents BtAnnuaire As ToolStripButton
    Friend WithEvents ConfMorseListe As ListBox
    Friend WithEvents LblMorse1 As Label
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents ConfMorseTi As TextBox
    Friend WithEvents LblMorse2 As Label
    Friend WithEvents ConfMorseTa As TextBox
    Friend WithEvents LblMorse3 As Label
    Friend WithEvents ConfMorseSepTiTa As TextBox
    Friend WithEvents LblMorse4 As Label
    Friend WithEvents ConfMorseSepPhrases As TextBox
    Friend WithEvents LblMorse6 As Label
    Friend WithEvents ConfMorseSepMots As TextBox
    Friend WithEvents LblMorse5 As Label
    Friend WithEvents ConfMorseAleaLimite As CheckBox
    Friend WithEvents Statut As StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As ToolStripStatusLabel
    Friend WithEvents LblInfoAleatoire As Label
    Friend WithEvents CmdCoder As Button
    Friend WithEvents ConfMorseSepLettres As TextBox
    Friend WithEvents LblMorse7 As Label
    Friend WithEvents GroupBox2 As GroupBox
    Friend WithEvents ConfBinaireSepLettres As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents ConfBinaireAleaLimite As CheckBox
    Friend WithEvents ConfBinaireSepPhrases As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents ConfBinaireSepMots As TextBox
    Friend WithEvents Label3 As Label
    Friend WithEvents ConfBinaireSep01 As TextBox
    Friend WithEvents Label4 As Label
    Friend WithEvents ConfBinaire1 As TextBox
    Friend WithEvents Label5 As Label
    Friend WithEvents ConfBinaire0 As TextBox
    Friend WithEvents Label6 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents ConfBinaireListe As ListBox
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents ConfInverseChiffres As CheckBox
    Friend WithEvents GroupBox4 As GroupBox
    Friend WithEvents ConfRenverseCamouflage As CheckBox
    Friend WithEvents CheckBox1 As CheckBox
    Friend WithEvents GroupBox5 As GroupBox
    Friend WithEvents ConfPortableSepLettres As TextBox
    Friend WithEvents Label8 As Label
    Friend WithEvents ConfPortableSepPhrases As TextBox
    Friend WithEvents Label9 As Label
    Friend WithEvents ConfPortableSepMots As TextBox
    Friend WithEvents Label10 As Label
    Friend WithEvents GroupBox6 As GroupBox
    Friend WithEvents Label15 As Label
    Friend WithEvents ConfClefClef As TextBox
    Friend WithEvents Label16 As Label
    Friend WithEvents ConfClefCodage As RadioButton
    Friend WithEvents ConfClefDecodage As RadioButton
    Friend WithEvents GroupBox7 As GroupBox
    Friend WithEvents ConfDecalageSepLettres As TextBox
    Friend WithEvents Label11 As Label
    Friend WithEvents ConfDecalageSepPhrases As TextBox
    Friend WithEvents Label12 As Label
    Friend WithEvents ConfDecalageSepMots As TextBox
    Friend WithEvents Label13 As Label
    Friend WithEvents LblDecalage1 As Label
    Friend WithEvents Label19 As Label
    Friend WithEvents ConfDecalageListe As ListBox
    Friend WithEvents ConfDecalageDecalage As NumericUpDown
    Friend WithEvents Label14 As Label
    Friend WithEvents ConfDecalageNombres As CheckBox
    Friend WithEvents ConfDecalageType As ListBox
    Friend WithEvents ConfClefOffset As NumericUpDown
    Friend WithEvents CmdDecalageFacile As Button
    Friend WithEvents ConfPersoParam As TextBox
    Friend WithEvents Label17 As Label
    Friend WithEvents CmdPersoEnregistrer As Button
    Friend WithEvents CmdPersoCharger As Button
    Friend WithEvents OuvrirFichier As OpenFileDialog
    Friend WithEvents SauverFichier As SaveFileDialog
    Friend WithEvents ToolStripStatusLabel2 As ToolStripStatusLabel

End Class
