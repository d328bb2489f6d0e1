' Main window of a text-coding tool: the user types a message in TxtACoder, picks a coding method
' on a bottom tab page, tunes that method's settings, and CmdCoder_Click passes the trimmed text
' and those settings to the matching ConvCode function. The result goes into TxtCode. The controls
' themselves are the only shared state. Preset lists (Morse, binary, shift) fill their settings
' fields, and editing any of those fields switches the list to index 5, "Autre". Control sizes are
' recomputed in Paint handlers instead of through anchoring.
Partial Public Class FrmScoutocode
    Inherits System.Windows.Forms.Form

    ' Liste d'elements bas :
    ' Les menus

    Private Sub MnuNouveau_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuNouveau.Click
        ' The menu items and toolbar buttons below call the same helpers, so each action behaves
        ' the same from either place.
        Nouveau()
    End Sub

    Private Sub MnuQuitter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuQuitter.Click
        Quitter()
    End Sub

    Private Sub MnuColler_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuColler.Click
        Coller()
    End Sub

    Private Sub MnuCopier_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuCopier.Click
        Copier()
    End Sub

    Private Sub MnuMessageACoder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuMessageACoder.Click
        AfficheMessageACoder()
    End Sub

    Private Sub MnuMessageCode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuMessageCode.Click
        AfficheMessageCode()
    End Sub

    Private Sub MnuRemplacerAccents_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuRemplacerAccents.Click
        ' The message text is rewritten in place, then the message tab is shown so the user sees
        ' the change.
        TxtACoder.Text = RemplacerAccents(TxtACoder.Text)
        AfficheMessageACoder()
    End Sub

    Private Sub MnuRemplacerChiffres_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuRemplacerChiffres.Click
        TxtACoder.Text = RemplacerChiffres(TxtACoder.Text)
        AfficheMessageACoder()
    End Sub

    Private Sub MnuMorse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuMorse.Click
        ' Each method menu item only selects its bottom tab page; the tab's SelectedIndexChanged
        ' handler then brings the message tab forward.
        SelOngletBas(TabMorse)
    End Sub

    Private Sub MnuBinaire_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuBinaire.Click
        SelOngletBas(TabBinaire)
    End Sub

    Private Sub MnuDecalage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuDecalage.Click
        SelOngletBas(TabDecalage)
    End Sub

    Private Sub MnuClef_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuClef.Click
        SelOngletBas(TabClef)
    End Sub

    Private Sub MnuInverse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuInverse.Click
        SelOngletBas(TabInverse)
    End Sub

    Private Sub MnuRenverse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuRenverse.Click
        SelOngletBas(TabRenverse)
    End Sub

    Private Sub MnuPortable_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuPortable.Click
        SelOngletBas(TabPortable)
    End Sub

    Private Sub MnuPerso_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuPerso.Click
        SelOngletBas(TabPerso)
    End Sub

    Private Sub MnuForum_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuForum.Click
        ' The forum and directory entries here and on the toolbar pass the same address to Lien.
        Lien("http://forum.annuaire-scout.example/?source=scoutocode")
    End Sub

    Private Sub MnuAnnuaire_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MnuAnnuaire.Click
        Lien("http://www.annuaire-scout.example/?source=scoutocode")
    End Sub

    ' Liste d'elements importants à afficher :
    Private Sub Conteneur_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Conteneur.Paint
        ' Layout runs on every repaint of Conteneur, keeping a 2-pixel margin. For example, a
        ' Conteneur 600 high with a 22-high status bar gives Diviseur a height of 600 - 4 - 22 =
        ' 574.
        Dim Bordure As Integer = 2
        Diviseur.Top = Bordure
        Diviseur.Left = Bordure
        Diviseur.Height = Conteneur.Height - 2 * Bordure - Statut.Height
        ' The width also subtracts the left tool strip panel, so Diviseur does not run under it.
        Diviseur.Width = Conteneur.Width - 2 * Bordure - Conteneur.LeftToolStripPanel.Width
    End Sub

    ''' <summary>
    ''' Handles Diviseur.Paint, not Panel1's. It sizes both tab controls and places the Coder button
    ''' and the label to the right of the bottom tabs.
    ''' </summary>
    Private Sub Diviseur_Panel1_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Diviseur.Paint
        Dim Bordure As Integer = 2
        TabHaut.Height = Diviseur.Panel1.Height - 2 * Bordure
        TabHaut.Width = Diviseur.Panel1.Width - 2 * Bordure
        TabBas.Height = Diviseur.Panel2.Height - 2 * Bordure
        ' The bottom tabs leave room for the label column plus three margins. For example, a
        ' Panel2 500 wide and a label 120 wide give TabBas 500 - 6 - 120 = 374.
        TabBas.Width = Diviseur.Panel2.Width - 3 * Bordure - LblInfoAleatoire.Width
        CmdCoder.Width = LblInfoAleatoire.Width - 2 * Bordure
        CmdCoder.Top = TabBas.Top
        ' The button sits at the top of the column and the label starts just below it, one margin
        ' lower.
        LblInfoAleatoire.Top = TabBas.Top + Bordure + CmdCoder.Height
        ' The label begins 4 pixels right of TabBas. With the numbers above, that is TabBas.Left +
        ' 374 + 4.
        LblInfoAleatoire.Left = TabBas.Left + TabBas.Width + 2 * Bordure
        ' The button is 4 pixels narrower than the label and offset by 2, so it is centred over
        ' it.
        CmdCoder.Left = LblInfoAleatoire.Left + Bordure
    End Sub

    Private Sub TabMessageCode_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles TabMessageCode.Paint
        Dim Bordure As Integer = 2
        ' Each text box fills its tab page less a 2-pixel margin on every side, recomputed on each
        ' repaint.
        TxtCode.Top = Bordure
        TxtCode.Height = TabMessageCode.Height - 2 * Bordure
        TxtCode.Left = Bordure
        TxtCode.Width = TabMessageCode.Width - 2 * Bordure
    End Sub

    Private Sub TabMessageACoder_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles TabMessageACoder.Paint
        Dim Bordure As Integer = 2
        TxtACoder.Top = Bordure
        TxtACoder.Height = TabMessageACoder.Height - 2 * Bordure
        TxtACoder.Left = Bordure
        TxtACoder.Width = TabMessageACoder.Width - 2 * Bordure
    End Sub

    ' Liste d'elements à initialiser :
    Private Sub FrmScoutocode_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Nouveau runs first, so the sample sentence set next is not affected by it.
        Nouveau()
        TxtACoder.Text = "Bâchez la queue du wagon-taxi avec les pyjamas du fakir."
        ' The Init routines run before any preset index is set below.
        InitAccents()
        InitChiffres()
        InitMorse()
        InitBinaire()
        InitPortable()
        ' Setting these indexes raises the preset handlers, which fill the Morse, binary and shift
        ' settings fields with their first presets.
        ConfMorseListe.SelectedIndex = 0
        ConfBinaireListe.SelectedIndex = 0
        ConfDecalageListe.SelectedIndex = 0
    End Sub

    Private Sub TabBas_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabBas.SelectedIndexChanged
        ' Changing coding method always brings the message-to-code tab back to the front.
        AfficheMessageACoder()
    End Sub

    ' Liste d'elements bas :
    Private Sub BtNouveau_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtNouveau.Click
        Nouveau()
    End Sub

    Private Sub BtQuitter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtQuitter.Click
        Quitter()
    End Sub

    Private Sub BtColler_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtColler.Click
        Coller()
    End Sub

    Private Sub BtCopier_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtCopier.Click
        Copier()
    End Sub

    Private Sub BtAfficheCode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtAfficheCode.Click
        AfficheMessageCode()
    End Sub

    Private Sub BtAfficheACoder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtAfficheACoder.Click
        AfficheMessageACoder()
    End Sub

    Private Sub BtAccents_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtAccents.Click
        TxtACoder.Text = RemplacerAccents(TxtACoder.Text)
        AfficheMessageACoder()
    End Sub

    Private Sub BtChiffres_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtChiffres.Click
        TxtACoder.Text = RemplacerChiffres(TxtACoder.Text)
        AfficheMessageACoder()
    End Sub

    Private Sub BtForum_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtForum.Click
        Lien("http://forum.annuaire-scout.example/?source=scoutocode")
    End Sub

    Private Sub BtAnnuaire_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtAnnuaire.Click
        Lien("http://www.annuaire-scout.example/?source=scoutocode")
    End Sub

    ' Liste d'elements importants à actualiser:
    Private Sub ConfMorseListe_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConfMorseListe.SelectedIndexChanged
        ' Selecting a preset overwrites the six Morse fields. Index 5 keeps whatever the user
        ' typed.
        Dim Choix As Short = ConfMorseListe.SelectedIndex
        Select Case Choix
            Case 0 ' Morse (------)
                ' Each assignment raises that field's TextChanged handler, which sets the list to
                ' 5. This handler then runs again for index 5, which changes nothing.
                ConfMorseTi.Text = "."
                ConfMorseTa.Text = "-"
                ConfMorseSepTiTa.Text = ""
                ConfMorseSepLettres.Text = " / "
                ConfMorseSepMots.Text = " // "
                ConfMorseSepPhrases.Text = " /// "
            Case 1 ' Morse2 (------)
                ConfMorseTi.Text = "-"
                ConfMorseTa.Text = "."
                ConfMorseSepTiTa.Text = ""
                ConfMorseSepLettres.Text = " / "
                ConfMorseSepMots.Text = " // "
                ConfMorseSepPhrases.Text = " /// "
            Case 2 ' Morse3 (00.11)
                ConfMorseTi.Text = "0"
                ConfMorseTa.Text = "1"
                ConfMorseSepTiTa.Text = ""
                ConfMorseSepLettres.Text = " / "
                ConfMorseSepMots.Text = " // "
                ConfMorseSepPhrases.Text = " /// "
            Case 3 ' aeiouy / bcdfghjklmnpqrstvwxz (00.11)
                ' In presets 3 and 4 each field holds several values joined by §, not a single
                ' symbol. How they are used is up to ConvCodeMorse.
                ConfMorseTi.Text = "a§e§i§o§u§y"
                ConfMorseTa.Text = "b§c§d§f§g§h§j§k§l§m§n§p§q§r§s§t§v§w§x§z"
                ConfMorseSepTiTa.Text = ""
                ConfMorseSepLettres.Text = " "
                ConfMorseSepMots.Text = " / "
                ConfMorseSepPhrases.Text = " // "
            Case 4 ' 02468 / 13579 (00.11)
                ConfMorseTi.Text = "0§2§4§6§8"
                ConfMorseTa.Text = "1§3§5§7§9"
                ConfMorseSepTiTa.Text = ""
                ConfMorseSepLettres.Text = " "
                ConfMorseSepMots.Text = " / "
                ConfMorseSepPhrases.Text = " // "
            Case 5 ' Autre (ne rien faire)
        End Select
        ' The field edits above have moved the list to 5 ("Autre"). This puts the chosen preset
        ' back, so the list matches the fields.
        ConfMorseListe.SelectedIndex = Choix ' Mise à jour
    End Sub

    Private Sub CmdCoder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdCoder.Click
        ' Message stays empty if TabBas has no tab index from 0 to 7, and TxtCode is then cleared.
        Dim AlphaSansAccents, Message As String
        Dim Decalage As Short
        Message = ""
        ' Leading and trailing spaces are removed before coding. A message that is blank after
        ' trimming stops here with a warning.
        Dim TxtMsg As String = Trim(TxtACoder.Text)
        If TxtMsg = "" Then
            MsgBox("Aucun texte à coder.", MsgBoxStyle.Exclamation, "scoutOcode")
            Exit Sub
        End If
        ' The case numbers follow the order of the tab pages in TabBas: Morse, binary, shift, key,
        ' inverse, reverse, phone, custom. Reordering the tabs needs these cases changed too.
        Select Case TabBas.SelectedIndex
            Case 0 ' Morse
                ' Passes the Ti/Ta symbols, the four separators and the random-limit option from
                ' the Morse tab as they stand in their fields.
                Message = ConvCodeMorse(TxtMsg, _
                    ConfMorseSepTiTa.Text, ConfMorseSepLettres.Text, ConfMorseSepMots.Text, ConfMorseSepPhrases.Text, _
                    ConfMorseTi.Text, ConfMorseTa.Text, ConfMorseAleaLimite.Checked)
            Case 1 ' Binaire
                ' Binary coding refuses messages with digits. The user gets a warning and TxtCode
                ' keeps its old text.
                If PresenceChiffre(TxtMsg) Then
                    MsgBox( _
                    "Le texte à coder contient des chiffres. " & _
                    "Retirez-les pour coder en binaire.", MsgBoxStyle.Exclamation, "scoutOcode")
                    Exit Sub
                End If
                Message = ConvCodeBinaire(TxtMsg, _
                    ConfBinaireSep01.Text, ConfBinaireSepLettres.Text, ConfBinaireSepMots.Text, ConfBinaireSepPhrases.Text, _
                    ConfBinaire0.Text, ConfBinaire1.Text, ConfBinaireAleaLimite.Checked)
            Case 2 ' Decalage
                ' Digits are only refused when letters are to be turned into numbers; otherwise
                ' the shift runs on text with digits.
                If PresenceChiffre(TxtMsg) And ConfDecalageNombres.Checked Then
                    MsgBox( _
                    "Le texte à coder contient des chiffres. C'est incompatible avec l'option 'Convertir les lettres en nombres'. " & _
                    "Retirez-les pour coder votre texte.", MsgBoxStyle.Exclamation, "scoutOcode")
                    Exit Sub
                End If
                ' Type index 1 negates the shift. For example, preset 0 ("Décaler du miroir") sets
                ' 10 with type 1, so 10 becomes -10. Preset 3 sets -1 with type 0, so -1 is kept.
                If ConfDecalageType.SelectedIndex = 1 Then ' decalage oppose
                    Decalage = -CShort(ConfDecalageDecalage.Text)
                Else
                    ' The shift comes from the Text of the numeric control, not its Value, and is
                    ' converted implicitly to Short.
                    Decalage = ConfDecalageDecalage.Text
                End If
                Message = ConvCodeDecalage(TxtMsg, Decalage, _
                    ConfDecalageNombres.Checked, ConfDecalageSepLettres.Text, ConfDecalageSepMots.Text, ConfDecalageSepPhrases.Text)
            Case 3 ' Clef
                ' Accents are removed from the trimmed key before it is checked and used, so an
                ' accented key can still pass as alphabetic.
                AlphaSansAccents = RemplacerAccents(Trim(ConfClefClef.Text))
                If AlphaSansAccents.Length = 0 Or Not EstAlpha(AlphaSansAccents) Then
                    MsgBox( _
                    "La clef de codage est vide ou n'est pas composé exclusivement de caractères alphabétiques. " & _
                    "Rectifiez cela pour coder votre texte.", MsgBoxStyle.Exclamation, "scoutOcode")
                    Exit Sub
                End If
                ' The offset control's Decimal Value is converted to a 16-bit integer for
                ' ConvCodeClef. The Décodage box picks the direction.
                Message = ConvCodeClef(TxtMsg, AlphaSansAccents, _
                    Convert.ToInt16(ConfClefOffset.Value), ConfClefDecodage.Checked)
            Case 4 ' Inverse
                Message = ConvCodeInverse(TxtMsg, ConfInverseChiffres.Checked)
            Case 5 ' Renverse
                Message = ConvCodeRenverse(TxtMsg, ConfRenverseCamouflage.Checked)
            ' Phone coding refuses digits, like binary coding.
            Case 6
                ' Portable
                If PresenceChiffre(TxtMsg) Then
                    MsgBox("Le texte à coder contient des chiffres. " & _
                    "Retirez-les pour le coder.", MsgBoxStyle.Exclamation, "scoutOcode")
                    Exit Sub
                End If
                Message = ConvCodePortable(TxtMsg, ConfPortableSepLettres.Text, ConfPortableSepMots.Text, ConfPortableSepPhrases.Text)
            Case 7 ' Perso
                ' Custom coding gets the whole text of ConfPersoParam, which CmdPersoCharger can
                ' load from a file.
                Message = ConvCodePerso(TxtMsg, ConfPersoParam.Text)
        End Select
        ' The result is shown on the coded-message tab, replacing earlier output.
        TxtCode.Text = Message
        AfficheMessageCode()
    End Sub

    Private Sub ConfMorseTi_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConfMorseTi.TextChanged
        ' Editing any Morse field by hand marks the settings as custom. The preset handler's own
        ' edits trigger this as well, and it undoes them at its end.
        ConfMorseListe.SelectedIndex = 5
    End Sub

    Private Sub ConfMorseTa_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConfMorseTa.TextChanged
        ConfMorseListe.SelectedIndex = 5
    End Sub

    Private Sub ConfMorseSepTiTa_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConfMorseSepTiTa.TextChanged
        ConfMorseListe.SelectedIndex = 5
    End Sub

    Private Sub ConfMorseSepLettres_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConfMorseSepLettres.TextChanged
        ConfMorseListe.SelectedIndex = 5
    End Sub

    Private Sub ConfMorseSepMots_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConfMorseSepMots.TextChanged
        ConfMorseListe.SelectedIndex = 5
    End Sub

    Private Sub ConfMorseSepPhrases_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConfMorseSepPhrases.TextChanged
        ConfMorseListe.SelectedIndex = 5
    End Sub

    Private Sub Label6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label6.Click

    End Sub

    Private Sub ConfBinaire0_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConfBinaire0.TextChanged
        ' Editing any binary field switches the binary preset list to 5, "Autre", as for Morse.
        ConfBinaireListe.SelectedIndex = 5
    End Sub

    Private Sub Label5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5.Click

    End Sub

    Private Sub ConfBinaire1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConfBinaire1.TextChanged
        ConfBinaireListe.SelectedIndex = 5
    End Sub

    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click

    End Sub

    Private Sub ConfBinaireSep01_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConfBinaireSep01.TextChanged
        ConfBinaireListe.SelectedIndex = 5
    End Sub

    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.Click

    End Sub

    Private Sub ConfBinaireSepMots_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConfBinaireSepMots.TextChanged
        ConfBinaireListe.SelectedIndex = 5
    End Sub

    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click

    End Sub

    Private Sub ConfBinaireSepPhrases_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConfBinaireSepPhrases.TextChanged
        ConfBinaireListe.SelectedIndex = 5
    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click

    End Sub

    Private Sub ConfBinaireSepLettres_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConfBinaireSepLettres.TextChanged
        ConfBinaireListe.SelectedIndex = 5
    End Sub

    Private Sub ConfBinaireListe_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConfBinaireListe.SelectedIndexChanged
        ' Works like the Morse preset handler: each preset fills six fields, index 5 leaves them
        ' alone, and the last line puts back the index that the field edits moved to 5.
        Dim Choix As Short = ConfBinaireListe.SelectedIndex
        Select Case Choix
            Case 0 ' Binaire (01)
                ConfBinaire0.Text = "0"
                ConfBinaire1.Text = "1"
                ConfBinaireSep01.Text = ""
                ConfBinaireSepLettres.Text = " / "
                ConfBinaireSepMots.Text = " // "
                ConfBinaireSepPhrases.Text = " /// "
            Case 1 ' Binaire2 (10)
                ConfBinaire0.Text = "1"
                ConfBinaire1.Text = "0"
                ConfBinaireSep01.Text = ""
                ConfBinaireSepLettres.Text = " / "
                ConfBinaireSepMots.Text = " // "
                ConfBinaireSepPhrases.Text = " /// "
            Case 2 ' Binaire3 (.-)
                ConfBinaire0.Text = "."
                ConfBinaire1.Text = "-"
                ConfBinaireSep01.Text = ""
                ConfBinaireSepLettres.Text = " / "
                ConfBinaireSepMots.Text = " // "
                ConfBinaireSepPhrases.Text = " /// "
            Case 3 ' aeiouy / bcdfghjklmnpqrstvwxz (00.11)
                ' Presets 3 and 4 store several §-separated values per field, as in the Morse
                ' list.
                ConfBinaire0.Text = "a§e§i§o§u§y"
                ConfBinaire1.Text = "b§c§d§f§g§h§j§k§l§m§n§p§q§r§s§t§v§w§x§z"
                ConfBinaireSep01.Text = ""
                ConfBinaireSepLettres.Text = " "
                ConfBinaireSepMots.Text = " / "
                ConfBinaireSepPhrases.Text = " // "
            Case 4 ' 02468 / 13579 (00.11)
                ConfBinaire0.Text = "0§2§4§6§8"
                ConfBinaire1.Text = "1§3§5§7§9"
                ConfBinaireSep01.Text = ""
                ConfBinaireSepLettres.Text = " "
                ConfBinaireSepMots.Text = " / "
                ConfBinaireSepPhrases.Text = " // "
            Case 5 ' Autre (ne rien faire)
        End Select
        ' Undoes the switch to 5 caused by the field edits above.
        ConfBinaireListe.SelectedIndex = Choix ' Mise à jour
    End Sub

    Private Sub ConfDecalageListe_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConfDecalageListe.SelectedIndexChanged
        ' Each shift preset sets the amount, the direction type, the letters-to-numbers option and
        ' three separators. The amount, type and option changes each set the list to 5.
        Dim Choix As Short = ConfDecalageListe.SelectedIndex
        Select Case Choix
            Case 0 ' Décaler du miroir
                ' Value is set here, but CmdCoder_Click reads the control's Text when coding.
                ConfDecalageDecalage.Value = 10
                ConfDecalageType.SelectedIndex = 1
                ConfDecalageNombres.Checked = False
                ConfDecalageSepLettres.Text = " / "
                ConfDecalageSepMots.Text = " // "
                ConfDecalageSepPhrases.Text = " /// "
            Case 1 ' Code T.A.B.
                ConfDecalageDecalage.Value = -4 ' Les manipulations de "-" sont buggées - impossible de passer de -1 à 1, ou +1 à -1 ; d'où la navigation par -5
                ConfDecalageType.SelectedIndex = 0
                ConfDecalageNombres.Checked = True
                ConfDecalageSepLettres.Text = " / "
                ConfDecalageSepMots.Text = " // "
                ConfDecalageSepPhrases.Text = " /// "
            Case 2 ' Code T.A.G
                ConfDecalageDecalage.Value = -5 ' Les manipulations de "-" sont buggées - impossible de passer de -1 à 1, ou +1 à -1 ; d'où la navigation par -5
                ConfDecalageType.SelectedIndex = 0
                ConfDecalageNombres.Checked = True
                ConfDecalageSepLettres.Text = " / "
                ConfDecalageSepMots.Text = " // "
                ConfDecalageSepPhrases.Text = " /// "
            Case 3 ' Code césar
                ConfDecalageDecalage.Value = -1 ' Les manipulations de "-" sont buggées - impossible de passer de -1 à 1, ou +1 à -1 ; d'où la navigation par -5
                ConfDecalageType.SelectedIndex = 0
                ConfDecalageNombres.Checked = True
                ConfDecalageSepLettres.Text = " / "
                ConfDecalageSepMots.Text = " // "
                ConfDecalageSepPhrases.Text = " /// "
            Case 4 ' Décaler de 2
                ConfDecalageDecalage.Value = 2
                ConfDecalageType.SelectedIndex = 1
                ConfDecalageNombres.Checked = False
                ConfDecalageSepLettres.Text = " / "
                ConfDecalageSepMots.Text = " // "
                ConfDecalageSepPhrases.Text = " /// "
            Case 5 ' Autre (ne rien faire)
        End Select
        ' Restores the chosen shift preset after the ValueChanged, SelectedIndexChanged and
        ' CheckedChanged handlers have set the list to 5.
        ConfDecalageListe.SelectedIndex = Choix ' Mise à jour
    End Sub

    Private Sub ConfDecalageDecalage_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConfDecalageDecalage.ValueChanged
        ' Changing the amount, type or number option by hand marks the shift settings as custom.
        ConfDecalageListe.SelectedIndex = 5
    End Sub

    Private Sub ConfDecalageType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConfDecalageType.SelectedIndexChanged
        ConfDecalageListe.SelectedIndex = 5
    End Sub

    Private Sub ConfDecalageNombres_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConfDecalageNombres.CheckedChanged
        ConfDecalageListe.SelectedIndex = 5
    End Sub

    Private Sub CmdDecalageFacile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdDecalageFacile.Click
        ' Opens the shift helper dialog modally. Nothing from it is read back here.
        DlgDecalage.ShowDialog()
    End Sub

    Private Sub CmdPersoCharger_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdPersoCharger.Click
        ' The open dialog starts in the application's folder and its file name is cleared, so an
        ' earlier choice is not filled in.
        OuvrirFichier.InitialDirectory = My.Application.Info.DirectoryPath
        OuvrirFichier.FileName = ""
        If OuvrirFichier.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' The file's text replaces the custom settings. Cancelling the dialog leaves them as
            ' they were.
            If Len(OuvrirFichier.FileName) > 0 Then ConfPersoParam.Text = LireFichierTexte(OuvrirFichier.FileName)
        Else
            Exit Sub
        End If
    End Sub

    Private Sub CmdPersoEnregistrer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdPersoEnregistrer.Click
        ' Saving starts in the application's folder with an empty file name, as loading does.
        SauverFichier.InitialDirectory = My.Application.Info.DirectoryPath
        SauverFichier.FileName = ""
        If SauverFichier.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' Writes the current custom settings text to the chosen file. Cancelling writes
            ' nothing.
            If Len(SauverFichier.FileName) Then EcrireFichierTexte(SauverFichier.FileName, ConfPersoParam.Text)
        Else
            Exit Sub
        End If
    End Sub


End Class
