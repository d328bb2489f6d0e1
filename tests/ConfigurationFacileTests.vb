' "Configuration facile" of the shift tab: the dialog that its button opens.
Public Class ConfigurationFacileTests
    ''' <summary>Opens the dialog from the main window, fills it, clicks "Valider" and returns the
    ''' message shown, if any; a refused dialog is then cancelled.</summary>
    Private Function Configurer(ByVal Type As Integer, ByVal Depart As String, ByVal Fin As String) As String
        Dim Frm = Principale()
        ' Stays Nothing when no message box opens, that is, when the values are accepted.
        Dim Message As String = Nothing
        Frm.TabBas.SelectedTab = Frm.TabDecalage ' A button clicks only where it shows.
        Pendant(Sub() Frm.CmdDecalageFacile.PerformClick(),
                Sub(F)
                    Dim Dlg = DirectCast(F, Global.Scoutocode.DlgDecalage)
                    Dlg.ConfType.SelectedIndex = Type
                    Dlg.ConfDepart.Text = Depart
                    Dlg.ConfFin.Text = Fin
                    Message = MessageAffiche(Sub() Dlg.OK_Button.PerformClick())
                    ' A refused value leaves the dialog open. Cancelling it ends the modal dialog
                    ' so that the click that opened it can return.
                    If Dlg.Visible Then Dlg.Cancel_Button.PerformClick()
                End Sub)
        Return Message
    End Function

    <Fact>
    Sub ValiderReglesLeDecalage()
        Dim Frm = Principale()
        ' Type 0 codes a message: the start k at place 11 and the end 7 give 7 − 11 = −4. A number
        ' at the end checks the letters-to-numbers box, and the spaces around k are ignored.
        Assert.Null(Configurer(0, " k ", "7"))
        Assert.Equal(-4D, Frm.ConfDecalageDecalage.Value)
        Assert.True(Frm.ConfDecalageNombres.Checked)
        Assert.Equal(0, Frm.ConfDecalageType.SelectedIndex)
        Assert.Null(Configurer(0, "C", "D"))
        Assert.Equal(1D, Frm.ConfDecalageDecalage.Value)
        Assert.False(Frm.ConfDecalageNombres.Checked)
        ' In decoding, ï counts as i at 9 and 9 − 30 = −21 comes out as 5. Below, 26 − (−25) = 51
        ' likewise comes out as 25.
        Assert.Null(Configurer(1, "30", "ï"))
        Assert.Equal(5D, Frm.ConfDecalageDecalage.Value)
        Assert.True(Frm.ConfDecalageNombres.Checked)
        Assert.Equal(1, Frm.ConfDecalageType.SelectedIndex)
        Assert.Null(Configurer(1, "-25", "Z"))
        Assert.Equal(25D, Frm.ConfDecalageDecalage.Value)
    End Sub

    ''' <summary>
    ''' The rows follow the order of the checks: an empty field first, then two numbers, then the
    ''' rule of the mode, then values that are neither one letter nor a number.
    ''' </summary>
    <Theory>
    <InlineData(0, "", "D", "Valeur de départ incorrecte : Le champ est vide !")>
    <InlineData(0, "C", " ", "Valeur de fin incorrecte : Le champ est vide !")>
    <InlineData(0, "3", "7", "Au moins une des deux valeurs doit être une lettre !")>
    <InlineData(0, "3", "D", "En mode 'Coder un message', la valeur de départ doit être une lettre")>
    <InlineData(1, "C", "7", "En mode 'Décoder un message', la valeur de fin doit être une lettre")>
    <InlineData(0, "KL", "D", "Valeur de départ incorrecte !")>
    <InlineData(0, "C", "?", "Valeur de fin incorrecte !")>
    Sub UneValeurRefuseeNeChangeRien(ByVal Type As Integer, ByVal Depart As String, ByVal Fin As String, ByVal Attendu As String)
        Dim Frm = Principale()
        Frm.ConfDecalageListe.SelectedIndex = 0
        Assert.Equal(Attendu, Configurer(Type, Depart, Fin))
        ' A refused dialog leaves the picked preset as it was.
        Assert.Equal(0, Frm.ConfDecalageListe.SelectedIndex)
    End Sub
End Class
