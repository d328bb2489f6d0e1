Imports Microsoft.VisualBasic

Module Fonctions
    Public Sub Nouveau()
        FrmScoutocode.TxtACoder.Text = "" 'On remet à zéro le textbox où l'on écrit
        FrmScoutocode.TxtCode.Text = "Aucun message codé." 'On efface le textbox où apparait le message codé
        SelOngletHaut(FrmScoutocode.TabMessageACoder) 'On revient visuellement à la page qui permet d'écrire
    End Sub

    Public Sub Quitter()
        FrmScoutocode.Close() 'On quitte le programme
    End Sub

    Public Sub Coller()
        ' Resetting first also clears any earlier coded text, so the pasted message never sits
        ' beside an older result.
        Nouveau() 'Opérations de 'Nouveau'
        ' With no text on the clipboard, GetText gives an empty string and the box stays empty.
        FrmScoutocode.TxtACoder.Text = Clipboard.GetText 'Le presse-papier est inséré dans la textbox
        FrmScoutocode.TxtACoder.SelectAll() 'Le texte est sélectionné
        AfficheMessageACoder() 'On se positionne sur la page de saisie du message à coder
    End Sub

    Public Sub Copier()
        Clipboard.SetText(FrmScoutocode.TxtCode.Text) 'Le texte codé est copié dans le presse-papier
        FrmScoutocode.TxtCode.SelectAll() 'Le texte est sélectionné
        AfficheMessageCode() 'On se positionne sur la page de lecture du message codé
    End Sub

    Public Sub AfficheMessageACoder()
        SelOngletHaut(FrmScoutocode.TabMessageACoder)
    End Sub

    Public Sub AfficheMessageCode()
        SelOngletHaut(FrmScoutocode.TabMessageCode)
    End Sub

    Public Sub SelOngletHaut(ByVal Page As System.Windows.Forms.TabPage)
        FrmScoutocode.TabHaut.SelectedTab = Page
    End Sub

    Public Sub SelOngletBas(ByVal Page As System.Windows.Forms.TabPage)
        FrmScoutocode.TabBas.SelectedTab = Page
    End Sub

    Public Sub Lien(ByVal Lelien As String)
        System.Diagnostics.Process.Start(Lelien)
    End Sub

    Public Function LireFichierTexte(ByVal CheminFichier As String) As String
        'Cette fonction ouvre le fichier texte 'CheminFichier', et en retourne le contenu sous forme de chaîne

        Dim Chaine As String, NumFichier As Integer

        ' FreeFile hands out an unused file number, which FileClose releases below.
        NumFichier = FreeFile()
        FileOpen(NumFichier, CheminFichier, OpenMode.Input)
        ' The whole file is read in one call, with its length in bytes taken from FileLen.
        Chaine = InputString(NumFichier, CInt(FileLen(CheminFichier)))
        FileClose(NumFichier)

        Return Chaine
    End Function

    Public Sub EcrireFichierTexte(ByVal CheminFichier As String, ByVal Texte As String)
        'Cette fonction écrit 'Texte' dans le fichier texte 'CheminFichier'.
        'Le fichier se trouve donc écrasé. À n'utiliser que pour remplir des fichiers textes vides

        Dim NumFichier As Integer

        NumFichier = FreeFile()
        ' Output mode creates the file, or empties an existing one before writing.
        FileOpen(NumFichier, CheminFichier, OpenMode.Output)
        ' Print adds no line ending, so the file holds exactly Texte.
        Print(NumFichier, Texte)
        FileClose(NumFichier)
    End Sub
End Module
