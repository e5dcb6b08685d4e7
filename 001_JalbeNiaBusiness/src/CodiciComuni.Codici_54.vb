' Fills slots 10853 through 11053 of ElencoComuni, one block of four string assignments per slot:
' Comune, Provincia, Codice and CAP. The routine only writes. It reads nothing back and returns
' nothing, so each row's content is fixed entirely by the literals here. The collection must
' already reach index 11053 when this runs, or the first out-of-range assignment fails and the
' slots after it stay as they were. Rows are not unique by name, by province or by Codice, so any
' lookup over this range has to decide which of several matches it wants.
Partial Module CodiciComuni


    ''' <summary>
    ''' Writes 201 consecutive slots, from 10853 to 11053, with no loop and no branch, so the
    ''' indices are hard-coded and must stay in step with the size the collection is given. Every
    ''' slot receives all four fields, so a second call rewrites the same values and changes
    ''' nothing. Being Private, it can only be called from inside CodiciComuni.
    ''' </summary>
    Private Sub Codici_54()
        ' Comune can carry two names joined by " * ", as here. The field keeps the whole string,
        ' so an exact comparison matches only the full pair. Finding the row by either name alone
        ' needs a split on that separator or a substring test.
        ElencoComuni(10853).Comune = "SAN MARTINO IN PASSIRIA * SANKT MARTIN IN PASSEIER"
        ElencoComuni(10853).Provincia = "BZ"
        ElencoComuni(10853).Codice = "H989"
        ' CAP is assigned an empty literal rather than skipped, so this slot never keeps a value
        ' from an earlier fill. Code that needs a postal code has to check the length before using
        ' it.
        ElencoComuni(10853).CAP = ""

        ElencoComuni(10854).Comune = "SAN MARTINO IN PENSILIS"
        ElencoComuni(10854).Provincia = "CB"
        ElencoComuni(10854).Codice = "H990"
        ElencoComuni(10854).CAP = "86046"

        ElencoComuni(10855).Comune = "SAN MARTINO IN RIO"
        ElencoComuni(10855).Provincia = "RE"
        ElencoComuni(10855).Codice = "I011"
        ElencoComuni(10855).CAP = "42018"

        ' Slots 10856 and 10857 share both the name and Codice I012 but sit in provinces MI and
        ' LO, and only the LO row has a CAP (26817). A search by Codice that stops at the first
        ' hit returns the MI row with an empty CAP. To get a postal code it has to keep scanning
        ' to 10857.
        ElencoComuni(10856).Comune = "SAN MARTINO IN STRADA"
        ElencoComuni(10856).Provincia = "MI"
        ElencoComuni(10856).Codice = "I012"
        ElencoComuni(10856).CAP = ""

        ElencoComuni(10857).Comune = "SAN MARTINO IN STRADA"
        ElencoComuni(10857).Provincia = "LO"
        ElencoComuni(10857).Codice = "I012"
        ElencoComuni(10857).CAP = "26817"

        ElencoComuni(10858).Comune = "SAN MARTINO IN VALLE"
        ElencoComuni(10858).Provincia = "PL"
        ElencoComuni(10858).Codice = "H993"
        ElencoComuni(10858).CAP = ""

        ' Slots 10859 and 10860 receive identical values in all four fields. Taking either the
        ' first or the last match gives the same data, but a match count or a list built from this
        ' range shows the name twice.
        ElencoComuni(10859).Comune = "SAN MARTINO QUISCA"
        ElencoComuni(10859).Provincia = "GO"
        ElencoComuni(10859).Codice = "I013"
        ElencoComuni(10859).CAP = ""

        ElencoComuni(10860).Comune = "SAN MARTINO QUISCA"
        ElencoComuni(10860).Provincia = "GO"
        ElencoComuni(10860).Codice = "I013"
        ElencoComuni(10860).CAP = ""

        ElencoComuni(10861).Comune = "SAN MARTINO SANNITA"
        ElencoComuni(10861).Provincia = "BN"
        ElencoComuni(10861).Codice = "I002"
        ElencoComuni(10861).CAP = "82010"

        ElencoComuni(10862).Comune = "SAN MARTINO SICCOMARIO"
        ElencoComuni(10862).Provincia = "PV"
        ElencoComuni(10862).Codice = "I014"
        ElencoComuni(10862).CAP = "27028"

        ' Slots 10863, 10864 and 10865 are written with the same four values, so a search for this
        ' name returns three equal rows, each with CAP 43030.
        ElencoComuni(10863).Comune = "SAN MARTINO SINZANO"
        ElencoComuni(10863).Provincia = "PR"
        ElencoComuni(10863).Codice = "I015"
        ElencoComuni(10863).CAP = "43030"

        ElencoComuni(10864).Comune = "SAN MARTINO SINZANO"
        ElencoComuni(10864).Provincia = "PR"
        ElencoComuni(10864).Codice = "I015"
        ElencoComuni(10864).CAP = "43030"

        ElencoComuni(10865).Comune = "SAN MARTINO SINZANO"
        ElencoComuni(10865).Provincia = "PR"
        ElencoComuni(10865).Codice = "I015"
        ElencoComuni(10865).CAP = "43030"

        ElencoComuni(10866).Comune = "SAN MARTINO SULLA MARRUCINA"
        ElencoComuni(10866).Provincia = "CH"
        ElencoComuni(10866).Codice = "H991"
        ElencoComuni(10866).CAP = "66010"

        ElencoComuni(10867).Comune = "SAN MARTINO VALLE CAUDINA"
        ElencoComuni(10867).Provincia = "AV"
        ElencoComuni(10867).Codice = "I016"
        ElencoComuni(10867).CAP = "83018"

        ' SAN MARZANO fills 10868, 10869 and 10870 in provinces AL, LE and SA with Codici I017,
        ' I018 and I019. The name alone is ambiguous here. Name plus Provincia picks exactly one
        ' of the three, and so does Codice on its own within these three rows.
        ElencoComuni(10868).Comune = "SAN MARZANO"
        ElencoComuni(10868).Provincia = "AL"
        ElencoComuni(10868).Codice = "I017"
        ElencoComuni(10868).CAP = ""

        ElencoComuni(10869).Comune = "SAN MARZANO"
        ElencoComuni(10869).Provincia = "LE"
        ElencoComuni(10869).Codice = "I018"
        ElencoComuni(10869).CAP = ""

        ElencoComuni(10870).Comune = "SAN MARZANO"
        ElencoComuni(10870).Provincia = "SA"
        ElencoComuni(10870).Codice = "I019"
        ElencoComuni(10870).CAP = ""

        ' I018 repeats the LE row at 10869 under another name and province, so a Codice does not
        ' fix a single province. A reverse lookup from I018 meets LE at 10869 first and this TA
        ' row second, and only this one has a CAP (74020).
        ElencoComuni(10871).Comune = "SAN MARZANO DI SAN GIUSEPPE"
        ElencoComuni(10871).Provincia = "TA"
        ElencoComuni(10871).Codice = "I018"
        ElencoComuni(10871).CAP = "74020"

        ElencoComuni(10872).Comune = "SAN MARZANO MOASCA"
        ElencoComuni(10872).Provincia = "AL"
        ElencoComuni(10872).Codice = "I020"
        ElencoComuni(10872).CAP = ""

        ElencoComuni(10873).Comune = "SAN MARZANO MOASCA"
        ElencoComuni(10873).Provincia = "AL"
        ElencoComuni(10873).Codice = "I020"
        ElencoComuni(10873).CAP = ""

        ' Same pattern as I018: I017 belongs to the AL row at 10868 and to this AT row. A
        ' first-hit search by I017 returns AL with an empty CAP, while this row carries 14050.
        ElencoComuni(10874).Comune = "SAN MARZANO OLIVETO"
        ElencoComuni(10874).Provincia = "AT"
        ElencoComuni(10874).Codice = "I017"
        ElencoComuni(10874).CAP = "14050"

        ' I019 is shared with 10870. Both rows are in SA, so name is the only field that tells
        ' them apart, and only this row has a CAP (84010).
        ElencoComuni(10875).Comune = "SAN MARZANO SUL SARNO"
        ElencoComuni(10875).Provincia = "SA"
        ElencoComuni(10875).Codice = "I019"
        ElencoComuni(10875).CAP = "84010"

        ElencoComuni(10876).Comune = "SAN MARZANOTTO"
        ElencoComuni(10876).Provincia = "AL"
        ElencoComuni(10876).Codice = "I021"
        ElencoComuni(10876).CAP = ""

        ElencoComuni(10877).Comune = "SAN MASSIMO"
        ElencoComuni(10877).Provincia = "VR"
        ElencoComuni(10877).Codice = "I022"
        ElencoComuni(10877).CAP = ""

        ElencoComuni(10878).Comune = "SAN MASSIMO"
        ElencoComuni(10878).Provincia = "CB"
        ElencoComuni(10878).Codice = "I023"
        ElencoComuni(10878).CAP = "86027"

        ElencoComuni(10879).Comune = "SAN MASSIMO ALL'ADIGE"
        ElencoComuni(10879).Provincia = "VR"
        ElencoComuni(10879).Codice = "I022"
        ElencoComuni(10879).CAP = "37139"

        ' Codice does not always follow the I-series run around it. It is E003 here, and later
        ' H712, H749, H117, G923, B449, A368, G383, G407, B906, B310, G788 and F529. Code that
        ' sorts by Codice or derives ranges from it cannot assume it grows with the slot index.
        ElencoComuni(10880).Comune = "SAN MAURIZIO"
        ElencoComuni(10880).Provincia = "NO"
        ElencoComuni(10880).Codice = "E003"
        ElencoComuni(10880).CAP = ""

        ElencoComuni(10881).Comune = "SAN MAURIZIO CANAVESE"
        ElencoComuni(10881).Provincia = "TO"
        ElencoComuni(10881).Codice = "I024"
        ElencoComuni(10881).CAP = "10077"

        ElencoComuni(10882).Comune = "SAN MAURIZIO D'OPAGLIO"
        ElencoComuni(10882).Provincia = "NO"
        ElencoComuni(10882).Codice = "I025"
        ElencoComuni(10882).CAP = "28017"

        ' SAN MAURO takes five rows, 10883 to 10887, in CZ, FC, PA, PZ and TO, each with its own
        ' Codice from I026 to I030. None has a CAP, so a name-only lookup gives five candidates
        ' and no postal code.
        ElencoComuni(10883).Comune = "SAN MAURO"
        ElencoComuni(10883).Provincia = "CZ"
        ElencoComuni(10883).Codice = "I026"
        ElencoComuni(10883).CAP = ""

        ElencoComuni(10884).Comune = "SAN MAURO"
        ElencoComuni(10884).Provincia = "FC"
        ElencoComuni(10884).Codice = "I027"
        ElencoComuni(10884).CAP = ""

        ElencoComuni(10885).Comune = "SAN MAURO"
        ElencoComuni(10885).Provincia = "PA"
        ElencoComuni(10885).Codice = "I028"
        ElencoComuni(10885).CAP = ""

        ElencoComuni(10886).Comune = "SAN MAURO"
        ElencoComuni(10886).Provincia = "PZ"
        ElencoComuni(10886).Codice = "I029"
        ElencoComuni(10886).CAP = ""

        ElencoComuni(10887).Comune = "SAN MAURO"
        ElencoComuni(10887).Provincia = "TO"
        ElencoComuni(10887).Codice = "I030"
        ElencoComuni(10887).CAP = ""

        ' I028 is shared with the PA row at 10885, which has no CAP. A first-hit search by I028
        ' returns 10885 and an empty CAP, and only a search that goes on to this slot gets 90010.
        ElencoComuni(10888).Comune = "SAN MAURO CASTELVERDE"
        ElencoComuni(10888).Provincia = "PA"
        ElencoComuni(10888).Codice = "I028"
        ElencoComuni(10888).CAP = "90010"

        ElencoComuni(10889).Comune = "SAN MAURO CILENTO"
        ElencoComuni(10889).Provincia = "SA"
        ElencoComuni(10889).Codice = "I031"
        ElencoComuni(10889).CAP = "84070"

        ' A lookup by Codice I027 finds four FC rows, 10884, 10890, 10891 and 10897, under four
        ' different names. All four have an empty CAP, so no scan over this range yields a postal
        ' code for I027.
        ElencoComuni(10890).Comune = "SAN MAURO DI ROMA"
        ElencoComuni(10890).Provincia = "FC"
        ElencoComuni(10890).Codice = "I027"
        ElencoComuni(10890).CAP = ""

        ElencoComuni(10891).Comune = "SAN MAURO DI ROMAGNA"
        ElencoComuni(10891).Provincia = "FC"
        ElencoComuni(10891).Codice = "I027"
        ElencoComuni(10891).CAP = ""

        ' H712 appears only once in this range, so a lookup by this Codice here has a single
        ' answer with CAP 37030.
        ElencoComuni(10892).Comune = "SAN MAURO DI SALINE"
        ElencoComuni(10892).Provincia = "VR"
        ElencoComuni(10892).Codice = "H712"
        ElencoComuni(10892).CAP = "37030"

        ElencoComuni(10893).Comune = "SAN MAURO FORTE"
        ElencoComuni(10893).Provincia = "MT"
        ElencoComuni(10893).Codice = "I029"
        ElencoComuni(10893).CAP = "75010"

        ElencoComuni(10894).Comune = "SAN MAURO LA BRUCA"
        ElencoComuni(10894).Provincia = "SA"
        ElencoComuni(10894).Codice = "I032"
        ElencoComuni(10894).CAP = "84070"

        ' I026 links three rows: SAN MAURO CZ at 10883, this CZ row, and the KR row at 10896. Only
        ' 10896 has a CAP (88831), so a search by Codice reaches a postal code only on its third
        ' match.
        ElencoComuni(10895).Comune = "SAN MAURO MARCHESATO"
        ElencoComuni(10895).Provincia = "CZ"
        ElencoComuni(10895).Codice = "I026"
        ElencoComuni(10895).CAP = ""

        ElencoComuni(10896).Comune = "SAN MAURO MARCHESATO"
        ElencoComuni(10896).Provincia = "KR"
        ElencoComuni(10896).Codice = "I026"
        ElencoComuni(10896).CAP = "88831"

        ElencoComuni(10897).Comune = "SAN MAURO PASCOLI"
        ElencoComuni(10897).Provincia = "FC"
        ElencoComuni(10897).Codice = "I027"
        ElencoComuni(10897).CAP = ""

        ElencoComuni(10898).Comune = "SAN MAURO TORINESE"
        ElencoComuni(10898).Provincia = "TO"
        ElencoComuni(10898).Codice = "I030"
        ElencoComuni(10898).CAP = "10099"

        ' SAN MICHELE covers ten rows, 10899 to 10908. CN appears twice, at 10904 with I037 and at
        ' 10905 with I038, so even name plus Provincia leaves two rows there. Only Codice
        ' separates them. Of the ten, only AL (15040) and CT (95024) carry a CAP.
        ElencoComuni(10899).Comune = "SAN MICHELE"
        ElencoComuni(10899).Provincia = "AL"
        ElencoComuni(10899).Codice = "I033"
        ElencoComuni(10899).CAP = "15040"

        ElencoComuni(10900).Comune = "SAN MICHELE"
        ElencoComuni(10900).Provincia = "AV"
        ElencoComuni(10900).Codice = "I034"
        ElencoComuni(10900).CAP = ""

        ElencoComuni(10901).Comune = "SAN MICHELE"
        ElencoComuni(10901).Provincia = "BA"
        ElencoComuni(10901).Codice = "H749"
        ElencoComuni(10901).CAP = ""

        ElencoComuni(10902).Comune = "SAN MICHELE"
        ElencoComuni(10902).Provincia = "CT"
        ElencoComuni(10902).Codice = "I035"
        ElencoComuni(10902).CAP = "95024"

        ' I036 in CR recurs at 10911 and 10912, which are identical to each other. A search by
        ' I036 therefore returns three rows, none with a CAP.
        ElencoComuni(10903).Comune = "SAN MICHELE"
        ElencoComuni(10903).Provincia = "CR"
        ElencoComuni(10903).Codice = "I036"
        ElencoComuni(10903).CAP = ""

        ElencoComuni(10904).Comune = "SAN MICHELE"
        ElencoComuni(10904).Provincia = "CN"
        ElencoComuni(10904).Codice = "I037"
        ElencoComuni(10904).CAP = ""

        ElencoComuni(10905).Comune = "SAN MICHELE"
        ElencoComuni(10905).Provincia = "CN"
        ElencoComuni(10905).Codice = "I038"
        ElencoComuni(10905).CAP = ""

        ElencoComuni(10906).Comune = "SAN MICHELE"
        ElencoComuni(10906).Provincia = "RM"
        ElencoComuni(10906).Codice = "I039"
        ElencoComuni(10906).CAP = ""

        ElencoComuni(10907).Comune = "SAN MICHELE"
        ElencoComuni(10907).Provincia = "VE"
        ElencoComuni(10907).Codice = "I040"
        ElencoComuni(10907).CAP = ""

        ElencoComuni(10908).Comune = "SAN MICHELE"
        ElencoComuni(10908).Provincia = "VR"
        ElencoComuni(10908).Codice = "I041"
        ElencoComuni(10908).CAP = ""

        ' I040 pairs this row with the VE SAN MICHELE at 10907. Here the longer name holds the CAP
        ' (30028) and the shorter one does not.
        ElencoComuni(10909).Comune = "SAN MICHELE AL TAGLIAMENTO"
        ElencoComuni(10909).Provincia = "VE"
        ElencoComuni(10909).Codice = "I040"
        ElencoComuni(10909).CAP = "30028"

        ElencoComuni(10910).Comune = "SAN MICHELE ALL'ADIGE"
        ElencoComuni(10910).Provincia = "TN"
        ElencoComuni(10910).Codice = "I042"
        ElencoComuni(10910).CAP = "38010"

        ElencoComuni(10911).Comune = "SAN MICHELE CREMASCO"
        ElencoComuni(10911).Provincia = "CR"
        ElencoComuni(10911).Codice = "I036"
        ElencoComuni(10911).CAP = ""

        ElencoComuni(10912).Comune = "SAN MICHELE CREMASCO"
        ElencoComuni(10912).Provincia = "CR"
        ElencoComuni(10912).Codice = "I036"
        ElencoComuni(10912).CAP = ""

        ' I033 also belongs to the AL row at 10899, which does have a CAP (15040). The order is
        ' the reverse of the earlier pairs: a first-hit search by I033 gets the postal code, and
        ' this AT row would add only an empty one.
        ElencoComuni(10913).Comune = "SAN MICHELE D'ASTI"
        ElencoComuni(10913).Provincia = "AT"
        ElencoComuni(10913).Codice = "I033"
        ElencoComuni(10913).CAP = ""

        ElencoComuni(10914).Comune = "SAN MICHELE DEL QUARTO"
        ElencoComuni(10914).Provincia = "VE"
        ElencoComuni(10914).Codice = "H117"
        ElencoComuni(10914).CAP = ""

        ElencoComuni(10915).Comune = "SAN MICHELE DELLE BADESSE"
        ElencoComuni(10915).Provincia = "PD"
        ElencoComuni(10915).Codice = "I043"
        ElencoComuni(10915).CAP = ""

        ElencoComuni(10916).Comune = "SAN MICHELE DI GANZARIA"
        ElencoComuni(10916).Provincia = "CT"
        ElencoComuni(10916).Codice = "I035"
        ElencoComuni(10916).CAP = "95040"

        ElencoComuni(10917).Comune = "SAN MICHELE DI POSTUMIA"
        ElencoComuni(10917).Provincia = "TS"
        ElencoComuni(10917).Codice = "I044"
        ElencoComuni(10917).CAP = ""

        ElencoComuni(10918).Comune = "SAN MICHELE DI SERINO"
        ElencoComuni(10918).Provincia = "AV"
        ElencoComuni(10918).Codice = "I034"
        ElencoComuni(10918).CAP = "83020"

        ElencoComuni(10919).Comune = "SAN MICHELE EXTRA"
        ElencoComuni(10919).Provincia = "VR"
        ElencoComuni(10919).Codice = "I041"
        ElencoComuni(10919).CAP = "37132"

        ' I039 is shared with the RM row at 10906. CAP "01020" shows why the field is a string:
        ' converting it to an integer would give 1020 and lose the leading zero.
        ElencoComuni(10920).Comune = "SAN MICHELE IN TEVERINA"
        ElencoComuni(10920).Provincia = "VT"
        ElencoComuni(10920).Codice = "I039"
        ElencoComuni(10920).CAP = "01020"

        ' The trailing apostrophe is part of the stored name. A comparison with any other spelling
        ' of the last letter does not match. Inside a double-quoted Visual Basic literal the
        ' apostrophe is ordinary text and does not start a comment.
        ElencoComuni(10921).Comune = "SAN MICHELE MONDOVI'"
        ElencoComuni(10921).Provincia = "CN"
        ElencoComuni(10921).Codice = "I037"
        ElencoComuni(10921).CAP = "12080"

        ElencoComuni(10922).Comune = "SAN MICHELE PRAZZO"
        ElencoComuni(10922).Provincia = "CN"
        ElencoComuni(10922).Codice = "I038"
        ElencoComuni(10922).CAP = "12020"

        ElencoComuni(10923).Comune = "SAN MICHELE SALENTINO"
        ElencoComuni(10923).Provincia = "BR"
        ElencoComuni(10923).Codice = "I045"
        ElencoComuni(10923).CAP = "72018"

        ElencoComuni(10924).Comune = "SAN MINIATO"
        ElencoComuni(10924).Provincia = "PI"
        ElencoComuni(10924).Codice = "I046"
        ElencoComuni(10924).CAP = "56028"

        ' I024 covers three TO rows: 10881, this one and 10926. Only 10881 has a CAP (10077), so a
        ' first-hit search by I024 already returns a postal code, while a name search for these
        ' two spellings returns none.
        ElencoComuni(10925).Comune = "SAN MORIZIO"
        ElencoComuni(10925).Provincia = "TO"
        ElencoComuni(10925).Codice = "I024"
        ElencoComuni(10925).CAP = ""

        ElencoComuni(10926).Comune = "SAN MORIZIO CANAVESE"
        ElencoComuni(10926).Provincia = "TO"
        ElencoComuni(10926).Codice = "I024"
        ElencoComuni(10926).CAP = ""

        ElencoComuni(10927).Comune = "SAN NAZARIO"
        ElencoComuni(10927).Provincia = "VI"
        ElencoComuni(10927).Codice = "I047"
        ElencoComuni(10927).CAP = "36020"

        ' SAN NAZZARO in BN has Codice I049, but the next BN row with a longer name, 10931, has
        ' B449. A shared province and name prefix does not imply a shared Codice. The BS and CO
        ' rows each pair with a longer name later on.
        ElencoComuni(10928).Comune = "SAN NAZZARO"
        ElencoComuni(10928).Provincia = "BN"
        ElencoComuni(10928).Codice = "I049"
        ElencoComuni(10928).CAP = "82018"

        ElencoComuni(10929).Comune = "SAN NAZZARO"
        ElencoComuni(10929).Provincia = "BS"
        ElencoComuni(10929).Codice = "I050"
        ElencoComuni(10929).CAP = ""

        ElencoComuni(10930).Comune = "SAN NAZZARO"
        ElencoComuni(10930).Provincia = "CO"
        ElencoComuni(10930).Codice = "I051"
        ElencoComuni(10930).CAP = ""

        ElencoComuni(10931).Comune = "SAN NAZZARO CALVI"
        ElencoComuni(10931).Provincia = "BN"
        ElencoComuni(10931).Codice = "B449"
        ElencoComuni(10931).CAP = ""

        ElencoComuni(10932).Comune = "SAN NAZZARO MELLA"
        ElencoComuni(10932).Provincia = "BS"
        ElencoComuni(10932).Codice = "I050"
        ElencoComuni(10932).CAP = ""

        ElencoComuni(10933).Comune = "SAN NAZZARO SESIA"
        ElencoComuni(10933).Provincia = "NO"
        ElencoComuni(10933).Codice = "I052"
        ElencoComuni(10933).CAP = "28060"

        ElencoComuni(10934).Comune = "SAN NAZZARO VAL CAVARGNA"
        ElencoComuni(10934).Provincia = "CO"
        ElencoComuni(10934).Codice = "I051"
        ElencoComuni(10934).CAP = "22010"

        ' SAN NICANDRO has three rows in BA, FG and AQ. The AQ Codice I055 recurs at 10938, and
        ' none of the four rows has a CAP.
        ElencoComuni(10935).Comune = "SAN NICANDRO"
        ElencoComuni(10935).Provincia = "BA"
        ElencoComuni(10935).Codice = "I053"
        ElencoComuni(10935).CAP = ""

        ElencoComuni(10936).Comune = "SAN NICANDRO"
        ElencoComuni(10936).Provincia = "FG"
        ElencoComuni(10936).Codice = "I054"
        ElencoComuni(10936).CAP = ""

        ElencoComuni(10937).Comune = "SAN NICANDRO"
        ElencoComuni(10937).Provincia = "AQ"
        ElencoComuni(10937).Codice = "I055"
        ElencoComuni(10937).CAP = ""

        ElencoComuni(10938).Comune = "SAN NICANDRO D'AQUILA"
        ElencoComuni(10938).Provincia = "AQ"
        ElencoComuni(10938).Codice = "I055"
        ElencoComuni(10938).CAP = ""

        ElencoComuni(10939).Comune = "SAN NICCOLO"
        ElencoComuni(10939).Provincia = "RO"
        ElencoComuni(10939).Codice = "G923"
        ElencoComuni(10939).CAP = ""

        ' SAN NICOLA appears twice in CZ with different Codici, I057 at 10941 and I058 at 10942.
        ' Each of those Codici then reappears in a CZ row and in a KR or VV row further down, and
        ' only those second rows have a CAP.
        ElencoComuni(10940).Comune = "SAN NICOLA"
        ElencoComuni(10940).Provincia = "CE"
        ElencoComuni(10940).Codice = "I056"
        ElencoComuni(10940).CAP = ""

        ElencoComuni(10941).Comune = "SAN NICOLA"
        ElencoComuni(10941).Provincia = "CZ"
        ElencoComuni(10941).Codice = "I057"
        ElencoComuni(10941).CAP = ""

        ElencoComuni(10942).Comune = "SAN NICOLA"
        ElencoComuni(10942).Provincia = "CZ"
        ElencoComuni(10942).Codice = "I058"
        ElencoComuni(10942).CAP = ""

        ElencoComuni(10943).Comune = "SAN NICOLA ARCELLA"
        ElencoComuni(10943).Provincia = "CS"
        ElencoComuni(10943).Codice = "I060"
        ElencoComuni(10943).CAP = "87020"

        ElencoComuni(10944).Comune = "SAN NICOLA BARONIA"
        ElencoComuni(10944).Provincia = "AV"
        ElencoComuni(10944).Codice = "I061"
        ElencoComuni(10944).CAP = "83050"

        ' I058 links 10942, this CZ row and the VV row at 10946. Only 10946 has a CAP (89821), so
        ' the postal code sits on the third match.
        ElencoComuni(10945).Comune = "SAN NICOLA DA CRISSA"
        ElencoComuni(10945).Provincia = "CZ"
        ElencoComuni(10945).Codice = "I058"
        ElencoComuni(10945).CAP = ""

        ElencoComuni(10946).Comune = "SAN NICOLA DA CRISSA"
        ElencoComuni(10946).Provincia = "VV"
        ElencoComuni(10946).Codice = "I058"
        ElencoComuni(10946).CAP = "89821"

        ' I057 links 10941, this CZ row and the KR row at 10948. Only 10948 has CAP 88817.
        ElencoComuni(10947).Comune = "SAN NICOLA DELL'ALTO"
        ElencoComuni(10947).Provincia = "CZ"
        ElencoComuni(10947).Codice = "I057"
        ElencoComuni(10947).CAP = ""

        ElencoComuni(10948).Comune = "SAN NICOLA DELL'ALTO"
        ElencoComuni(10948).Provincia = "KR"
        ElencoComuni(10948).Codice = "I057"
        ElencoComuni(10948).CAP = "88817"

        ElencoComuni(10949).Comune = "SAN NICOLA LA STRADA"
        ElencoComuni(10949).Provincia = "CE"
        ElencoComuni(10949).Codice = "I056"
        ElencoComuni(10949).CAP = "81020"

        ElencoComuni(10950).Comune = "SAN NICOLA MANFREDI"
        ElencoComuni(10950).Provincia = "BN"
        ElencoComuni(10950).Codice = "I062"
        ElencoComuni(10950).CAP = "82010"

        ElencoComuni(10951).Comune = "SAN NICOLO'"
        ElencoComuni(10951).Provincia = "BL"
        ElencoComuni(10951).Codice = "I063"
        ElencoComuni(10951).CAP = ""

        ' A368 is shared by a CA row and an OR row of the same name. Only the OR row has a CAP,
        ' "09097", whose leading zero again depends on the string type.
        ElencoComuni(10952).Comune = "SAN NICOLO' D'ARCIDANO"
        ElencoComuni(10952).Provincia = "CA"
        ElencoComuni(10952).Codice = "A368"
        ElencoComuni(10952).CAP = ""

        ElencoComuni(10953).Comune = "SAN NICOLO' D'ARCIDANO"
        ElencoComuni(10953).Provincia = "OR"
        ElencoComuni(10953).Codice = "A368"
        ElencoComuni(10953).CAP = "09097"

        ElencoComuni(10954).Comune = "SAN NICOLO' DI COMELICO"
        ElencoComuni(10954).Provincia = "BL"
        ElencoComuni(10954).Codice = "I063"
        ElencoComuni(10954).CAP = "32040"

        ' G383 occurs once, with CAP "09040". Reading it as a number would give 9040.
        ElencoComuni(10955).Comune = "SAN NICOLO' GERREI"
        ElencoComuni(10955).Provincia = "CA"
        ElencoComuni(10955).Codice = "G383"
        ElencoComuni(10955).CAP = "09040"

        ElencoComuni(10956).Comune = "SAN NOVO"
        ElencoComuni(10956).Provincia = "MI"
        ElencoComuni(10956).Codice = "I064"
        ElencoComuni(10956).CAP = ""

        ElencoComuni(10957).Comune = "SAN PANCRAZIO"
        ElencoComuni(10957).Provincia = "LE"
        ElencoComuni(10957).Codice = "I066"
        ElencoComuni(10957).CAP = ""

        ElencoComuni(10958).Comune = "SAN PANCRAZIO"
        ElencoComuni(10958).Provincia = "MI"
        ElencoComuni(10958).Codice = "I067"
        ElencoComuni(10958).CAP = ""

        ElencoComuni(10959).Comune = "SAN PANCRAZIO"
        ElencoComuni(10959).Provincia = "PR"
        ElencoComuni(10959).Codice = "I068"
        ElencoComuni(10959).CAP = ""

        ' Second bilingual name in this range, again BZ with no CAP. A search for SAN PANCRAZIO
        ' alone matches this row only through a substring or split, since the stored text
        ' continues after " * ".
        ElencoComuni(10960).Comune = "SAN PANCRAZIO * SANKT PANKRAZ"
        ElencoComuni(10960).Provincia = "BZ"
        ElencoComuni(10960).Codice = "I065"
        ElencoComuni(10960).CAP = ""

        ElencoComuni(10961).Comune = "SAN PANCRAZIO AL COLLE"
        ElencoComuni(10961).Provincia = "MI"
        ElencoComuni(10961).Codice = "I067"
        ElencoComuni(10961).CAP = ""

        ElencoComuni(10962).Comune = "SAN PANCRAZIO PARMENSE"
        ElencoComuni(10962).Provincia = "PR"
        ElencoComuni(10962).Codice = "I068"
        ElencoComuni(10962).CAP = "43016"

        ElencoComuni(10963).Comune = "SAN PANCRAZIO SALENTINO"
        ElencoComuni(10963).Provincia = "BR"
        ElencoComuni(10963).Codice = "I066"
        ElencoComuni(10963).CAP = "72026"

        ElencoComuni(10964).Comune = "SAN PANTALEO"
        ElencoComuni(10964).Provincia = "CA"
        ElencoComuni(10964).Codice = "I069"
        ElencoComuni(10964).CAP = ""

        ' Of the six SAN PAOLO rows, 10965 to 10970, only this BS row (G407) has a CAP. The other
        ' five, in AL, AN, FG, NA and NO, each share their Codice with a longer name further on.
        ElencoComuni(10965).Comune = "SAN PAOLO"
        ElencoComuni(10965).Provincia = "BS"
        ElencoComuni(10965).Codice = "G407"
        ElencoComuni(10965).CAP = "25020"

        ElencoComuni(10966).Comune = "SAN PAOLO"
        ElencoComuni(10966).Provincia = "AL"
        ElencoComuni(10966).Codice = "I070"
        ElencoComuni(10966).CAP = ""

        ElencoComuni(10967).Comune = "SAN PAOLO"
        ElencoComuni(10967).Provincia = "AN"
        ElencoComuni(10967).Codice = "I071"
        ElencoComuni(10967).CAP = ""

        ElencoComuni(10968).Comune = "SAN PAOLO"
        ElencoComuni(10968).Provincia = "FG"
        ElencoComuni(10968).Codice = "I072"
        ElencoComuni(10968).CAP = ""

        ElencoComuni(10969).Comune = "SAN PAOLO"
        ElencoComuni(10969).Provincia = "NA"
        ElencoComuni(10969).Codice = "I073"
        ElencoComuni(10969).CAP = ""

        ElencoComuni(10970).Comune = "SAN PAOLO"
        ElencoComuni(10970).Provincia = "NO"
        ElencoComuni(10970).Codice = "I074"
        ElencoComuni(10970).CAP = ""

        ElencoComuni(10971).Comune = "SAN PAOLO ALBANESE"
        ElencoComuni(10971).Provincia = "PZ"
        ElencoComuni(10971).Codice = "B906"
        ElencoComuni(10971).CAP = "85030"

        ElencoComuni(10972).Comune = "SAN PAOLO BEL SITO"
        ElencoComuni(10972).Provincia = "NA"
        ElencoComuni(10972).Codice = "I073"
        ElencoComuni(10972).CAP = "80030"

        ' I074 ties together SAN PAOLO in NO at 10970, this VC row and the BI row at 10974. A
        ' first-hit search by I074 returns the NO row, and only 10974 has CAP 13812.
        ElencoComuni(10973).Comune = "SAN PAOLO CERVO"
        ElencoComuni(10973).Provincia = "VC"
        ElencoComuni(10973).Codice = "I074"
        ElencoComuni(10973).CAP = ""

        ElencoComuni(10974).Comune = "SAN PAOLO CERVO"
        ElencoComuni(10974).Provincia = "BI"
        ElencoComuni(10974).Codice = "I074"
        ElencoComuni(10974).CAP = "13812"

        ElencoComuni(10975).Comune = "SAN PAOLO D'ARGON"
        ElencoComuni(10975).Provincia = "BG"
        ElencoComuni(10975).Codice = "B310"
        ElencoComuni(10975).CAP = "24060"

        ElencoComuni(10976).Comune = "SAN PAOLO DELLA VALLE"
        ElencoComuni(10976).Provincia = "AL"
        ElencoComuni(10976).Codice = "I070"
        ElencoComuni(10976).CAP = ""

        ElencoComuni(10977).Comune = "SAN PAOLO DI CIVITATE"
        ElencoComuni(10977).Provincia = "FG"
        ElencoComuni(10977).Codice = "I072"
        ElencoComuni(10977).CAP = "71010"

        ElencoComuni(10978).Comune = "SAN PAOLO DI JESI"
        ElencoComuni(10978).Provincia = "AN"
        ElencoComuni(10978).Codice = "I071"
        ElencoComuni(10978).CAP = "60038"

        ElencoComuni(10979).Comune = "SAN PAOLO RIPA D'OGLIO"
        ElencoComuni(10979).Provincia = "CR"
        ElencoComuni(10979).Codice = "I075"
        ElencoComuni(10979).CAP = ""

        ElencoComuni(10980).Comune = "SAN PAOLO SOLBRITO"
        ElencoComuni(10980).Provincia = "AT"
        ElencoComuni(10980).Codice = "I076"
        ElencoComuni(10980).CAP = "14010"

        ElencoComuni(10981).Comune = "SAN PEDRINO"
        ElencoComuni(10981).Provincia = "MI"
        ElencoComuni(10981).Codice = "I077"
        ElencoComuni(10981).CAP = ""

        ElencoComuni(10982).Comune = "SAN PELAGIO"
        ElencoComuni(10982).Provincia = "TS"
        ElencoComuni(10982).Codice = "I078"
        ElencoComuni(10982).CAP = "34011"

        ElencoComuni(10983).Comune = "SAN PELLEGRINO"
        ElencoComuni(10983).Provincia = "BG"
        ElencoComuni(10983).Codice = "I079"
        ElencoComuni(10983).CAP = ""

        ElencoComuni(10984).Comune = "SAN PELLEGRINO TERME"
        ElencoComuni(10984).Provincia = "BG"
        ElencoComuni(10984).Codice = "I079"
        ElencoComuni(10984).CAP = "24016"

        ElencoComuni(10985).Comune = "SAN PERONE"
        ElencoComuni(10985).Provincia = "PV"
        ElencoComuni(10985).Codice = "I080"
        ElencoComuni(10985).CAP = ""

        ' SAN PIER D'ARENA has I081, which appears once in this range and has no CAP.
        ElencoComuni(10986).Comune = "SAN PIER D'ARENA"
        ElencoComuni(10986).Provincia = "GE"
        ElencoComuni(10986).Codice = "I081"
        ElencoComuni(10986).CAP = ""

        ElencoComuni(10987).Comune = "SAN PIER D'ISONZO"
        ElencoComuni(10987).Provincia = "GO"
        ElencoComuni(10987).Codice = "I082"
        ElencoComuni(10987).CAP = "34070"

        ElencoComuni(10988).Comune = "SAN PIER FEDELE"
        ElencoComuni(10988).Provincia = "RC"
        ElencoComuni(10988).Codice = "I083"
        ElencoComuni(10988).CAP = "89020"

        ElencoComuni(10989).Comune = "SAN PIER MONFORTE"
        ElencoComuni(10989).Provincia = "ME"
        ElencoComuni(10989).Codice = "I084"
        ElencoComuni(10989).CAP = ""

        ElencoComuni(10990).Comune = "SAN PIER NICETO"
        ElencoComuni(10990).Provincia = "ME"
        ElencoComuni(10990).Codice = "I084"
        ElencoComuni(10990).CAP = "98045"

        ElencoComuni(10991).Comune = "SAN PIERO A SIEVE"
        ElencoComuni(10991).Provincia = "FI"
        ElencoComuni(10991).Codice = "I085"
        ElencoComuni(10991).CAP = "50037"

        ElencoComuni(10992).Comune = "SAN PIERO PATTI"
        ElencoComuni(10992).Provincia = "ME"
        ElencoComuni(10992).Codice = "I086"
        ElencoComuni(10992).CAP = "98068"

        ' SAN PIETRO spans six rows, 10993 to 10998, including the bilingual BZ row. Each uses a
        ' different Codice, and none has a CAP.
        ElencoComuni(10993).Comune = "SAN PIETRO"
        ElencoComuni(10993).Provincia = "BL"
        ElencoComuni(10993).Codice = "I088"
        ElencoComuni(10993).CAP = ""

        ' I083 is shared with SAN PIER FEDELE at 10988, also RC. The two rows differ only by name,
        ' and the earlier one holds CAP 89020.
        ElencoComuni(10994).Comune = "SAN PIETRO"
        ElencoComuni(10994).Provincia = "RC"
        ElencoComuni(10994).Codice = "I083"
        ElencoComuni(10994).CAP = ""

        ElencoComuni(10995).Comune = "SAN PIETRO"
        ElencoComuni(10995).Provincia = "SA"
        ElencoComuni(10995).Codice = "I089"
        ElencoComuni(10995).CAP = ""

        ElencoComuni(10996).Comune = "SAN PIETRO"
        ElencoComuni(10996).Provincia = "TO"
        ElencoComuni(10996).Codice = "I090"
        ElencoComuni(10996).CAP = ""

        ' I091 pairs this UD row with the GO row at 11017. Neither has a CAP, so a search by I091
        ' returns two provinces and no postal code.
        ElencoComuni(10997).Comune = "SAN PIETRO"
        ElencoComuni(10997).Provincia = "UD"
        ElencoComuni(10997).Codice = "I091"
        ElencoComuni(10997).CAP = ""

        ElencoComuni(10998).Comune = "SAN PIETRO * SANKT PETER"
        ElencoComuni(10998).Provincia = "BZ"
        ElencoComuni(10998).Codice = "I087"
        ElencoComuni(10998).CAP = ""

        ElencoComuni(10999).Comune = "SAN PIETRO A MAIDA"
        ElencoComuni(10999).Provincia = "CZ"
        ElencoComuni(10999).Codice = "I093"
        ElencoComuni(10999).CAP = "88025"

        ' CAP 80144 differs from the 80030 of SAN PAOLO BEL SITO in NA. CAP values are per row,
        ' not per province, and cannot be copied between rows that share a Provincia.
        ElencoComuni(11000).Comune = "SAN PIETRO A PATIERNO"
        ElencoComuni(11000).Provincia = "NA"
        ElencoComuni(11000).Codice = "I094"
        ElencoComuni(11000).CAP = "80144"

        ElencoComuni(11001).Comune = "SAN PIETRO A TIRIOLO"
        ElencoComuni(11001).Provincia = "CZ"
        ElencoComuni(11001).Codice = "I095"
        ElencoComuni(11001).CAP = ""

        ElencoComuni(11002).Comune = "SAN PIETRO AL NATISONE"
        ElencoComuni(11002).Provincia = "UD"
        ElencoComuni(11002).Codice = "I092"
        ElencoComuni(11002).CAP = "33049"

        ElencoComuni(11003).Comune = "SAN PIETRO AL TANAGRO"
        ElencoComuni(11003).Provincia = "SA"
        ElencoComuni(11003).Codice = "I089"
        ElencoComuni(11003).CAP = "84030"

        ElencoComuni(11004).Comune = "SAN PIETRO APOSTOLO"
        ElencoComuni(11004).Provincia = "CZ"
        ElencoComuni(11004).Codice = "I095"
        ElencoComuni(11004).CAP = "88040"

        ElencoComuni(11005).Comune = "SAN PIETRO AVELLANA"
        ElencoComuni(11005).Provincia = "IS"
        ElencoComuni(11005).Codice = "I096"
        ElencoComuni(11005).CAP = "86088"

        ElencoComuni(11006).Comune = "SAN PIETRO BESTAZZO"
        ElencoComuni(11006).Provincia = "MI"
        ElencoComuni(11006).Codice = "I097"
        ElencoComuni(11006).CAP = ""

        ' I088 covers three BL rows: 10993, this one and 11014. Only 11014 has CAP 32040.
        ElencoComuni(11007).Comune = "SAN PIETRO CADORE"
        ElencoComuni(11007).Provincia = "BL"
        ElencoComuni(11007).Codice = "I088"
        ElencoComuni(11007).CAP = ""

        ElencoComuni(11008).Comune = "SAN PIETRO CLARENZA"
        ElencoComuni(11008).Provincia = "CT"
        ElencoComuni(11008).Codice = "I098"
        ElencoComuni(11008).CAP = "95030"

        ElencoComuni(11009).Comune = "SAN PIETRO CUSICO"
        ElencoComuni(11009).Provincia = "MI"
        ElencoComuni(11009).Codice = "I099"
        ElencoComuni(11009).CAP = ""

        ElencoComuni(11010).Comune = "SAN PIETRO DEGLI SCHIAVI"
        ElencoComuni(11010).Provincia = "UD"
        ElencoComuni(11010).Codice = "I092"
        ElencoComuni(11010).CAP = ""

        ElencoComuni(11011).Comune = "SAN PIETRO DEL CARSO"
        ElencoComuni(11011).Provincia = "TS"
        ElencoComuni(11011).Codice = "I100"
        ElencoComuni(11011).CAP = ""

        ' I082 also belongs to SAN PIER D'ISONZO at 10987 in GO, which has CAP 34070. This TS row
        ' repeats the Codice under another province with no CAP.
        ElencoComuni(11012).Comune = "SAN PIETRO DELL'ISONZO"
        ElencoComuni(11012).Provincia = "TS"
        ElencoComuni(11012).Codice = "I082"
        ElencoComuni(11012).CAP = ""

        ElencoComuni(11013).Comune = "SAN PIETRO DI BARBOZZA"
        ElencoComuni(11013).Provincia = "TV"
        ElencoComuni(11013).Codice = "I101"
        ElencoComuni(11013).CAP = "31040"

        ElencoComuni(11014).Comune = "SAN PIETRO DI CADORE"
        ElencoComuni(11014).Provincia = "BL"
        ElencoComuni(11014).Codice = "I088"
        ElencoComuni(11014).CAP = "32040"

        ElencoComuni(11015).Comune = "SAN PIETRO DI CARIDA'"
        ElencoComuni(11015).Provincia = "RC"
        ElencoComuni(11015).Codice = "I102"
        ElencoComuni(11015).CAP = "89020"

        ElencoComuni(11016).Comune = "SAN PIETRO DI FELETTO"
        ElencoComuni(11016).Provincia = "TV"
        ElencoComuni(11016).Codice = "I103"
        ElencoComuni(11016).CAP = "31020"

        ElencoComuni(11017).Comune = "SAN PIETRO DI GORIZIA"
        ElencoComuni(11017).Provincia = "GO"
        ElencoComuni(11017).Codice = "I091"
        ElencoComuni(11017).CAP = ""

        ElencoComuni(11018).Comune = "SAN PIETRO DI MONTEROSSO"
        ElencoComuni(11018).Provincia = "CN"
        ElencoComuni(11018).Codice = "I104"
        ElencoComuni(11018).CAP = ""

        ElencoComuni(11019).Comune = "SAN PIETRO DI MORUBIO"
        ElencoComuni(11019).Provincia = "VR"
        ElencoComuni(11019).Codice = "I105"
        ElencoComuni(11019).CAP = "37050"

        ' Rows run mostly in name order, but this one comes after SAN PIETRO DI MORUBIO even
        ' though the apostrophe has a lower character code than I. A binary search using ordinal
        ' comparison over this range could miss it. A linear scan finds it.
        ElencoComuni(11020).Comune = "SAN PIETRO D'ORZIO"
        ElencoComuni(11020).Provincia = "BG"
        ElencoComuni(11020).Codice = "I106"
        ElencoComuni(11020).CAP = ""

        ElencoComuni(11021).Comune = "SAN PIETRO ENGU"
        ElencoComuni(11021).Provincia = "PD"
        ElencoComuni(11021).Codice = "I107"
        ElencoComuni(11021).CAP = ""

        ElencoComuni(11022).Comune = "SAN PIETRO IN AMANTEA"
        ElencoComuni(11022).Provincia = "CS"
        ElencoComuni(11022).Codice = "I108"
        ElencoComuni(11022).CAP = "87030"

        ElencoComuni(11023).Comune = "SAN PIETRO IN CARIANO"
        ElencoComuni(11023).Provincia = "VR"
        ElencoComuni(11023).Codice = "I109"
        ElencoComuni(11023).CAP = "37029"

        ElencoComuni(11024).Comune = "SAN PIETRO IN CASALE"
        ElencoComuni(11024).Provincia = "BO"
        ElencoComuni(11024).Codice = "I110"
        ElencoComuni(11024).CAP = "40018"

        ElencoComuni(11025).Comune = "SAN PIETRO IN CERRO"
        ElencoComuni(11025).Provincia = "PC"
        ElencoComuni(11025).Codice = "G788"
        ElencoComuni(11025).CAP = "29010"

        ElencoComuni(11026).Comune = "SAN PIETRO IN CUROLIS"
        ElencoComuni(11026).Provincia = "CE"
        ElencoComuni(11026).Codice = "I111"
        ElencoComuni(11026).CAP = ""

        ' I107 is shared with SAN PIETRO ENGU at 11021. Both rows are in PD, and only this one has
        ' CAP 35010.
        ElencoComuni(11027).Comune = "SAN PIETRO IN GU"
        ElencoComuni(11027).Provincia = "PD"
        ElencoComuni(11027).Codice = "I107"
        ElencoComuni(11027).CAP = "35010"

        ElencoComuni(11028).Comune = "SAN PIETRO IN GUARANO"
        ElencoComuni(11028).Provincia = "CS"
        ElencoComuni(11028).Codice = "I114"
        ElencoComuni(11028).CAP = "87047"

        ElencoComuni(11029).Comune = "SAN PIETRO IN LAMA"
        ElencoComuni(11029).Provincia = "LE"
        ElencoComuni(11029).Codice = "I115"
        ElencoComuni(11029).CAP = "73010"

        ' This bilingual row repeats I087 from the BZ row at 10998, so a search by I087 returns
        ' two BZ rows, neither with a CAP.
        ElencoComuni(11030).Comune = "SAN PIETRO IN VALLE AURINA * SANKT PETER IN AHRN"
        ElencoComuni(11030).Provincia = "BZ"
        ElencoComuni(11030).Codice = "I087"
        ElencoComuni(11030).CAP = ""

        ElencoComuni(11031).Comune = "SAN PIETRO INDELICATO"
        ElencoComuni(11031).Provincia = "NA"
        ElencoComuni(11031).Codice = "I112"
        ElencoComuni(11031).CAP = ""

        ElencoComuni(11032).Comune = "SAN PIETRO INFINE"
        ElencoComuni(11032).Provincia = "CE"
        ElencoComuni(11032).Codice = "I113"
        ElencoComuni(11032).CAP = "81049"

        ' I112 links the NA row at 11031 and this AV row. Neither has a CAP.
        ElencoComuni(11033).Comune = "SAN PIETRO IRPINO"
        ElencoComuni(11033).Provincia = "AV"
        ElencoComuni(11033).Codice = "I112"
        ElencoComuni(11033).CAP = ""

        ElencoComuni(11034).Comune = "SAN PIETRO MONTAGNON"
        ElencoComuni(11034).Provincia = "PD"
        ElencoComuni(11034).Codice = "F529"
        ElencoComuni(11034).CAP = ""

        ElencoComuni(11035).Comune = "SAN PIETRO MOSEZZO"
        ElencoComuni(11035).Provincia = "NO"
        ElencoComuni(11035).Codice = "I116"
        ElencoComuni(11035).CAP = "28060"

        ElencoComuni(11036).Comune = "SAN PIETRO MUSSOLINO"
        ElencoComuni(11036).Provincia = "VI"
        ElencoComuni(11036).Codice = "I117"
        ElencoComuni(11036).CAP = "36070"

        ElencoComuni(11037).Comune = "SAN PIETRO PULA"
        ElencoComuni(11037).Provincia = "CA"
        ElencoComuni(11037).Codice = "I118"
        ElencoComuni(11037).CAP = ""

        ElencoComuni(11038).Comune = "SAN PIETRO SOPRA PATTI"
        ElencoComuni(11038).Provincia = "ME"
        ElencoComuni(11038).Codice = "I086"
        ElencoComuni(11038).CAP = ""

        ElencoComuni(11039).Comune = "SAN PIETRO VAL LEMINA"
        ElencoComuni(11039).Provincia = "TO"
        ElencoComuni(11039).Codice = "I090"
        ElencoComuni(11039).CAP = "10060"

        ElencoComuni(11040).Comune = "SAN PIETRO VERNOTICO"
        ElencoComuni(11040).Provincia = "BR"
        ElencoComuni(11040).Codice = "I119"
        ElencoComuni(11040).CAP = "72027"

        ElencoComuni(11041).Comune = "SAN PIETRO VIMINARIO"
        ElencoComuni(11041).Provincia = "PD"
        ElencoComuni(11041).Codice = "I120"
        ElencoComuni(11041).CAP = "35020"

        ElencoComuni(11042).Comune = "SAN PIO DELLE CAMERE"
        ElencoComuni(11042).Provincia = "AQ"
        ElencoComuni(11042).Codice = "I121"
        ElencoComuni(11042).CAP = "67020"

        ElencoComuni(11043).Comune = "SAN POLO"
        ElencoComuni(11043).Provincia = "CB"
        ElencoComuni(11043).Codice = "I122"
        ElencoComuni(11043).CAP = ""

        ElencoComuni(11044).Comune = "SAN POLO"
        ElencoComuni(11044).Provincia = "RE"
        ElencoComuni(11044).Codice = "I123"
        ElencoComuni(11044).CAP = ""

        ElencoComuni(11045).Comune = "SAN POLO"
        ElencoComuni(11045).Provincia = "TV"
        ElencoComuni(11045).Codice = "I124"
        ElencoComuni(11045).CAP = ""

        ' CAP "00010" would become 10 as an integer. Kept as a string, it stays five characters
        ' like the other filled CAPs.
        ElencoComuni(11046).Comune = "SAN POLO DEI CAVALIERI"
        ElencoComuni(11046).Provincia = "RM"
        ElencoComuni(11046).Codice = "I125"
        ElencoComuni(11046).CAP = "00010"

        ElencoComuni(11047).Comune = "SAN POLO D'ENZA"
        ElencoComuni(11047).Provincia = "RE"
        ElencoComuni(11047).Codice = "I123"
        ElencoComuni(11047).CAP = "42020"

        ' I123 now covers three RE rows: 11044, 11047 and this one. Only 11047 has CAP 42020.
        ElencoComuni(11048).Comune = "SAN POLO D'ENZA IN CAVIANO"
        ElencoComuni(11048).Provincia = "RE"
        ElencoComuni(11048).Codice = "I123"
        ElencoComuni(11048).CAP = ""

        ElencoComuni(11049).Comune = "SAN POLO DI PIAVE"
        ElencoComuni(11049).Provincia = "TV"
        ElencoComuni(11049).Codice = "I124"
        ElencoComuni(11049).CAP = "31020"

        ElencoComuni(11050).Comune = "SAN POLO MATESE"
        ElencoComuni(11050).Provincia = "CB"
        ElencoComuni(11050).Codice = "I122"
        ElencoComuni(11050).CAP = "86020"

        ' This name differs from 11050 only by a missing space, and both rows carry CB and I122.
        ' An exact name comparison treats them as different rows, and only 11050 has CAP 86020.
        ElencoComuni(11051).Comune = "SAN POLOMATESE"
        ElencoComuni(11051).Provincia = "CB"
        ElencoComuni(11051).Codice = "I122"
        ElencoComuni(11051).CAP = ""

        ' I126 is shared by this TO row, which has CAP 10080, and the AO row below, which has
        ' none.
        ElencoComuni(11052).Comune = "SAN PONSO"
        ElencoComuni(11052).Provincia = "TO"
        ElencoComuni(11052).Codice = "I126"
        ElencoComuni(11052).CAP = "10080"

        ' Last slot written here. Index 11054 and beyond are not touched, so whatever fills them
        ' must come from outside this routine.
        ElencoComuni(11053).Comune = "SAN PONSO CANAVESE"
        ElencoComuni(11053).Provincia = "AO"
        ElencoComuni(11053).Codice = "I126"
        ElencoComuni(11053).CAP = ""

    End Sub


End Module
