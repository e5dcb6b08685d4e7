' Fills slots 11858 through 12058 of the shared ElencoComuni array with place records, each made
' of a Comune name, a Provincia abbreviation, a four-character Codice and a CAP string, by setting
' the four fields of each slot in turn. Codici_59 takes no arguments and returns nothing, and its
' only effect is these writes, so it has to run after ElencoComuni has room for index 12058 and
' before anything reads this range. Within the block, records run in ascending order of Comune and
' then Provincia. Codice values are not unique, because several names, and sometimes several
' provinces, share one code. Entries for foreign states carry "*" as Provincia, and many Italian
' entries leave CAP empty.
Partial Module CodiciComuni
    ''' <summary>
    ''' Being Private, Codici_59 can be called only from code inside CodiciComuni, which still forms
    ''' one module even when it is split into partial declarations. It makes 804 plain assignments,
    ''' four for each of 201 indices, with no loop, branch or check. If ElencoComuni has fewer than
    ''' 12059 slots, the first out-of-range write throws IndexOutOfRangeException, and every slot
    ''' after it keeps whatever it held before. Each slot must also accept field writes in place. A
    ''' second run leaves the same values, because every write sets a constant.
    ''' </summary>
    Private Sub Codici_59()
        ' Index 11858 is the lowest slot this routine writes. A complete record has an upper-case
        ' name, a two-letter province, a Codice made of one letter and three digits, and a
        ' five-character CAP. Here that is SERRATA, RC, I656, 89020.
        ElencoComuni(11858).Comune = "SERRATA"
        ElencoComuni(11858).Provincia = "RC"
        ElencoComuni(11858).Codice = "I656"
        ElencoComuni(11858).CAP = "89020"

        ' This is the first of nine consecutive records named exactly SERRAVALLE, at indices 11859
        ' to 11867, and they differ only in Provincia and Codice. An exact match on Comune alone
        ' therefore finds nine candidates, and Provincia is needed to narrow them. Every one of
        ' the nine has an empty CAP.
        ElencoComuni(11859).Comune = "SERRAVALLE"
        ElencoComuni(11859).Provincia = "AL"
        ElencoComuni(11859).Codice = "I657"
        ElencoComuni(11859).CAP = ""

        ' Name and province together still do not pin a single record. Both 11859 and 11860 read
        ' SERRAVALLE, AL, but 11859 carries I657 and 11860 carries I658. A scan that stops at its
        ' first match on name and province would always return I657 and never reach I658.
        ElencoComuni(11860).Comune = "SERRAVALLE"
        ElencoComuni(11860).Provincia = "AL"
        ElencoComuni(11860).Codice = "I658"
        ElencoComuni(11860).CAP = ""

        ElencoComuni(11861).Comune = "SERRAVALLE"
        ElencoComuni(11861).Provincia = "BO"
        ' C191 sits between I657 and I659 in name order. Codice values therefore do not rise with
        ' the alphabetical order of Comune, and a binary search by Codice over this block would go
        ' wrong.
        ElencoComuni(11861).Codice = "C191"
        ElencoComuni(11861).CAP = ""

        ElencoComuni(11862).Comune = "SERRAVALLE"
        ElencoComuni(11862).Provincia = "CN"
        ElencoComuni(11862).Codice = "I659"
        ElencoComuni(11862).CAP = ""

        ElencoComuni(11863).Comune = "SERRAVALLE"
        ElencoComuni(11863).Provincia = "FI"
        ElencoComuni(11863).Codice = "I660"
        ElencoComuni(11863).CAP = ""

        ElencoComuni(11864).Comune = "SERRAVALLE"
        ElencoComuni(11864).Provincia = "MC"
        ElencoComuni(11864).Codice = "I661"
        ElencoComuni(11864).CAP = ""

        ElencoComuni(11865).Comune = "SERRAVALLE"
        ElencoComuni(11865).Provincia = "MN"
        ElencoComuni(11865).Codice = "I662"
        ElencoComuni(11865).CAP = ""

        ElencoComuni(11866).Comune = "SERRAVALLE"
        ElencoComuni(11866).Provincia = "NO"
        ElencoComuni(11866).Codice = "I663"
        ElencoComuni(11866).CAP = ""

        ElencoComuni(11867).Comune = "SERRAVALLE"
        ElencoComuni(11867).Provincia = "TV"
        ElencoComuni(11867).Codice = "I664"
        ElencoComuni(11867).CAP = ""

        ' SERRAVALLE A PO reuses I662, the code already stored at 11865 for SERRAVALLE in MN. A
        ' lookup by Codice I662 in MN meets two names, and a forward scan stops at 11865, the
        ' shorter name with no CAP.
        ElencoComuni(11868).Comune = "SERRAVALLE A PO"
        ElencoComuni(11868).Provincia = "MN"
        ElencoComuni(11868).Codice = "I662"
        ElencoComuni(11868).CAP = ""

        ElencoComuni(11869).Comune = "SERRAVALLE ALL'ADIGE"
        ElencoComuni(11869).Provincia = "TN"
        ElencoComuni(11869).Codice = "I665"
        ElencoComuni(11869).CAP = "38060"

        ' I658 appears at both 11860 (SERRAVALLE, AL) and 11870 (SERRAVALLE D'ASTI, AT), so one
        ' Codice can map to different provinces. Only the second of the two has a CAP, 14020. The
        ' apostrophe here lies inside the string literal, so Visual Basic keeps it as an ordinary
        ' character and does not treat it as a comment.
        ElencoComuni(11870).Comune = "SERRAVALLE D'ASTI"
        ElencoComuni(11870).Provincia = "AT"
        ElencoComuni(11870).Codice = "I658"
        ElencoComuni(11870).CAP = "14020"

        ' I659 is carried by three CN records: 11862, 11871 and 11873. A forward scan for I659
        ' returns 11862 with an empty CAP. Only 11873, SERRAVALLE LANGHE, holds the CAP 12050, so
        ' a caller that needs a postal code has to keep scanning past the first hit or match by
        ' name.
        ElencoComuni(11871).Comune = "SERRAVALLE DELLE LANGHE"
        ElencoComuni(11871).Provincia = "CN"
        ElencoComuni(11871).Codice = "I659"
        ElencoComuni(11871).CAP = ""

        ElencoComuni(11872).Comune = "SERRAVALLE DI CHIENTI"
        ElencoComuni(11872).Provincia = "MC"
        ElencoComuni(11872).Codice = "I661"
        ElencoComuni(11872).CAP = "62038"

        ElencoComuni(11873).Comune = "SERRAVALLE LANGHE"
        ElencoComuni(11873).Provincia = "CN"
        ElencoComuni(11873).Codice = "I659"
        ElencoComuni(11873).CAP = "12050"

        ' I657 now has a third holder after 11859 and before 11876. In order, the three AL records
        ' with this code have the CAP values "", "" and "15069". A first-match search by code
        ' therefore returns an empty CAP even though a later record with the same code has one.
        ElencoComuni(11874).Comune = "SERRAVALLE LIBARNA"
        ElencoComuni(11874).Provincia = "AL"
        ElencoComuni(11874).Codice = "I657"
        ElencoComuni(11874).CAP = ""

        ElencoComuni(11875).Comune = "SERRAVALLE PISTOIESE"
        ElencoComuni(11875).Provincia = "PT"
        ElencoComuni(11875).Codice = "I660"
        ElencoComuni(11875).CAP = "51030"

        ElencoComuni(11876).Comune = "SERRAVALLE SCRIVIA"
        ElencoComuni(11876).Provincia = "AL"
        ElencoComuni(11876).Codice = "I657"
        ElencoComuni(11876).CAP = "15069"

        ElencoComuni(11877).Comune = "SERRAVALLE SESIA"
        ElencoComuni(11877).Provincia = "VC"
        ElencoComuni(11877).Codice = "I663"
        ElencoComuni(11877).CAP = "13037"

        ElencoComuni(11878).Comune = "SERRE"
        ElencoComuni(11878).Provincia = "SA"
        ElencoComuni(11878).Codice = "I666"
        ElencoComuni(11878).CAP = "84028"

        ElencoComuni(11879).Comune = "SERRENTI"
        ElencoComuni(11879).Provincia = "CA"
        ElencoComuni(11879).Codice = "I667"
        ' CAP is a String, so leading zeros such as the one in "09027" survive. Converting it with
        ' CInt or Integer.Parse gives 9027, and the result formats back as four digits, so CAP
        ' values must be compared and stored as text. An empty CAP passed to Integer.Parse throws
        ' FormatException.
        ElencoComuni(11879).CAP = "09027"

        ElencoComuni(11880).Comune = "SERRI"
        ElencoComuni(11880).Provincia = "NU"
        ElencoComuni(11880).Codice = "I668"
        ElencoComuni(11880).CAP = "08030"

        ElencoComuni(11881).Comune = "SERRONE"
        ElencoComuni(11881).Provincia = "FR"
        ElencoComuni(11881).Codice = "I669"
        ElencoComuni(11881).CAP = "03010"

        ElencoComuni(11882).Comune = "SERRUNGARINA"
        ElencoComuni(11882).Provincia = "PU"
        ElencoComuni(11882).Codice = "I670"
        ElencoComuni(11882).CAP = ""

        ElencoComuni(11883).Comune = "SERSALE"
        ElencoComuni(11883).Provincia = "CZ"
        ElencoComuni(11883).Codice = "I671"
        ElencoComuni(11883).CAP = "88054"

        ElencoComuni(11884).Comune = "SERSO"
        ElencoComuni(11884).Provincia = "TN"
        ElencoComuni(11884).Codice = "I672"
        ElencoComuni(11884).CAP = "38057"

        ' C070 for SERVIGLIANO in AP is another code whose letter differs from the surrounding
        ' I6xx run. This confirms that the first character of Codice does not follow the first
        ' letter of Comune.
        ElencoComuni(11885).Comune = "SERVIGLIANO"
        ElencoComuni(11885).Provincia = "AP"
        ElencoComuni(11885).Codice = "C070"
        ElencoComuni(11885).CAP = "63029"

        ElencoComuni(11886).Comune = "SERVO"
        ElencoComuni(11886).Provincia = "BL"
        ElencoComuni(11886).Codice = "I673"
        ElencoComuni(11886).CAP = ""

        ElencoComuni(11887).Comune = "SESANA"
        ElencoComuni(11887).Provincia = "TS"
        ElencoComuni(11887).Codice = "I674"
        ElencoComuni(11887).CAP = ""

        ElencoComuni(11888).Comune = "SESONA"
        ElencoComuni(11888).Provincia = "MI"
        ElencoComuni(11888).Codice = "I675"
        ElencoComuni(11888).CAP = ""

        ' SESSA at 11889 and SESSA AURUNCA at 11890 share I676 and CE. For the code I676 only the
        ' longer name carries a CAP, 81037, and the shorter one is listed first.
        ElencoComuni(11889).Comune = "SESSA"
        ElencoComuni(11889).Provincia = "CE"
        ElencoComuni(11889).Codice = "I676"
        ElencoComuni(11889).CAP = ""

        ElencoComuni(11890).Comune = "SESSA AURUNCA"
        ElencoComuni(11890).Provincia = "CE"
        ElencoComuni(11890).Codice = "I676"
        ElencoComuni(11890).CAP = "81037"

        ElencoComuni(11891).Comune = "SESSA CILENTO"
        ElencoComuni(11891).Provincia = "SA"
        ElencoComuni(11891).Codice = "I677"
        ElencoComuni(11891).CAP = "84074"

        ElencoComuni(11892).Comune = "SESSAME"
        ElencoComuni(11892).Provincia = "AT"
        ElencoComuni(11892).Codice = "I678"
        ElencoComuni(11892).CAP = "14058"

        ElencoComuni(11893).Comune = "SESSANO"
        ElencoComuni(11893).Provincia = "CB"
        ElencoComuni(11893).Codice = "I679"
        ElencoComuni(11893).CAP = ""

        ' SESSANO (CB) and SESSANO DEL MOLISE (IS) share I679 across two provinces. SESSANT
        ' follows them because the space after SESSANO sorts before the letter T, which keeps the
        ' ascending order of Comune.
        ElencoComuni(11894).Comune = "SESSANO DEL MOLISE"
        ElencoComuni(11894).Provincia = "IS"
        ElencoComuni(11894).Codice = "I679"
        ElencoComuni(11894).CAP = "86097"

        ElencoComuni(11895).Comune = "SESSANT"
        ElencoComuni(11895).Provincia = "AL"
        ElencoComuni(11895).Codice = "I680"
        ElencoComuni(11895).CAP = ""

        ElencoComuni(11896).Comune = "SESTA GODANO"
        ElencoComuni(11896).Provincia = "SP"
        ElencoComuni(11896).Codice = "E070"
        ElencoComuni(11896).CAP = "19020"

        ElencoComuni(11897).Comune = "SESTINO"
        ElencoComuni(11897).Provincia = "AR"
        ElencoComuni(11897).Codice = "I681"
        ElencoComuni(11897).CAP = "52038"

        ' These five SESTO records, at indices 11898 to 11902, all have an empty CAP, and each
        ' code among I682 to I686 reappears further down under a longer SESTO name. For example,
        ' I684 returns at 11908 as SESTO FIORENTINO with the CAP 50019.
        ElencoComuni(11898).Comune = "SESTO"
        ElencoComuni(11898).Provincia = "CB"
        ElencoComuni(11898).Codice = "I682"
        ElencoComuni(11898).CAP = ""

        ElencoComuni(11899).Comune = "SESTO"
        ElencoComuni(11899).Provincia = "CR"
        ElencoComuni(11899).Codice = "I683"
        ElencoComuni(11899).CAP = ""

        ElencoComuni(11900).Comune = "SESTO"
        ElencoComuni(11900).Provincia = "FI"
        ElencoComuni(11900).Codice = "I684"
        ElencoComuni(11900).CAP = ""

        ElencoComuni(11901).Comune = "SESTO"
        ElencoComuni(11901).Provincia = "MI"
        ElencoComuni(11901).Codice = "I685"
        ElencoComuni(11901).CAP = ""

        ElencoComuni(11902).Comune = "SESTO"
        ElencoComuni(11902).Provincia = "UD"
        ElencoComuni(11902).Codice = "I686"
        ElencoComuni(11902).CAP = ""

        ' The " * " inside this Comune joins two forms of one name in a single string. An exact
        ' comparison with "SESTO" therefore never matches 11903 and falls on the plain SESTO
        ' records above. A caller wanting either form must split on " * " or use a contains-style
        ' test.
        ElencoComuni(11903).Comune = "SESTO * SEXTEN"
        ElencoComuni(11903).Provincia = "BZ"
        ElencoComuni(11903).Codice = "I687"
        ElencoComuni(11903).CAP = ""

        ' I686 links SESTO in UD (11902, no CAP) with SESTO AL REGHENA in PN (33079). Following
        ' the code from one record to the other changes the province.
        ElencoComuni(11904).Comune = "SESTO AL REGHENA"
        ElencoComuni(11904).Provincia = "PN"
        ElencoComuni(11904).Codice = "I686"
        ElencoComuni(11904).CAP = "33079"

        ElencoComuni(11905).Comune = "SESTO CALENDE"
        ElencoComuni(11905).Provincia = "VA"
        ElencoComuni(11905).Codice = "I688"
        ElencoComuni(11905).CAP = "21018"

        ElencoComuni(11906).Comune = "SESTO CAMPANO"
        ElencoComuni(11906).Provincia = "IS"
        ElencoComuni(11906).Codice = "I682"
        ElencoComuni(11906).CAP = "86078"

        ElencoComuni(11907).Comune = "SESTO ED UNITI"
        ElencoComuni(11907).Provincia = "CR"
        ElencoComuni(11907).Codice = "I683"
        ElencoComuni(11907).CAP = "26028"

        ElencoComuni(11908).Comune = "SESTO FIORENTINO"
        ElencoComuni(11908).Provincia = "FI"
        ElencoComuni(11908).Codice = "I684"
        ElencoComuni(11908).CAP = "50019"

        ' SESTO PERGOLA has no CAP and repeats I685 from 11901. Both records with I685 are in MI,
        ' and neither has a CAP, so a postal code cannot be recovered for this code from this
        ' block.
        ElencoComuni(11909).Comune = "SESTO PERGOLA"
        ElencoComuni(11909).Provincia = "MI"
        ElencoComuni(11909).Codice = "I685"
        ElencoComuni(11909).CAP = ""

        ElencoComuni(11910).Comune = "SESTO SAN GIOVANNI"
        ElencoComuni(11910).Provincia = "MI"
        ElencoComuni(11910).Codice = "I690"
        ElencoComuni(11910).CAP = "20099"

        ElencoComuni(11911).Comune = "SESTO ULTERIANO"
        ElencoComuni(11911).Provincia = "MI"
        ElencoComuni(11911).Codice = "I691"
        ElencoComuni(11911).CAP = "20098"

        ElencoComuni(11912).Comune = "SESTOLA"
        ElencoComuni(11912).Provincia = "MO"
        ElencoComuni(11912).Codice = "I689"
        ElencoComuni(11912).CAP = "41029"

        ElencoComuni(11913).Comune = "SESTRI LEVANTE"
        ElencoComuni(11913).Provincia = "GE"
        ElencoComuni(11913).Codice = "I693"
        ElencoComuni(11913).CAP = "16039"

        ElencoComuni(11914).Comune = "SESTRI PONENTE"
        ElencoComuni(11914).Provincia = "GE"
        ElencoComuni(11914).Codice = "I694"
        ElencoComuni(11914).CAP = "16154"

        ElencoComuni(11915).Comune = "SESTRIERE"
        ElencoComuni(11915).Provincia = "TO"
        ElencoComuni(11915).Codice = "I692"
        ElencoComuni(11915).CAP = "10058"

        ' SESTRIERES differs from SESTRIERE at 11915 by one trailing letter and shares I692 and TO
        ' with it. The record with the CAP 10058 comes first, so a scan by code stops on it.
        ElencoComuni(11916).Comune = "SESTRIERES"
        ElencoComuni(11916).Provincia = "TO"
        ElencoComuni(11916).Codice = "I692"
        ElencoComuni(11916).CAP = ""

        ElencoComuni(11917).Comune = "SESTU"
        ElencoComuni(11917).Provincia = "CA"
        ElencoComuni(11917).Codice = "I695"
        ElencoComuni(11917).CAP = "09028"

        ElencoComuni(11918).Comune = "SETTALA"
        ElencoComuni(11918).Provincia = "MI"
        ElencoComuni(11918).Codice = "I696"
        ElencoComuni(11918).CAP = "20090"

        ElencoComuni(11919).Comune = "SETTEFRATI"
        ElencoComuni(11919).Provincia = "FR"
        ElencoComuni(11919).Codice = "I697"
        ElencoComuni(11919).CAP = "03040"

        ElencoComuni(11920).Comune = "SETTIME"
        ElencoComuni(11920).Provincia = "AT"
        ElencoComuni(11920).Codice = "I698"
        ElencoComuni(11920).CAP = "14020"

        ' For SETTIMO in CA and MI the CAP is empty, while the longer names with the same codes
        ' give one. I699 is completed by 11925 (09040), and I700 by 11923 (20019).
        ElencoComuni(11921).Comune = "SETTIMO"
        ElencoComuni(11921).Provincia = "CA"
        ElencoComuni(11921).Codice = "I699"
        ElencoComuni(11921).CAP = ""

        ElencoComuni(11922).Comune = "SETTIMO"
        ElencoComuni(11922).Provincia = "MI"
        ElencoComuni(11922).Codice = "I700"
        ElencoComuni(11922).CAP = ""

        ElencoComuni(11923).Comune = "SETTIMO MILANESE"
        ElencoComuni(11923).Provincia = "MI"
        ElencoComuni(11923).Codice = "I700"
        ElencoComuni(11923).CAP = "20019"

        ElencoComuni(11924).Comune = "SETTIMO ROTTARO"
        ElencoComuni(11924).Provincia = "TO"
        ElencoComuni(11924).Codice = "I701"
        ElencoComuni(11924).CAP = "10010"

        ElencoComuni(11925).Comune = "SETTIMO SAN PIETRO"
        ElencoComuni(11925).Provincia = "CA"
        ElencoComuni(11925).Codice = "I699"
        ElencoComuni(11925).CAP = "09040"

        ' I702 is held by SETTIMO TAVAGNASCO (no CAP) and SETTIMO VITTONE (10010), both in TO.
        ' SETTIMO TORINESE sits between them in name order with a different code, I703, so records
        ' that share a code need not be adjacent.
        ElencoComuni(11926).Comune = "SETTIMO TAVAGNASCO"
        ElencoComuni(11926).Provincia = "TO"
        ElencoComuni(11926).Codice = "I702"
        ElencoComuni(11926).CAP = ""

        ElencoComuni(11927).Comune = "SETTIMO TORINESE"
        ElencoComuni(11927).Provincia = "TO"
        ElencoComuni(11927).Codice = "I703"
        ElencoComuni(11927).CAP = "10036"

        ElencoComuni(11928).Comune = "SETTIMO VITTONE"
        ElencoComuni(11928).Provincia = "TO"
        ElencoComuni(11928).Codice = "I702"
        ElencoComuni(11928).CAP = "10010"

        ElencoComuni(11929).Comune = "SETTINGIANO"
        ElencoComuni(11929).Provincia = "CZ"
        ElencoComuni(11929).Codice = "I704"
        ElencoComuni(11929).CAP = "88040"

        ElencoComuni(11930).Comune = "SETZU"
        ElencoComuni(11930).Provincia = "CA"
        ElencoComuni(11930).Codice = "I705"
        ElencoComuni(11930).CAP = "09029"

        ElencoComuni(11931).Comune = "SEUI"
        ElencoComuni(11931).Provincia = "NU"
        ElencoComuni(11931).Codice = "I706"
        ElencoComuni(11931).CAP = "08037"

        ElencoComuni(11932).Comune = "SEULO"
        ElencoComuni(11932).Provincia = "NU"
        ElencoComuni(11932).Codice = "I707"
        ElencoComuni(11932).CAP = "08030"

        ElencoComuni(11933).Comune = "SEUNI"
        ElencoComuni(11933).Provincia = "CA"
        ElencoComuni(11933).Codice = "I708"
        ElencoComuni(11933).CAP = ""

        ElencoComuni(11934).Comune = "SEVESO"
        ElencoComuni(11934).Provincia = "MI"
        ElencoComuni(11934).Codice = "I709"
        ElencoComuni(11934).CAP = "20030"

        ElencoComuni(11935).Comune = "SEVIGNANO"
        ElencoComuni(11935).Provincia = "TN"
        ElencoComuni(11935).Codice = "I710"
        ElencoComuni(11935).CAP = "38047"

        ElencoComuni(11936).Comune = "SEZZADIO"
        ElencoComuni(11936).Provincia = "AL"
        ElencoComuni(11936).Codice = "I711"
        ElencoComuni(11936).CAP = "15079"

        ElencoComuni(11937).Comune = "SEZZE"
        ElencoComuni(11937).Provincia = "LT"
        ElencoComuni(11937).Codice = "I712"
        ElencoComuni(11937).CAP = "04018"

        ' The trailing apostrophe makes "SEZZE'" a different string from "SEZZE" at 11937. The two
        ' also differ in province and code, AL with I711 against LT with I712, so an exact match
        ' tells them apart. I711 is shared with SEZZADIO at 11936, which holds the CAP 15079.
        ElencoComuni(11938).Comune = "SEZZE'"
        ElencoComuni(11938).Provincia = "AL"
        ElencoComuni(11938).Codice = "I711"
        ElencoComuni(11938).CAP = ""

        ElencoComuni(11939).Comune = "SFORZATICA"
        ElencoComuni(11939).Provincia = "BG"
        ElencoComuni(11939).Codice = "I713"
        ElencoComuni(11939).CAP = "24044"

        ElencoComuni(11940).Comune = "SFRUZ"
        ElencoComuni(11940).Provincia = "TN"
        ElencoComuni(11940).Codice = "I714"
        ElencoComuni(11940).CAP = "38010"

        ElencoComuni(11941).Comune = "SGONICO"
        ElencoComuni(11941).Provincia = "TS"
        ElencoComuni(11941).Codice = "I715"
        ElencoComuni(11941).CAP = "34010"

        ElencoComuni(11942).Comune = "SGURGOLA"
        ElencoComuni(11942).Provincia = "FR"
        ElencoComuni(11942).Codice = "I716"
        ElencoComuni(11942).CAP = "03010"

        ' SIAMAGGIORE appears twice with the same I717 and only Provincia changes, from CA to OR.
        ' Only the OR record has a CAP, 09070, so a lookup by name alone that takes the first hit
        ' returns CA with an empty CAP.
        ElencoComuni(11943).Comune = "SIAMAGGIORE"
        ElencoComuni(11943).Provincia = "CA"
        ElencoComuni(11943).Codice = "I717"
        ElencoComuni(11943).CAP = ""

        ElencoComuni(11944).Comune = "SIAMAGGIORE"
        ElencoComuni(11944).Provincia = "OR"
        ElencoComuni(11944).Codice = "I717"
        ElencoComuni(11944).CAP = "09070"

        ElencoComuni(11945).Comune = "SIAMANNA"
        ElencoComuni(11945).Provincia = "CA"
        ElencoComuni(11945).Codice = "I718"
        ElencoComuni(11945).CAP = ""

        ElencoComuni(11946).Comune = "SIAMANNA"
        ElencoComuni(11946).Provincia = "OR"
        ElencoComuni(11946).Codice = "I718"
        ElencoComuni(11946).CAP = ""

        ' Three SIAMANNA SIAPICCIA records follow, all with I719: one in CA with no CAP and two in
        ' OR with 09080.
        ElencoComuni(11947).Comune = "SIAMANNA SIAPICCIA"
        ElencoComuni(11947).Provincia = "CA"
        ElencoComuni(11947).Codice = "I719"
        ElencoComuni(11947).CAP = ""

        ElencoComuni(11948).Comune = "SIAMANNA SIAPICCIA"
        ElencoComuni(11948).Provincia = "OR"
        ElencoComuni(11948).Codice = "I719"
        ElencoComuni(11948).CAP = "09080"

        ' Index 11949 repeats every field of 11948: name, OR, I719 and 09080. A search on any
        ' field combination finds both records, and they yield the same values, so counting
        ' matches gives two where one distinct place is meant.
        ElencoComuni(11949).Comune = "SIAMANNA SIAPICCIA"
        ElencoComuni(11949).Provincia = "OR"
        ElencoComuni(11949).Codice = "I719"
        ElencoComuni(11949).CAP = "09080"

        ElencoComuni(11950).Comune = "SIANO"
        ElencoComuni(11950).Provincia = "SA"
        ElencoComuni(11950).Codice = "I720"
        ElencoComuni(11950).CAP = "84088"

        ElencoComuni(11951).Comune = "SIAPICCIA"
        ElencoComuni(11951).Provincia = "CA"
        ElencoComuni(11951).Codice = "I721"
        ElencoComuni(11951).CAP = ""

        ElencoComuni(11952).Comune = "SIAPICCIA"
        ElencoComuni(11952).Provincia = "OR"
        ElencoComuni(11952).Codice = "I721"
        ElencoComuni(11952).CAP = ""

        ElencoComuni(11953).Comune = "SICCI"
        ElencoComuni(11953).Provincia = "CA"
        ElencoComuni(11953).Codice = "I722"
        ElencoComuni(11953).CAP = ""

        ElencoComuni(11954).Comune = "SICCI SAN BIAGIO"
        ElencoComuni(11954).Provincia = "CA"
        ElencoComuni(11954).Codice = "I722"
        ElencoComuni(11954).CAP = ""

        ' M253 is shared by SICIGNANO (no CAP) and SICIGNANO DEGLI ALBURNI (84029), both in SA.
        ' Its leading M is another case where the code letter does not follow the alphabetical
        ' position of the name.
        ElencoComuni(11955).Comune = "SICIGNANO"
        ElencoComuni(11955).Provincia = "SA"
        ElencoComuni(11955).Codice = "M253"
        ElencoComuni(11955).CAP = ""

        ElencoComuni(11956).Comune = "SICIGNANO DEGLI ALBURNI"
        ElencoComuni(11956).Provincia = "SA"
        ElencoComuni(11956).Codice = "M253"
        ElencoComuni(11956).CAP = "84029"

        ElencoComuni(11957).Comune = "SICULIANA"
        ElencoComuni(11957).Provincia = "AG"
        ElencoComuni(11957).Codice = "I723"
        ElencoComuni(11957).CAP = "92010"

        ElencoComuni(11958).Comune = "SIDDI"
        ElencoComuni(11958).Provincia = "CA"
        ElencoComuni(11958).Codice = "I724"
        ElencoComuni(11958).CAP = "09020"

        ElencoComuni(11959).Comune = "SIDERNO"
        ElencoComuni(11959).Provincia = "RC"
        ElencoComuni(11959).Codice = "I725"
        ElencoComuni(11959).CAP = ""

        ElencoComuni(11960).Comune = "SIENA"
        ElencoComuni(11960).Provincia = "SI"
        ElencoComuni(11960).Codice = "I726"
        ElencoComuni(11960).CAP = "53100"

        ' Provincia "*" marks a record that is not tied to any two-letter province. Every "*"
        ' record in this block has an empty CAP and a Codice starting with Z, here Z344. A caller
        ' that groups records by Provincia collects all of these under the one "*" key.
        ElencoComuni(11961).Comune = "SIERRA LEONE"
        ElencoComuni(11961).Provincia = "*"
        ElencoComuni(11961).Codice = "Z344"
        ElencoComuni(11961).CAP = ""

        ElencoComuni(11962).Comune = "SIGILLO"
        ElencoComuni(11962).Provincia = "PG"
        ElencoComuni(11962).Codice = "I727"
        ElencoComuni(11962).CAP = "06028"

        ElencoComuni(11963).Comune = "SIGNA"
        ElencoComuni(11963).Provincia = "FI"
        ElencoComuni(11963).Codice = "I728"
        ElencoComuni(11963).CAP = "50058"

        ' SIKKIM follows the same pattern, with Provincia "*", the code Z239 and an empty CAP. It
        ' sorts between SIGNA and SILANDRO because K falls between G and L.
        ElencoComuni(11964).Comune = "SIKKIM"
        ElencoComuni(11964).Provincia = "*"
        ElencoComuni(11964).Codice = "Z239"
        ElencoComuni(11964).CAP = ""

        ' Like 11903, this BZ record stores two name forms separated by " * ". The second part,
        ' SCHLANDERS, is never stored alone, so a search for it succeeds only through a substring
        ' or split comparison.
        ElencoComuni(11965).Comune = "SILANDRO * SCHLANDERS"
        ElencoComuni(11965).Provincia = "BZ"
        ElencoComuni(11965).Codice = "I729"
        ElencoComuni(11965).CAP = ""

        ElencoComuni(11966).Comune = "SILANUS"
        ElencoComuni(11966).Provincia = "NU"
        ElencoComuni(11966).Codice = "I730"
        ElencoComuni(11966).CAP = "08017"

        ElencoComuni(11967).Comune = "SILEA"
        ElencoComuni(11967).Provincia = "TV"
        ElencoComuni(11967).Codice = "F116"
        ElencoComuni(11967).CAP = "31057"

        ElencoComuni(11968).Comune = "SILI"
        ElencoComuni(11968).Provincia = "CA"
        ElencoComuni(11968).Codice = "I731"
        ElencoComuni(11968).CAP = ""

        ElencoComuni(11969).Comune = "SILIGO"
        ElencoComuni(11969).Provincia = "SS"
        ElencoComuni(11969).Codice = "I732"
        ElencoComuni(11969).CAP = "07040"

        ElencoComuni(11970).Comune = "SILIQUA"
        ElencoComuni(11970).Provincia = "CA"
        ElencoComuni(11970).Codice = "I734"
        ElencoComuni(11970).CAP = "09010"

        ElencoComuni(11971).Comune = "SILIUS"
        ElencoComuni(11971).Provincia = "CA"
        ElencoComuni(11971).Codice = "I735"
        ElencoComuni(11971).CAP = "09040"

        ElencoComuni(11972).Comune = "SILLA"
        ElencoComuni(11972).Provincia = "NO"
        ElencoComuni(11972).Codice = "I736"
        ElencoComuni(11972).CAP = ""

        ElencoComuni(11973).Comune = "SILLANO"
        ElencoComuni(11973).Provincia = "LU"
        ElencoComuni(11973).Codice = "I737"
        ElencoComuni(11973).CAP = "55030"

        ElencoComuni(11974).Comune = "SILLAVENGO"
        ElencoComuni(11974).Provincia = "NO"
        ElencoComuni(11974).Codice = "I736"
        ElencoComuni(11974).CAP = "28064"

        ' The apostrophe in MONT'AQUILA is part of the stored name, so input typed without it will
        ' not match exactly. The province here is PL, and the CAP is empty.
        ElencoComuni(11975).Comune = "SILUM MONT'AQUILA"
        ElencoComuni(11975).Provincia = "PL"
        ElencoComuni(11975).Codice = "I733"
        ElencoComuni(11975).CAP = ""

        ElencoComuni(11976).Comune = "SILVANO"
        ElencoComuni(11976).Provincia = "PV"
        ElencoComuni(11976).Codice = "I739"
        ElencoComuni(11976).CAP = ""

        ElencoComuni(11977).Comune = "SILVANO D'ORBA"
        ElencoComuni(11977).Provincia = "AL"
        ElencoComuni(11977).Codice = "I738"
        ElencoComuni(11977).CAP = "15060"

        ' SILVANO PIETRA shares I739 with SILVANO at 11976, both in PV. SILVANO D'ORBA sits
        ' between them with I738 in AL, which is another case where records sharing a code are
        ' separated by a different one.
        ElencoComuni(11978).Comune = "SILVANO PIETRA"
        ElencoComuni(11978).Provincia = "PV"
        ElencoComuni(11978).Codice = "I739"
        ElencoComuni(11978).CAP = "27050"

        ElencoComuni(11979).Comune = "SILVELLA"
        ElencoComuni(11979).Provincia = "CR"
        ElencoComuni(11979).Codice = "I740"
        ElencoComuni(11979).CAP = ""

        ElencoComuni(11980).Comune = "SILVI"
        ElencoComuni(11980).Provincia = "TE"
        ElencoComuni(11980).Codice = "I741"
        ElencoComuni(11980).CAP = "64028"

        ElencoComuni(11981).Comune = "SIMALA"
        ElencoComuni(11981).Provincia = "CA"
        ElencoComuni(11981).Codice = "I742"
        ElencoComuni(11981).CAP = ""

        ElencoComuni(11982).Comune = "SIMALA"
        ElencoComuni(11982).Provincia = "OR"
        ElencoComuni(11982).Codice = "I742"
        ElencoComuni(11982).CAP = "09090"

        ElencoComuni(11983).Comune = "SIMAXIS"
        ElencoComuni(11983).Provincia = "CA"
        ElencoComuni(11983).Codice = "I743"
        ElencoComuni(11983).CAP = ""

        ElencoComuni(11984).Comune = "SIMAXIS"
        ElencoComuni(11984).Provincia = "OR"
        ElencoComuni(11984).Codice = "I743"
        ElencoComuni(11984).CAP = "09088"

        ElencoComuni(11985).Comune = "SIMBARIO"
        ElencoComuni(11985).Provincia = "CZ"
        ElencoComuni(11985).Codice = "I744"
        ElencoComuni(11985).CAP = ""

        ' SIMBARIO appears under CZ with no CAP and under VV with 89822, both carrying I744.
        ' Unlike SIAMAGGIORE, the province pair here is CZ and VV rather than CA and OR.
        ElencoComuni(11986).Comune = "SIMBARIO"
        ElencoComuni(11986).Provincia = "VV"
        ElencoComuni(11986).Codice = "I744"
        ElencoComuni(11986).CAP = "89822"

        ElencoComuni(11987).Comune = "SIMERI CRICHI"
        ElencoComuni(11987).Provincia = "CZ"
        ElencoComuni(11987).Codice = "I745"
        ElencoComuni(11987).CAP = "88050"

        ElencoComuni(11988).Comune = "SINADOLE"
        ElencoComuni(11988).Provincia = "TS"
        ElencoComuni(11988).Codice = "I746"
        ElencoComuni(11988).CAP = ""

        ElencoComuni(11989).Comune = "SINAGRA"
        ElencoComuni(11989).Provincia = "ME"
        ElencoComuni(11989).Codice = "I747"
        ElencoComuni(11989).CAP = "98069"

        ' SINALUNGA carries A468 although its neighbours carry I7xx codes. Sorting this block by
        ' Codice would therefore move it far from SINAGRA and SINDIA.
        ElencoComuni(11990).Comune = "SINALUNGA"
        ElencoComuni(11990).Provincia = "SI"
        ElencoComuni(11990).Codice = "A468"
        ElencoComuni(11990).CAP = "53048"

        ElencoComuni(11991).Comune = "SINDIA"
        ElencoComuni(11991).Provincia = "NU"
        ElencoComuni(11991).Codice = "I748"
        ElencoComuni(11991).CAP = "08018"

        ' SINGAPORE is another "*" record, with code Z248 and an empty CAP.
        ElencoComuni(11992).Comune = "SINGAPORE"
        ElencoComuni(11992).Provincia = "*"
        ElencoComuni(11992).Codice = "Z248"
        ElencoComuni(11992).CAP = ""

        ElencoComuni(11993).Comune = "SINI"
        ElencoComuni(11993).Provincia = "CA"
        ElencoComuni(11993).Codice = "I749"
        ElencoComuni(11993).CAP = ""

        ElencoComuni(11994).Comune = "SINI"
        ElencoComuni(11994).Provincia = "OR"
        ElencoComuni(11994).Codice = "I749"
        ElencoComuni(11994).CAP = "09090"

        ElencoComuni(11995).Comune = "SINIO"
        ElencoComuni(11995).Provincia = "CN"
        ElencoComuni(11995).Codice = "I750"
        ElencoComuni(11995).CAP = "12050"

        ElencoComuni(11996).Comune = "SINISCOLA"
        ElencoComuni(11996).Provincia = "NU"
        ElencoComuni(11996).Codice = "I751"
        ElencoComuni(11996).CAP = "08029"

        ElencoComuni(11997).Comune = "SINNAI"
        ElencoComuni(11997).Provincia = "CA"
        ElencoComuni(11997).Codice = "I752"
        ElencoComuni(11997).CAP = "09048"

        ElencoComuni(11998).Comune = "SINOPOLI"
        ElencoComuni(11998).Provincia = "RC"
        ElencoComuni(11998).Codice = "I753"
        ElencoComuni(11998).CAP = "89020"

        ElencoComuni(11999).Comune = "SIRACUSA"
        ElencoComuni(11999).Provincia = "SR"
        ElencoComuni(11999).Codice = "I754"
        ElencoComuni(11999).CAP = "96100"

        ' SIRIA (Z240, "*") comes before SIRICO because A sorts before C in the fifth character.
        ' This shows that foreign and Italian records are interleaved by name rather than kept in
        ' separate runs.
        ElencoComuni(12000).Comune = "SIRIA"
        ElencoComuni(12000).Provincia = "*"
        ElencoComuni(12000).Codice = "Z240"
        ElencoComuni(12000).CAP = ""

        ElencoComuni(12001).Comune = "SIRICO"
        ElencoComuni(12001).Provincia = "NA"
        ElencoComuni(12001).Codice = "I755"
        ElencoComuni(12001).CAP = ""

        ElencoComuni(12002).Comune = "SIRIGNANO"
        ElencoComuni(12002).Provincia = "AV"
        ElencoComuni(12002).Codice = "I756"
        ElencoComuni(12002).CAP = "83020"

        ElencoComuni(12003).Comune = "SIRIS"
        ElencoComuni(12003).Provincia = "CA"
        ElencoComuni(12003).Codice = "I757"
        ElencoComuni(12003).CAP = ""

        ElencoComuni(12004).Comune = "SIRIS"
        ElencoComuni(12004).Provincia = "OR"
        ElencoComuni(12004).Codice = "I757"
        ElencoComuni(12004).CAP = "09090"

        ' SIRMIONE's code I633 is lower than those of its neighbours I757 and I758. This is more
        ' evidence that Codice order does not follow Comune order within the block.
        ElencoComuni(12005).Comune = "SIRMIONE"
        ElencoComuni(12005).Provincia = "BS"
        ElencoComuni(12005).Codice = "I633"
        ElencoComuni(12005).CAP = "25019"

        ElencoComuni(12006).Comune = "SIROLO"
        ElencoComuni(12006).Provincia = "AN"
        ElencoComuni(12006).Codice = "I758"
        ElencoComuni(12006).CAP = "60020"

        ElencoComuni(12007).Comune = "SIRONE"
        ElencoComuni(12007).Provincia = "CO"
        ElencoComuni(12007).Codice = "I759"
        ElencoComuni(12007).CAP = ""

        ElencoComuni(12008).Comune = "SIRONE"
        ElencoComuni(12008).Provincia = "LC"
        ElencoComuni(12008).Codice = "I759"
        ElencoComuni(12008).CAP = "23844"

        ElencoComuni(12009).Comune = "SIROR"
        ElencoComuni(12009).Provincia = "TN"
        ElencoComuni(12009).Codice = "I760"
        ElencoComuni(12009).CAP = "38054"

        ' SIRTORI appears under CO with no CAP and under LC with 23896, both with I761. SIRONE at
        ' 12007 and 12008 repeats the same CO-then-LC pattern with I759.
        ElencoComuni(12010).Comune = "SIRTORI"
        ElencoComuni(12010).Provincia = "CO"
        ElencoComuni(12010).Codice = "I761"
        ElencoComuni(12010).CAP = ""

        ElencoComuni(12011).Comune = "SIRTORI"
        ElencoComuni(12011).Provincia = "LC"
        ElencoComuni(12011).Codice = "I761"
        ElencoComuni(12011).CAP = "23896"

        ElencoComuni(12012).Comune = "SISINI"
        ElencoComuni(12012).Provincia = "CA"
        ElencoComuni(12012).Codice = "I762"
        ElencoComuni(12012).CAP = "09040"

        ElencoComuni(12013).Comune = "SISSA"
        ElencoComuni(12013).Provincia = "PR"
        ElencoComuni(12013).Codice = "I763"
        ElencoComuni(12013).CAP = "43018"

        ElencoComuni(12014).Comune = "SIURGUS"
        ElencoComuni(12014).Provincia = "CA"
        ElencoComuni(12014).Codice = "I764"
        ElencoComuni(12014).CAP = ""

        ' SIURGUS (I764) and SIURGUS DONIGALA (I765) have different codes despite the shared
        ' prefix, so a name-prefix match cannot be used to infer a shared Codice.
        ElencoComuni(12015).Comune = "SIURGUS DONIGALA"
        ElencoComuni(12015).Provincia = "CA"
        ElencoComuni(12015).Codice = "I765"
        ElencoComuni(12015).CAP = "09040"

        ElencoComuni(12016).Comune = "SIVIANO"
        ElencoComuni(12016).Provincia = "BS"
        ElencoComuni(12016).Codice = "I766"
        ElencoComuni(12016).CAP = "25050"

        ElencoComuni(12017).Comune = "SIZIANO"
        ElencoComuni(12017).Provincia = "PV"
        ElencoComuni(12017).Codice = "E265"
        ElencoComuni(12017).CAP = "27010"

        ElencoComuni(12018).Comune = "SIZZANO"
        ElencoComuni(12018).Provincia = "NO"
        ElencoComuni(12018).Codice = "I767"
        ElencoComuni(12018).CAP = "28070"

        ' The hyphen in SLAPPE-ZORZI is part of the stored name. Input that uses a space instead
        ' will not compare equal.
        ElencoComuni(12019).Comune = "SLAPPE-ZORZI"
        ElencoComuni(12019).Provincia = "GO"
        ElencoComuni(12019).Codice = "I768"
        ElencoComuni(12019).CAP = ""

        ' SLINGIA and SLINIGA at 12021 share both I769 and the second form SCHLINIG. A search on
        ' SCHLINIG by substring therefore returns two records, and they differ only in the first
        ' part of the name.
        ElencoComuni(12020).Comune = "SLINGIA * SCHLINIG"
        ElencoComuni(12020).Provincia = "BZ"
        ElencoComuni(12020).Codice = "I769"
        ElencoComuni(12020).CAP = ""

        ElencoComuni(12021).Comune = "SLINIGA * SCHLINIG"
        ElencoComuni(12021).Provincia = "BZ"
        ElencoComuni(12021).Codice = "I769"
        ElencoComuni(12021).CAP = ""

        ElencoComuni(12022).Comune = "SLIVIA"
        ElencoComuni(12022).Provincia = "TS"
        ElencoComuni(12022).Codice = "I770"
        ElencoComuni(12022).CAP = ""

        ' SLIVNO and SLIVIA at 12022 share I770 and TS, and neither has a CAP.
        ElencoComuni(12023).Comune = "SLIVNO"
        ElencoComuni(12023).Provincia = "TS"
        ElencoComuni(12023).Codice = "I770"
        ElencoComuni(12023).CAP = ""

        ' SLOVACCHIA (Z155) and SLOVENIA (Z150) are consecutive "*" records. Their codes run in
        ' the opposite order to their names, so Z codes do not follow alphabetical order either.
        ElencoComuni(12024).Comune = "SLOVACCHIA"
        ElencoComuni(12024).Provincia = "*"
        ElencoComuni(12024).Codice = "Z155"
        ElencoComuni(12024).CAP = ""

        ElencoComuni(12025).Comune = "SLOVENIA"
        ElencoComuni(12025).Provincia = "*"
        ElencoComuni(12025).Codice = "Z150"
        ElencoComuni(12025).CAP = ""

        ElencoComuni(12026).Comune = "SLUDERNO * SCHLUDERNS"
        ElencoComuni(12026).Provincia = "BZ"
        ElencoComuni(12026).Codice = "I771"
        ElencoComuni(12026).CAP = ""

        ElencoComuni(12027).Comune = "SMARANO"
        ElencoComuni(12027).Provincia = "TN"
        ElencoComuni(12027).Codice = "I772"
        ElencoComuni(12027).CAP = "38010"

        ElencoComuni(12028).Comune = "SMERIA"
        ElencoComuni(12028).Provincia = "FM"
        ElencoComuni(12028).Codice = "I773"
        ElencoComuni(12028).CAP = ""

        ElencoComuni(12029).Comune = "SMERILLO"
        ElencoComuni(12029).Provincia = "AP"
        ElencoComuni(12029).Codice = "I774"
        ElencoComuni(12029).CAP = "63020"

        ElencoComuni(12030).Comune = "SOAVE"
        ElencoComuni(12030).Provincia = "VR"
        ElencoComuni(12030).Codice = "I775"
        ElencoComuni(12030).CAP = "37038"

        ElencoComuni(12031).Comune = "SOCCAVO"
        ElencoComuni(12031).Provincia = "NA"
        ElencoComuni(12031).Codice = "I776"
        ElencoComuni(12031).CAP = "80126"

        ElencoComuni(12032).Comune = "SOCCHIEVE"
        ElencoComuni(12032).Provincia = "UD"
        ElencoComuni(12032).Codice = "I777"
        ElencoComuni(12032).CAP = "33020"

        ElencoComuni(12033).Comune = "SODDI'"
        ElencoComuni(12033).Provincia = "CA"
        ElencoComuni(12033).Codice = "I778"
        ElencoComuni(12033).CAP = ""

        ' SODDI' occurs three times with I778: once in CA with no CAP, then twice in OR with
        ' 09080.
        ElencoComuni(12034).Comune = "SODDI'"
        ElencoComuni(12034).Provincia = "OR"
        ElencoComuni(12034).Codice = "I778"
        ElencoComuni(12034).CAP = "09080"

        ' Index 12035 duplicates every field of 12034, the same pattern as 11949 and 11948. Any
        ' count of matching records for SODDI' in OR therefore gives two.
        ElencoComuni(12035).Comune = "SODDI'"
        ElencoComuni(12035).Provincia = "OR"
        ElencoComuni(12035).Codice = "I778"
        ElencoComuni(12035).CAP = "09080"

        ElencoComuni(12036).Comune = "SOGLIANO"
        ElencoComuni(12036).Provincia = "LE"
        ElencoComuni(12036).Codice = "I780"
        ElencoComuni(12036).CAP = ""

        ' SOGLIANO AL RUBICONE (FC, I779, no CAP) sits between the two I780 records in LE, 12036
        ' and 12038.
        ElencoComuni(12037).Comune = "SOGLIANO AL RUBICONE"
        ElencoComuni(12037).Provincia = "FC"
        ElencoComuni(12037).Codice = "I779"
        ElencoComuni(12037).CAP = ""

        ElencoComuni(12038).Comune = "SOGLIANO CAVOUR"
        ElencoComuni(12038).Provincia = "LE"
        ElencoComuni(12038).Codice = "I780"
        ElencoComuni(12038).CAP = "73010"

        ElencoComuni(12039).Comune = "SOGLIO"
        ElencoComuni(12039).Provincia = "AT"
        ElencoComuni(12039).Codice = "I781"
        ElencoComuni(12039).CAP = "14020"

        ElencoComuni(12040).Comune = "SOIANO DEL LAGO"
        ElencoComuni(12040).Provincia = "BS"
        ElencoComuni(12040).Codice = "I782"
        ElencoComuni(12040).CAP = "25080"

        ElencoComuni(12041).Comune = "SOLAGNA"
        ElencoComuni(12041).Provincia = "VI"
        ElencoComuni(12041).Codice = "I783"
        ElencoComuni(12041).CAP = "36020"

        ElencoComuni(12042).Comune = "SOLANAS"
        ElencoComuni(12042).Provincia = "CA"
        ElencoComuni(12042).Codice = "I784"
        ElencoComuni(12042).CAP = ""

        ' SOLANTO in PA carries I188, far below the I7xx codes around it, and has no CAP.
        ElencoComuni(12043).Comune = "SOLANTO"
        ElencoComuni(12043).Provincia = "PA"
        ElencoComuni(12043).Codice = "I188"
        ElencoComuni(12043).CAP = ""

        ElencoComuni(12044).Comune = "SOLARINO"
        ElencoComuni(12044).Provincia = "SR"
        ElencoComuni(12044).Codice = "I785"
        ElencoComuni(12044).CAP = "96010"

        ElencoComuni(12045).Comune = "SOLARO"
        ElencoComuni(12045).Provincia = "MI"
        ElencoComuni(12045).Codice = "I786"
        ElencoComuni(12045).CAP = "20020"

        ' SOLAROLO and the three SOLAROLO names in CR that follow have four distinct codes, I787
        ' to I790. Of the three CR records, only SOLAROLO RAINERIO has a CAP, 26030.
        ElencoComuni(12046).Comune = "SOLAROLO"
        ElencoComuni(12046).Provincia = "RA"
        ElencoComuni(12046).Codice = "I787"
        ElencoComuni(12046).CAP = "48027"

        ElencoComuni(12047).Comune = "SOLAROLO DEL PERSICO"
        ElencoComuni(12047).Provincia = "CR"
        ElencoComuni(12047).Codice = "I788"
        ElencoComuni(12047).CAP = ""

        ElencoComuni(12048).Comune = "SOLAROLO MONASTEROLO"
        ElencoComuni(12048).Provincia = "CR"
        ElencoComuni(12048).Codice = "I789"
        ElencoComuni(12048).CAP = ""

        ElencoComuni(12049).Comune = "SOLAROLO RAINERIO"
        ElencoComuni(12049).Provincia = "CR"
        ElencoComuni(12049).Codice = "I790"
        ElencoComuni(12049).CAP = "26030"

        ElencoComuni(12050).Comune = "SOLARUSSA"
        ElencoComuni(12050).Provincia = "CA"
        ElencoComuni(12050).Codice = "I791"
        ElencoComuni(12050).CAP = ""

        ElencoComuni(12051).Comune = "SOLARUSSA"
        ElencoComuni(12051).Provincia = "OR"
        ElencoComuni(12051).Codice = "I791"
        ElencoComuni(12051).CAP = "09077"

        ElencoComuni(12052).Comune = "SOLBIATE"
        ElencoComuni(12052).Provincia = "CO"
        ElencoComuni(12052).Codice = "I792"
        ElencoComuni(12052).CAP = ""

        ElencoComuni(12053).Comune = "SOLBIATE ARNO"
        ElencoComuni(12053).Provincia = "VA"
        ElencoComuni(12053).Codice = "I793"
        ElencoComuni(12053).CAP = "21048"

        ' I793 is carried by three names: SOLBIATE ARNO (21048), SOLBIATE ARNO E MONTE (no CAP)
        ' and SOLBIATE SULL'ARNO at 12056. The third moves the code from VA to MI, so Codice alone
        ' determines neither the name nor the province.
        ElencoComuni(12054).Comune = "SOLBIATE ARNO E MONTE"
        ElencoComuni(12054).Provincia = "VA"
        ElencoComuni(12054).Codice = "I793"
        ElencoComuni(12054).CAP = ""

        ElencoComuni(12055).Comune = "SOLBIATE OLONA"
        ElencoComuni(12055).Provincia = "VA"
        ElencoComuni(12055).Codice = "I794"
        ElencoComuni(12055).CAP = "21058"

        ElencoComuni(12056).Comune = "SOLBIATE SULL'ARNO"
        ElencoComuni(12056).Provincia = "MI"
        ElencoComuni(12056).Codice = "I793"
        ElencoComuni(12056).CAP = ""

        ElencoComuni(12057).Comune = "SOLBRITO"
        ElencoComuni(12057).Provincia = "AL"
        ElencoComuni(12057).Codice = "I795"
        ElencoComuni(12057).CAP = ""

        ' Index 12058 is the highest slot this routine writes. Any slot beyond it is left as it
        ' was before the call.
        ElencoComuni(12058).Comune = "SOLDANO"
        ElencoComuni(12058).Provincia = "IM"
        ElencoComuni(12058).Codice = "I796"
        ElencoComuni(12058).CAP = "18036"

    End Sub

End Module
