''' <summary>
''' Looks up Italian town codes in the shared ElencoComuni table, builds a 16-character fiscal code,
''' reads one back, and checks an 11-digit VAT number. Each lookup calls Carica_CodiciFiscaliComuni
''' before scanning. That call runs CodiciComuni.SetCodiciComuni once, and runs it again only after
''' Scarica_CodiciFiscaliComuni clears the flag. CalcolaCodiceFiscale_ appends a town code given by
''' the caller. RicavaDatiUtente_ works the other way: it resolves the code at positions 12 to 15
''' through RestituisciComunebyCodice_. Searches are linear and return the first matching entry.
''' </summary>
Friend Module DF_CodiceFiscale_Funzioni

    ''' <summary>
    ''' Set once Carica_CodiciFiscaliComuni has called SetCodiciComuni, and cleared only by
    ''' Scarica_CodiciFiscaliComuni, which makes the next lookup call it again.
    ''' </summary>
    Private CodiciCaricati As Boolean
    ''' <summary>
    ''' Scanned from index 0 to UBound by every lookup, and each lookup stops at its first match, so
    ''' with duplicate names or codes the earliest entry wins.
    ''' </summary>
    Public ElencoComuni() As DF_MiniOffice.CodiceFiscale.CodiceFiscale.DettagliComune

    Public Const CheckString As String = "CodiceFiscale"

    ''' <summary>
    ''' Resets the table to a single default entry rather than Nothing, so later scans by UBound
    ''' still have one element to read, and clears the loaded flag.
    ''' </summary>
    Friend Sub Scarica_CodiciFiscaliComuni()
        On Error Resume Next
        ReDim ElencoComuni(0)
        CodiciCaricati = False
    End Sub

    Friend Sub Carica_CodiciFiscaliComuni()
        On Error Resume Next
        ' Because of On Error Resume Next, an error inside SetCodiciComuni still lets the flag
        ' become True, so the load is not retried until Scarica_CodiciFiscaliComuni runs.
        If CodiciCaricati = False Then
            Call CodiciComuni.SetCodiciComuni()
            CodiciCaricati = True
        End If
    End Sub

    Friend Function get_CodiceComune_(ByVal Comune As String, ByVal Provincia As String) As String
        Call Carica_CodiciFiscaliComuni()
        Dim x As Integer
        ' An empty town or province returns Nothing before any scan. Both parts must match,
        ' ignoring case, so the same town name in two provinces is told apart.
        If Comune = "" Or Provincia = "" Then get_CodiceComune_ = Nothing : Exit Function
        Comune = UCase(Comune) : Provincia = UCase(Provincia)
        For x = 0 To UBound(ElencoComuni)
            If UCase(ElencoComuni(x).Comune) = Comune AndAlso UCase(ElencoComuni(x).Provincia) = Provincia Then get_CodiceComune_ = ElencoComuni(x).Codice : Exit Function
        Next
        get_CodiceComune_ = Nothing
    End Function

    Friend Sub RestituisciComunebyCodice_(ByVal CodiceComune As String, ByRef Comune As String, ByRef Provincia As String)
        Call Carica_CodiciFiscaliComuni()
        Dim c As Integer
        ' An empty code, or one not in the table, leaves Comune and Provincia exactly as the
        ' caller passed them; RicavaDatiUtente_ relies on this by starting them as Nothing.
        If CodiceComune = "" Then Exit Sub
        CodiceComune = UCase(CodiceComune)
        For c = 0 To UBound(ElencoComuni)
            If UCase(ElencoComuni(c).Codice) = CodiceComune Then Comune = ElencoComuni(c).Comune : Provincia = ElencoComuni(c).Provincia : Exit Sub
        Next
    End Sub

    Friend Function RestituisciCodicebyComune__(ByVal Comune As String, ByRef Provincia As String) As String
        Call Carica_CodiciFiscaliComuni()
        Dim c As Integer
        ' Matches on the town name alone, so for a name found in several provinces the first entry
        ' decides both the returned code and the ByRef Provincia, which stays untouched on a miss.
        If Comune = "" Then Return Nothing
        Comune = UCase(Comune)
        For c = 0 To UBound(ElencoComuni)
            If UCase(ElencoComuni(c).Comune) = Comune Then Provincia = ElencoComuni(c).Provincia : Return ElencoComuni(c).Codice
        Next
        Return Nothing
    End Function

    Friend Function IntellisenseComuni_(ByVal ComuneParziale As String) As DF_MiniOffice.CodiceFiscale.CodiceFiscale.DettagliComune
        On Error Resume Next
        Dim c As Integer, L As Integer
        Dim Dett As New DF_MiniOffice.CodiceFiscale.CodiceFiscale.DettagliComune
        ' Prefix search for type-ahead, and an empty prefix returns Nothing. The input is
        ' upper-cased but the table name is not, unlike the exact lookups above. The first entry
        ' whose first L characters equal the input is copied field by field into a new
        ' DettagliComune.
        If ComuneParziale = "" Then Return Nothing
        Call Carica_CodiciFiscaliComuni()
        L = Len(ComuneParziale)
        ComuneParziale = UCase(ComuneParziale)
        For c = 0 To UBound(ElencoComuni)
            If Left(ElencoComuni(c).Comune, L) = ComuneParziale Then Dett.Comune = ElencoComuni(c).Comune : Dett.Provincia = ElencoComuni(c).Provincia : Dett.Codice = ElencoComuni(c).Codice : Dett.CAP = ElencoComuni(c).CAP : Return Dett
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Collects table entries whose names start with ComuneParziale; an empty prefix exits without
    ''' touching the caller's array.
    ''' </summary>
    Friend Sub ComuniNext(ByVal ComuneParziale As String, ByRef ComuniFounded() As DF_MiniOffice.CodiceFiscale.CodiceFiscale.DettagliComune, Optional ByVal MaxResults As Integer = 6)
        On Error Resume Next
        If ComuneParziale = "" Then Exit Sub
        Call Carica_CodiciFiscaliComuni()
        ' Allocates MaxResults + 1 slots: with the default of 6, indexes 0 to 6 can hold seven
        ' matches.
        ReDim ComuniFounded(MaxResults)
        Dim c As Integer, L As Integer, cC As Integer
        L = Len(ComuneParziale)
        ComuneParziale = UCase(ComuneParziale)
        Dim End_ As Integer = UBound(ElencoComuni)
        For c = 0 To End_
            If Left(ElencoComuni(c).Comune, L) = ComuneParziale Then
                ComuniFounded(cC) = ElencoComuni(c)
                ' The match is stored before this test, so the loop stops right after filling
                ' index MaxResults and the array keeps its full length.
                If cC >= MaxResults Then Exit For
                cC += 1
            End If
        Next
        ' Only a loop that ran to the end leaves c past End_. Then the array is trimmed to the cC
        ' matches found, and with no match ReDim Preserve to -1 leaves an empty array.
        If c > End_ Then ReDim Preserve ComuniFounded(cC - 1)
    End Sub

    Friend Function VerificaCodiceFiscale(ByVal CodiceFiscale As String, Optional ByRef Risultato As String = "") As Boolean
        ' ***********************************************************************************************************
        On Error Resume Next
        ' ***********************************************************************************************************
        If Len(CodiceFiscale) <> 16 Then Risultato = "Lunghezza errata" : VerificaCodiceFiscale = False : Exit Function
        ' Reached only with exactly 16 characters. No character or check-letter test is made, and
        ' Risultato keeps the caller's value.
        VerificaCodiceFiscale = True
    End Function

    ''' <summary>
    ''' Builds three surname letters, three name letters, two year digits, a month letter, two day
    ''' digits, the caller's town code and a check letter. The town code is appended as given and is
    ''' not looked up in the table.
    ''' </summary>
    Friend Function CalcolaCodiceFiscale_(ByVal Cognome As String, ByVal Nome As String, ByVal DataNascita As Date, ByVal Sesso As String, ByVal CodiceComune As String) As String
        ' ***********************************************************************************************************
        On Error Resume Next
        ' ***********************************************************************************************************
        Call Carica_CodiciFiscaliComuni()
        ' ***********************************************************************************************************
        Cognome = UCase(Trim(Cognome))
        Nome = UCase(Trim(Nome))
        CodiceComune = UCase(Trim(CodiceComune))
        ' ***********************************************************************************************************
        Dim ControlloCarattere As Long
        Dim Consonanti As String
        Dim Word As String
        Dim i As Integer
        Dim CheckChar As Long
        Dim CodiceFiscale As String
        CodiceFiscale = ""
        ' ***********************************************************************************************************
        ' *** 3 lettere cognome
        Cognome = StrConv(Cognome, VbStrConv.Uppercase)
        ' Word gathers vowels and Consonanti gathers consonants. Characters in neither list, such
        ' as spaces, apostrophes or accented letters, are skipped, so DE LUCA is read as DELUCA.
        Word = ""
        Consonanti = ""
        For i = 1 To Len(Cognome)
            ' InStr returns a position, and any non-zero position counts as True.
            If InStr("AEIOU", Mid(Cognome, i, 1)) Then
                Word = Word & Mid(Cognome, i, 1)
            ElseIf InStr("BCDFGHJKLMNPQRSTVWXYZ", Mid(Cognome, i, 1)) Then
                Consonanti = Consonanti & Mid(Cognome, i, 1)
            End If
            ' 3 consonanti
            If Len(Consonanti) = 3 Then Exit For
        Next
        ' Se non ho 3 consonanti aggiungo le vocali
        If Len(Consonanti) < 3 Then Consonanti = Consonanti & Left(Word, 3 - Len(Consonanti))
        ' Se ancora mancano carattere riempo con X
        If Len(Consonanti) < 3 Then Consonanti = Consonanti & Replace(Space(3 - Len(Consonanti)), " ", "X")
        ' Surname examples: ROSSI stops after R, S, S and gives RSS; FO has one consonant, then
        ' takes the vowel O and one X, giving FOX.
        CodiceFiscale = Consonanti
        ' ***********************************************************************************************************
        ' *** 3 lettere nome
        Nome = StrConv(Nome, VbStrConv.Uppercase)
        Word = ""
        Consonanti = ""
        ' Unlike the surname loop, this loop collects every consonant of the name, because a name
        ' with four or more uses the first, third and fourth.
        For i = 1 To Len(Nome)
            If InStr("AEIOU", Mid(Nome, i, 1)) Then
                Word = Word & Mid(Nome, i, 1)
            ElseIf InStr("BCDFGHJKLMNPQRSTVWXYZ", Mid(Nome, i, 1)) Then
                Consonanti = Consonanti & Mid(Nome, i, 1)
            End If
        Next
        ' Se ho 4 consonanti
        If Len(Consonanti) >= 4 Then Consonanti = Left(Consonanti, 1) & Mid(Consonanti, 3, 2)
        ' Se ho 3 consonanti
        If Len(Consonanti) = 3 Then
            ' questo va bene così!
        ElseIf Len(Consonanti) <> 3 Then
            ' < di 3 consonanti
            Consonanti = Left(Consonanti & Word, 3)
            ' Se ancora mancano carattere riempo con X
            If Len(Consonanti) < 3 Then Consonanti = Left(Consonanti & "XXX", 3)
        End If
        ' Name examples: GIANFRANCO has consonants GNFRNC, so it becomes G plus FR, giving GFR;
        ' LUCA has two consonants and takes the vowel U, giving LCU.
        CodiceFiscale = CodiceFiscale & Consonanti
        ' ***********************************************************************************************************
        ' *** 4 lettere/sesso data nascita
        CodiceFiscale = CodiceFiscale & Right(Format(Year(DataNascita), "0000"), 2)
        ' The two year digits are the last two of the four-digit year, so 1985 gives 85. The month
        ' number picks one character of the twelve-letter string, so month 6 gives H, and
        ' RicavaDatiUtente_ maps the same letters back.
        CodiceFiscale = CodiceFiscale & Mid("ABCDEHLMPRST", Month(DataNascita), 1)
        ' Any Sesso other than F, in either case, is coded as male. A female day is raised by 40,
        ' so the 5th becomes 45 and the two ranges never overlap.
        If UCase(Sesso) = "F" Then
            CodiceFiscale = CodiceFiscale & Format(Day(DataNascita) + 40, "00")
        Else
            CodiceFiscale = CodiceFiscale & Format(Day(DataNascita), "00")
        End If
        ' ***********************************************************************************************************
        CodiceFiscale = CodiceFiscale & CodiceComune
        ' ***********************************************************************************************************
        CheckChar = 0
        ' Weighted sum over the first 15 characters. The eight odd positions 1 to 15 use the first
        ' table and the seven even positions 2 to 14 use the second; the loop exits after position
        ' 15.
        i = 1
        Do
            ' InStr gives the 1-based position p, and (p - 1) And 32766 divided by 2 equals (p -
            ' 1) \ 2. So positions 1 and 2 add 0, positions 3 and 4 add 1, and so on. A character
            ' in neither table gives p = 0 and adds 16383.
            ControlloCarattere = InStr("B1A0KKPPLLC2QQD3RRE4VVOOSSF5TTG6UUH7MMI8NNJ9WWZZYYXX", Mid(CodiceFiscale, i, 1))
            CheckChar = CheckChar + ((ControlloCarattere - 1) And 32766) / 2
            i = i + 1
            If i > 15 Then Exit Do
            ControlloCarattere = InStr("A0B1C2D3E4F5G6H7I8J9KKLLMMNNOOPPQQRRSSTTUUVVWWXXYYZZ", Mid(CodiceFiscale, i, 1))
            CheckChar = CheckChar + ((ControlloCarattere - 1) And 32766) / 2
            i = i + 1
        Loop
        ' The sum modulo 26 picks the check letter by position, so a remainder of 0 gives A and 25
        ' gives Z.
        CheckChar = CheckChar Mod 26
        CodiceFiscale = CodiceFiscale & Mid("ABCDEFGHIJKLMNOPQRSTUVWXYZ", CheckChar + 1, 1)
        ' ***********************************************************************************************************
        Return CodiceFiscale
    End Function

    Friend Sub RicavaDatiUtente_(ByVal CodiceFiscale As String, ByRef Sesso As String, ByRef DataNascita As Date, ByRef LuogoNascita As String, ByRef LuogoNascitaProvincia As String, ByRef LuogoNascitaCodice As String)
        ' Reads sex, birth date and birthplace back out of a code. Under On Error Resume Next, a
        ' failing step leaves the ByRef target it was assigning unchanged.
        Call Carica_CodiciFiscaliComuni()
        ' ***********************************************************************************************************
        On Error Resume Next
        ' ***********************************************************************************************************
        Dim Comune As String = Nothing : Dim Giorno As String = Nothing : Dim Provincia As String = Nothing : Dim Mese As String = Nothing : Dim Anno As String = Nothing : Dim CodiceComune As String = Nothing
        ' ***********************************************************************************************************
        If Val(Mid(UCase(CodiceFiscale), 10, 2)) >= 32 Then Sesso = "F"
        If Val(Mid(UCase(CodiceFiscale), 10, 2)) < 32 Then Sesso = "M"
        Mese = Nothing
        Giorno = Nothing
        Anno = Nothing
        ' A letter outside the twelve month letters leaves Mese as Nothing, so the date text
        ' has no month.
        If Mid(UCase(CodiceFiscale), 9, 1) = "A" Then Mese = "1"
        If Mid(UCase(CodiceFiscale), 9, 1) = "B" Then Mese = "2"
        If Mid(UCase(CodiceFiscale), 9, 1) = "C" Then Mese = "3"
        If Mid(UCase(CodiceFiscale), 9, 1) = "D" Then Mese = "4"
        If Mid(UCase(CodiceFiscale), 9, 1) = "E" Then Mese = "5"
        If Mid(UCase(CodiceFiscale), 9, 1) = "H" Then Mese = "6"
        If Mid(UCase(CodiceFiscale), 9, 1) = "L" Then Mese = "7"
        If Mid(UCase(CodiceFiscale), 9, 1) = "M" Then Mese = "8"
        If Mid(UCase(CodiceFiscale), 9, 1) = "P" Then Mese = "9"
        If Mid(UCase(CodiceFiscale), 9, 1) = "R" Then Mese = "10"
        If Mid(UCase(CodiceFiscale), 9, 1) = "S" Then Mese = "11"
        If Mid(UCase(CodiceFiscale), 9, 1) = "T" Then Mese = "12"
        ' Str puts a leading space before a positive number, which the Trim in the date text
        ' removes; for F, 45 gives day 5.
        If Sesso = "F" Then Giorno = Str(Val(Mid(UCase(CodiceFiscale), 10, 2)) - 40)
        If Sesso = "M" Then Giorno = Mid(UCase(CodiceFiscale), 10, 2)
        ' Only two year digits are stored, so the century is chosen against the current year
        ' below.
        Anno = Mid(UCase(CodiceFiscale), 7, 2)
        ' Positions 12 to 15 hold the town code; when it is not in the table, Comune and
        ' Provincia stay Nothing.
        CodiceComune = Mid(UCase(CodiceFiscale), 12, 4)
        ' ***********************************************************************************************************
        Call RestituisciComunebyCodice_(CodiceComune, Comune, Provincia)
        ' ***********************************************************************************************************
        DataNascita = Trim(Giorno) & "/" & Trim(Mese) & "/" & If(Val(Anno) > Year(Now) Mod 100, "19", "20") & Trim(Anno)
        LuogoNascita = UCase(Comune)
        LuogoNascitaProvincia = UCase(Provincia)
        ' Filled from the code itself even when the table has no matching town.
        LuogoNascitaCodice = UCase(CodiceComune)
        ' ***********************************************************************************************************
    End Sub

    'Check Partita Iva x ITALIA
    Friend Function CheckPartitaIva(ByVal PartitaIVA As String) As Boolean
        ' A Luhn-style check digit. Digits at odd positions 1 to 9 are added as they are. Those at
        ' even positions 2 to 10 are doubled, with the two digits of the result summed. The 11th
        ' digit must bring the total to a multiple of 10.
        Dim CodiceUfficio As String
        Dim tmp As Integer
        Dim Provincia As String
        Dim val1 As Integer
        Dim val2 As Integer
        Dim flag As Boolean
        ' Like with eleven # signs accepts exactly eleven digits, so spaces, a country prefix or a
        ' shorter number fail here before any arithmetic.
        If PartitaIVA Like "###########" = False Then
            CheckPartitaIva = False
            Exit Function
        End If
        For tmp = 1 To 9 Step 2
            val1 = val1 + Val(Mid(PartitaIVA, tmp, 1))
        Next tmp
        For tmp = 2 To 10 Step 2
            val2 = Val(Mid(PartitaIVA, tmp, 1)) * 2
            If val2 > 9 Then
                ' Doubling a digit gives at most 18, so adding its two decimal digits turns 7
                ' doubled, 14, into 5.
                val2 = Val(Left(val2, 1)) + Val(Right(val2, 1))
            End If
            val1 = val1 + val2
        Next tmp
        Dim Check As Integer
        Check = val1
        Check = Check Mod 10
        ' The outer Mod 10 turns a total ending in 0 into check 0 instead of 10. Example
        ' 12345678903: odd digits 1+3+5+7+9 = 25, doubled even digits 4+8+3+7+0 = 22, total 47, so
        ' the check is 3 and matches the last digit.
        Check = (10 - Check) Mod 10
        Provincia = ""
        CodiceUfficio = Mid(PartitaIVA, 8, 3)
        If CodiceUfficio = "001" Then Provincia = "Torino"
        If CodiceUfficio = "002" Then Provincia = "Vercelli"
        If CodiceUfficio = "003" Then Provincia = "Novara"
        If CodiceUfficio = "004" Then Provincia = "Cuneo"
        If CodiceUfficio = "005" Then Provincia = "Asti"
        If CodiceUfficio = "006" Then Provincia = "Alessandria"
        If CodiceUfficio = "007" Then Provincia = "Aosta"
        If CodiceUfficio = "008" Then Provincia = "Imperia"
        If CodiceUfficio = "009" Then Provincia = "Savona"
        If CodiceUfficio = "010" Then Provincia = "Genova 1"
        If CodiceUfficio = "011" Then Provincia = "La Spezia"
        If CodiceUfficio = "012" Then Provincia = "Varese"
        If CodiceUfficio = "013" Then Provincia = "Como"
        If CodiceUfficio = "014" Then Provincia = "Sondrio"
        If CodiceUfficio = "015" Then Provincia = "Milano 1"
        If CodiceUfficio = "016" Then Provincia = "Bergamo"
        If CodiceUfficio = "017" Then Provincia = "Brescia 1"
        If CodiceUfficio = "018" Then Provincia = "Pavia"
        If CodiceUfficio = "019" Then Provincia = "Cremona"
        If CodiceUfficio = "020" Then Provincia = "Mantova"
        If CodiceUfficio = "021" Then Provincia = "Bolzano"
        If CodiceUfficio = "022" Then Provincia = "Trento"
        If CodiceUfficio = "023" Then Provincia = "Verona"
        If CodiceUfficio = "024" Then Provincia = "Vicenza"
        If CodiceUfficio = "025" Then Provincia = "Belluno"
        If CodiceUfficio = "026" Then Provincia = "Treviso"
        If CodiceUfficio = "027" Then Provincia = "Venezia"
        If CodiceUfficio = "028" Then Provincia = "Padova"
        If CodiceUfficio = "029" Then Provincia = "Rovigo"
        If CodiceUfficio = "030" Then Provincia = "Udine"
        If CodiceUfficio = "031" Then Provincia = "Gorizia"
        If CodiceUfficio = "032" Then Provincia = "Trieste"
        If CodiceUfficio = "033" Then Provincia = "Piacenza"
        If CodiceUfficio = "034" Then Provincia = "Parma"
        If CodiceUfficio = "035" Then Provincia = "Reggio Emilia"
        If CodiceUfficio = "036" Then Provincia = "Modena"
        If CodiceUfficio = "037" Then Provincia = "Bologna 1"
        If CodiceUfficio = "038" Then Provincia = "Ferrara"
        If CodiceUfficio = "039" Then Provincia = "Ravenna"
        If CodiceUfficio = "040" Then Provincia = "Forlì"
        If CodiceUfficio = "041" Then Provincia = "Pesaro"
        If CodiceUfficio = "042" Then Provincia = "Ancona"
        If CodiceUfficio = "043" Then Provincia = "Macerata"
        If CodiceUfficio = "044" Then Provincia = "Ascoli Piceno"
        If CodiceUfficio = "045" Then Provincia = "Massa Carrara"
        If CodiceUfficio = "046" Then Provincia = "Lucca"
        If CodiceUfficio = "047" Then Provincia = "Pistoia"
        If CodiceUfficio = "048" Then Provincia = "Firenze 1"
        If CodiceUfficio = "049" Then Provincia = "Livorno"
        If CodiceUfficio = "050" Then Provincia = "Pisa"
        If CodiceUfficio = "051" Then Provincia = "Arezzo"
        If CodiceUfficio = "052" Then Provincia = "Siena"
        If CodiceUfficio = "053" Then Provincia = "Grosseto"
        If CodiceUfficio = "054" Then Provincia = "Perugia"
        If CodiceUfficio = "055" Then Provincia = "Terni"
        If CodiceUfficio = "056" Then Provincia = "Viterbo"
        If CodiceUfficio = "057" Then Provincia = "Rieti"
        If CodiceUfficio = "058" Then Provincia = "Roma 1"
        If CodiceUfficio = "059" Then Provincia = "Latina"
        If CodiceUfficio = "060" Then Provincia = "Frosinone"
        If CodiceUfficio = "061" Then Provincia = "Caserta"
        If CodiceUfficio = "062" Then Provincia = "Benevento"
        If CodiceUfficio = "063" Then Provincia = "Napoli 1"
        If CodiceUfficio = "064" Then Provincia = "Avellino"
        If CodiceUfficio = "065" Then Provincia = "Salerno"
        If CodiceUfficio = "066" Then Provincia = "L'Aquila"
        If CodiceUfficio = "067" Then Provincia = "Teramo"
        If CodiceUfficio = "068" Then Provincia = "Pescara"
        If CodiceUfficio = "069" Then Provincia = "Chieti"
        If CodiceUfficio = "070" Then Provincia = "Campobasso"
        If CodiceUfficio = "071" Then Provincia = "Foggia"
        If CodiceUfficio = "072" Then Provincia = "Bari"
        If CodiceUfficio = "073" Then Provincia = "Taranto"
        If CodiceUfficio = "074" Then Provincia = "Brindisi"
        If CodiceUfficio = "075" Then Provincia = "Lecce"
        If CodiceUfficio = "076" Then Provincia = "Potenza"
        If CodiceUfficio = "077" Then Provincia = "Matera"
        If CodiceUfficio = "078" Then Provincia = "Cosenza"
        If CodiceUfficio = "079" Then Provincia = "Catanzaro"
        If CodiceUfficio = "080" Then Provincia = "Reggio Calabria"
        If CodiceUfficio = "081" Then Provincia = "Trapani"
        If CodiceUfficio = "082" Then Provincia = "Palermo"
        If CodiceUfficio = "083" Then Provincia = "Messina"
        If CodiceUfficio = "084" Then Provincia = "Agrigento"
        If CodiceUfficio = "085" Then Provincia = "Caltanissetta"
        If CodiceUfficio = "086" Then Provincia = "Enna"
        If CodiceUfficio = "087" Then Provincia = "Catania"
        If CodiceUfficio = "088" Then Provincia = "Ragusa"
        If CodiceUfficio = "089" Then Provincia = "Siracusa"
        If CodiceUfficio = "090" Then Provincia = "Sassari"
        If CodiceUfficio = "091" Then Provincia = "Nuoro"
        If CodiceUfficio = "092" Then Provincia = "Cagliari"
        If CodiceUfficio = "093" Then Provincia = "Pordenone"
        If CodiceUfficio = "094" Then Provincia = "Isernia"
        If CodiceUfficio = "095" Then Provincia = "Oristano"
        If CodiceUfficio = "096" Then Provincia = "Monza (Milano 2)"
        If CodiceUfficio = "097" Then Provincia = "Prato (Firenze 2)"
        If CodiceUfficio = "098" Then Provincia = "Brescia 2"
        If CodiceUfficio = "099" Then Provincia = "Chiavari (Genova 2)"
        If CodiceUfficio = "100" Then Provincia = "Roma 2"
        If CodiceUfficio = "101" Then Provincia = "Bologna 2"
        If CodiceUfficio = "102" Then Provincia = "Napoli 2"
        If Check = Val(Right(PartitaIVA, 1)) Then
            flag = True
        End If
        If Check <> Val(Right(PartitaIVA, 1)) Then
            flag = False
        End If
        ' flag starts False, so the function returns True only when the computed check equals the
        ' 11th digit.
        Return flag
    End Function

End Module
