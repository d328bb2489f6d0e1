' A refused message shows its message box and leaves the coded text as it was.
Public Class RefusTests
    Const Chiffres As String = "Le texte à coder contient des chiffres. "
    Const ClefRefusee As String = "La clef de codage est vide ou n'est pas composé exclusivement de caractères alphabétiques. Rectifiez cela pour coder votre texte."

    <Theory>
    <InlineData(0, "   ", "b", "Aucun texte à coder.")>
    <InlineData(1, "Le 2 mai", "b", Chiffres & "Retirez-les pour coder en binaire.")>
    <InlineData(2, "Le 2 mai", "b", Chiffres & "C'est incompatible avec l'option 'Convertir les lettres en nombres'. Retirez-les pour coder votre texte.")>
    <InlineData(3, "Le chat", " ", ClefRefusee)>
    <InlineData(3, "Le chat", "ab1", ClefRefusee)>
    <InlineData(6, "Le 2 mai", "b", Chiffres & "Retirez-les pour le coder.")>
    Sub UnMessageRefuseLaisseLeCodeTelQuel(ByVal Onglet As Integer, ByVal Message As String, ByVal Clef As String, ByVal Attendu As String)
        Dim Frm = Principale()
        ' Checked so that the shift tab refuses digits in the message.
        Frm.ConfDecalageNombres.Checked = True
        ' Only the key tab reads this. A key of spaces only is refused, while " Clé " is accepted
        ' when coding.
        Frm.ConfClefClef.Text = Clef
        Frm.TxtCode.Text = "Ancien code"
        Frm.TxtACoder.Text = Message
        ' Tab 0 is Morse, 1 binary, 2 shift, 3 key and 6 phone, in the order of the Code menu.
        Frm.TabBas.SelectedIndex = Onglet
        Assert.Equal(Attendu, MessageAffiche(Sub() Frm.CmdCoder.PerformClick()))
        Assert.Equal("Ancien code", Frm.TxtCode.Text)
    End Sub
End Class
