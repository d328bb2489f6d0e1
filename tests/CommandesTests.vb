' The other jobs of the main window: each menu item and its tool bar button run the same code.
Public Class CommandesTests
    <Fact>
    Sub NouveauRemetAZero()
        Dim Frm = Principale()
        ' The menu item and the tool bar button are each checked from the same filled state.
        For Each Commande As ToolStripItem In {Frm.MnuNouveau, Frm.BtNouveau}
            Frm.TxtACoder.Text = "Le chat"
            Frm.TxtCode.Text = "Ancien code"
            Frm.TabHaut.SelectedTab = Frm.TabMessageCode
            Commande.PerformClick()
            Assert.Equal("", Frm.TxtACoder.Text)
            ' A cleared window shows this text rather than an empty coded text, and the upper tabs
            ' go back to the text to code.
            Assert.Equal("Aucun message codé.", Frm.TxtCode.Text)
            Assert.Same(Frm.TabMessageACoder, Frm.TabHaut.SelectedTab)
        Next
    End Sub

    <Fact>
    Sub QuitterFermeLaFenetre()
        Dim Frm = Principale()
        Frm.MnuQuitter.PerformClick()
        Assert.True(Frm.IsDisposed)
        ' Reading the default instance of a disposed form builds a new one, so the button is tried
        ' on a fresh window.
        Frm = Principale()
        Frm.BtQuitter.PerformClick()
        Assert.True(Frm.IsDisposed)
    End Sub

    <Fact>
    Sub CollerEtCopierPassentParLePressePapiers()
        Dim Frm = Principale()
        For Each Commandes As ToolStripItem() In {({Frm.MnuColler, Frm.MnuCopier}), ({Frm.BtColler, Frm.BtCopier})}
            Clipboard.SetText("Le chat dort.")
            Frm.TxtCode.Text = "Ancien code"
            ' Pasting replaces the text to code and, like Nouveau, resets the coded text and shows
            ' the tab for the text to code.
            Commandes(0).PerformClick()
            Assert.Equal("Le chat dort.", Frm.TxtACoder.Text)
            Assert.Equal("Aucun message codé.", Frm.TxtCode.Text)
            Assert.Same(Frm.TabMessageACoder, Frm.TabHaut.SelectedTab)
            Frm.TxtCode.Text = "Ov xszg"
            ' Copying takes the coded text, not the text to code, and switches to its tab.
            Commandes(1).PerformClick()
            Assert.Equal("Ov xszg", Clipboard.GetText())
            Assert.Same(Frm.TabMessageCode, Frm.TabHaut.SelectedTab)
        Next
    End Sub

    <Fact>
    Sub AffichageMontreLOngletDuHaut()
        Dim Frm = Principale()
        For Each Commandes As ToolStripItem() In {({Frm.MnuMessageCode, Frm.MnuMessageACoder}), ({Frm.BtAfficheCode, Frm.BtAfficheACoder})}
            Commandes(0).PerformClick()
            Assert.Same(Frm.TabMessageCode, Frm.TabHaut.SelectedTab)
            Commandes(1).PerformClick()
            Assert.Same(Frm.TabMessageACoder, Frm.TabHaut.SelectedTab)
        Next
    End Sub

    <Fact>
    Sub PretraitementRemplaceLeTexteSaisi()
        Dim Frm = Principale()
        For Each Commandes As ToolStripItem() In {({Frm.MnuRemplacerAccents, Frm.MnuRemplacerChiffres}), ({Frm.BtAccents, Frm.BtChiffres})}
            Frm.TxtACoder.Text = "Ça où 12, a3"
            Commandes(0).PerformClick()
            Assert.Equal("Ca ou 12, a3", Frm.TxtACoder.Text)
            Frm.TxtACoder.Text = "Ça où 12, a3"
            Commandes(1).PerformClick()
            ' Each digit becomes its own French word, and a digit stuck to a letter is given a
            ' space before it.
            Assert.Equal("Ça où un deux, a trois", Frm.TxtACoder.Text)
        Next
    End Sub

    <Fact>
    Sub CodeChoisitLOngletDuBas()
        Dim Frm = Principale()
        Dim Onglets = {Frm.TabMorse, Frm.TabBinaire, Frm.TabDecalage, Frm.TabClef, Frm.TabInverse, Frm.TabRenverse, Frm.TabPortable, Frm.TabPerso}
        ' The items of the Code menu follow the order of the lower tabs.
        For Position = 7 To 0 Step -1
            Frm.MnuCode.DropDownItems(Position).PerformClick()
            Assert.Same(Onglets(Position), Frm.TabBas.SelectedTab)
        Next
    End Sub

    <Fact>
    Sub PersoEnregistreEtRecharge()
        Dim Dossier = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        IO.Directory.CreateDirectory(Dossier)
        Dim Fichier = IO.Path.Combine(Dossier, "mon.code")
        Dim Code = "<SepLettre>.</SepLettre>" & vbCrLf & "<A>x§y</A><É>é</É>"
        ' Writing a longer text first shows that a second write replaces the file rather than
        ' leaving its tail. The line break, é and § must come back unchanged.
        Global.Scoutocode.Fonctions.EcrireFichierTexte(Fichier, Code & Code)
        Global.Scoutocode.Fonctions.EcrireFichierTexte(Fichier, Code)
        Assert.Equal(Code, Global.Scoutocode.Fonctions.LireFichierTexte(Fichier))
        IO.Directory.Delete(Dossier, True)
    End Sub
End Class
