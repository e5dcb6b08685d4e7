Partial Friend Module CodiciComuni

    ''' <summary>
    ''' Fills elements 9446 to 9646 of ElencoComuni, which is 9646 - 9446 + 1 = 201 rows. Each row
    ''' gets four string fields: Comune, Provincia, Codice and CAP. Every index from 9446 to 9646
    ''' must already exist with an element that can take field assignments. Indices run without a
    ''' gap, so leaving a row out leaves that element as it was before this method ran. The method
    ''' only assigns values and reads nothing back, so running it twice writes the same data again.
    ''' </summary>
    Private Sub Codici_47()
        ' Names are stored upper case, and accented letters are written as the letter plus an
        ' apostrophe (see "PRELA'" at 9461). Plain string equality therefore treats "PRELÀ" and
        ' "PRELA'" as different. The CAP "06047" is a string so that its leading zero survives; as
        ' an integer it would become 6047.
        DF_CodiceFiscale_Funzioni.ElencoComuni(9446).Comune = "PRECI"
        ' Each field is written by a separate statement, so a row is complete only once its CAP
        ' line has run. Any code that reads ElencoComuni before this method returns may meet a row
        ' whose Comune already holds the new name while Provincia, Codice or CAP still hold what
        ' the element held before.
        DF_CodiceFiscale_Funzioni.ElencoComuni(9446).Provincia = "PG"
        ' Every Codice written in this method is four characters long: one upper-case letter
        ' followed by three digits, as in H015, B117 or Z518. Splitting a code into Left(Codice,
        ' 1) and Mid(Codice, 2) therefore gives a letter and a three-digit number for each of
        ' these rows.
        DF_CodiceFiscale_Funzioni.ElencoComuni(9446).Codice = "H015"
        ' Each CAP here is either "" or exactly five digit characters, so Len(CAP) = 5 tells a
        ' filled value from an empty one without parsing. Besides 06047, the values 04015, 01020,
        ' 04010, 09010, 07040, 09045 and 09044 also begin with zero and would lose it if converted
        ' to a number.
        DF_CodiceFiscale_Funzioni.ElencoComuni(9446).CAP = "06047"

        ' A row with an empty CAP has no postal code; CAP is "" here, never Nothing. Many rows
        ' below use "". Code that reads CAP must treat "" as "no value" rather than as a
        ' five-digit code.
        DF_CodiceFiscale_Funzioni.ElencoComuni(9447).Comune = "PRECOTTO"
        ' Provincia is written in upper case in every row, as Comune is. A lookup by province must
        ' compare upper-case text or use a case-insensitive comparison, because "mi" does not
        ' equal "MI" under plain string equality.
        DF_CodiceFiscale_Funzioni.ElencoComuni(9447).Provincia = "MI"
        ' The array index cannot be computed from the code. H016 sits at 9447, a difference of
        ' 9431, but H027 sits at 9461, a difference of 9434. The repeated H017 and H026 rows and
        ' the B117 row push the later rows down by three. A lookup by Codice has to scan the rows
        ' or build its own index.
        DF_CodiceFiscale_Funzioni.ElencoComuni(9447).Codice = "H016"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9447).CAP = "20125"

        ' PREDAPPIO and PREDAPPIO NUOVA both use H017. One Codice can therefore map to several
        ' Comune strings. A search by Codice alone can return more than one row, and the rows can
        ' differ in name and CAP.
        DF_CodiceFiscale_Funzioni.ElencoComuni(9448).Comune = "PREDAPPIO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9448).Provincia = "FC"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9448).Codice = "H017"
        ' Both H017 rows leave CAP empty. Falling back from the long name to the short one, or the
        ' other way, still yields no postal code for this code.
        DF_CodiceFiscale_Funzioni.ElencoComuni(9448).CAP = ""

        ' This name contains a plain space. Code that looks for the two-name form must test for
        ' the three-character separator space, asterisk, space. Splitting on single spaces would
        ' cut PREDAPPIO NUOVA into two words, and the first of them equals the separate row at
        ' 9448.
        DF_CodiceFiscale_Funzioni.ElencoComuni(9449).Comune = "PREDAPPIO NUOVA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9449).Provincia = "FC"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9449).Codice = "H017"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9449).CAP = ""

        ' PREDAZZO, like PREDOSA and PREGANZIOL below, has a single row and a code that no other
        ' row in this method uses. A lookup by name, by code or by both therefore gives the same
        ' one row.
        DF_CodiceFiscale_Funzioni.ElencoComuni(9450).Comune = "PREDAZZO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9450).Provincia = "TN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9450).Codice = "H018"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9450).CAP = "38037"

        ' Comune holds two names joined by " * ". An exact-equality search on either name alone
        ' does not match this row; matching one form needs a search inside the string. The same
        ' form appears at 9534, 9562, 9630 and 9631.
        DF_CodiceFiscale_Funzioni.ElencoComuni(9451).Comune = "PREDOI * PRETTAU"
        ' In this method all five Comune values that contain " * " have Provincia BZ and an empty
        ' CAP: 9451, 9534, 9562, 9630 and 9631. No row of this form can supply a postal code.
        DF_CodiceFiscale_Funzioni.ElencoComuni(9451).Provincia = "BZ"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9451).Codice = "H019"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9451).CAP = ""

        ' A prefix search on "PREDO" returns three rows, 9451, 9452 and 9453, because the two-name
        ' row also begins with PREDO. Each of them has its own code, H019, H020 and H021, so a
        ' prefix match alone cannot pick a code.
        DF_CodiceFiscale_Funzioni.ElencoComuni(9452).Comune = "PREDORE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9452).Provincia = "BG"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9452).Codice = "H020"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9452).CAP = "24060"

        DF_CodiceFiscale_Funzioni.ElencoComuni(9453).Comune = "PREDOSA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9453).Provincia = "AL"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9453).Codice = "H021"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9453).CAP = "15077"

        DF_CodiceFiscale_Funzioni.ElencoComuni(9454).Comune = "PREGANZIOL"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9454).Provincia = "TV"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9454).Codice = "H022"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9454).CAP = "31022"

        DF_CodiceFiscale_Funzioni.ElencoComuni(9455).Comune = "PREGASINA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9455).Provincia = "TN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9455).Codice = "H023"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9455).CAP = "38060"

        DF_CodiceFiscale_Funzioni.ElencoComuni(9456).Comune = "PREGHENA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9456).Provincia = "TN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9456).Codice = "H024"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9456).CAP = ""

        ' Every row in this method with Provincia NO has an empty CAP, eleven rows from 9457 to
        ' 9570. Where the same name also appears with VB, the VB row holds the CAP, except for
        ' PREMOSELLO-CHIOVENDA, which has none under either province.
        DF_CodiceFiscale_Funzioni.ElencoComuni(9457).Comune = "PREGLIA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9457).Provincia = "NO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9457).Codice = "H025"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9457).CAP = ""

        ' PREGNANA at 9458 and PREGNANA MILANESE at 9459 share H026, but only 9459 has a CAP
        ' ("20010"). A CAP cannot be copied from one row to another just because their Codice
        ' values are equal.
        DF_CodiceFiscale_Funzioni.ElencoComuni(9458).Comune = "PREGNANA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9458).Provincia = "MI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9458).Codice = "H026"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9458).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(9459).Comune = "PREGNANA MILANESE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9459).Provincia = "MI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9459).Codice = "H026"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9459).CAP = "20010"

        ' PREGOLA has Codice B117, while the names around it have codes near H025. Codice is not
        ' ordered along with Comune in this table, so no search by Codice can assume sorted codes.
        ' The same holds for M279 at 9520, G698 at 9521, C435 at 9544, D213 at 9562 and M287 at
        ' 9640.
        DF_CodiceFiscale_Funzioni.ElencoComuni(9460).Comune = "PREGOLA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9460).Provincia = "PV"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9460).Codice = "B117"
        ' PREGOLA's CAP is empty as well, so this row offers neither a postal code nor a code
        ' close to its neighbours. Only an exact name match or the code B117 itself finds it.
        DF_CodiceFiscale_Funzioni.ElencoComuni(9460).CAP = ""

        ' The apostrophe is an ordinary character inside the literal. In Visual Basic only a
        ' double quote has to be doubled within a string, so "PRELA'" is stored exactly as
        ' written, six characters long.
        DF_CodiceFiscale_Funzioni.ElencoComuni(9461).Comune = "PRELA'"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9461).Provincia = "IM"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9461).Codice = "H027"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9461).CAP = "18100"

        ' PREMANA appears twice with the same Codice H028 but different Provincia, CO and LC. Only
        ' the LC row has a CAP. A search by name plus code still finds two rows; Provincia is what
        ' tells them apart. The same pattern repeats for PREMENO (H030, NO/VB), PREMIA (H033,
        ' NO/VB), QUARNA SOPRA, QUARNA SOTTO, QUAREGNA, PRIMALUNA and QUITTENGO.
        DF_CodiceFiscale_Funzioni.ElencoComuni(9462).Comune = "PREMANA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9462).Provincia = "CO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9462).Codice = "H028"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9462).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(9463).Comune = "PREMANA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9463).Provincia = "LC"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9463).Codice = "H028"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9463).CAP = "23834"

        ' PREMARIACCO and PREPOTTO at 9480 share Provincia UD and CAP 33040, with codes H029 and
        ' H040. Even CAP and province together leave two candidate rows.
        DF_CodiceFiscale_Funzioni.ElencoComuni(9464).Comune = "PREMARIACCO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9464).Provincia = "UD"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9464).Codice = "H029"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9464).CAP = "33040"

        DF_CodiceFiscale_Funzioni.ElencoComuni(9465).Comune = "PREMENO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9465).Provincia = "NO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9465).Codice = "H030"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9465).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(9466).Comune = "PREMENO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9466).Provincia = "VB"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9466).Codice = "H030"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9466).CAP = "28818"

        DF_CodiceFiscale_Funzioni.ElencoComuni(9467).Comune = "PREMENUGO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9467).Provincia = "MI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9467).Codice = "H031"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9467).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(9468).Comune = "PREMEZZO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9468).Provincia = "MI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9468).Codice = "H032"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9468).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(9469).Comune = "PREMIA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9469).Provincia = "NO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9469).Codice = "H033"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9469).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(9470).Comune = "PREMIA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9470).Provincia = "VB"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9470).Codice = "H033"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9470).CAP = "28866"

        DF_CodiceFiscale_Funzioni.ElencoComuni(9471).Comune = "PREMILCUORE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9471).Provincia = "FC"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9471).Codice = "H034"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9471).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(9472).Comune = "PREMIONE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9472).Provincia = "TN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9472).Codice = "H035"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9472).CAP = ""

        ' Rows 9473 and 9474 are equal in all four fields. A count of matches for PREMOLO gives 2,
        ' and a lookup that stops at its first match returns 9473. Both rows yield H036 and 24020,
        ' so the values found are the same either way.
        DF_CodiceFiscale_Funzioni.ElencoComuni(9473).Comune = "PREMOLO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9473).Provincia = "BG"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9473).Codice = "H036"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9473).CAP = "24020"

        DF_CodiceFiscale_Funzioni.ElencoComuni(9474).Comune = "PREMOLO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9474).Provincia = "BG"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9474).Codice = "H036"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9474).CAP = "24020"

        ' PREMOSELLO is stored only with NO, while PREMOSELLO-CHIOVENDA has rows for both NO and
        ' VB. A search for the short name restricted to VB therefore returns no row, even though
        ' code H037 exists under VB.
        DF_CodiceFiscale_Funzioni.ElencoComuni(9475).Comune = "PREMOSELLO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9475).Provincia = "NO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9475).Codice = "H037"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9475).CAP = ""

        ' PREMOSELLO at 9475 and PREMOSELLO-CHIOVENDA at 9476 and 9477 all use H037. The name with
        ' and without the hyphenated part must both resolve to the same code. The two
        ' PREMOSELLO-CHIOVENDA rows differ only in Provincia, NO and VB.
        DF_CodiceFiscale_Funzioni.ElencoComuni(9476).Comune = "PREMOSELLO-CHIOVENDA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9476).Provincia = "NO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9476).Codice = "H037"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9476).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(9477).Comune = "PREMOSELLO-CHIOVENDA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9477).Provincia = "VB"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9477).Codice = "H037"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9477).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(9478).Comune = "PREONE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9478).Provincia = "UD"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9478).Codice = "H038"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9478).CAP = "33020"

        ' PREORE and RAGOLI at 9643 share Provincia TN and CAP 38070, but their codes, H039 and
        ' H162, are 123 apart. Nothing in the code numbers links two rows that share a postal
        ' code.
        DF_CodiceFiscale_Funzioni.ElencoComuni(9479).Comune = "PREORE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9479).Provincia = "TN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9479).Codice = "H039"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9479).CAP = "38070"

        DF_CodiceFiscale_Funzioni.ElencoComuni(9480).Comune = "PREPOTTO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9480).Provincia = "UD"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9480).Codice = "H040"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9480).CAP = "33040"

        DF_CodiceFiscale_Funzioni.ElencoComuni(9481).Comune = "PREQUARTERA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9481).Provincia = "NO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9481).Codice = "H041"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9481).CAP = ""

        ' PRE'-SAINT-DIDIER sits after PREQUARTERA and before PRESEGLIE. By ordinal comparison the
        ' apostrophe sorts before "Q", so rows in this range are not in strict ordinal order of
        ' Comune. A binary search by name over this range cannot rely on that ordering.
        DF_CodiceFiscale_Funzioni.ElencoComuni(9482).Comune = "PRE'-SAINT-DIDIER"
        ' The apostrophe and both hyphens belong to the stored name. Input written as PRE SAINT
        ' DIDIER, with spaces, does not equal it under plain comparison. Any normalising of user
        ' text has to produce the apostrophe-and-hyphen form to reach H042.
        DF_CodiceFiscale_Funzioni.ElencoComuni(9482).Provincia = "AO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9482).Codice = "H042"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9482).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(9483).Comune = "PRESEGLIE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9483).Provincia = "BS"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9483).Codice = "H043"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9483).CAP = "25070"

        ' PRESEGNO and PRESEGLIE share Provincia BS and the prefix PRESEG, with codes H044 and
        ' H043. Only PRESEGLIE has a CAP, so a prefix match can return a row without one.
        DF_CodiceFiscale_Funzioni.ElencoComuni(9484).Comune = "PRESEGNO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9484).Provincia = "BS"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9484).Codice = "H044"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9484).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(9485).Comune = "PRESENZANO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9485).Provincia = "CE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9485).Codice = "H045"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9485).CAP = "81050"

        DF_CodiceFiscale_Funzioni.ElencoComuni(9486).Comune = "PRESEZZO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9486).Provincia = "BG"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9486).Codice = "H046"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9486).CAP = "24030"

        DF_CodiceFiscale_Funzioni.ElencoComuni(9487).Comune = "PRESICCE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9487).Provincia = "LE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9487).Codice = "H047"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9487).CAP = "73054"

        DF_CodiceFiscale_Funzioni.ElencoComuni(9488).Comune = "PRESSANA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9488).Provincia = "VR"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9488).Codice = "H048"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9488).CAP = "37040"

        DF_CodiceFiscale_Funzioni.ElencoComuni(9489).Comune = "PRESSON"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9489).Provincia = "TN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9489).Codice = "H049"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9489).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(9490).Comune = "PRESTINE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9490).Provincia = "BS"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9490).Codice = "H050"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9490).CAP = "25040"

        ' PRESTINE is a prefix of PRESTINONE, so StartsWith("PRESTINE") matches both 9490 and
        ' 9491, codes H050 and H051. Only an exact comparison separates them.
        DF_CodiceFiscale_Funzioni.ElencoComuni(9491).Comune = "PRESTINONE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9491).Provincia = "NO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9491).Codice = "H051"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9491).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(9492).Comune = "PRETORO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9492).Provincia = "CH"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9492).Codice = "H052"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9492).CAP = "66010"

        ' PRETORO at 9492 and PRETURO differ by a single letter and sit in different provinces, CH
        ' and AQ, with codes H052 and H053. A match that tolerates one wrong letter returns both,
        ' so Provincia is needed to choose. PREZZA and PREZZO at 9496 and 9497 behave the same
        ' way.
        DF_CodiceFiscale_Funzioni.ElencoComuni(9493).Comune = "PRETURO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9493).Provincia = "AQ"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9493).Codice = "H053"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9493).CAP = "67010"

        DF_CodiceFiscale_Funzioni.ElencoComuni(9494).Comune = "PREVACINA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9494).Provincia = "GO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9494).Codice = "H054"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9494).CAP = ""

        ' CAP 25080 with Provincia BS appears at 9495, 9540 and 9638, with codes H055, H086 and
        ' H158. A reverse lookup from CAP and province yields three rows.
        DF_CodiceFiscale_Funzioni.ElencoComuni(9495).Comune = "PREVALLE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9495).Provincia = "BS"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9495).Codice = "H055"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9495).CAP = "25080"

        DF_CodiceFiscale_Funzioni.ElencoComuni(9496).Comune = "PREZZA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9496).Provincia = "AQ"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9496).Codice = "H056"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9496).CAP = "67030"

        DF_CodiceFiscale_Funzioni.ElencoComuni(9497).Comune = "PREZZO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9497).Provincia = "TN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9497).Codice = "H057"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9497).CAP = "38085"

        DF_CodiceFiscale_Funzioni.ElencoComuni(9498).Comune = "PRIACCO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9498).Provincia = "TO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9498).Codice = "H058"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9498).CAP = "10080"

        ' PRIERO has H059 and CAP 12070, while PRIERO-MONTEZEMOLO below has H060 and no CAP. In
        ' the pairs where a longer name shares its code with a shorter one, the two codes match;
        ' this hyphenated name has a code of its own.
        DF_CodiceFiscale_Funzioni.ElencoComuni(9499).Comune = "PRIERO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9499).Provincia = "CN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9499).Codice = "H059"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9499).CAP = "12070"

        ' Rows 9500, 9501 and 9502 hold the same four values, so a search for this name returns
        ' three matches. De-duplicating by comparing all four fields reduces them to one row with
        ' H060.
        DF_CodiceFiscale_Funzioni.ElencoComuni(9500).Comune = "PRIERO-MONTEZEMOLO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9500).Provincia = "CN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9500).Codice = "H060"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9500).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(9501).Comune = "PRIERO-MONTEZEMOLO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9501).Provincia = "CN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9501).Codice = "H060"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9501).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(9502).Comune = "PRIERO-MONTEZEMOLO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9502).Provincia = "CN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9502).Codice = "H060"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9502).CAP = ""

        ' PRIGNANO appears with MO and code H061, and with SA and code H062. The same Comune
        ' string therefore gives different codes depending on Provincia. Example: "PRIGNANO" with
        ' "SA" gives H062, with "MO" gives H061. H061 is also the code of PRIGNANO SULLA SECCHIA
        ' at 9507, and H062 the code of PRIGNANO CILENTO at 9505.
        DF_CodiceFiscale_Funzioni.ElencoComuni(9503).Comune = "PRIGNANO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9503).Provincia = "MO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9503).Codice = "H061"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9503).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(9504).Comune = "PRIGNANO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9504).Provincia = "SA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9504).Codice = "H062"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9504).CAP = ""

        ' Rows 9505 and 9506 repeat one row. Together with 9504, the name PRIGNANO with SA
        ' resolves to H062 through three rows: 9504 with an empty CAP and these two with 84060.
        DF_CodiceFiscale_Funzioni.ElencoComuni(9505).Comune = "PRIGNANO CILENTO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9505).Provincia = "SA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9505).Codice = "H062"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9505).CAP = "84060"

        DF_CodiceFiscale_Funzioni.ElencoComuni(9506).Comune = "PRIGNANO CILENTO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9506).Provincia = "SA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9506).Codice = "H062"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9506).CAP = "84060"

        DF_CodiceFiscale_Funzioni.ElencoComuni(9507).Comune = "PRIGNANO SULLA SECCHIA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9507).Provincia = "MO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9507).Codice = "H061"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9507).CAP = "41048"

        DF_CodiceFiscale_Funzioni.ElencoComuni(9508).Comune = "PRIMALUNA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9508).Provincia = "CO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9508).Codice = "H063"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9508).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(9509).Comune = "PRIMALUNA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9509).Provincia = "LC"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9509).Codice = "H063"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9509).CAP = "23819"

        DF_CodiceFiscale_Funzioni.ElencoComuni(9510).Comune = "PRIMANO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9510).Provincia = "FM"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9510).Codice = "H064"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9510).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(9511).Comune = "PRIMEGLIO SCHIERANO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9511).Provincia = "AL"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9511).Codice = "H065"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9511).CAP = ""

        ' Rows 9512 to 9516 hold the same four values. Any search over this range matches five
        ' rows for PRIMIERO, all with Codice H066 and an empty CAP.
        DF_CodiceFiscale_Funzioni.ElencoComuni(9512).Comune = "PRIMIERO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9512).Provincia = "TN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9512).Codice = "H066"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9512).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(9513).Comune = "PRIMIERO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9513).Provincia = "TN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9513).Codice = "H066"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9513).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(9514).Comune = "PRIMIERO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9514).Provincia = "TN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9514).Codice = "H066"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9514).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(9515).Comune = "PRIMIERO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9515).Provincia = "TN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9515).Codice = "H066"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9515).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(9516).Comune = "PRIMIERO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9516).Provincia = "TN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9516).Codice = "H066"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9516).CAP = ""

        ' PRIO' ends with the apostrophe. Code that trims trailing punctuation, from input or from
        ' Comune, would reduce it to PRIO and break an exact match with this row. PRIO is also the
        ' start of PRIOCCA, PRIOLA and PRIOLO GARGALLO at 9518 to 9520.
        DF_CodiceFiscale_Funzioni.ElencoComuni(9517).Comune = "PRIO'"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9517).Provincia = "TN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9517).Codice = "H067"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9517).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(9518).Comune = "PRIOCCA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9518).Provincia = "CN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9518).Codice = "H068"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9518).CAP = "12040"

        ' PRIOLA shares Provincia CN and CAP 12070 with PRIERO at 9499, codes H069 and H059. It
        ' also shares its first five letters with PRIOLO GARGALLO at 9520, whose code M279 does
        ' not even begin with the same letter.
        DF_CodiceFiscale_Funzioni.ElencoComuni(9519).Comune = "PRIOLA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9519).Provincia = "CN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9519).Codice = "H069"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9519).CAP = "12070"

        DF_CodiceFiscale_Funzioni.ElencoComuni(9520).Comune = "PRIOLO GARGALLO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9520).Provincia = "SR"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9520).Codice = "M279"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9520).CAP = "96010"

        DF_CodiceFiscale_Funzioni.ElencoComuni(9521).Comune = "PRIVERNO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9521).Provincia = "LT"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9521).Codice = "G698"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9521).CAP = "04015"

        DF_CodiceFiscale_Funzioni.ElencoComuni(9522).Comune = "PRIZZI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9522).Provincia = "PA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9522).Codice = "H070"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9522).CAP = "90038"

        DF_CodiceFiscale_Funzioni.ElencoComuni(9523).Comune = "PROCENO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9523).Provincia = "VT"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9523).Codice = "H071"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9523).CAP = "01020"

        DF_CodiceFiscale_Funzioni.ElencoComuni(9524).Comune = "PROCIDA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9524).Provincia = "NA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9524).Codice = "H072"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9524).CAP = "80079"

        DF_CodiceFiscale_Funzioni.ElencoComuni(9525).Comune = "PROPATA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9525).Provincia = "GE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9525).Codice = "H073"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9525).CAP = "16027"

        ' CAP 22030 appears with Provincia CO here and again at PUSIANO, 9551, with codes H074 and
        ' H094. The postal code does not choose between them.
        DF_CodiceFiscale_Funzioni.ElencoComuni(9526).Comune = "PROSERPIO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9526).Provincia = "CO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9526).Codice = "H074"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9526).CAP = "22030"

        DF_CodiceFiscale_Funzioni.ElencoComuni(9527).Comune = "PROSPIANO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9527).Provincia = "MI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9527).Codice = "H075"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9527).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(9528).Comune = "PROSSEDI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9528).Provincia = "LT"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9528).Codice = "H076"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9528).CAP = "04010"

        ' A shared name prefix does not decide the code. PROVAGLIO (H077) shares its code with
        ' PROVAGLIO VAL SABBIA at 9533, while PROVAGLIO D'ISEO, PROVAGLIO SOPRA and PROVAGLIO
        ' SOTTO have H078, H079 and H080.
        DF_CodiceFiscale_Funzioni.ElencoComuni(9529).Comune = "PROVAGLIO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9529).Provincia = "BS"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9529).Codice = "H077"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9529).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(9530).Comune = "PROVAGLIO D'ISEO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9530).Provincia = "BS"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9530).Codice = "H078"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9530).CAP = "25050"

        DF_CodiceFiscale_Funzioni.ElencoComuni(9531).Comune = "PROVAGLIO SOPRA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9531).Provincia = "BS"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9531).Codice = "H079"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9531).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(9532).Comune = "PROVAGLIO SOTTO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9532).Provincia = "BS"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9532).Codice = "H080"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9532).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(9533).Comune = "PROVAGLIO VAL SABBIA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9533).Provincia = "BS"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9533).Codice = "H077"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9533).CAP = "25070"

        ' StartsWith("PROVES") finds this row, but the second name, PROVEIS, can be reached only
        ' by searching inside the string. Both names begin with PROVE, which also starts PROVEZZE
        ' at 9535, so StartsWith("PROVE") returns two rows with codes H081 and H082.
        DF_CodiceFiscale_Funzioni.ElencoComuni(9534).Comune = "PROVES * PROVEIS"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9534).Provincia = "BZ"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9534).Codice = "H081"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9534).CAP = ""

        ' PROVEZZE shares Provincia BS and CAP 25050 with PROVAGLIO D'ISEO at 9530, codes H082 and
        ' H078.
        DF_CodiceFiscale_Funzioni.ElencoComuni(9535).Comune = "PROVEZZE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9535).Provincia = "BS"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9535).Codice = "H082"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9535).CAP = "25050"

        DF_CodiceFiscale_Funzioni.ElencoComuni(9536).Comune = "PROVVIDENTI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9536).Provincia = "CB"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9536).Codice = "H083"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9536).CAP = "86040"

        ' Rows 9537 and 9538 are equal in every field, so the name PRUN yields two matches, both
        ' H084 with CAP 37020.
        DF_CodiceFiscale_Funzioni.ElencoComuni(9537).Comune = "PRUN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9537).Provincia = "VR"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9537).Codice = "H084"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9537).CAP = "37020"

        DF_CodiceFiscale_Funzioni.ElencoComuni(9538).Comune = "PRUN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9538).Provincia = "VR"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9538).Codice = "H084"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9538).CAP = "37020"

        ' PRUN is a prefix of PRUNETTO, so StartsWith("PRUN") returns 9537, 9538 and 9539: two
        ' copies of H084 under VR and one H085 under CN.
        DF_CodiceFiscale_Funzioni.ElencoComuni(9539).Comune = "PRUNETTO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9539).Provincia = "CN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9539).Codice = "H085"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9539).CAP = "12077"

        ' PUEGNAGO and PUEGNAGO SUL GARDA share H086 under BS. Here the shorter name carries the
        ' CAP, 25080, and the longer one has "". Which name of a pair holds the CAP follows no
        ' rule of length.
        DF_CodiceFiscale_Funzioni.ElencoComuni(9540).Comune = "PUEGNAGO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9540).Provincia = "BS"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9540).Codice = "H086"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9540).CAP = "25080"

        DF_CodiceFiscale_Funzioni.ElencoComuni(9541).Comune = "PUEGNAGO SUL GARDA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9541).Provincia = "BS"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9541).Codice = "H086"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9541).CAP = ""

        ' Foreign-country rows use a Codice beginning with Z. Here Provincia is "USA", three
        ' letters, so Provincia is not always a two-letter province abbreviation. Code that checks
        ' or splits Provincia by length must accept this row.
        DF_CodiceFiscale_Funzioni.ElencoComuni(9542).Comune = "PUERTO RICO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9542).Provincia = "USA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9542).Codice = "Z518"
        ' In this method the only codes that begin with Z are Z518 on this row and Z237 on the two
        ' QATAR rows. None of these three rows has a CAP.
        DF_CodiceFiscale_Funzioni.ElencoComuni(9542).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(9543).Comune = "PUGLIANELLO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9543).Provincia = "BN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9543).Codice = "H087"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9543).CAP = "82030"

        DF_CodiceFiscale_Funzioni.ElencoComuni(9544).Comune = "PUGNOLO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9544).Provincia = "CR"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9544).Codice = "C435"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9544).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(9545).Comune = "PULA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9545).Provincia = "CA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9545).Codice = "H088"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9545).CAP = "09010"

        DF_CodiceFiscale_Funzioni.ElencoComuni(9546).Comune = "PULFERO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9546).Provincia = "UD"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9546).Codice = "H089"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9546).CAP = "33046"

        DF_CodiceFiscale_Funzioni.ElencoComuni(9547).Comune = "PULSANO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9547).Provincia = "TA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9547).Codice = "H090"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9547).CAP = "74026"

        DF_CodiceFiscale_Funzioni.ElencoComuni(9548).Comune = "PUMENENGO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9548).Provincia = "BG"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9548).Codice = "H091"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9548).CAP = "24050"

        ' The apostrophe here is followed directly by a letter, as in PROVAGLIO D'ISEO, QUARTO
        ' D'ALTINO and QUINZANO D'OGLIO. Input typed with a space after the apostrophe matches
        ' none of them under plain comparison.
        DF_CodiceFiscale_Funzioni.ElencoComuni(9549).Comune = "PUOS D'ALPAGO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9549).Provincia = "BL"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9549).Codice = "H092"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9549).CAP = "32015"

        DF_CodiceFiscale_Funzioni.ElencoComuni(9550).Comune = "PURIA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9550).Provincia = "CO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9550).Codice = "H093"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9550).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(9551).Comune = "PUSIANO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9551).Provincia = "CO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9551).Codice = "H094"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9551).CAP = "22030"

        DF_CodiceFiscale_Funzioni.ElencoComuni(9552).Comune = "PUTIFIGARI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9552).Provincia = "SS"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9552).Codice = "H095"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9552).CAP = "07040"

        DF_CodiceFiscale_Funzioni.ElencoComuni(9553).Comune = "PUTIGNANO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9553).Provincia = "BA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9553).Codice = "H096"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9553).CAP = "70017"

        ' This first QATAR row has Provincia GB, two upper-case letters like every other province
        ' value here except USA and "*". A length or format test on Provincia cannot tell it
        ' apart. Among these rows, only the leading Z of its Codice does.
        DF_CodiceFiscale_Funzioni.ElencoComuni(9554).Comune = "QATAR"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9554).Provincia = "GB"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9554).Codice = "Z237"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9554).CAP = ""

        ' Provincia is "*" for this QATAR row, again not a province abbreviation. The two QATAR
        ' rows share Z237 and differ only in Provincia. A search by name or code alone returns
        ' both of them.
        DF_CodiceFiscale_Funzioni.ElencoComuni(9555).Comune = "QATAR"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9555).Provincia = "*"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9555).Codice = "Z237"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9555).CAP = ""

        ' QUADRELLE and QUINDICI at 9597 share Provincia AV and CAP 83020, with codes H097 and
        ' H128.
        DF_CodiceFiscale_Funzioni.ElencoComuni(9556).Comune = "QUADRELLE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9556).Provincia = "AV"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9556).Codice = "H097"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9556).CAP = "83020"

        DF_CodiceFiscale_Funzioni.ElencoComuni(9557).Comune = "QUADRI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9557).Provincia = "CH"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9557).Codice = "H098"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9557).CAP = "66040"

        DF_CodiceFiscale_Funzioni.ElencoComuni(9558).Comune = "QUAGLIETTA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9558).Provincia = "AV"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9558).Codice = "H099"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9558).CAP = "83050"

        ' CAP 10010 with Provincia TO appears three times: QUAGLIUZZO here, QUASSOLO at 9589 and
        ' QUINCINETTO at 9596, with codes H100, H120 and H127.
        DF_CodiceFiscale_Funzioni.ElencoComuni(9559).Comune = "QUAGLIUZZO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9559).Provincia = "TO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9559).Codice = "H100"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9559).CAP = "10010"

        DF_CodiceFiscale_Funzioni.ElencoComuni(9560).Comune = "QUALIANO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9560).Provincia = "NA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9560).Codice = "H101"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9560).CAP = "80019"

        DF_CodiceFiscale_Funzioni.ElencoComuni(9561).Comune = "QUARANTI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9561).Provincia = "AT"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9561).Codice = "H102"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9561).CAP = "14040"

        ' QUARAZZE has Codice D213 and a two-name Comune. It can only be found by code or by a
        ' search inside the string, not by an exact match on either single name.
        DF_CodiceFiscale_Funzioni.ElencoComuni(9562).Comune = "QUARAZZE * GRATSCH"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9562).Provincia = "BZ"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9562).Codice = "D213"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9562).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(9563).Comune = "QUAREGNA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9563).Provincia = "VC"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9563).Codice = "H103"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9563).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(9564).Comune = "QUAREGNA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9564).Provincia = "BI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9564).Codice = "H103"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9564).CAP = "13854"

        DF_CodiceFiscale_Funzioni.ElencoComuni(9565).Comune = "QUARGNENTO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9565).Provincia = "AL"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9565).Codice = "H104"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9565).CAP = "15044"

        ' Rows 9566 and 9567 are identical, both NO with H105 and no CAP. Unlike QUARNA SOPRA and
        ' QUARNA SOTTO just below, QUARNA has no VB row, so a search for QUARNA with VB finds
        ' nothing.
        DF_CodiceFiscale_Funzioni.ElencoComuni(9566).Comune = "QUARNA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9566).Provincia = "NO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9566).Codice = "H105"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9566).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(9567).Comune = "QUARNA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9567).Provincia = "NO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9567).Codice = "H105"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9567).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(9568).Comune = "QUARNA SOPRA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9568).Provincia = "NO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9568).Codice = "H106"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9568).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(9569).Comune = "QUARNA SOPRA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9569).Provincia = "VB"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9569).Codice = "H106"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9569).CAP = "28896"

        DF_CodiceFiscale_Funzioni.ElencoComuni(9570).Comune = "QUARNA SOTTO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9570).Provincia = "NO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9570).Codice = "H107"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9570).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(9571).Comune = "QUARNA SOTTO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9571).Provincia = "VB"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9571).Codice = "H107"
        ' QUARNA SOPRA and QUARNA SOTTO under VB both have CAP 28896, with codes H106 and H107. A
        ' CAP lookup restricted to VB returns both.
        DF_CodiceFiscale_Funzioni.ElencoComuni(9571).CAP = "28896"

        DF_CodiceFiscale_Funzioni.ElencoComuni(9572).Comune = "QUARONA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9572).Provincia = "VC"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9572).Codice = "H108"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9572).CAP = "13017"

        DF_CodiceFiscale_Funzioni.ElencoComuni(9573).Comune = "QUARRATA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9573).Provincia = "PT"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9573).Codice = "H109"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9573).CAP = "51039"

        ' QUART is a prefix of every name from 9574 to 9588, fifteen rows in all, including the
        ' QUARTI, QUARTO, QUARTU and QUARTUCCIU forms. StartsWith("QUART") therefore returns ten
        ' different codes, H110 to H119.
        DF_CodiceFiscale_Funzioni.ElencoComuni(9574).Comune = "QUART"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9574).Provincia = "AO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9574).Codice = "H110"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9574).CAP = "11020"

        DF_CodiceFiscale_Funzioni.ElencoComuni(9575).Comune = "QUARTI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9575).Provincia = "AL"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9575).Codice = "H111"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9575).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(9576).Comune = "QUARTIANO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9576).Provincia = "MI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9576).Codice = "H112"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9576).CAP = ""

        ' QUARTO appears for AL (H113) and NA (H114). QUARTO ASTESE at 9580 reuses H113 with
        ' Provincia AL. QUARTO AL MARE at 9579 and QUARTO DEI MILLE at 9583 share H115 under GE,
        ' with a CAP only on 9583 ("16148").
        DF_CodiceFiscale_Funzioni.ElencoComuni(9577).Comune = "QUARTO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9577).Provincia = "AL"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9577).Codice = "H113"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9577).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(9578).Comune = "QUARTO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9578).Provincia = "NA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9578).Codice = "H114"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9578).CAP = "80010"

        DF_CodiceFiscale_Funzioni.ElencoComuni(9579).Comune = "QUARTO AL MARE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9579).Provincia = "GE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9579).Codice = "H115"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9579).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(9580).Comune = "QUARTO ASTESE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9580).Provincia = "AL"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9580).Codice = "H113"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9580).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(9581).Comune = "QUARTO CAGNINO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9581).Provincia = "MI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9581).Codice = "H116"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9581).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(9582).Comune = "QUARTO D'ALTINO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9582).Provincia = "VE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9582).Codice = "H117"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9582).CAP = "30020"

        DF_CodiceFiscale_Funzioni.ElencoComuni(9583).Comune = "QUARTO DEI MILLE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9583).Provincia = "GE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9583).Codice = "H115"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9583).CAP = "16148"

        ' QUARTO PRAETORIA reuses H110, the code of QUART at 9574, with Provincia AO. The two
        ' names differ beyond the first five letters, so no prefix rule links them; only the
        ' shared Codice does.
        DF_CodiceFiscale_Funzioni.ElencoComuni(9584).Comune = "QUARTO PRAETORIA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9584).Provincia = "AO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9584).Codice = "H110"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9584).CAP = ""

        ' QUARTU and QUARTU SANT'ELENA share H118 under CA, and only the longer name holds a CAP,
        ' 09045.
        DF_CodiceFiscale_Funzioni.ElencoComuni(9585).Comune = "QUARTU"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9585).Provincia = "CA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9585).Codice = "H118"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9585).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(9586).Comune = "QUARTU SANT'ELENA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9586).Provincia = "CA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9586).Codice = "H118"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9586).CAP = "09045"

        ' Rows 9587 and 9588 are identical, QUARTUCCIU under CA with H119 and 09044, so this name
        ' yields two matches.
        DF_CodiceFiscale_Funzioni.ElencoComuni(9587).Comune = "QUARTUCCIU"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9587).Provincia = "CA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9587).Codice = "H119"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9587).CAP = "09044"

        DF_CodiceFiscale_Funzioni.ElencoComuni(9588).Comune = "QUARTUCCIU"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9588).Provincia = "CA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9588).Codice = "H119"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9588).CAP = "09044"

        DF_CodiceFiscale_Funzioni.ElencoComuni(9589).Comune = "QUASSOLO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9589).Provincia = "TO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9589).Codice = "H120"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9589).CAP = "10010"

        DF_CodiceFiscale_Funzioni.ElencoComuni(9590).Comune = "QUATTORDIO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9590).Provincia = "AL"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9590).Codice = "H121"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9590).CAP = "15028"

        ' QUATTRO CASTELLA contains a space and QUATTROVILLE does not. In ordinal comparison the
        ' space, character 32, sorts before V, so these two adjacent rows are in ordinal order. A
        ' comparison that strips spaces first would keep the same order, because C sorts before V.
        DF_CodiceFiscale_Funzioni.ElencoComuni(9591).Comune = "QUATTRO CASTELLA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9591).Provincia = "RE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9591).Codice = "H122"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9591).CAP = "42020"

        DF_CodiceFiscale_Funzioni.ElencoComuni(9592).Comune = "QUATTROVILLE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9592).Provincia = "MN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9592).Codice = "H123"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9592).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(9593).Comune = "QUERO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9593).Provincia = "BL"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9593).Codice = "H124"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9593).CAP = "32030"

        DF_CodiceFiscale_Funzioni.ElencoComuni(9594).Comune = "QUETTA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9594).Provincia = "TN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9594).Codice = "H125"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9594).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(9595).Comune = "QUILIANO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9595).Provincia = "SV"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9595).Codice = "H126"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9595).CAP = "17047"

        DF_CodiceFiscale_Funzioni.ElencoComuni(9596).Comune = "QUINCINETTO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9596).Provincia = "TO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9596).Codice = "H127"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9596).CAP = "10010"

        DF_CodiceFiscale_Funzioni.ElencoComuni(9597).Comune = "QUINDICI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9597).Provincia = "AV"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9597).Codice = "H128"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9597).CAP = "83020"

        DF_CodiceFiscale_Funzioni.ElencoComuni(9598).Comune = "QUINGENTOLE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9598).Provincia = "MN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9598).Codice = "H129"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9598).CAP = "46020"

        ' Rows 9599 and 9600 are identical, QUINTANO under CR with H130 and 26017, so a name
        ' search returns two matches with the same values.
        DF_CodiceFiscale_Funzioni.ElencoComuni(9599).Comune = "QUINTANO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9599).Provincia = "CR"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9599).Codice = "H130"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9599).CAP = "26017"

        DF_CodiceFiscale_Funzioni.ElencoComuni(9600).Comune = "QUINTANO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9600).Provincia = "CR"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9600).Codice = "H130"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9600).CAP = "26017"

        ' QUINTO appears four times, each time with a different Provincia and Codice: TV H131, VC
        ' H132, VR H133 and VI H134. Each of these codes returns in a longer name later: QUINTO DI
        ' TREVISO (H131), QUINTO VERCELLESE (H132), QUINTO DI VALPANTENA (H133) and QUINTO
        ' VICENTINO (H134). In each pair only the longer name has a CAP.
        DF_CodiceFiscale_Funzioni.ElencoComuni(9601).Comune = "QUINTO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9601).Provincia = "TV"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9601).Codice = "H131"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9601).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(9602).Comune = "QUINTO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9602).Provincia = "VC"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9602).Codice = "H132"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9602).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(9603).Comune = "QUINTO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9603).Provincia = "VR"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9603).Codice = "H133"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9603).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(9604).Comune = "QUINTO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9604).Provincia = "VI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9604).Codice = "H134"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9604).CAP = ""

        ' QUINTO AL MARE has a code of its own, H135. The codes of the four short QUINTO rows
        ' above each recur in a longer name, but this one does not. It also has a CAP, 16166,
        ' while QUARTO AL MARE at 9579 under the same Provincia GE has none.
        DF_CodiceFiscale_Funzioni.ElencoComuni(9605).Comune = "QUINTO AL MARE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9605).Provincia = "GE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9605).Codice = "H135"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9605).CAP = "16166"

        DF_CodiceFiscale_Funzioni.ElencoComuni(9606).Comune = "QUINTO DI TREVISO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9606).Provincia = "TV"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9606).Codice = "H131"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9606).CAP = "31055"

        DF_CodiceFiscale_Funzioni.ElencoComuni(9607).Comune = "QUINTO DI VALPANTENA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9607).Provincia = "VR"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9607).Codice = "H133"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9607).CAP = "37034"

        ' QUINTO ROMANO has H137 and comes before QUINTODECIMO with H136. This is another place
        ' where codes do not rise as the rows go on.
        DF_CodiceFiscale_Funzioni.ElencoComuni(9608).Comune = "QUINTO ROMANO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9608).Provincia = "MI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9608).Codice = "H137"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9608).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(9609).Comune = "QUINTO VERCELLESE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9609).Provincia = "VC"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9609).Codice = "H132"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9609).CAP = "13030"

        DF_CodiceFiscale_Funzioni.ElencoComuni(9610).Comune = "QUINTO VICENTINO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9610).Provincia = "VI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9610).Codice = "H134"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9610).CAP = "36050"

        DF_CodiceFiscale_Funzioni.ElencoComuni(9611).Comune = "QUINTODECIMO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9611).Provincia = "AP"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9611).Codice = "H136"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9611).CAP = "63041"

        ' From 9608 to 9612 the codes read H137, H132, H134, H136 and H138. Neither an ascending
        ' order of codes nor a fixed code-to-index offset holds across the QUINTO block.
        DF_CodiceFiscale_Funzioni.ElencoComuni(9612).Comune = "QUINTOSOLE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9612).Provincia = "MI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9612).Codice = "H138"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9612).CAP = ""

        ' QUINZANELLO does not match StartsWith("QUINZANO"), because its eighth letter is E.
        ' Shortening the prefix by one letter to QUINZAN pulls in this row with its own code,
        ' H139.
        DF_CodiceFiscale_Funzioni.ElencoComuni(9613).Comune = "QUINZANELLO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9613).Provincia = "BS"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9613).Codice = "H139"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9613).CAP = "25020"

        ' QUINZANO is listed for BS (H140), MI (H141) and VR (H142). Each code is shared with a
        ' longer name: QUINZANO D'OGLIO, QUINZANO SAN PIETRO and QUINZANO VERONESE. Only the VR
        ' row of the short name carries a CAP ("37125"), while its longer twin at 9619 has "".
        DF_CodiceFiscale_Funzioni.ElencoComuni(9614).Comune = "QUINZANO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9614).Provincia = "BS"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9614).Codice = "H140"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9614).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(9615).Comune = "QUINZANO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9615).Provincia = "MI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9615).Codice = "H141"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9615).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(9616).Comune = "QUINZANO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9616).Provincia = "VR"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9616).Codice = "H142"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9616).CAP = "37125"

        DF_CodiceFiscale_Funzioni.ElencoComuni(9617).Comune = "QUINZANO D'OGLIO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9617).Provincia = "BS"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9617).Codice = "H140"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9617).CAP = "25027"

        DF_CodiceFiscale_Funzioni.ElencoComuni(9618).Comune = "QUINZANO SAN PIETRO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9618).Provincia = "MI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9618).Codice = "H141"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9618).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(9619).Comune = "QUINZANO VERONESE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9619).Provincia = "VR"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9619).Codice = "H142"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9619).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(9620).Comune = "QUISTELLO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9620).Provincia = "MN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9620).Codice = "H143"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9620).CAP = "46026"

        DF_CodiceFiscale_Funzioni.ElencoComuni(9621).Comune = "QUISTRO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9621).Provincia = "CR"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9621).Codice = "H144"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9621).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(9622).Comune = "QUITTENGO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9622).Provincia = "VC"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9622).Codice = "H145"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9622).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(9623).Comune = "QUITTENGO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9623).Provincia = "BI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9623).Codice = "H145"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9623).CAP = "13812"

        DF_CodiceFiscale_Funzioni.ElencoComuni(9624).Comune = "RABBI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9624).Provincia = "TN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9624).Codice = "H146"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9624).CAP = "38020"

        DF_CodiceFiscale_Funzioni.ElencoComuni(9625).Comune = "RACALE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9625).Provincia = "LE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9625).Codice = "H147"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9625).CAP = "73055"

        DF_CodiceFiscale_Funzioni.ElencoComuni(9626).Comune = "RACALMUTO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9626).Provincia = "AG"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9626).Codice = "H148"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9626).CAP = "92020"

        DF_CodiceFiscale_Funzioni.ElencoComuni(9627).Comune = "RACCOLANA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9627).Provincia = "UD"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9627).Codice = "H149"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9627).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(9628).Comune = "RACCONIGI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9628).Provincia = "CN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9628).Codice = "H150"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9628).CAP = "12035"

        ' RACCOLANA, RACCONIGI and RACCUJA all begin with RACC and lie in three provinces, UD, CN
        ' and ME, with consecutive codes H149 to H151. Only the last two have a CAP.
        DF_CodiceFiscale_Funzioni.ElencoComuni(9629).Comune = "RACCUJA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9629).Provincia = "ME"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9629).Codice = "H151"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9629).CAP = "98067"

        ' RACIGNES at 9630 and RACINES at 9631 differ by one letter, but both use H152 with
        ' Provincia BZ. Each holds its two names joined by " * ". Searching for either spelling
        ' finds a row with the same code.
        DF_CodiceFiscale_Funzioni.ElencoComuni(9630).Comune = "RACIGNES * RATSCHINGS"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9630).Provincia = "BZ"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9630).Codice = "H152"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9630).CAP = ""

        ' A search inside the string for RATSCHINGS matches both 9630 and 9631, so that name gives
        ' two rows, each with H152.
        DF_CodiceFiscale_Funzioni.ElencoComuni(9631).Comune = "RACINES * RATSCHINGS"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9631).Provincia = "BZ"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9631).Codice = "H152"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9631).CAP = ""

        ' RADDA and RADDA IN CHIANTI share H153 under SI. Only the longer name carries the CAP
        ' "53017".
        DF_CodiceFiscale_Funzioni.ElencoComuni(9632).Comune = "RADDA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9632).Provincia = "SI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9632).Codice = "H153"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9632).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(9633).Comune = "RADDA IN CHIANTI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9633).Provincia = "SI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9633).Codice = "H153"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9633).CAP = "53017"

        DF_CodiceFiscale_Funzioni.ElencoComuni(9634).Comune = "RADDUSA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9634).Provincia = "CT"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9634).Codice = "H154"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9634).CAP = "95040"

        DF_CodiceFiscale_Funzioni.ElencoComuni(9635).Comune = "RADICENA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9635).Provincia = "RC"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9635).Codice = "H155"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9635).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(9636).Comune = "RADICOFANI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9636).Provincia = "SI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9636).Codice = "H156"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9636).CAP = "53040"

        DF_CodiceFiscale_Funzioni.ElencoComuni(9637).Comune = "RADICONDOLI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9637).Provincia = "SI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9637).Codice = "H157"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9637).CAP = "53030"

        ' RAFFA is a prefix of RAFFADALI, so StartsWith("RAFFA") returns 9638 and 9639, with codes
        ' H158 and H159 in provinces BS and AG.
        DF_CodiceFiscale_Funzioni.ElencoComuni(9638).Comune = "RAFFA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9638).Provincia = "BS"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9638).Codice = "H158"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9638).CAP = "25080"

        DF_CodiceFiscale_Funzioni.ElencoComuni(9639).Comune = "RAFFADALI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9639).Provincia = "AG"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9639).Codice = "H159"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9639).CAP = "92015"

        ' RAGALNA and RADDUSA at 9634 are both CT, yet their codes M287 and H154 begin with
        ' different letters. Grouping rows by the first letter of Codice does not group them by
        ' province.
        DF_CodiceFiscale_Funzioni.ElencoComuni(9640).Comune = "RAGALNA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9640).Provincia = "CT"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9640).Codice = "M287"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9640).CAP = "95030"

        DF_CodiceFiscale_Funzioni.ElencoComuni(9641).Comune = "RAGGIOLO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9641).Provincia = "AR"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9641).Codice = "H160"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9641).CAP = "52010"

        DF_CodiceFiscale_Funzioni.ElencoComuni(9642).Comune = "RAGOGNA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9642).Provincia = "UD"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9642).Codice = "H161"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9642).CAP = "33030"

        DF_CodiceFiscale_Funzioni.ElencoComuni(9643).Comune = "RAGOLI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9643).Provincia = "TN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9643).Codice = "H162"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9643).CAP = "38070"

        ' RAGUSA and RAGUSA IBLA share the CAP "97100" but have different codes, H163 and H164. A
        ' CAP therefore does not identify one Codice. RAGUSA IBLA and RAGUSA INFERIORE share H164
        ' but have different CAP values, "97100" and "". A Codice therefore does not identify one
        ' CAP either.
        DF_CodiceFiscale_Funzioni.ElencoComuni(9644).Comune = "RAGUSA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9644).Provincia = "RG"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9644).Codice = "H163"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9644).CAP = "97100"

        DF_CodiceFiscale_Funzioni.ElencoComuni(9645).Comune = "RAGUSA IBLA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9645).Provincia = "RG"
        ' RAGUSA is a prefix of both later names, so StartsWith("RAGUSA") returns 9644, 9645 and
        ' 9646, with two distinct codes among the three rows. A search on CAP 97100 returns only
        ' the first two.
        DF_CodiceFiscale_Funzioni.ElencoComuni(9645).Codice = "H164"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9645).CAP = "97100"

        DF_CodiceFiscale_Funzioni.ElencoComuni(9646).Comune = "RAGUSA INFERIORE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9646).Provincia = "RG"
        DF_CodiceFiscale_Funzioni.ElencoComuni(9646).Codice = "H164"
        ' This row closes the range at 9646. The method ends after 804 field assignments, 201 rows
        ' of four, and leaves the element at 9647, if one exists, as it was.
        DF_CodiceFiscale_Funzioni.ElencoComuni(9646).CAP = ""

    End Sub

End Module
