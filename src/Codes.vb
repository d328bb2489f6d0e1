''' <summary>
''' Converts text into several classic codes: Caesar and keyed shifts, alphabet mirroring, Morse,
''' binary letter positions, phone multi-tap digits, numbers, text reversal and a user-defined
''' substitution. Five module-level tables (Accents, Chiffres, Morse, Portable, Binaire) are indexed
''' by character code and filled by the Init routines. Each Init routine has to run before any
''' function that reads its table, and InitAccents has to run before anything that folds accents or
''' calls EstLettre. Most converters upper-case the text, strip its accents and walk it once, using
''' EstFinMot and EstFinPhrase to note whether a word or sentence ended since the last letter. They
''' then write the matching separator before the next letter's code, while UnePossib lets any
''' replacement string hold several §-separated variants from which one is drawn at random.
''' </summary>
Module Codes
    ''' <summary>
    ''' Indexed by character code 0 to 255; each entry holds the character to emit for that code,
    ''' with accented Latin letters folded to their plain letter.
    ''' </summary>
    Dim Accents(255) As String
    Dim Chiffres(9) As String
    ''' <summary>
    ''' Morse, Portable and Binaire are indexed by the character code of an upper-case letter or
    ''' digit, so 90 ('Z') is the highest index needed; entries not set by their Init routine hold
    ''' empty strings.
    ''' </summary>
    Dim Morse(90) As String
    Dim Portable(90) As String
    Dim Binaire(90) As String
    Sub InitChiffres()
        ' French digit names used by RemplacerChiffres, indexed by the digit's value.
        Chiffres(0) = "zero" : Chiffres(1) = "un" : Chiffres(2) = "deux" : Chiffres(3) = "trois" : Chiffres(4) = "quatre" : Chiffres(5) = "cinq" : Chiffres(6) = "six" : Chiffres(7) = "sept" : Chiffres(8) = "huit" : Chiffres(9) = "neuf"
    End Sub
    Sub InitMorse()
        Dim Num As Short
        ' Clearing every entry first makes each unlisted code, such as punctuation between 58 and
        ' 64, yield an empty string.
        For Num = 0 To 90
            Morse(Num) = ""
        Next Num
        ' Entries 48 to 57 are the digits 0 to 9 and entries 65 to 90 are the letters A to Z, each
        ' stored at its ASCII code.
        Morse(48) = "-----" : Morse(49) = ".----" : Morse(50) = "..---" : Morse(51) = "...--" : Morse(52) = "....-" 'Chiffres
        Morse(53) = "....." : Morse(54) = "-...." : Morse(55) = "--..." : Morse(56) = "---.." : Morse(57) = "----."
        Morse(65) = ".-" : Morse(66) = "-..." : Morse(67) = "-.-." : Morse(68) = "-.." : Morse(69) = "." 'Lettres
        Morse(70) = "..-." : Morse(71) = "--." : Morse(72) = "...." : Morse(73) = ".." : Morse(74) = ".---"
        Morse(75) = "-.-" : Morse(76) = ".-.." : Morse(77) = "--" : Morse(78) = "-." : Morse(79) = "---"
        Morse(80) = ".--." : Morse(81) = "--.-" : Morse(82) = ".-." : Morse(83) = "..." : Morse(84) = "-"
        Morse(85) = "..-" : Morse(86) = "...-" : Morse(87) = ".--" : Morse(88) = "-..-" : Morse(89) = "-.--" : Morse(90) = "--.."
    End Sub
    Sub InitPortable()
        Dim Num As Short
        For Num = 0 To 90
            Portable(Num) = ""
        Next Num
        ' Each letter becomes its phone-keypad key repeated once per press: C, the third letter on
        ' key 2, is "222", and S and Z are the fourth letters on keys 7 and 9. Digits get no
        ' entry, so they encode as an empty string.
        Portable(65) = "2" : Portable(66) = "22" : Portable(67) = "222" : Portable(68) = "3" : Portable(69) = "33"
        Portable(70) = "333" : Portable(71) = "4" : Portable(72) = "44" : Portable(73) = "444" : Portable(74) = "5"
        Portable(75) = "55" : Portable(76) = "555" : Portable(77) = "6" : Portable(78) = "66" : Portable(79) = "666"
        Portable(80) = "7" : Portable(81) = "77" : Portable(82) = "777" : Portable(83) = "7777" : Portable(84) = "8"
        Portable(85) = "88" : Portable(86) = "888" : Portable(87) = "9" : Portable(88) = "99" : Portable(89) = "999"
        Portable(90) = "9999"
    End Sub
    Sub InitBinaire()
        Dim Num As Short
        For Num = 0 To 90
            Binaire(Num) = ""
        Next Num
        ' Each letter holds its alphabet position written in base 2: A is 1, H (position 8) is
        ' "1000" and Z (26) is "11010". Digits have no entry.
        Binaire(65) = "1" : Binaire(66) = "10" : Binaire(67) = "11" : Binaire(68) = "100" : Binaire(69) = "101"
        Binaire(70) = "110" : Binaire(71) = "111" : Binaire(72) = "1000" : Binaire(73) = "1001" : Binaire(74) = "1010"
        Binaire(75) = "1011" : Binaire(76) = "1100" : Binaire(77) = "1101" : Binaire(78) = "1110" : Binaire(79) = "1111"
        Binaire(80) = "10000" : Binaire(81) = "10001" : Binaire(82) = "10010" : Binaire(83) = "10011" : Binaire(84) = "10100"
        Binaire(85) = "10101" : Binaire(86) = "10110" : Binaire(87) = "10111" : Binaire(88) = "11000" : Binaire(89) = "11001"
        Binaire(90) = "11010"
    End Sub
    Sub InitAccents()
        Dim Num As Short
        ' Filling every entry with Chr of its own code makes each code that is not overwritten
        ' below map to its own character, so only the listed accented letters change.
        For Num = 0 To 255
            Accents(Num) = Chr(Num)
        Next Num
        ' Codes 192-221 and 224-253 are the Latin-1 accented capitals and small letters. Codes
        ' left out of the list, such as 198, 208, 215, 216 and 223, keep their identity mapping.
        Accents(192) = "A" : Accents(193) = "A" : Accents(194) = "A" : Accents(195) = "A" : Accents(196) = "A"
        Accents(197) = "A" : Accents(199) = "C" : Accents(200) = "E" : Accents(201) = "E" : Accents(202) = "E"
        Accents(203) = "E" : Accents(204) = "I" : Accents(205) = "I" : Accents(206) = "I" : Accents(207) = "I"
        Accents(209) = "N" : Accents(210) = "O" : Accents(211) = "O" : Accents(212) = "O" : Accents(213) = "O"
        Accents(214) = "O" : Accents(217) = "U" : Accents(218) = "U" : Accents(219) = "U" : Accents(220) = "U"
        Accents(221) = "Y"
        Accents(224) = "a" : Accents(225) = "a" : Accents(226) = "a" : Accents(227) = "a" : Accents(228) = "a"
        Accents(229) = "a" : Accents(231) = "c" : Accents(232) = "e" : Accents(233) = "e" : Accents(234) = "e"
        Accents(235) = "e" : Accents(236) = "i" : Accents(237) = "i" : Accents(238) = "i" : Accents(239) = "i"
        Accents(241) = "n" : Accents(242) = "o" : Accents(243) = "o" : Accents(244) = "o" : Accents(245) = "o"
        Accents(246) = "o" : Accents(249) = "u" : Accents(250) = "u" : Accents(251) = "u" : Accents(252) = "u"
        Accents(253) = "y"
    End Sub
    ''' <summary>
    ''' Returns the text with each character replaced through the Accents table; for example "Été"
    ''' becomes "Ete". The Asc code of every character must lie in 0 to 255, the bounds of Accents.
    ''' InitAccents must also have run first, otherwise every entry is Nothing and the result is
    ''' empty.
    ''' </summary>
    Function RemplacerAccents(ByVal Chaine As String)
        Dim Chaine2 As String
        Dim Num, Val As Short
        ' Num is Short, so a text longer than 32767 characters overflows. The Short loop counters
        ' elsewhere share this limit.
        Chaine2 = ""
        For Num = 1 To Len(Chaine)
            Val = Asc(Mid(Chaine, Num, 1))
            Chaine2 = Chaine2 & Accents(Val)
        Next Num
        Return Chaine2
    End Function
#Region "Preparation du texte"
    ''' <summary>
    ''' Looks only at the first character, after accent folding, and accepts ASCII letters and
    ''' digits. "é" folds to "e" (101) and counts as a letter, while an empty string gives code 0
    ''' and is rejected. Several callers rely on digits passing this test.
    ''' </summary>
    Function EstLettre(ByVal Caractere As String) As Boolean
        Dim Val As Short
        Caractere = RemplacerAccents(Left(Caractere, 1))
        If Caractere = "" Then : Val = 0 : Else : Val = Asc(Caractere) : End If
        If Val > 64 And Val < 91 Then
            EstLettre = True
        Else
            If Val > 96 And Val < 123 Then
                EstLettre = True
            Else
                If Val > 47 And Val < 58 Then
                    EstLettre = True
                Else
                    EstLettre = False
                End If
            End If
        End If
    End Function
    ''' <summary>
    ''' Stops at the first character for which IsNumeric is true; an empty string returns False.
    ''' </summary>
    Function PresenceChiffre(ByVal Chaine As String) As Boolean
        Dim Caractere As String
        Dim Ind As Short
        PresenceChiffre = False
        For Ind = 1 To Len(Chaine)
            Caractere = Mid(Chaine, Ind, 1)
            If IsNumeric(Caractere) Then
                PresenceChiffre = True : Exit For
            End If
        Next Ind
    End Function
    ''' <summary>
    ''' Spells each digit as its French word from Chiffres and puts a space before the word when the
    ''' previous character was a letter or digit, but none after it. So "a12" gives "a un deux" and
    ''' "1a" gives "una". Any other character is copied and resets the flag.
    ''' </summary>
    Function RemplacerChiffres(ByVal Chaine As String)
        Dim Ch, Chaine2 As String
        Dim Ind As Short
        Dim ApresLettre As Boolean
        Chaine2 = "" : ApresLettre = False
        For Ind = 1 To Len(Chaine)
            Ch = Mid(Chaine, Ind, 1)
            If EstLettre(Ch) Then
                If IsNumeric(Ch) Then
                    Ch = Chiffres(CShort(Ch))
                    If ApresLettre Then Chaine2 &= " " & Ch
                    If Not ApresLettre Then Chaine2 &= Ch
                Else
                    Chaine2 &= Ch
                End If
                ApresLettre = True
            Else
                Chaine2 &= Ch : ApresLettre = False
            End If
        Next Ind
        Return Chaine2
    End Function
    ''' <summary>
    ''' True when every character is a letter that is not a digit; the empty string gives True
    ''' because the loop never runs.
    ''' </summary>
    Function EstAlpha(ByVal Chaine As String) As Boolean
        Dim Ch As String
        Dim Ind As Short
        EstAlpha = True
        For Ind = 1 To Len(Chaine)
            Ch = Mid(Chaine, Ind, 1)
            If Not EstLettre(Ch) Or IsNumeric(Ch) Then
                EstAlpha = False : Exit For
            End If
        Next Ind
    End Function
#End Region
#Region "Codes de transcription"
    ''' <summary>
    ''' Remainder that stays in 0 to Oper2-1 for a positive Oper2, unlike Mod, which keeps the sign
    ''' of Oper1: Reste(-3, 26) is 23. Oper2 must not be zero.
    ''' </summary>
    Function Reste(ByVal Oper1 As Short, ByVal Oper2 As Short) As Short
        Dim Res As Short
        Res = Oper1 Mod Oper2
        If Res < 0 Then Res += Oper2
        Return Res
    End Function
    ''' <summary>
    ''' Shifts an ASCII letter by Decal places around the alphabet, keeping its case, and returns
    ''' any other character unchanged. For "Y" and 3, 89-65+3 = 27 wraps to 1, giving "B"; for "a"
    ''' and -1, Decal becomes 25 and the result is "z". Caractere must not be empty, since Asc needs
    ''' a character.
    ''' </summary>
    Function CarDecal(ByVal Caractere As String, ByVal Decal As Short) As String
        Dim Val As Short
        Decal = Reste(Decal, 26)
        Val = Asc(Caractere)
        If Val > 64 And Val < 91 Then
            Val = Reste(Val - 65 + Decal, 26)
            Val += 65
        Else
            If Val > 96 And Val < 123 Then
                Val = Reste(Val - 97 + Decal, 26)
                Val += 97
            End If
        End If
        Return Chr(Val)
    End Function
#Region "Stéganographie et camouflages"
    ''' <summary>
    ''' Space, comma, apostrophe, hyphen, double quote, parentheses and tab end a word; only the
    ''' first character of the argument is examined.
    ''' </summary>
    Function EstFinMot(ByVal Caractere As String) As Boolean
        Caractere = Left(Caractere, 1) : EstFinMot = False
        If Caractere = " " Then
            EstFinMot = True
        Else
            If Caractere = "," Then
                EstFinMot = True
            Else
                If Caractere = "'" Then
                    EstFinMot = True
                Else
                    If Caractere = "-" Then
                        EstFinMot = True
                    Else
                        If Caractere = """" Then
                            EstFinMot = True
                        Else
                            If Caractere = "(" Then
                                EstFinMot = True
                            Else
                                If Caractere = ")" Then
                                    EstFinMot = True
                                Else
                                    If Caractere = vbTab Then
                                        EstFinMot = True
                                    Else
                                        If Caractere = "'" Then
                                            EstFinMot = True
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If
        End If
    End Function
    ''' <summary>
    ''' Period, colon, exclamation mark, question mark, semicolon, line feed and carriage return end
    ''' a sentence, so a line break also starts a new sentence.
    ''' </summary>
    Function EstFinPhrase(ByVal Caractere As String) As Boolean
        Caractere = Left(Caractere, 1) : EstFinPhrase = False
        If Caractere = "." Then
            EstFinPhrase = True
        Else
            If Caractere = ":" Then
                EstFinPhrase = True
            Else
                If Caractere = "!" Then
                    EstFinPhrase = True
                Else
                    If Caractere = "?" Then
                        EstFinPhrase = True
                    Else
                        If Caractere = ";" Then
                            EstFinPhrase = True
                        Else
                            If Caractere = vbLf Then
                                EstFinPhrase = True
                            Else
                                If Caractere = vbCr Then
                                    EstFinPhrase = True
                                Else
                                    If Caractere = "!" Then
                                        EstFinPhrase = True
                                    Else
                                        If Caractere = ":" Then
                                            EstFinPhrase = True
                                        Else
                                            If Caractere = ";" Then
                                                EstFinPhrase = True
                                            Else
                                                If Caractere = "?" Then
                                                    EstFinPhrase = True
                                                End If
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If
        End If
    End Function
#End Region
    'Morse
    Function MorseCamouflage(ByVal Lettre As String, ByVal ChaineTi As String, ByVal ChaineTa As String, ByVal SepTT As String, ByVal AleaLimit As Boolean) As String
        ' Rewrites a dot-dash pattern such as ".-" by replacing each "." with a variant drawn from
        ' ChaineTi and each "-" with one from ChaineTa, joined by SepTT; other characters are
        ' copied. With "ti", "ta" and "/" the result is "ti/ta", and an empty pattern gives an
        ' empty string.
        Dim Ch, MorseC, MorseTa, MorseCT, MorseCTP As String
        Dim Ind As Short
        MorseC = "" : MorseTa = ""
        ' With AleaLimit the variants are drawn once, so every dot and every dash of this letter
        ' looks the same; otherwise a fresh draw is made for each symbol inside the loop.
        If AleaLimit Then MorseC = UnePossib(ChaineTi) : MorseTa = UnePossib(ChaineTa)
        MorseCT = ""
        For Ind = 1 To Len(Lettre)
            Ch = Mid(Lettre, Ind, 1)
            If Not AleaLimit Then MorseC = UnePossib(ChaineTi) : MorseTa = UnePossib(ChaineTa)
            MorseCTP = MorseCT
            ' The separator goes only between symbols, never before the first one.
            If Not Ind = 1 Then MorseCTP &= SepTT
            If Ch = "." Then
                MorseCT = MorseCTP & MorseC
            Else
                If Ch = "-" Then
                    MorseCT = MorseCTP & MorseTa
                Else
                    MorseCT = MorseCTP & Ch
                End If
            End If
        Next Ind
        Return MorseCT
    End Function
    'Binaire
    Function BinaireCamouflage(ByVal Texte As String, ByVal Chaine0 As String, ByVal Chaine1 As String, ByVal Sep01 As String, ByVal AleaLimit As Boolean) As String
        ' Same scheme as MorseCamouflage applied to 0s and 1s: each "0" becomes a variant of
        ' Chaine0 and each "1" a variant of Chaine1, separated by Sep01. For example, "101" with
        ' "x", "y" and an empty Sep01 gives "yxy".
        Dim BinC, BinC0, BinC1, BinCP, Ch As String
        Dim Ind As Short
        BinC0 = "" : BinC1 = ""
        If AleaLimit Then BinC0 = UnePossib(Chaine0) : BinC1 = UnePossib(Chaine1)
        BinC = ""
        For Ind = 1 To Len(Texte)
            Ch = Mid(Texte, Ind, 1)
            If Not AleaLimit Then BinC0 = UnePossib(Chaine0) : BinC1 = UnePossib(Chaine1)
            BinCP = BinC
            If Not Ind = 1 Then BinCP &= Sep01
            If Ch = "0" Then
                BinC = BinCP & BinC0
            Else
                If Ch = "1" Then
                    BinC = BinCP & BinC1
                Else
                    BinC = BinCP & Ch
                End If
            End If
        Next Ind
        Return BinC
    End Function
    'Renversement
    Function RenversementCamoufle(ByVal Texte As String) As String
        ' Reverses the order of the letters and digits while every other character stays at its
        ' position and each position keeps the case it had.
        Dim Ch, Camou, Chaine2 As String
        Dim Ind As Short
        Chaine2 = ""
        Camou = ""
        For Ind = 1 To Len(Texte)
            Ch = Mid(Texte, Ind, 1)
            ' Accented letters count as letters through the folding, but the original accented
            ' character is what gets reversed.
            If EstLettre(RemplacerAccents(Ch)) Then Chaine2 &= Ch
            ' Camou records one flag per position: "1" where the character was upper case, and "0"
            ' for lower case and for anything LCase leaves unchanged, such as punctuation.
            If LCase(Ch) = Ch Then
                Camou &= "0"
            Else
                Camou &= "1"
            End If
        Next Ind
        Chaine2 = LCase(StrReverse(Chaine2))
        ' Positions are visited in increasing order, so each inserted non-letter lands at its
        ' original index because everything before it is already final. For "Ab, c", the letters
        ' "Abc" reverse to "cba" and position 1 is upper-cased to "Cba". Then "," goes in at 3 and
        ' " " at 4, giving "Cb, a".
        For Ind = 1 To Len(Texte)
            Ch = Mid(Texte, Ind, 1)
            If Not EstLettre(RemplacerAccents(Ch)) Then
                Chaine2 = Left(Chaine2, Ind - 1) & Ch & Right(Chaine2, Len(Chaine2) - Ind + 1)
            Else
                If Mid(Camou, Ind, 1) = "1" Then _
                    Chaine2 = Left(Chaine2, Ind - 1) & UCase(Mid(Chaine2, Ind, 1)) & Right(Chaine2, Len(Chaine2) - Ind)
            End If
        Next Ind
        Return Chaine2
    End Function
#End Region
    'Tout char autre que § est gardé, un § garde les char jusqu'au § suivant, etc...
    Function UnePossib(ByVal Texte As String) As String
        Dim IDebC1ereChaine, FinCP, NbDebCh, CP, NbchAl As Short
        ' Without any "§" the text is returned unchanged.
        UnePossib = Texte
        If Not InStr(1, Texte, "§") = 0 Then 'Si Texte contient "§" on retourne au hasard une des parties du texte délimitées par "§"
            IDebC1ereChaine = 1 : NbDebCh = 0
            ' n occurrences of "§" split the text into n + 1 parts.
            While InStr(IDebC1ereChaine, Texte, "§") <> 0 'on compte les "§"
                NbDebCh += 1 : IDebC1ereChaine = InStr(IDebC1ereChaine, Texte, "§") + 1
            End While : NbDebCh += 1
            ' Rnd is below 1, so NbchAl is a part index from 0 to n. The loop then moves
            ' IDebC1ereChaine to the NbchAl-th "§", or leaves it at 0 for the first part.
            NbchAl = Int(NbDebCh * Rnd()) : IDebC1ereChaine = 0
            For CP = 1 To NbchAl
                IDebC1ereChaine = InStr(IDebC1ereChaine + 1, Texte, "§")
            Next CP : FinCP = InStr(IDebC1ereChaine + 1, Texte, "§")
            ' For "a§b§c", index 1 stops at the "§" at position 2, the next one is at 4, and
            ' Mid(Texte, 3, 1) gives "b". Index 2 finds no closing "§" and takes Right(Texte, 1),
            ' which is "c". Adjacent "§" marks produce an empty part.
            If Not FinCP = 0 Then UnePossib = Mid(Texte, IDebC1ereChaine + 1, FinCP - IDebC1ereChaine - 1)
            If FinCP = 0 Then UnePossib = Right(Texte, Len(Texte) - IDebC1ereChaine)
        End If
    End Function
    'Parametrage des transformations.
    Function PersoChaineRemplacement(ByVal ARemplacer As String, ByVal Param As String) As String
        ' Reads the text between <ARemplacer> and the first matching closing tag after it in
        ' Param, then draws one of its §-separated variants. For "<A>x§y</A>" and "A", the opening
        ' tag is at 1 and the closing tag at 7, so Mid(Param, 4, 3) gives "x§y" and the result is
        ' "x" or "y". A missing opening or closing tag gives an empty string.
        Dim Fin, Debut As Short
        Debut = InStr(1, Param, "<" & ARemplacer & ">")
        If Debut = 0 Then : PersoChaineRemplacement = "" : Exit Function : End If
        Fin = InStr(Debut, Param, "</" & ARemplacer & ">")
        If Not Fin = 0 Then
            PersoChaineRemplacement = (Mid(Param, Debut + 2 + Len(ARemplacer), Fin - Debut - 2 - Len(ARemplacer)))
        Else
            PersoChaineRemplacement = ""
        End If
        PersoChaineRemplacement = UnePossib(PersoChaineRemplacement)
    End Function
    ''' <summary>
    ''' Replaces each letter by its alphabet position and each digit by its value. SepLettre goes
    ''' between letters of a word, SepMot between words, and SepPhrase between sentences and once at
    ''' the end. With "-", "/" and "//", "AB C." gives "1-2/3//".
    ''' </summary>
    Function TexteEnNombres(ByVal Texte As String, ByVal SepLettre As String, ByVal SepMot As String, ByVal SepPhrase As String) As String
        Dim Ch As String
        Dim Ind As Short
        Dim Val As Short
        Dim FinMot, FinPhrase, PremDeLettre As Boolean
        Texte = RemplacerAccents(UCase(Texte))
        FinMot = False : FinPhrase = False : PremDeLettre = True : TexteEnNombres = ""
        For Ind = 1 To Len(Texte)
            Ch = Mid(Texte, Ind, 1)
            ' A gives 1 and Z gives 26, after upper-casing and accent folding; a digit gives its
            ' own value.
            Val = Asc(Ch) - 64
            ' Digits get no separator before them, and any pending word or sentence end stays
            ' pending until the next letter.
            If IsNumeric(Ch) Then Val = CShort(Ch)
            If EstLettre(Ch) Then
                ' The first letter never gets a separator. A sentence end outranks a word end, so
                ' ". " between two letters yields only SepPhrase.
                If PremDeLettre Then
                    PremDeLettre = False : FinMot = False : FinPhrase = False
                Else
                    If Not IsNumeric(Ch) And Not FinMot And Not FinPhrase Then
                        TexteEnNombres &= SepLettre
                    Else
                        If Not IsNumeric(Ch) And FinMot And Not FinPhrase Then : TexteEnNombres &= SepMot : FinMot = False
                        Else
                            If Not IsNumeric(Ch) And FinPhrase Then : TexteEnNombres &= SepPhrase : FinMot = False : FinPhrase = False : End If
                        End If
                    End If
                End If
                TexteEnNombres &= Val
            Else
                ' Characters that end neither a word nor a sentence, such as "#", are dropped
                ' without effect, so "A#B" encodes like "AB". Once set, a flag stays set until a
                ' letter consumes it.
                If Not FinMot Then FinMot = EstFinMot(Ch)
                If Not FinPhrase Then FinPhrase = EstFinPhrase(Ch)
            End If
        Next Ind : TexteEnNombres &= SepPhrase
    End Function
#Region "Codages nécessittant une percartion du texte"
    ''' <summary>
    ''' Keyed shift: each character moves by the value of the current key letter (A = 1 to Z = 26)
    ''' plus Offset, negated when ClefDec so the same key decodes. With key "B" and Offset 0, "ab"
    ''' becomes "cd". The key position advances on every character, including spaces and punctuation
    ''' that CarDecal leaves unchanged. The key must hold at least one character after Trim.
    ''' </summary>
    Function ConvCodeClef(ByVal Texte As String, ByVal Clef As String, ByVal Offset As Short, ByVal ClefDec As Boolean) As String
        Dim Ch, TexteModif, TexteC As String
        Dim ICpt, DI As Short
        Dim Val, Sens As Short
        Sens = 1 : If ClefDec Then Sens = -1
        ' Only the key is upper-cased; the text keeps its case, which CarDecal preserves.
        TexteModif = RemplacerAccents(UCase(Trim(Clef))) : TexteC = RemplacerAccents(Texte)
        ICpt = 0 : ConvCodeClef = ""
        For DI = 1 To Len(TexteC)
            Ch = Mid(TexteC, DI, 1)
            Val = Sens * (Asc(Mid(TexteModif, ICpt + 1, 1)) - 64 + Offset) : Ch = CarDecal(Ch, Val)
            ConvCodeClef &= Ch : ICpt = (ICpt + 1) Mod Len(TexteModif)
        Next DI
    End Function
    ''' <summary>
    ''' Mirrors the alphabet: an upper-case code v becomes 155 - v, so A (65) and Z (90) swap and C
    ''' (67) becomes X (88); lower case uses 219 - v. With OptionChiffres, digits map by 105 - v,
    ''' which swaps 0 and 9. All other characters pass through.
    ''' </summary>
    Function ConvCodeInverse(ByVal Texte As String, ByVal OptionChiffres As Boolean) As String
        Dim TexteC As String
        Dim Val As Short
        Dim Ind As Short
        TexteC = RemplacerAccents(Texte)
        ConvCodeInverse = ""
        For Ind = 1 To Len(TexteC)
            Val = Asc(Mid(TexteC, Ind, 1))
            If Val > 64 And Val < 91 Then
                Val = 155 - Val
            Else
                If Val > 96 And Val < 123 Then
                    Val = 219 - Val
                Else
                    If OptionChiffres And Val > 47 And Val < 58 Then
                        Val = 105 - Val
                    End If
                End If
            End If
            ConvCodeInverse &= Chr(Val)
        Next Ind
    End Function
    ''' <summary>
    ''' Encodes each letter or digit through the Morse table, dressed by MorseCamouflage. It uses
    ''' the same separator rules as TexteEnNombres, except that digits are treated like letters and
    ''' also receive separators.
    ''' </summary>
    Function ConvCodeMorse(ByVal Texte As String, ByVal SepTT As String, ByVal SepLettre As String, ByVal SepMot As String, ByVal SepPhrase As String, ByVal Ti As String, ByVal Ta As String, ByVal AleaLimit As Boolean) As String
        Dim TexteC, Ch As String
        Dim Ind As Short
        Dim FinMot, FinPhrase, PremDeLettre As Boolean
        TexteC = RemplacerAccents(UCase(Texte))
        PremDeLettre = True : FinMot = False : FinPhrase = False : ConvCodeMorse = ""
        For Ind = 1 To Len(TexteC)
            Ch = Mid(TexteC, Ind, 1)
            If EstLettre(Ch) Then
                If PremDeLettre Then
                    PremDeLettre = False : FinMot = False : FinPhrase = False
                Else
                    If Not FinMot And Not FinPhrase Then : ConvCodeMorse &= SepLettre
                    Else
                        If FinMot And Not FinPhrase Then : ConvCodeMorse &= SepMot : FinMot = False
                        Else
                            If FinPhrase Then : ConvCodeMorse &= SepPhrase : FinMot = False : FinPhrase = False : End If
                        End If
                    End If
                End If
                ' Ch is an upper-case ASCII letter or digit here, so its code stays within the
                ' bounds of Morse.
                ConvCodeMorse &= MorseCamouflage(Morse(Asc(Ch)), Ti, Ta, SepTT, AleaLimit)
            Else
                If Not FinMot Then FinMot = EstFinMot(Ch)
                If Not FinPhrase Then FinPhrase = EstFinPhrase(Ch)
            End If
        Next Ind : ConvCodeMorse &= SepPhrase
    End Function
    ''' <summary>
    ''' Binary counterpart of ConvCodeMorse: each letter's alphabet position in base 2 goes through
    ''' BinaireCamouflage. Digits have no entry and add nothing, but they still count as letters for
    ''' the separators. So "A1B" with SepLettre "," gives "1,,10" followed by SepPhrase.
    ''' </summary>
    Function ConvCodeBinaire(ByVal Texte As String, ByVal Sep01 As String, ByVal SepLettre As String, ByVal SepMot As String, ByVal SepPhrase As String, ByVal Zero As String, ByVal Un As String, ByVal AleaLimit As Boolean) As String
        Dim TexteC, Ch As String
        Dim Ind As Short
        Dim FinMot, FinPhrase, PremDeLettre As Boolean
        TexteC = RemplacerAccents(UCase(Texte))
        FinMot = False : FinPhrase = False : PremDeLettre = True : ConvCodeBinaire = ""
        For Ind = 1 To Len(TexteC)
            Ch = Mid(TexteC, Ind, 1)
            If EstLettre(Ch) Then
                If PremDeLettre Then
                    PremDeLettre = False : FinMot = False : FinPhrase = False
                Else
                    If Not FinMot And Not FinPhrase Then : ConvCodeBinaire &= SepLettre
                    Else
                        If FinMot And Not FinPhrase Then : ConvCodeBinaire &= SepMot : FinMot = False
                        Else
                            If FinPhrase Then : ConvCodeBinaire &= SepPhrase : FinMot = False : FinPhrase = False : End If
                        End If
                    End If
                End If
                ConvCodeBinaire &= BinaireCamouflage(Binaire(Asc(Ch)), Zero, Un, Sep01, AleaLimit)
            Else
                If Not FinMot Then FinMot = EstFinMot(Ch)
                If Not FinPhrase Then FinPhrase = EstFinPhrase(Ch)
            End If
        Next Ind : ConvCodeBinaire &= SepPhrase
    End Function
    ''' <summary>
    ''' With OptCamou only the letters are reversed, through RenversementCamoufle; otherwise the
    ''' whole text is mirrored.
    ''' </summary>
    Function ConvCodeRenverse(ByVal Texte As String, ByVal OptCamou As Boolean) As String
        Dim InstrF As Short
        If OptCamou Then
            ConvCodeRenverse = RenversementCamoufle(Texte)
        Else         'Code miroir simple
            ConvCodeRenverse = StrReverse(Texte)
            'Le retour a la ligne ne doit pas etre inversé
            InstrF = InStr(1, ConvCodeRenverse, StrReverse(vbCrLf))
            While Not InstrF = 0
                ConvCodeRenverse = Left(ConvCodeRenverse, InstrF - 1) & vbCrLf & Right(ConvCodeRenverse, Len(ConvCodeRenverse) - InstrF - 1)
                InstrF = InStr(InstrF + 1, ConvCodeRenverse, StrReverse(vbCrLf))
            End While
        End If
    End Function
    ''' <summary>
    ''' Substitutes each letter or digit with the content of the Param tag named after it in upper
    ''' case, such as &lt;A&gt;...&lt;/A&gt;, drawing a fresh §-variant on every occurrence. The
    ''' separators come from the SepLettre, SepMot and SepPhrase tags and are drawn only once per
    ''' call, so each separator is the same throughout the output. A character without a tag
    ''' contributes nothing, yet separators are still written around it.
    ''' </summary>
    Function ConvCodePerso(ByVal Texte As String, ByVal Param As String) As String
        Dim TexteC, SepLettre, SepMot, SepPhrase, Ch As String
        Dim Ind As Short
        Dim FinMot, FinPhrase, PremDeLettre As Boolean
        SepLettre = PersoChaineRemplacement("SepLettre", Param)
        SepMot = PersoChaineRemplacement("SepMot", Param)
        SepPhrase = PersoChaineRemplacement("SepPhrase", Param)
        ConvCodePerso = ""
        TexteC = RemplacerAccents(Texte)
        ' FinMot and FinPhrase are not set here and start as False, the Boolean default.
        PremDeLettre = True
        For Ind = 1 To Len(TexteC)
            Ch = UCase(Mid(TexteC, Ind, 1))
            If EstLettre(Ch) Then 'on est sur une lettre
                If PremDeLettre Then
                    PremDeLettre = False : FinMot = False : FinPhrase = False
                Else
                    'C'est SepLettre
                    If Not FinMot And Not FinPhrase Then : ConvCodePerso &= SepLettre
                        'C'est SepMot
                    Else
                        If FinMot And Not FinPhrase Then : ConvCodePerso &= SepMot : FinMot = False : FinPhrase = False
                            'Ou SepPhrase
                        Else
                            If FinPhrase Then : ConvCodePerso &= SepPhrase : FinMot = False : FinPhrase = False : End If
                        End If
                    End If
                End If
                ConvCodePerso &= PersoChaineRemplacement(Ch, Param)
            Else
                If Not FinMot Then FinMot = EstFinMot(Ch)
                If Not FinPhrase Then FinPhrase = EstFinPhrase(Ch)
            End If
        Next Ind : ConvCodePerso &= SepPhrase
    End Function
    ''' <summary>
    ''' Caesar shift by Decal of each letter that is not a digit, optionally followed by
    ''' TexteEnNombres. The parameters are ByRef, so the caller's Decal is changed to its value in 0
    ''' to 25: -1 comes back as 25.
    ''' </summary>
    Function ConvCodeDecalage(ByRef Texte As String, ByRef Decal As Short, ByRef OptConvNombres As Boolean, ByRef SepLettre As String, ByRef SepMot As String, ByRef SepPhrase As String) As String
        Dim Ch, TexteC, TexteDecale As String
        Dim DI As Short
        TexteDecale = ""
        TexteC = RemplacerAccents(Texte)
        Decal = Reste(Decal, 26)
        For DI = 1 To Len(TexteC)
            Ch = Mid(TexteC, DI, 1)
            If EstLettre(Ch) And Not IsNumeric(Ch) Then Ch = CarDecal(Ch, Decal)
            TexteDecale &= Ch
        Next DI
        If OptConvNombres Then
            ConvCodeDecalage = TexteEnNombres(TexteDecale, SepLettre, SepMot, SepPhrase)
        Else
            ConvCodeDecalage = TexteDecale
        End If
    End Function
    ''' <summary>
    ''' Phone multi-tap encoding with the same separator rules as ConvCodeMorse: "AB" with a space
    ''' for SepLettre gives "2 22" followed by SepPhrase. Digits produce no keys but still receive
    ''' separators.
    ''' </summary>
    Function ConvCodePortable(ByVal Texte As String, ByVal SepLettre As String, ByVal SepMot As String, ByVal SepPhrase As String) As String
        Dim Ch As String
        Dim Ind As Short
        Dim FinMot, FinPhrase, PremDeLettre As Boolean
        Dim TexteC As String
        TexteC = RemplacerAccents(UCase(Texte))
        FinMot = False : FinPhrase = False
        PremDeLettre = True : ConvCodePortable = ""
        For Ind = 1 To Len(TexteC)
            Ch = Mid(TexteC, Ind, 1)
            If EstLettre(Ch) Then
                If PremDeLettre Then
                    PremDeLettre = False : FinMot = False : FinPhrase = False
                Else
                    If Not FinMot And Not FinPhrase Then : ConvCodePortable &= SepLettre
                    Else
                        If FinMot And Not FinPhrase Then : ConvCodePortable &= SepMot : FinMot = False
                        Else
                            If FinPhrase Then : ConvCodePortable &= SepPhrase : FinMot = False : FinPhrase = False : End If
                        End If
                    End If
                End If
                ConvCodePortable &= Portable(Asc(Ch))
            Else
                If Not FinMot Then FinMot = EstFinMot(Ch)
                If Not FinPhrase Then FinPhrase = EstFinPhrase(Ch)
            End If
        Next Ind : ConvCodePortable &= SepPhrase
    End Function
#End Region
End Module
