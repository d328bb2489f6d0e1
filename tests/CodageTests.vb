' Each code of the lower tab control, through the "Coder" button of the main window.
Public Class CodageTests
    Const Message As String = "Le chat. Un os"

    ''' <summary>Each preset of Liste, picked in turn, stays picked and fills both fields: the first
    ''' three as Reglages gives them, then vowels and consonants, then even and odd digits.</summary>
    Private Sub ReglagesRemplis(ByVal Liste As ListBox, ByVal Champ0 As TextBox, ByVal Champ1 As TextBox, ByVal ParamArray Reglages() As String)
        ' The five presets give ten field values, two per preset. The caller's three pairs come
        ' first, then the two pairs added here, so preset Choix reads entries 2 × Choix and 2 ×
        ' Choix + 1: preset 3 reads entries 6 and 7, the vowels and consonants.
        Reglages = Reglages.Concat({"a§e§i§o§u§y", "b§c§d§f§g§h§j§k§l§m§n§p§q§r§s§t§v§w§x§z", "0§2§4§6§8", "1§3§5§7§9"}).ToArray()
        For Choix = 0 To 4
            Liste.SelectedIndex = Choix
            Assert.Equal(Choix, Liste.SelectedIndex)
            Assert.Equal(Reglages(2 * Choix), Champ0.Text)
            Assert.Equal(Reglages(2 * Choix + 1), Champ1.Text)
        Next
    End Sub

    <Fact>
    Sub MorseSuitLesReglagesEtLesSeparateurs()
        Dim Frm = Principale()
        ReglagesRemplis(Frm.ConfMorseListe, Frm.ConfMorseTi, Frm.ConfMorseTa, ".", "-", "-", ".", "0", "1")
        Frm.ConfMorseAleaLimite.Checked = False
        Frm.ConfMorseListe.SelectedIndex = 1
        Frm.ConfMorseSepTiTa.Text = ","
        ' With the swap, L (.-..) becomes -.-- and the comma joins its signs. Letters are split by
        ' " / " and words by " // ". Both the full stop and the end of the text close a sentence
        ' with " /// ".
        Assert.Equal("-,.,-,- / - // .,-,.,- / -,-,-,- / -,. / . /// -,-,. / .,- // .,.,. / -,-,- /// ", Coder(Frm.TabMorse, Message))
        Assert.Same(Frm.TabMessageCode, Frm.TabHaut.SelectedTab)
        ' Aléatoire limité: one draw a letter, so the four dots of H are one digit, the five of 5 another.
        Frm.ConfMorseListe.SelectedIndex = 4
        Frm.ConfMorseAleaLimite.Checked = True
        Dim Code = Coder(Frm.TabMorse, "Hé, 5")
        ' Preset 4 gives even digits for dots. é counts as e, a single dot, and the comma is
        ' dropped.
        Assert.Matches("^([02468])\1\1\1 [02468] / ([02468])\2{4} // $", Code)
    End Sub

    <Fact>
    Sub BinaireEcritLaPlaceDeChaqueLettre()
        Dim Frm = Principale()
        ReglagesRemplis(Frm.ConfBinaireListe, Frm.ConfBinaire0, Frm.ConfBinaire1, "0", "1", "1", "0", ".", "-")
        Frm.ConfBinaireListe.SelectedIndex = 0
        ' L is the 12th letter, 1100 in base two, and e is the 5th, 101.
        Assert.Equal("1100 / 101 // 11 / 1000 / 1 / 10100 /// 10101 / 1110 // 1111 / 10011 /// ", Coder(Frm.TabBinaire, Message))
        Frm.ConfBinaireListe.SelectedIndex = 3
        ' Preset 3 writes vowels for 0 and consonants for 1. Ç, read as C at place 3 = 11, gives
        ' two consonants, and v at 22 = 10110 gives consonant, vowel, consonant, consonant, vowel.
        Dim Code = Coder(Frm.TabBinaire, "Ça va")
        Assert.Matches("^C{2} C / C[aeiouy]C{2}[aeiouy] C // $".Replace("C", "[b-df-hj-np-tv-xz]"), Code)
    End Sub

    <Fact>
    Sub DecalageDecaleEtPasseAuxNombres()
        Dim Frm = Principale()
        Dim Decalages = {10D, -4D, -5D, -1D, 2D}, Types = {1, 0, 0, 0, 1}
        ' Going down leaves preset 0 picked for the coding below.
        For Choix = 4 To 0 Step -1 ' Avocat … Hélène, Avocat last
            Frm.ConfDecalageListe.SelectedIndex = Choix
            Assert.Equal(Choix, Frm.ConfDecalageListe.SelectedIndex)
            Assert.Equal(Decalages(Choix), Frm.ConfDecalageDecalage.Value)
            Assert.Equal(Types(Choix), Frm.ConfDecalageType.SelectedIndex)
            Assert.Equal(Types(Choix) = 0, Frm.ConfDecalageNombres.Checked)
        Next
        Assert.Equal("Bu sxqj. Kd ei", Coder(Frm.TabDecalage, Message))
        Frm.ConfDecalageType.SelectedIndex = 0
        ' Type 0 keeps the shift of 10 but applies it forward, so L at 12 becomes V at 22 instead
        ' of B.
        Assert.Equal("Vo mrkd. Ex yc", Coder(Frm.TabDecalage, Message))
        Frm.ConfDecalageListe.SelectedIndex = 1 ' Cassette : -4, lettres en nombres
        ' c at 3 minus 4 gives −1, which wraps to 25, while L gives 8.
        Assert.Equal("8 / 1 // 25 / 4 / 23 / 16 /// 17 / 10 // 11 / 15 /// ", Coder(Frm.TabDecalage, Message))
    End Sub

    <Fact>
    Sub ClefDecaleParLaClef()
        Dim Frm = Principale()
        Frm.ConfClefClef.Text = " Clé "
        Frm.ConfClefOffset.Value = 0
        Frm.ConfClefCodage.Checked = True ' Soustraction pour décoder
        ' The key is trimmed and é counts as e, giving shifts 3, 12 and 5. Non-letters also use up
        ' a key letter: L+3 = O, e+12 = q, the space takes the 5, then c+3 = f.
        Assert.Equal("Oq ftfw. Xz re", Coder(Frm.TabClef, Message))
        Frm.ConfClefDecodage.Checked = True ' Addition pour décoder
        Frm.ConfClefOffset.Value = 1
        ' Coding now subtracts each place plus the offset 1: L − 4 = H, and e − 13 wraps to r.
        Assert.Equal("Hr yuup. Qa kf", Coder(Frm.TabClef, Message))
    End Sub

    <Fact>
    Sub InverseRetourneLAlphabet()
        Dim Frm = Principale()
        Frm.ConfInverseChiffres.Checked = False
        ' Each letter takes the place 27 minus its own, so L at 12 becomes O at 15. A digit
        ' changes only when the box is checked, 2 becoming 9 − 2 = 7.
        Assert.Equal("Ov xszg. Fm lh 2", Coder(Frm.TabInverse, Message & " 2"))
        Frm.ConfInverseChiffres.Checked = True
        Assert.Equal("Ov xszg. Fm lh 7", Coder(Frm.TabInverse, Message & " 2"))
    End Sub

    <Fact>
    Sub RenverseRetourneLeTexte()
        Dim Frm = Principale()
        Frm.ConfRenverseCamouflage.Checked = True
        ' Camouflage reverses the letters of the whole text but keeps the word lengths, the
        ' punctuation and where the capitals stand.
        Assert.Equal("So nutr odta. Hc el!", Coder(Frm.TabRenverse, "Le chat dort. Un os!"))
        Frm.ConfRenverseCamouflage.Checked = False
        ' Without camouflage every character is reversed, yet the line break stays CR then LF.
        Assert.Equal("so nU" & vbCrLf & ".tahc eL", Coder(Frm.TabRenverse, "Le chat." & vbCrLf & "Un os"))
    End Sub

    <Fact>
    Sub PortableTapeLesTouches()
        Dim Frm = Principale()
        Frm.ConfPortableSepLettres.Text = " + "
        Frm.ConfPortableSepMots.Text = " = "
        Frm.ConfPortableSepPhrases.Text = " // "
        Assert.Equal("555 + 33 = 222 + 44 + 2 + 8 // 88 + 66 = 666 + 7777 // ", Coder(Frm.TabPortable, Message))
    End Sub

    <Fact>
    Sub PersoRemplaceSelonLeParametrage()
        Dim Frm = Principale()
        Assert.Equal("12-5 / 3-8-1-20 // 21-14 / 15-19 // ", Coder(Frm.TabPerso, Message))
        Assert.Equal("quatre / 26-5-18-15 / un // ", Coder(Frm.TabPerso, "4 zéro 1"))
        Frm.ConfPersoParam.Text = "<SepLettre>.</SepLettre><SepMot>_</SepMot><SepPhrase>!</SepPhrase><A>x§y</A><B>b</B>"
        ' A becomes x or y at random, and lowercase a uses the same entry. c has no entry and
        ' comes out empty, and the comma is dropped.
        Assert.Matches("^[xy]\.b\._b_[xy]!$", Coder(Frm.TabPerso, "Abc b, a"))
    End Sub
End Class
