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

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmScoutocode))
        Me.MnuMenu = New System.Windows.Forms.MenuStrip
        Me.MnuFichier = New System.Windows.Forms.ToolStripMenuItem
        Me.MnuNouveau = New System.Windows.Forms.ToolStripMenuItem
        Me.MnuQuitter = New System.Windows.Forms.ToolStripMenuItem
        Me.MnuEdition = New System.Windows.Forms.ToolStripMenuItem
        Me.MnuColler = New System.Windows.Forms.ToolStripMenuItem
        Me.MnuCopier = New System.Windows.Forms.ToolStripMenuItem
        Me.MnuAffichage = New System.Windows.Forms.ToolStripMenuItem
        Me.MnuMessageACoder = New System.Windows.Forms.ToolStripMenuItem
        Me.MnuMessageCode = New System.Windows.Forms.ToolStripMenuItem
        Me.MnuPretraitement = New System.Windows.Forms.ToolStripMenuItem
        Me.MnuRemplacerAccents = New System.Windows.Forms.ToolStripMenuItem
        Me.MnuRemplacerChiffres = New System.Windows.Forms.ToolStripMenuItem
        Me.MnuCode = New System.Windows.Forms.ToolStripMenuItem
        Me.MnuMorse = New System.Windows.Forms.ToolStripMenuItem
        Me.MnuBinaire = New System.Windows.Forms.ToolStripMenuItem
        Me.MnuDecalage = New System.Windows.Forms.ToolStripMenuItem
        Me.MnuClef = New System.Windows.Forms.ToolStripMenuItem
        Me.MnuInverse = New System.Windows.Forms.ToolStripMenuItem
        Me.MnuRenverse = New System.Windows.Forms.ToolStripMenuItem
        Me.MnuPortable = New System.Windows.Forms.ToolStripMenuItem
        Me.MnuPerso = New System.Windows.Forms.ToolStripMenuItem
        Me.MnuLiens = New System.Windows.Forms.ToolStripMenuItem
        Me.MnuForum = New System.Windows.Forms.ToolStripMenuItem
        Me.MnuAnnuaire = New System.Windows.Forms.ToolStripMenuItem
        Me.Conteneur = New System.Windows.Forms.ToolStripContainer
        Me.Diviseur = New System.Windows.Forms.SplitContainer
        Me.TabHaut = New System.Windows.Forms.TabControl
        Me.TabMessageACoder = New System.Windows.Forms.TabPage
        Me.TxtACoder = New System.Windows.Forms.TextBox
        Me.TabMessageCode = New System.Windows.Forms.TabPage
        Me.TxtCode = New System.Windows.Forms.TextBox
        Me.CmdCoder = New System.Windows.Forms.Button
        Me.LblInfoAleatoire = New System.Windows.Forms.Label
        Me.TabBas = New System.Windows.Forms.TabControl
        Me.TabMorse = New System.Windows.Forms.TabPage
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.ConfMorseSepLettres = New System.Windows.Forms.TextBox
        Me.LblMorse7 = New System.Windows.Forms.Label
        Me.ConfMorseAleaLimite = New System.Windows.Forms.CheckBox
        Me.ConfMorseSepPhrases = New System.Windows.Forms.TextBox
        Me.LblMorse6 = New System.Windows.Forms.Label
        Me.ConfMorseSepMots = New System.Windows.Forms.TextBox
        Me.LblMorse5 = New System.Windows.Forms.Label
        Me.ConfMorseSepTiTa = New System.Windows.Forms.TextBox
        Me.LblMorse4 = New System.Windows.Forms.Label
        Me.ConfMorseTa = New System.Windows.Forms.TextBox
        Me.LblMorse3 = New System.Windows.Forms.Label
        Me.ConfMorseTi = New System.Windows.Forms.TextBox
        Me.LblMorse2 = New System.Windows.Forms.Label
        Me.LblMorse1 = New System.Windows.Forms.Label
        Me.ConfMorseListe = New System.Windows.Forms.ListBox
        Me.TabBinaire = New System.Windows.Forms.TabPage
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.ConfBinaireSepLettres = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.ConfBinaireAleaLimite = New System.Windows.Forms.CheckBox
        Me.ConfBinaireSepPhrases = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.ConfBinaireSepMots = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.ConfBinaireSep01 = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.ConfBinaire1 = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.ConfBinaire0 = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.ConfBinaireListe = New System.Windows.Forms.ListBox
        Me.TabDecalage = New System.Windows.Forms.TabPage
        Me.CmdDecalageFacile = New System.Windows.Forms.Button
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.ConfDecalageNombres = New System.Windows.Forms.CheckBox
        Me.ConfDecalageType = New System.Windows.Forms.ListBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.ConfDecalageDecalage = New System.Windows.Forms.NumericUpDown
        Me.ConfDecalageSepLettres = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.ConfDecalageSepPhrases = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.ConfDecalageSepMots = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.LblDecalage1 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.ConfDecalageListe = New System.Windows.Forms.ListBox
        Me.TabClef = New System.Windows.Forms.TabPage
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.ConfClefOffset = New System.Windows.Forms.NumericUpDown
        Me.ConfClefCodage = New System.Windows.Forms.RadioButton
        Me.ConfClefDecodage = New System.Windows.Forms.RadioButton
        Me.Label15 = New System.Windows.Forms.Label
        Me.ConfClefClef = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.TabInverse = New System.Windows.Forms.TabPage
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.ConfInverseChiffres = New System.Windows.Forms.CheckBox
        Me.TabRenverse = New System.Windows.Forms.TabPage
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.ConfRenverseCamouflage = New System.Windows.Forms.CheckBox
        Me.TabPortable = New System.Windows.Forms.TabPage
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.ConfPortableSepLettres = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.ConfPortableSepPhrases = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.ConfPortableSepMots = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.TabPerso = New System.Windows.Forms.TabPage
        Me.CmdPersoEnregistrer = New System.Windows.Forms.Button
        Me.CmdPersoCharger = New System.Windows.Forms.Button
        Me.Label17 = New System.Windows.Forms.Label
        Me.ConfPersoParam = New System.Windows.Forms.TextBox
        Me.Barre = New System.Windows.Forms.ToolStrip
        Me.BtNouveau = New System.Windows.Forms.ToolStripButton
        Me.BtQuitter = New System.Windows.Forms.ToolStripButton
        Me.Sep1 = New System.Windows.Forms.ToolStripSeparator
        Me.BtAfficheACoder = New System.Windows.Forms.ToolStripButton
        Me.BtAfficheCode = New System.Windows.Forms.ToolStripButton
        Me.Sep2 = New System.Windows.Forms.ToolStripSeparator
        Me.BtColler = New System.Windows.Forms.ToolStripButton
        Me.BtCopier = New System.Windows.Forms.ToolStripButton
        Me.Sep3 = New System.Windows.Forms.ToolStripSeparator
        Me.BtAccents = New System.Windows.Forms.ToolStripButton
        Me.BtChiffres = New System.Windows.Forms.ToolStripButton
        Me.Sep4 = New System.Windows.Forms.ToolStripSeparator
        Me.BtForum = New System.Windows.Forms.ToolStripButton
        Me.BtAnnuaire = New System.Windows.Forms.ToolStripButton
        Me.Statut = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.OuvrirFichier = New System.Windows.Forms.OpenFileDialog
        Me.SauverFichier = New System.Windows.Forms.SaveFileDialog
        Me.MnuMenu.SuspendLayout()
        Me.Conteneur.ContentPanel.SuspendLayout()
        Me.Conteneur.LeftToolStripPanel.SuspendLayout()
        Me.Conteneur.SuspendLayout()
        Me.Diviseur.Panel1.SuspendLayout()
        Me.Diviseur.Panel2.SuspendLayout()
        Me.Diviseur.SuspendLayout()
        Me.TabHaut.SuspendLayout()
        Me.TabMessageACoder.SuspendLayout()
        Me.TabMessageCode.SuspendLayout()
        Me.TabBas.SuspendLayout()
        Me.TabMorse.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabBinaire.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.TabDecalage.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        CType(Me.ConfDecalageDecalage, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabClef.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        CType(Me.ConfClefOffset, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabInverse.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.TabRenverse.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.TabPortable.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.TabPerso.SuspendLayout()
        Me.Barre.SuspendLayout()
        Me.Statut.SuspendLayout()
        Me.SuspendLayout()
        '
        'MnuMenu
        '
        Me.MnuMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MnuFichier, Me.MnuEdition, Me.MnuAffichage, Me.MnuPretraitement, Me.MnuCode, Me.MnuLiens})
        Me.MnuMenu.Location = New System.Drawing.Point(0, 0)
        Me.MnuMenu.Name = "MnuMenu"
        Me.MnuMenu.Size = New System.Drawing.Size(740, 24)
        Me.MnuMenu.TabIndex = 0
        Me.MnuMenu.Text = "Menu"
        '
        'MnuFichier
        '
        Me.MnuFichier.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MnuNouveau, Me.MnuQuitter})
        Me.MnuFichier.Name = "MnuFichier"
        Me.MnuFichier.Size = New System.Drawing.Size(50, 20)
        Me.MnuFichier.Text = "Fichier"
        '
        'MnuNouveau
        '
        Me.MnuNouveau.Image = CType(resources.GetObject("MnuNouveau.Image"), System.Drawing.Image)
        Me.MnuNouveau.Name = "MnuNouveau"
        Me.MnuNouveau.Size = New System.Drawing.Size(128, 22)
        Me.MnuNouveau.Text = "Nouveau"
        '
        'MnuQuitter
        '
        Me.MnuQuitter.Image = CType(resources.GetObject("MnuQuitter.Image"), System.Drawing.Image)
        Me.MnuQuitter.Name = "MnuQuitter"
        Me.MnuQuitter.Size = New System.Drawing.Size(128, 22)
        Me.MnuQuitter.Text = "Quitter"
        '
        'MnuEdition
        '
        Me.MnuEdition.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MnuColler, Me.MnuCopier})
        Me.MnuEdition.Name = "MnuEdition"
        Me.MnuEdition.Size = New System.Drawing.Size(51, 20)
        Me.MnuEdition.Text = "Édition"
        '
        'MnuColler
        '
        Me.MnuColler.Image = CType(resources.GetObject("MnuColler.Image"), System.Drawing.Image)
        Me.MnuColler.Name = "MnuColler"
        Me.MnuColler.Size = New System.Drawing.Size(211, 22)
        Me.MnuColler.Text = "Coller un message à coder"
        '
        'MnuCopier
        '
        Me.MnuCopier.Image = CType(resources.GetObject("MnuCopier.Image"), System.Drawing.Image)
        Me.MnuCopier.Name = "MnuCopier"
        Me.MnuCopier.Size = New System.Drawing.Size(211, 22)
        Me.MnuCopier.Text = "Copier le message codé"
        '
        'MnuAffichage
        '
        Me.MnuAffichage.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MnuMessageACoder, Me.MnuMessageCode})
        Me.MnuAffichage.Name = "MnuAffichage"
        Me.MnuAffichage.Size = New System.Drawing.Size(65, 20)
        Me.MnuAffichage.Text = "Affichage"
        '
        'MnuMessageACoder
        '
        Me.MnuMessageACoder.Image = CType(resources.GetObject("MnuMessageACoder.Image"), System.Drawing.Image)
        Me.MnuMessageACoder.Name = "MnuMessageACoder"
        Me.MnuMessageACoder.Size = New System.Drawing.Size(166, 22)
        Me.MnuMessageACoder.Text = "Message à coder"
        '
        'MnuMessageCode
        '
        Me.MnuMessageCode.Image = CType(resources.GetObject("MnuMessageCode.Image"), System.Drawing.Image)
        Me.MnuMessageCode.Name = "MnuMessageCode"
        Me.MnuMessageCode.Size = New System.Drawing.Size(166, 22)
        Me.MnuMessageCode.Text = "Message codé"
        '
        'MnuPretraitement
        '
        Me.MnuPretraitement.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MnuRemplacerAccents, Me.MnuRemplacerChiffres})
        Me.MnuPretraitement.Name = "MnuPretraitement"
        Me.MnuPretraitement.Size = New System.Drawing.Size(85, 20)
        Me.MnuPretraitement.Text = "Prétraitement"
        '
        'MnuRemplacerAccents
        '
        Me.MnuRemplacerAccents.Image = CType(resources.GetObject("MnuRemplacerAccents.Image"), System.Drawing.Image)
        Me.MnuRemplacerAccents.Name = "MnuRemplacerAccents"
        Me.MnuRemplacerAccents.Size = New System.Drawing.Size(303, 22)
        Me.MnuRemplacerAccents.Text = "Remplacer les caractères spéciaux/accentués"
        '
        'MnuRemplacerChiffres
        '
        Me.MnuRemplacerChiffres.Image = CType(resources.GetObject("MnuRemplacerChiffres.Image"), System.Drawing.Image)
        Me.MnuRemplacerChiffres.Name = "MnuRemplacerChiffres"
        Me.MnuRemplacerChiffres.Size = New System.Drawing.Size(303, 22)
        Me.MnuRemplacerChiffres.Text = "Remplacer les chiffres en lettres"
        '
        'MnuCode
        '
        Me.MnuCode.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MnuMorse, Me.MnuBinaire, Me.MnuDecalage, Me.MnuClef, Me.MnuInverse, Me.MnuRenverse, Me.MnuPortable, Me.MnuPerso})
        Me.MnuCode.Name = "MnuCode"
        Me.MnuCode.Size = New System.Drawing.Size(44, 20)
        Me.MnuCode.Text = "Code"
        '
        'MnuMorse
        '
        Me.MnuMorse.Name = "MnuMorse"
        Me.MnuMorse.Size = New System.Drawing.Size(181, 22)
        Me.MnuMorse.Text = "Morse"
        '
        'MnuBinaire
        '
        Me.MnuBinaire.Name = "MnuBinaire"
        Me.MnuBinaire.Size = New System.Drawing.Size(181, 22)
        Me.MnuBinaire.Text = "Binaire"
        '
        'MnuDecalage
        '
        Me.MnuDecalage.Name = "MnuDecalage"
        Me.MnuDecalage.Size = New System.Drawing.Size(181, 22)
        Me.MnuDecalage.Text = "Décalage et nombre"
        '
        'MnuClef
        '
        Me.MnuClef.Name = "MnuClef"
        Me.MnuClef.Size = New System.Drawing.Size(181, 22)
        Me.MnuClef.Text = "Clef"
        '
        'MnuInverse
        '
        Me.MnuInverse.Name = "MnuInverse"
        Me.MnuInverse.Size = New System.Drawing.Size(181, 22)
        Me.MnuInverse.Text = "Alphabet inversé"
        '
        'MnuRenverse
        '
        Me.MnuRenverse.Name = "MnuRenverse"
        Me.MnuRenverse.Size = New System.Drawing.Size(181, 22)
        Me.MnuRenverse.Text = "Texte renversé"
        '
        'MnuPortable
        '
        Me.MnuPortable.Name = "MnuPortable"
        Me.MnuPortable.Size = New System.Drawing.Size(181, 22)
        Me.MnuPortable.Text = "Téléphone portable"
        '
        'MnuPerso
        '
        Me.MnuPerso.Name = "MnuPerso"
        Me.MnuPerso.Size = New System.Drawing.Size(181, 22)
        Me.MnuPerso.Text = "Code personnalisé"
        '
        'MnuLiens
        '
        Me.MnuLiens.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MnuForum, Me.MnuAnnuaire})
        Me.MnuLiens.Name = "MnuLiens"
        Me.MnuLiens.Size = New System.Drawing.Size(43, 20)
        Me.MnuLiens.Text = "Liens"
        '
        'MnuForum
        '
        Me.MnuForum.Image = CType(resources.GetObject("MnuForum.Image"), System.Drawing.Image)
        Me.MnuForum.Name = "MnuForum"
        Me.MnuForum.Size = New System.Drawing.Size(202, 22)
        Me.MnuForum.Text = "Forum scout"
        '
        'MnuAnnuaire
        '
        Me.MnuAnnuaire.Image = CType(resources.GetObject("MnuAnnuaire.Image"), System.Drawing.Image)
        Me.MnuAnnuaire.Name = "MnuAnnuaire"
        Me.MnuAnnuaire.Size = New System.Drawing.Size(202, 22)
        Me.MnuAnnuaire.Text = "Annuaire de sites scouts"
        '
        'Conteneur
        '
        Me.Conteneur.BottomToolStripPanelVisible = False
        '
        'Conteneur.ContentPanel
        '
        Me.Conteneur.ContentPanel.Controls.Add(Me.Diviseur)
        Me.Conteneur.ContentPanel.Size = New System.Drawing.Size(716, 457)
        Me.Conteneur.Dock = System.Windows.Forms.DockStyle.Fill
        '
        'Conteneur.LeftToolStripPanel
        '
        Me.Conteneur.LeftToolStripPanel.Controls.Add(Me.Barre)
        Me.Conteneur.Location = New System.Drawing.Point(0, 24)
        Me.Conteneur.Name = "Conteneur"
        Me.Conteneur.RightToolStripPanelVisible = False
        Me.Conteneur.Size = New System.Drawing.Size(740, 457)
        Me.Conteneur.TabIndex = 1
        Me.Conteneur.Text = "ToolStripContainer1"
        Me.Conteneur.TopToolStripPanelVisible = False
        '
        'Diviseur
        '
        Me.Diviseur.Location = New System.Drawing.Point(25, 15)
        Me.Diviseur.Name = "Diviseur"
        Me.Diviseur.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'Diviseur.Panel1
        '
        Me.Diviseur.Panel1.Controls.Add(Me.TabHaut)
        '
        'Diviseur.Panel2
        '
        Me.Diviseur.Panel2.Controls.Add(Me.CmdCoder)
        Me.Diviseur.Panel2.Controls.Add(Me.LblInfoAleatoire)
        Me.Diviseur.Panel2.Controls.Add(Me.TabBas)
        Me.Diviseur.Size = New System.Drawing.Size(605, 430)
        Me.Diviseur.SplitterDistance = 179
        Me.Diviseur.TabIndex = 2
        '
        'TabHaut
        '
        Me.TabHaut.Controls.Add(Me.TabMessageACoder)
        Me.TabHaut.Controls.Add(Me.TabMessageCode)
        Me.TabHaut.Location = New System.Drawing.Point(3, 3)
        Me.TabHaut.Name = "TabHaut"
        Me.TabHaut.SelectedIndex = 0
        Me.TabHaut.Size = New System.Drawing.Size(229, 59)
        Me.TabHaut.TabIndex = 0
        '
        'TabMessageACoder
        '
        Me.TabMessageACoder.Controls.Add(Me.TxtACoder)
        Me.TabMessageACoder.Location = New System.Drawing.Point(4, 22)
        Me.TabMessageACoder.Name = "TabMessageACoder"
        Me.TabMessageACoder.Padding = New System.Windows.Forms.Padding(3)
        Me.TabMessageACoder.Size = New System.Drawing.Size(221, 33)
        Me.TabMessageACoder.TabIndex = 0
        Me.TabMessageACoder.Text = "Message à coder"
        Me.TabMessageACoder.UseVisualStyleBackColor = True
        '
        'TxtACoder
        '
        Me.TxtACoder.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtACoder.Location = New System.Drawing.Point(6, 5)
        Me.TxtACoder.Multiline = True
        Me.TxtACoder.Name = "TxtACoder"
        Me.TxtACoder.Size = New System.Drawing.Size(43, 25)
        Me.TxtACoder.TabIndex = 0
        '
        'TabMessageCode
        '
        Me.TabMessageCode.Controls.Add(Me.TxtCode)
        Me.TabMessageCode.Location = New System.Drawing.Point(4, 22)
        Me.TabMessageCode.Name = "TabMessageCode"
        Me.TabMessageCode.Padding = New System.Windows.Forms.Padding(3)
        Me.TabMessageCode.Size = New System.Drawing.Size(221, 33)
        Me.TabMessageCode.TabIndex = 1
        Me.TabMessageCode.Text = "Message codé"
        Me.TabMessageCode.UseVisualStyleBackColor = True
        '
        'TxtCode
        '
        Me.TxtCode.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCode.Location = New System.Drawing.Point(140, 8)
        Me.TxtCode.Multiline = True
        Me.TxtCode.Name = "TxtCode"
        Me.TxtCode.Size = New System.Drawing.Size(33, 24)
        Me.TxtCode.TabIndex = 0
        '
        'CmdCoder
        '
        Me.CmdCoder.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdCoder.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.CmdCoder.Location = New System.Drawing.Point(490, 9)
        Me.CmdCoder.Name = "CmdCoder"
        Me.CmdCoder.Size = New System.Drawing.Size(101, 33)
        Me.CmdCoder.TabIndex = 2
        Me.CmdCoder.Text = "Coder"
        Me.CmdCoder.UseVisualStyleBackColor = True
        '
        'LblInfoAleatoire
        '
        Me.LblInfoAleatoire.Location = New System.Drawing.Point(454, 42)
        Me.LblInfoAleatoire.Name = "LblInfoAleatoire"
        Me.LblInfoAleatoire.Padding = New System.Windows.Forms.Padding(3)
        Me.LblInfoAleatoire.Size = New System.Drawing.Size(148, 197)
        Me.LblInfoAleatoire.TabIndex = 1
        Me.LblInfoAleatoire.Text = "Les champs en gras acceptent plusieurs valeurs." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Celles-ci seront choisies aléatoirement lors de la gé" & _
            "nération du code." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Vous deve" & _
            "z les séparer par un §."
        '
        'TabBas
        '
        Me.TabBas.Controls.Add(Me.TabMorse)
        Me.TabBas.Controls.Add(Me.TabBinaire)
        Me.TabBas.Controls.Add(Me.TabDecalage)
        Me.TabBas.Controls.Add(Me.TabClef)
        Me.TabBas.Controls.Add(Me.TabInverse)
        Me.TabBas.Controls.Add(Me.TabRenverse)
        Me.TabBas.Controls.Add(Me.TabPortable)
        Me.TabBas.Controls.Add(Me.TabPerso)
        Me.TabBas.Location = New System.Drawing.Point(3, 3)
        Me.TabBas.Name = "TabBas"
        Me.TabBas.SelectedIndex = 0
        Me.TabBas.Size = New System.Drawing.Size(470, 267)
        Me.TabBas.TabIndex = 0
        '
        'TabMorse
        '
        Me.TabMorse.Controls.Add(Me.GroupBox1)
        Me.TabMorse.Controls.Add(Me.LblMorse1)
        Me.TabMorse.Controls.Add(Me.ConfMorseListe)
        Me.TabMorse.Location = New System.Drawing.Point(4, 22)
        Me.TabMorse.Name = "TabMorse"
        Me.TabMorse.Padding = New System.Windows.Forms.Padding(3)
        Me.TabMorse.Size = New System.Drawing.Size(462, 241)
        Me.TabMorse.TabIndex = 0
        Me.TabMorse.Text = "Morse"
        Me.TabMorse.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ConfMorseSepLettres)
        Me.GroupBox1.Controls.Add(Me.LblMorse7)
        Me.GroupBox1.Controls.Add(Me.ConfMorseAleaLimite)
        Me.GroupBox1.Controls.Add(Me.ConfMorseSepPhrases)
        Me.GroupBox1.Controls.Add(Me.LblMorse6)
        Me.GroupBox1.Controls.Add(Me.ConfMorseSepMots)
        Me.GroupBox1.Controls.Add(Me.LblMorse5)
        Me.GroupBox1.Controls.Add(Me.ConfMorseSepTiTa)
        Me.GroupBox1.Controls.Add(Me.LblMorse4)
        Me.GroupBox1.Controls.Add(Me.ConfMorseTa)
        Me.GroupBox1.Controls.Add(Me.LblMorse3)
        Me.GroupBox1.Controls.Add(Me.ConfMorseTi)
        Me.GroupBox1.Controls.Add(Me.LblMorse2)
        Me.GroupBox1.Location = New System.Drawing.Point(165, 9)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(281, 192)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Configuration"
        '
        'ConfMorseSepLettres
        '
        Me.ConfMorseSepLettres.Location = New System.Drawing.Point(124, 100)
        Me.ConfMorseSepLettres.Name = "ConfMorseSepLettres"
        Me.ConfMorseSepLettres.Size = New System.Drawing.Size(141, 20)
        Me.ConfMorseSepLettres.TabIndex = 12
        '
        'LblMorse7
        '
        Me.LblMorse7.AutoSize = True
        Me.LblMorse7.Location = New System.Drawing.Point(6, 103)
        Me.LblMorse7.Name = "LblMorse7"
        Me.LblMorse7.Size = New System.Drawing.Size(103, 13)
        Me.LblMorse7.TabIndex = 11
        Me.LblMorse7.Text = "Séparateur Lettres ="
        '
        'ConfMorseAleaLimite
        '
        Me.ConfMorseAleaLimite.AutoSize = True
        Me.ConfMorseAleaLimite.Location = New System.Drawing.Point(9, 167)
        Me.ConfMorseAleaLimite.Name = "ConfMorseAleaLimite"
        Me.ConfMorseAleaLimite.Size = New System.Drawing.Size(256, 17)
        Me.ConfMorseAleaLimite.TabIndex = 10
        Me.ConfMorseAleaLimite.Text = "Aléatoire limité : Un seul choix aléatoire par lettre."
        Me.ConfMorseAleaLimite.UseVisualStyleBackColor = True
        '
        'ConfMorseSepPhrases
        '
        Me.ConfMorseSepPhrases.Location = New System.Drawing.Point(124, 144)
        Me.ConfMorseSepPhrases.Name = "ConfMorseSepPhrases"
        Me.ConfMorseSepPhrases.Size = New System.Drawing.Size(141, 20)
        Me.ConfMorseSepPhrases.TabIndex = 9
        '
        'LblMorse6
        '
        Me.LblMorse6.AutoSize = True
        Me.LblMorse6.Location = New System.Drawing.Point(6, 147)
        Me.LblMorse6.Name = "LblMorse6"
        Me.LblMorse6.Size = New System.Drawing.Size(112, 13)
        Me.LblMorse6.TabIndex = 8
        Me.LblMorse6.Text = "Séparateur Phrases = "
        '
        'ConfMorseSepMots
        '
        Me.ConfMorseSepMots.Location = New System.Drawing.Point(124, 122)
        Me.ConfMorseSepMots.Name = "ConfMorseSepMots"
        Me.ConfMorseSepMots.Size = New System.Drawing.Size(141, 20)
        Me.ConfMorseSepMots.TabIndex = 7
        '
        'LblMorse5
        '
        Me.LblMorse5.AutoSize = True
        Me.LblMorse5.Location = New System.Drawing.Point(6, 125)
        Me.LblMorse5.Name = "LblMorse5"
        Me.LblMorse5.Size = New System.Drawing.Size(97, 13)
        Me.LblMorse5.TabIndex = 6
        Me.LblMorse5.Text = "Séparateur Mots = "
        '
        'ConfMorseSepTiTa
        '
        Me.ConfMorseSepTiTa.Location = New System.Drawing.Point(124, 78)
        Me.ConfMorseSepTiTa.Name = "ConfMorseSepTiTa"
        Me.ConfMorseSepTiTa.Size = New System.Drawing.Size(141, 20)
        Me.ConfMorseSepTiTa.TabIndex = 5
        '
        'LblMorse4
        '
        Me.LblMorse4.AutoSize = True
        Me.LblMorse4.Location = New System.Drawing.Point(6, 81)
        Me.LblMorse4.Name = "LblMorse4"
        Me.LblMorse4.Size = New System.Drawing.Size(94, 13)
        Me.LblMorse4.TabIndex = 4
        Me.LblMorse4.Text = "Séparateur Ti/ta ="
        '
        'ConfMorseTa
        '
        Me.ConfMorseTa.Location = New System.Drawing.Point(41, 53)
        Me.ConfMorseTa.Name = "ConfMorseTa"
        Me.ConfMorseTa.Size = New System.Drawing.Size(224, 20)
        Me.ConfMorseTa.TabIndex = 3
        '
        'LblMorse3
        '
        Me.LblMorse3.AutoSize = True
        Me.LblMorse3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMorse3.Location = New System.Drawing.Point(6, 56)
        Me.LblMorse3.Name = "LblMorse3"
        Me.LblMorse3.Size = New System.Drawing.Size(37, 13)
        Me.LblMorse3.TabIndex = 2
        Me.LblMorse3.Text = "Ta = "
        '
        'ConfMorseTi
        '
        Me.ConfMorseTi.Location = New System.Drawing.Point(41, 27)
        Me.ConfMorseTi.Name = "ConfMorseTi"
        Me.ConfMorseTi.Size = New System.Drawing.Size(224, 20)
        Me.ConfMorseTi.TabIndex = 1
        '
        'LblMorse2
        '
        Me.LblMorse2.AutoSize = True
        Me.LblMorse2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMorse2.Location = New System.Drawing.Point(6, 30)
        Me.LblMorse2.Name = "LblMorse2"
        Me.LblMorse2.Size = New System.Drawing.Size(33, 13)
        Me.LblMorse2.TabIndex = 0
        Me.LblMorse2.Text = "Ti = "
        '
        'LblMorse1
        '
        Me.LblMorse1.AutoSize = True
        Me.LblMorse1.Location = New System.Drawing.Point(9, 9)
        Me.LblMorse1.Name = "LblMorse1"
        Me.LblMorse1.Size = New System.Drawing.Size(106, 13)
        Me.LblMorse1.TabIndex = 1
        Me.LblMorse1.Text = "Réglages prédéfinis :"
        '
        'ConfMorseListe
        '
        Me.ConfMorseListe.FormattingEnabled = True
        Me.ConfMorseListe.Items.AddRange(New Object() {"Morse normal", "Morse inversé (Ti <-> Ta)", "Apparence binaire", "Voyelle - Consonne", "Pair - Impair", "Personnalisé..."})
        Me.ConfMorseListe.Location = New System.Drawing.Point(12, 25)
        Me.ConfMorseListe.Name = "ConfMorseListe"
        Me.ConfMorseListe.Size = New System.Drawing.Size(147, 82)
        Me.ConfMorseListe.TabIndex = 0
        '
        'TabBinaire
        '
        Me.TabBinaire.Controls.Add(Me.GroupBox2)
        Me.TabBinaire.Controls.Add(Me.Label7)
        Me.TabBinaire.Controls.Add(Me.ConfBinaireListe)
        Me.TabBinaire.Location = New System.Drawing.Point(4, 22)
        Me.TabBinaire.Name = "TabBinaire"
        Me.TabBinaire.Padding = New System.Windows.Forms.Padding(3)
        Me.TabBinaire.Size = New System.Drawing.Size(462, 241)
        Me.TabBinaire.TabIndex = 1
        Me.TabBinaire.Text = "Binaire"
        Me.TabBinaire.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.ConfBinaireSepLettres)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.ConfBinaireAleaLimite)
        Me.GroupBox2.Controls.Add(Me.ConfBinaireSepPhrases)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.ConfBinaireSepMots)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.ConfBinaireSep01)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.ConfBinaire1)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.ConfBinaire0)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Location = New System.Drawing.Point(165, 9)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(281, 192)
        Me.GroupBox2.TabIndex = 6
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Configuration"
        '
        'ConfBinaireSepLettres
        '
        Me.ConfBinaireSepLettres.Location = New System.Drawing.Point(124, 100)
        Me.ConfBinaireSepLettres.Name = "ConfBinaireSepLettres"
        Me.ConfBinaireSepLettres.Size = New System.Drawing.Size(141, 20)
        Me.ConfBinaireSepLettres.TabIndex = 12
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 103)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(103, 13)
        Me.Label1.TabIndex = 11
        Me.Label1.Text = "Séparateur Lettres ="
        '
        'ConfBinaireAleaLimite
        '
        Me.ConfBinaireAleaLimite.AutoSize = True
        Me.ConfBinaireAleaLimite.Location = New System.Drawing.Point(9, 167)
        Me.ConfBinaireAleaLimite.Name = "ConfBinaireAleaLimite"
        Me.ConfBinaireAleaLimite.Size = New System.Drawing.Size(256, 17)
        Me.ConfBinaireAleaLimite.TabIndex = 10
        Me.ConfBinaireAleaLimite.Text = "Aléatoire limité : Un seul choix aléatoire par lettre."
        Me.ConfBinaireAleaLimite.UseVisualStyleBackColor = True
        '
        'ConfBinaireSepPhrases
        '
        Me.ConfBinaireSepPhrases.Location = New System.Drawing.Point(124, 144)
        Me.ConfBinaireSepPhrases.Name = "ConfBinaireSepPhrases"
        Me.ConfBinaireSepPhrases.Size = New System.Drawing.Size(141, 20)
        Me.ConfBinaireSepPhrases.TabIndex = 9
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 147)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(112, 13)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "Séparateur Phrases = "
        '
        'ConfBinaireSepMots
        '
        Me.ConfBinaireSepMots.Location = New System.Drawing.Point(124, 122)
        Me.ConfBinaireSepMots.Name = "ConfBinaireSepMots"
        Me.ConfBinaireSepMots.Size = New System.Drawing.Size(141, 20)
        Me.ConfBinaireSepMots.TabIndex = 7
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(6, 125)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(97, 13)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Séparateur Mots = "
        '
        'ConfBinaireSep01
        '
        Me.ConfBinaireSep01.Location = New System.Drawing.Point(124, 78)
        Me.ConfBinaireSep01.Name = "ConfBinaireSep01"
        Me.ConfBinaireSep01.Size = New System.Drawing.Size(141, 20)
        Me.ConfBinaireSep01.TabIndex = 5
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(6, 81)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(88, 13)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "Séparateur 0/1 ="
        '
        'ConfBinaire1
        '
        Me.ConfBinaire1.Location = New System.Drawing.Point(41, 53)
        Me.ConfBinaire1.Name = "ConfBinaire1"
        Me.ConfBinaire1.Size = New System.Drawing.Size(224, 20)
        Me.ConfBinaire1.TabIndex = 3
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(6, 56)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(29, 13)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "1 = "
        '
        'ConfBinaire0
        '
        Me.ConfBinaire0.Location = New System.Drawing.Point(41, 27)
        Me.ConfBinaire0.Name = "ConfBinaire0"
        Me.ConfBinaire0.Size = New System.Drawing.Size(224, 20)
        Me.ConfBinaire0.TabIndex = 1
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(6, 30)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(29, 13)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "0 = "
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(9, 9)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(106, 13)
        Me.Label7.TabIndex = 5
        Me.Label7.Text = "Réglages prédéfinis :"
        '
        'ConfBinaireListe
        '
        Me.ConfBinaireListe.FormattingEnabled = True
        Me.ConfBinaireListe.Items.AddRange(New Object() {"Binaire normal", "Binaire inversé (0 <-> 1)", "Apparence morse", "Voyelle - Consonne", "Pair - Impair", "Personnalisé..."})
        Me.ConfBinaireListe.Location = New System.Drawing.Point(12, 25)
        Me.ConfBinaireListe.Name = "ConfBinaireListe"
        Me.ConfBinaireListe.Size = New System.Drawing.Size(147, 82)
        Me.ConfBinaireListe.TabIndex = 4
        '
        'TabDecalage
        '
        Me.TabDecalage.Controls.Add(Me.CmdDecalageFacile)
        Me.TabDecalage.Controls.Add(Me.GroupBox7)
        Me.TabDecalage.Controls.Add(Me.Label19)
        Me.TabDecalage.Controls.Add(Me.ConfDecalageListe)
        Me.TabDecalage.Location = New System.Drawing.Point(4, 22)
        Me.TabDecalage.Name = "TabDecalage"
        Me.TabDecalage.Size = New System.Drawing.Size(462, 241)
        Me.TabDecalage.TabIndex = 2
        Me.TabDecalage.Text = "Décalage et nombre"
        Me.TabDecalage.UseVisualStyleBackColor = True
        '
        'CmdDecalageFacile
        '
        Me.CmdDecalageFacile.Location = New System.Drawing.Point(12, 115)
        Me.CmdDecalageFacile.Name = "CmdDecalageFacile"
        Me.CmdDecalageFacile.Size = New System.Drawing.Size(147, 31)
        Me.CmdDecalageFacile.TabIndex = 10
        Me.CmdDecalageFacile.Text = "Configuration facile"
        Me.CmdDecalageFacile.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.ConfDecalageNombres)
        Me.GroupBox7.Controls.Add(Me.ConfDecalageType)
        Me.GroupBox7.Controls.Add(Me.Label14)
        Me.GroupBox7.Controls.Add(Me.ConfDecalageDecalage)
        Me.GroupBox7.Controls.Add(Me.ConfDecalageSepLettres)
        Me.GroupBox7.Controls.Add(Me.Label11)
        Me.GroupBox7.Controls.Add(Me.ConfDecalageSepPhrases)
        Me.GroupBox7.Controls.Add(Me.Label12)
        Me.GroupBox7.Controls.Add(Me.ConfDecalageSepMots)
        Me.GroupBox7.Controls.Add(Me.Label13)
        Me.GroupBox7.Controls.Add(Me.LblDecalage1)
        Me.GroupBox7.Location = New System.Drawing.Point(165, 9)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(281, 168)
        Me.GroupBox7.TabIndex = 9
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Configuration"
        '
        'ConfDecalageNombres
        '
        Me.ConfDecalageNombres.AutoSize = True
        Me.ConfDecalageNombres.Location = New System.Drawing.Point(9, 60)
        Me.ConfDecalageNombres.Name = "ConfDecalageNombres"
        Me.ConfDecalageNombres.Size = New System.Drawing.Size(238, 17)
        Me.ConfDecalageNombres.TabIndex = 16
        Me.ConfDecalageNombres.Text = "Passage de lettres à nombres lors du codage"
        Me.ConfDecalageNombres.UseVisualStyleBackColor = True
        '
        'ConfDecalageType
        '
        Me.ConfDecalageType.FormattingEnabled = True
        Me.ConfDecalageType.Items.AddRange(New Object() {"codage", "décodage"})
        Me.ConfDecalageType.Location = New System.Drawing.Point(169, 22)
        Me.ConfDecalageType.Name = "ConfDecalageType"
        Me.ConfDecalageType.Size = New System.Drawing.Size(96, 30)
        Me.ConfDecalageType.TabIndex = 15
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(123, 30)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(41, 13)
        Me.Label14.TabIndex = 14
        Me.Label14.Text = "lors du "
        '
        'ConfDecalageDecalage
        '
        Me.ConfDecalageDecalage.Location = New System.Drawing.Point(79, 28)
        Me.ConfDecalageDecalage.Maximum = New Decimal(New Integer() {26, 0, 0, 0})
        Me.ConfDecalageDecalage.Minimum = New Decimal(New Integer() {26, 0, 0, -2147483648})
        Me.ConfDecalageDecalage.Name = "ConfDecalageDecalage"
        Me.ConfDecalageDecalage.Size = New System.Drawing.Size(38, 20)
        Me.ConfDecalageDecalage.TabIndex = 13
        '
        'ConfDecalageSepLettres
        '
        Me.ConfDecalageSepLettres.Location = New System.Drawing.Point(124, 86)
        Me.ConfDecalageSepLettres.Name = "ConfDecalageSepLettres"
        Me.ConfDecalageSepLettres.Size = New System.Drawing.Size(141, 20)
        Me.ConfDecalageSepLettres.TabIndex = 12
        Me.ConfDecalageSepLettres.Text = " / "
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(6, 89)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(103, 13)
        Me.Label11.TabIndex = 11
        Me.Label11.Text = "Séparateur Lettres ="
        '
        'ConfDecalageSepPhrases
        '
        Me.ConfDecalageSepPhrases.Location = New System.Drawing.Point(124, 130)
        Me.ConfDecalageSepPhrases.Name = "ConfDecalageSepPhrases"
        Me.ConfDecalageSepPhrases.Size = New System.Drawing.Size(141, 20)
        Me.ConfDecalageSepPhrases.TabIndex = 9
        Me.ConfDecalageSepPhrases.Text = " /// "
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(6, 133)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(112, 13)
        Me.Label12.TabIndex = 8
        Me.Label12.Text = "Séparateur Phrases = "
        '
        'ConfDecalageSepMots
        '
        Me.ConfDecalageSepMots.Location = New System.Drawing.Point(124, 108)
        Me.ConfDecalageSepMots.Name = "ConfDecalageSepMots"
        Me.ConfDecalageSepMots.Size = New System.Drawing.Size(141, 20)
        Me.ConfDecalageSepMots.TabIndex = 7
        Me.ConfDecalageSepMots.Text = " // "
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(6, 111)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(97, 13)
        Me.Label13.TabIndex = 6
        Me.Label13.Text = "Séparateur Mots = "
        '
        'LblDecalage1
        '
        Me.LblDecalage1.AutoSize = True
        Me.LblDecalage1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDecalage1.Location = New System.Drawing.Point(6, 30)
        Me.LblDecalage1.Name = "LblDecalage1"
        Me.LblDecalage1.Size = New System.Drawing.Size(71, 13)
        Me.LblDecalage1.TabIndex = 0
        Me.LblDecalage1.Text = "Décalage de "
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(9, 9)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(106, 13)
        Me.Label19.TabIndex = 8
        Me.Label19.Text = "Réglages prédéfinis :"
        '
        'ConfDecalageListe
        '
        Me.ConfDecalageListe.FormattingEnabled = True
        Me.ConfDecalageListe.Items.AddRange(New Object() {"Avocat", "Cassette", "Cassis", "Détroit", "Hélène", "Personnalisé..."})
        Me.ConfDecalageListe.Location = New System.Drawing.Point(12, 25)
        Me.ConfDecalageListe.Name = "ConfDecalageListe"
        Me.ConfDecalageListe.Size = New System.Drawing.Size(147, 82)
        Me.ConfDecalageListe.TabIndex = 7
        '
        'TabClef
        '
        Me.TabClef.Controls.Add(Me.GroupBox6)
        Me.TabClef.Location = New System.Drawing.Point(4, 22)
        Me.TabClef.Name = "TabClef"
        Me.TabClef.Size = New System.Drawing.Size(462, 241)
        Me.TabClef.TabIndex = 3
        Me.TabClef.Text = "Clef"
        Me.TabClef.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.ConfClefOffset)
        Me.GroupBox6.Controls.Add(Me.ConfClefCodage)
        Me.GroupBox6.Controls.Add(Me.ConfClefDecodage)
        Me.GroupBox6.Controls.Add(Me.Label15)
        Me.GroupBox6.Controls.Add(Me.ConfClefClef)
        Me.GroupBox6.Controls.Add(Me.Label16)
        Me.GroupBox6.Location = New System.Drawing.Point(6, 7)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(281, 148)
        Me.GroupBox6.TabIndex = 4
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Configuration"
        '
        'ConfClefOffset
        '
        Me.ConfClefOffset.Location = New System.Drawing.Point(148, 54)
        Me.ConfClefOffset.Maximum = New Decimal(New Integer() {26, 0, 0, 0})
        Me.ConfClefOffset.Minimum = New Decimal(New Integer() {26, 0, 0, -2147483648})
        Me.ConfClefOffset.Name = "ConfClefOffset"
        Me.ConfClefOffset.Size = New System.Drawing.Size(52, 20)
        Me.ConfClefOffset.TabIndex = 6
        '
        'ConfClefCodage
        '
        Me.ConfClefCodage.AutoSize = True
        Me.ConfClefCodage.Location = New System.Drawing.Point(9, 111)
        Me.ConfClefCodage.Name = "ConfClefCodage"
        Me.ConfClefCodage.Size = New System.Drawing.Size(150, 17)
        Me.ConfClefCodage.TabIndex = 5
        Me.ConfClefCodage.Text = "Soustraction pour décoder"
        Me.ConfClefCodage.UseVisualStyleBackColor = True
        '
        'ConfClefDecodage
        '
        Me.ConfClefDecodage.AutoSize = True
        Me.ConfClefDecodage.Checked = True
        Me.ConfClefDecodage.Location = New System.Drawing.Point(9, 88)
        Me.ConfClefDecodage.Name = "ConfClefDecodage"
        Me.ConfClefDecodage.Size = New System.Drawing.Size(129, 17)
        Me.ConfClefDecodage.TabIndex = 4
        Me.ConfClefDecodage.TabStop = True
        Me.ConfClefDecodage.Text = "Addition pour décoder"
        Me.ConfClefDecodage.UseVisualStyleBackColor = True
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(6, 56)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(139, 13)
        Me.Label15.TabIndex = 2
        Me.Label15.Text = "Décalage supplémentaire = "
        '
        'ConfClefClef
        '
        Me.ConfClefClef.Location = New System.Drawing.Point(41, 27)
        Me.ConfClefClef.Name = "ConfClefClef"
        Me.ConfClefClef.Size = New System.Drawing.Size(224, 20)
        Me.ConfClefClef.TabIndex = 1
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(6, 30)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(37, 13)
        Me.Label16.TabIndex = 0
        Me.Label16.Text = "Clef = "
        '
        'TabInverse
        '
        Me.TabInverse.Controls.Add(Me.GroupBox3)
        Me.TabInverse.Location = New System.Drawing.Point(4, 22)
        Me.TabInverse.Name = "TabInverse"
        Me.TabInverse.Size = New System.Drawing.Size(462, 241)
        Me.TabInverse.TabIndex = 4
        Me.TabInverse.Text = "Alphabet inversé"
        Me.TabInverse.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.ConfInverseChiffres)
        Me.GroupBox3.Location = New System.Drawing.Point(6, 7)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(435, 55)
        Me.GroupBox3.TabIndex = 7
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Configuration"
        '
        'ConfInverseChiffres
        '
        Me.ConfInverseChiffres.AutoSize = True
        Me.ConfInverseChiffres.Location = New System.Drawing.Point(9, 23)
        Me.ConfInverseChiffres.Name = "ConfInverseChiffres"
        Me.ConfInverseChiffres.Size = New System.Drawing.Size(216, 17)
        Me.ConfInverseChiffres.TabIndex = 0
        Me.ConfInverseChiffres.Text = "Inverser aussi les chiffres (0 -> 9 , 9 -> 0)"
        Me.ConfInverseChiffres.UseVisualStyleBackColor = True
        '
        'TabRenverse
        '
        Me.TabRenverse.Controls.Add(Me.GroupBox4)
        Me.TabRenverse.Location = New System.Drawing.Point(4, 22)
        Me.TabRenverse.Name = "TabRenverse"
        Me.TabRenverse.Size = New System.Drawing.Size(462, 241)
        Me.TabRenverse.TabIndex = 5
        Me.TabRenverse.Text = "Texte renversé"
        Me.TabRenverse.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.ConfRenverseCamouflage)
        Me.GroupBox4.Location = New System.Drawing.Point(6, 7)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(435, 55)
        Me.GroupBox4.TabIndex = 8
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Configuration"
        '
        'ConfRenverseCamouflage
        '
        Me.ConfRenverseCamouflage.AutoSize = True
        Me.ConfRenverseCamouflage.Checked = True
        Me.ConfRenverseCamouflage.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ConfRenverseCamouflage.Location = New System.Drawing.Point(9, 23)
        Me.ConfRenverseCamouflage.Name = "ConfRenverseCamouflage"
        Me.ConfRenverseCamouflage.Size = New System.Drawing.Size(405, 17)
        Me.ConfRenverseCamouflage.TabIndex = 0
        Me.ConfRenverseCamouflage.Text = "Camouflage : La ponctuation et la casse des caractères ne sont pas renversées."
        Me.ConfRenverseCamouflage.UseVisualStyleBackColor = True
        '
        'TabPortable
        '
        Me.TabPortable.Controls.Add(Me.GroupBox5)
        Me.TabPortable.Location = New System.Drawing.Point(4, 22)
        Me.TabPortable.Name = "TabPortable"
        Me.TabPortable.Size = New System.Drawing.Size(462, 241)
        Me.TabPortable.TabIndex = 6
        Me.TabPortable.Text = "Portable"
        Me.TabPortable.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.ConfPortableSepLettres)
        Me.GroupBox5.Controls.Add(Me.Label8)
        Me.GroupBox5.Controls.Add(Me.ConfPortableSepPhrases)
        Me.GroupBox5.Controls.Add(Me.Label9)
        Me.GroupBox5.Controls.Add(Me.ConfPortableSepMots)
        Me.GroupBox5.Controls.Add(Me.Label10)
        Me.GroupBox5.Location = New System.Drawing.Point(6, 7)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(435, 104)
        Me.GroupBox5.TabIndex = 8
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Configuration"
        '
        'ConfPortableSepLettres
        '
        Me.ConfPortableSepLettres.Location = New System.Drawing.Point(124, 22)
        Me.ConfPortableSepLettres.Name = "ConfPortableSepLettres"
        Me.ConfPortableSepLettres.Size = New System.Drawing.Size(141, 20)
        Me.ConfPortableSepLettres.TabIndex = 18
        Me.ConfPortableSepLettres.Text = " + "
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(6, 25)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(103, 13)
        Me.Label8.TabIndex = 17
        Me.Label8.Text = "Séparateur Lettres ="
        '
        'ConfPortableSepPhrases
        '
        Me.ConfPortableSepPhrases.Location = New System.Drawing.Point(124, 66)
        Me.ConfPortableSepPhrases.Name = "ConfPortableSepPhrases"
        Me.ConfPortableSepPhrases.Size = New System.Drawing.Size(141, 20)
        Me.ConfPortableSepPhrases.TabIndex = 16
        Me.ConfPortableSepPhrases.Text = " // "
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(6, 69)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(112, 13)
        Me.Label9.TabIndex = 15
        Me.Label9.Text = "Séparateur Phrases = "
        '
        'ConfPortableSepMots
        '
        Me.ConfPortableSepMots.Location = New System.Drawing.Point(124, 44)
        Me.ConfPortableSepMots.Name = "ConfPortableSepMots"
        Me.ConfPortableSepMots.Size = New System.Drawing.Size(141, 20)
        Me.ConfPortableSepMots.TabIndex = 14
        Me.ConfPortableSepMots.Text = " = "
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(6, 47)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(97, 13)
        Me.Label10.TabIndex = 13
        Me.Label10.Text = "Séparateur Mots = "
        '
        'TabPerso
        '
        Me.TabPerso.Controls.Add(Me.CmdPersoEnregistrer)
        Me.TabPerso.Controls.Add(Me.CmdPersoCharger)
        Me.TabPerso.Controls.Add(Me.Label17)
        Me.TabPerso.Controls.Add(Me.ConfPersoParam)
        Me.TabPerso.Location = New System.Drawing.Point(4, 22)
        Me.TabPerso.Name = "TabPerso"
        Me.TabPerso.Size = New System.Drawing.Size(462, 241)
        Me.TabPerso.TabIndex = 7
        Me.TabPerso.Text = "Perso"
        Me.TabPerso.UseVisualStyleBackColor = True
        '
        'CmdPersoEnregistrer
        '
        Me.CmdPersoEnregistrer.Location = New System.Drawing.Point(326, 55)
        Me.CmdPersoEnregistrer.Name = "CmdPersoEnregistrer"
        Me.CmdPersoEnregistrer.Size = New System.Drawing.Size(88, 23)
        Me.CmdPersoEnregistrer.TabIndex = 3
        Me.CmdPersoEnregistrer.Text = "Enregistrer"
        Me.CmdPersoEnregistrer.UseVisualStyleBackColor = True
        '
        'CmdPersoCharger
        '
        Me.CmdPersoCharger.Location = New System.Drawing.Point(326, 26)
        Me.CmdPersoCharger.Name = "CmdPersoCharger"
        Me.CmdPersoCharger.Size = New System.Drawing.Size(88, 23)
        Me.CmdPersoCharger.TabIndex = 2
        Me.CmdPersoCharger.Text = "Charger"
        Me.CmdPersoCharger.UseVisualStyleBackColor = True
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(13, 8)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(189, 13)
        Me.Label17.TabIndex = 1
        Me.Label17.Text = "Elaborez un code personnalisé :"
        '
        'ConfPersoParam
        '
        Me.ConfPersoParam.Location = New System.Drawing.Point(10, 26)
        Me.ConfPersoParam.Multiline = True
        Me.ConfPersoParam.Name = "ConfPersoParam"
        Me.ConfPersoParam.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.ConfPersoParam.Size = New System.Drawing.Size(310, 164)
        Me.ConfPersoParam.TabIndex = 0
        Me.ConfPersoParam.Text = resources.GetString("ConfPersoParam.Text")
        '
        'Barre
        '
        Me.Barre.Dock = System.Windows.Forms.DockStyle.None
        Me.Barre.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BtNouveau, Me.BtQuitter, Me.Sep1, Me.BtAfficheACoder, Me.BtAfficheCode, Me.Sep2, Me.BtColler, Me.BtCopier, Me.Sep3, Me.BtAccents, Me.BtChiffres, Me.Sep4, Me.BtForum, Me.BtAnnuaire})
        Me.Barre.Location = New System.Drawing.Point(0, 3)
        Me.Barre.Name = "Barre"
        Me.Barre.Size = New System.Drawing.Size(24, 263)
        Me.Barre.TabIndex = 0
        Me.Barre.Text = "ToolStrip1"
        '
        'BtNouveau
        '
        Me.BtNouveau.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BtNouveau.Image = CType(resources.GetObject("BtNouveau.Image"), System.Drawing.Image)
        Me.BtNouveau.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BtNouveau.Name = "BtNouveau"
        Me.BtNouveau.Size = New System.Drawing.Size(22, 20)
        Me.BtNouveau.Text = "Nouveau"
        '
        'BtQuitter
        '
        Me.BtQuitter.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BtQuitter.Image = CType(resources.GetObject("BtQuitter.Image"), System.Drawing.Image)
        Me.BtQuitter.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BtQuitter.Name = "BtQuitter"
        Me.BtQuitter.Size = New System.Drawing.Size(22, 20)
        Me.BtQuitter.Text = "Quitter"
        '
        'Sep1
        '
        Me.Sep1.Name = "Sep1"
        Me.Sep1.Size = New System.Drawing.Size(22, 6)
        '
        'BtAfficheACoder
        '
        Me.BtAfficheACoder.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BtAfficheACoder.Image = CType(resources.GetObject("BtAfficheACoder.Image"), System.Drawing.Image)
        Me.BtAfficheACoder.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BtAfficheACoder.Name = "BtAfficheACoder"
        Me.BtAfficheACoder.Size = New System.Drawing.Size(22, 20)
        Me.BtAfficheACoder.Text = "Afficher le message à coder"
        '
        'BtAfficheCode
        '
        Me.BtAfficheCode.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BtAfficheCode.Image = CType(resources.GetObject("BtAfficheCode.Image"), System.Drawing.Image)
        Me.BtAfficheCode.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BtAfficheCode.Name = "BtAfficheCode"
        Me.BtAfficheCode.Size = New System.Drawing.Size(22, 20)
        Me.BtAfficheCode.Text = "Afficher le message codé"
        '
        'Sep2
        '
        Me.Sep2.Name = "Sep2"
        Me.Sep2.Size = New System.Drawing.Size(22, 6)
        '
        'BtColler
        '
        Me.BtColler.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BtColler.Image = CType(resources.GetObject("BtColler.Image"), System.Drawing.Image)
        Me.BtColler.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BtColler.Name = "BtColler"
        Me.BtColler.Size = New System.Drawing.Size(22, 20)
        Me.BtColler.Text = "Coller un message à coder"
        '
        'BtCopier
        '
        Me.BtCopier.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BtCopier.Image = CType(resources.GetObject("BtCopier.Image"), System.Drawing.Image)
        Me.BtCopier.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BtCopier.Name = "BtCopier"
        Me.BtCopier.Size = New System.Drawing.Size(22, 20)
        Me.BtCopier.Text = "Copier le message codé"
        '
        'Sep3
        '
        Me.Sep3.Name = "Sep3"
        Me.Sep3.Size = New System.Drawing.Size(22, 6)
        '
        'BtAccents
        '
        Me.BtAccents.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BtAccents.Image = CType(resources.GetObject("BtAccents.Image"), System.Drawing.Image)
        Me.BtAccents.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BtAccents.Name = "BtAccents"
        Me.BtAccents.Size = New System.Drawing.Size(22, 20)
        Me.BtAccents.Text = "Remplacer les accents et les caractères spéciaux"
        '
        'BtChiffres
        '
        Me.BtChiffres.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BtChiffres.Image = CType(resources.GetObject("BtChiffres.Image"), System.Drawing.Image)
        Me.BtChiffres.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BtChiffres.Name = "BtChiffres"
        Me.BtChiffres.Size = New System.Drawing.Size(22, 20)
        Me.BtChiffres.Text = "Remplacer les chiffres par leur équivalent en lettres"
        '
        'Sep4
        '
        Me.Sep4.Name = "Sep4"
        Me.Sep4.Size = New System.Drawing.Size(22, 6)
        '
        'BtForum
        '
        Me.BtForum.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BtForum.Image = CType(resources.GetObject("BtForum.Image"), System.Drawing.Image)
        Me.BtForum.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BtForum.Name = "BtForum"
        Me.BtForum.Size = New System.Drawing.Size(22, 20)
        Me.BtForum.Text = "Visiter le forum scout"
        '
        'BtAnnuaire
        '
        Me.BtAnnuaire.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BtAnnuaire.Image = CType(resources.GetObject("BtAnnuaire.Image"), System.Drawing.Image)
        Me.BtAnnuaire.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.BtAnnuaire.Name = "BtAnnuaire"
        Me.BtAnnuaire.Size = New System.Drawing.Size(22, 20)
        Me.BtAnnuaire.Text = "Visiter La Boussole, l'annuaire du scoutisme"
        '
        'Statut
        '
        Me.Statut.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.ToolStripStatusLabel2})
        Me.Statut.Location = New System.Drawing.Point(0, 459)
        Me.Statut.Name = "Statut"
        Me.Statut.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Statut.Size = New System.Drawing.Size(740, 22)
        Me.Statut.TabIndex = 2
        Me.Statut.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(0, 17)
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Size = New System.Drawing.Size(544, 17)
        Me.ToolStripStatusLabel2.Text = "Réalisé par Paul Martin - Modification et distribution autorisées dans " & _
            "le respect de la license CeCILL v2"
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(9, 23)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(216, 17)
        Me.CheckBox1.TabIndex = 0
        Me.CheckBox1.Text = "Inverser aussi les chiffres (0 -> 9 , 9 -> 0)"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'OuvrirFichier
        '
        Me.OuvrirFichier.DefaultExt = "code"
        Me.OuvrirFichier.FileName = "OpenFileDialog1"
        Me.OuvrirFichier.Filter = "SC Code (*.code)|*.code"
        Me.OuvrirFichier.ShowHelp = True
        Me.OuvrirFichier.ShowReadOnly = True
        Me.OuvrirFichier.Title = "Charger un fichier Code"
        '
        'SauverFichier
        '
        Me.SauverFichier.DefaultExt = "code"
        Me.SauverFichier.Filter = "SC Code (*.code)|*.code"
        Me.SauverFichier.Title = "Sauvegarder un fichier Code"
        '
        'FrmScoutocode
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(740, 481)
        Me.Controls.Add(Me.Statut)
        Me.Controls.Add(Me.Conteneur)
        Me.Controls.Add(Me.MnuMenu)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MnuMenu
        Me.Name = "FrmScoutocode"
        Me.Text = "scoutOcode"
        Me.MnuMenu.ResumeLayout(False)
        Me.MnuMenu.PerformLayout()
        Me.Conteneur.ContentPanel.ResumeLayout(False)
        Me.Conteneur.LeftToolStripPanel.ResumeLayout(False)
        Me.Conteneur.LeftToolStripPanel.PerformLayout()
        Me.Conteneur.ResumeLayout(False)
        Me.Conteneur.PerformLayout()
        Me.Diviseur.Panel1.ResumeLayout(False)
        Me.Diviseur.Panel2.ResumeLayout(False)
        Me.Diviseur.ResumeLayout(False)
        Me.TabHaut.ResumeLayout(False)
        Me.TabMessageACoder.ResumeLayout(False)
        Me.TabMessageACoder.PerformLayout()
        Me.TabMessageCode.ResumeLayout(False)
        Me.TabMessageCode.PerformLayout()
        Me.TabBas.ResumeLayout(False)
        Me.TabMorse.ResumeLayout(False)
        Me.TabMorse.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabBinaire.ResumeLayout(False)
        Me.TabBinaire.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.TabDecalage.ResumeLayout(False)
        Me.TabDecalage.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        CType(Me.ConfDecalageDecalage, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabClef.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.ConfClefOffset, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabInverse.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.TabRenverse.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.TabPortable.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.TabPerso.ResumeLayout(False)
        Me.TabPerso.PerformLayout()
        Me.Barre.ResumeLayout(False)
        Me.Barre.PerformLayout()
        Me.Statut.ResumeLayout(False)
        Me.Statut.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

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
