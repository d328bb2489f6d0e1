''' <summary>
''' Checks what loading sets: the sample sentence, and preset 0 of Morse, binary and shift, which
''' gives a shift of 10 in decoding. The window is closed first so that its default instance is
''' rebuilt and loaded afresh instead of being reused after other tests.
''' </summary>
Public Class DemarrageTests
    <Fact>
    Sub LeChargementRemplitLeTexteEtLesPremiersReglages()
        Principale().Close() ' A window that another test has changed gives way to a new one.
        Dim Frm = Principale()
        Assert.Equal("Bâchez la queue du wagon-taxi avec les pyjamas du fakir.", Frm.TxtACoder.Text)
        Assert.Equal(0, Frm.ConfMorseListe.SelectedIndex)
        Assert.Equal(".", Frm.ConfMorseTi.Text)
        Assert.Equal("-", Frm.ConfMorseTa.Text)
        Assert.Equal(0, Frm.ConfBinaireListe.SelectedIndex)
        Assert.Equal("0", Frm.ConfBinaire0.Text)
        Assert.Equal("1", Frm.ConfBinaire1.Text)
        Assert.Equal(0, Frm.ConfDecalageListe.SelectedIndex)
        Assert.Equal(10D, Frm.ConfDecalageDecalage.Value)
        Assert.Equal("décodage", Frm.ConfDecalageType.SelectedItem)
    End Sub
End Class
