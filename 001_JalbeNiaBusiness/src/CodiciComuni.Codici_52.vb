#If Not PocketPC Then
Partial Friend Module CodiciComuni

    'Split dei Codici perchè superavano la lunghezza concessa ad 1 solo Metodo
    Private Sub Codici_52()
        ' Fills indices 10451 to 10651 of ElencoComuni with no gaps, four field assignments
        ' per index. Each index is written once here. If another slice also writes one of
        ' these indices, the value from whichever call runs last is kept. This method writes
        ' nothing past 10651. The module part sits inside #If Not PocketPC, so when that
        ' constant is defined, this method does not fill these entries. All names are stored
        ' in upper case, so a name match needs upper-case input or a case-insensitive compare.
        ElencoComuni(10451).Comune = "SAMUGHEO"
        ' Because the method is Private, only code inside the CodiciComuni module, across all its
        ' Partial parts, can call it. ElencoComuni must already hold an element at every index
        ' from 10451 to 10651. A write to an index it lacks fails at that point, and the rows
        ' written before it stay filled. Provincia is two upper-case letters on every row here, so
        ' a province compare needs that short form, not a full province name.
        ElencoComuni(10451).Provincia = "OR"
        ' In this slice, Codice is always one letter followed by three digits. In an Italian
        ' fiscal code, the birthplace takes characters 12 to 15. For example, a person born in
        ' SAN GIMIGNANO (index 10644) carries H875 in those positions.
        ElencoComuni(10451).Codice = "H756"
        ' CAP is a string so that leading zeros survive. Stored as a number, "09086" would
        ' become 9086 and lose its fifth character.
        ElencoComuni(10451).CAP = "09086"

        ' SAMUGHEO comes before SAN BARBATO because M sorts before N at the third letter. Every
        ' name from here to 10651 begins with SAN and a space, so a prefix search for "SAN "
        ' matches 200 of the 201 rows this method writes.
        ElencoComuni(10452).Comune = "SAN BARBATO"
        ElencoComuni(10452).Provincia = "AV"
        ' The numeric part of the code goes from 756 at 10451 to 758 here, so codes are not
        ' consecutive and no index can be worked out from a code by arithmetic. Later in the slice
        ' the numbers also pass over 821, 829, 851 to 852, 855, 872, 877 and 879.
        ElencoComuni(10452).Codice = "H758"
        ' Many rows leave CAP empty, so only some entries carry a postal code. Code that fills
        ' a postal code field from this table has to handle an empty result, even when the
        ' name and code are found.
        ElencoComuni(10452).CAP = ""

        ' H759 sits only on this row and its CAP is empty. A postal-code lookup by this code
        ' therefore finds a name and province but nothing to fill.
        ElencoComuni(10453).Comune = "SAN BARTOLOMEO"
        ElencoComuni(10453).Provincia = "BS"
        ElencoComuni(10453).Codice = "H759"
        ElencoComuni(10453).CAP = ""

        ' This short name and SAN BARTOLOMEO VAL CAVARGNA at 10462 share H760 in CO, and only the
        ' longer row carries a CAP, 22010. A code-to-CAP lookup that stops at the first hit by
        ' index lands on this empty row, so it has to keep scanning to reach 10462.
        ElencoComuni(10454).Comune = "SAN BARTOLOMEO"
        ElencoComuni(10454).Provincia = "CO"
        ElencoComuni(10454).Codice = "H760"
        ElencoComuni(10454).CAP = ""

        ' Name and province together are not a key. 10454 and 10455 are both SAN BARTOLOMEO in
        ' CO, with codes H760 and H761. A lookup from name plus province can find two
        ' different cadastral codes.
        ElencoComuni(10455).Comune = "SAN BARTOLOMEO"
        ElencoComuni(10455).Provincia = "CO"
        ElencoComuni(10455).Codice = "H761"
        ' Both rows with H761, this one and 10457, leave CAP empty, so no row in the slice gives a
        ' postal code for that code.
        ElencoComuni(10455).CAP = ""

        ' SAN BARTOLOMEO in NO pairs with SAN BARTOLOMEO VALMARA at 10463 under H762. Unlike the
        ' H760 pair, both rows leave CAP empty, so scanning past the short name does not always
        ' produce a postal code.
        ElencoComuni(10456).Comune = "SAN BARTOLOMEO"
        ElencoComuni(10456).Provincia = "NO"
        ElencoComuni(10456).Codice = "H762"
        ElencoComuni(10456).CAP = ""

        ElencoComuni(10457).Comune = "SAN BARTOLOMEO AL BOSCO"
        ElencoComuni(10457).Provincia = "CO"
        ' A cadastral code is not unique to one name. H761 is also on 10455 under a shorter
        ' name, and H763 is on both 10458 and 10459. Going from a fiscal code back to a
        ' municipality can yield several names for the same four characters.
        ElencoComuni(10457).Codice = "H761"
        ElencoComuni(10457).CAP = ""

        ElencoComuni(10458).Comune = "SAN BARTOLOMEO AL MARE"
        ElencoComuni(10458).Provincia = "IM"
        ' H763 is on two IM rows, and only AL MARE carries a CAP, 18016. A reverse lookup from
        ' H763 that settles on DEL CERVO at 10459 gets a name with no postal code.
        ElencoComuni(10458).Codice = "H763"
        ElencoComuni(10458).CAP = "18016"

        ElencoComuni(10459).Comune = "SAN BARTOLOMEO DEL CERVO"
        ElencoComuni(10459).Provincia = "IM"
        ElencoComuni(10459).Codice = "H763"
        ElencoComuni(10459).CAP = ""

        ElencoComuni(10460).Comune = "SAN BARTOLOMEO ED ARZENO"
        ElencoComuni(10460).Provincia = "IM"
        ' Codes do not follow name order. A457 sits between H763 and H764. C257, G566, M264,
        ' M295, D324, F901, M277, C034, F618, B952 and H042 also appear among the H codes
        ' further down. A lookup by code cannot stop early or binary-search on this order.
        ElencoComuni(10460).Codice = "A457"
        ' A457 appears on no other row in the slice and its CAP is empty, so this row gives a name
        ' and province for the code but no postal code.
        ElencoComuni(10460).CAP = ""

        ElencoComuni(10461).Comune = "SAN BARTOLOMEO IN GALDO"
        ElencoComuni(10461).Provincia = "BN"
        ElencoComuni(10461).Codice = "H764"
        ' H764 is used by this row alone, and CAP 82028 also appears only here, so within this
        ' slice the code and the postal code each lead back to this one row.
        ElencoComuni(10461).CAP = "82028"

        ElencoComuni(10462).Comune = "SAN BARTOLOMEO VAL CAVARGNA"
        ElencoComuni(10462).Provincia = "CO"
        ElencoComuni(10462).Codice = "H760"
        ElencoComuni(10462).CAP = "22010"

        ElencoComuni(10463).Comune = "SAN BARTOLOMEO VALMARA"
        ElencoComuni(10463).Provincia = "NO"
        ElencoComuni(10463).Codice = "H762"
        ElencoComuni(10463).CAP = ""

        ElencoComuni(10464).Comune = "SAN BASILE"
        ElencoComuni(10464).Provincia = "CS"
        ' H765 to H768, at 10464 to 10467, are each used once and each has its own CAP. For these
        ' four rows, a lookup by name, by code or by CAP lands on the same single row.
        ElencoComuni(10464).Codice = "H765"
        ElencoComuni(10464).CAP = "87010"

        ElencoComuni(10465).Comune = "SAN BASILIO"
        ElencoComuni(10465).Provincia = "CA"
        ElencoComuni(10465).Codice = "H766"
        ElencoComuni(10465).CAP = "09040"

        ElencoComuni(10466).Comune = "SAN BASSANO"
        ElencoComuni(10466).Provincia = "CR"
        ElencoComuni(10466).Codice = "H767"
        ElencoComuni(10466).CAP = "26020"

        ElencoComuni(10467).Comune = "SAN BELLINO"
        ElencoComuni(10467).Provincia = "RO"
        ElencoComuni(10467).Codice = "H768"
        ElencoComuni(10467).CAP = "45020"

        ElencoComuni(10468).Comune = "SAN BENEDETTO"
        ElencoComuni(10468).Provincia = "AP"
        ' SAN BENEDETTO appears four times, with provinces AP, CN, MN and PG and four
        ' different codes. The name alone does not pick a row. A province, or a longer name
        ' such as SAN BENEDETTO DEL TRONTO at 10474, is needed to narrow it down.
        ElencoComuni(10468).Codice = "H769"
        ' The AP row for SAN BENEDETTO leaves CAP empty, while SAN BENEDETTO DEL TRONTO at 10474
        ' carries H769 with CAP 63039. The same pattern of an empty short row and a filled long
        ' row holds for H770 (10469 and 10472, CAP 12050) and for H771 (10470 and 10476, CAP
        ' 46027).
        ElencoComuni(10468).CAP = ""

        ElencoComuni(10469).Comune = "SAN BENEDETTO"
        ElencoComuni(10469).Provincia = "CN"
        ElencoComuni(10469).Codice = "H770"
        ElencoComuni(10469).CAP = ""

        ElencoComuni(10470).Comune = "SAN BENEDETTO"
        ElencoComuni(10470).Provincia = "MN"
        ElencoComuni(10470).Codice = "H771"
        ElencoComuni(10470).CAP = ""

        ElencoComuni(10471).Comune = "SAN BENEDETTO"
        ElencoComuni(10471).Provincia = "PG"
        ' C257 occurs only on this row, so SAN BENEDETTO in PG has no longer-named partner and no
        ' postal code in this slice. The same holds for C034 at 10618, F901 at 10590, M277 at
        ' 10591 and F618 at 10630.
        ElencoComuni(10471).Codice = "C257"
        ElencoComuni(10471).CAP = ""

        ElencoComuni(10472).Comune = "SAN BENEDETTO BELBO"
        ElencoComuni(10472).Provincia = "CN"
        ElencoComuni(10472).Codice = "H770"
        ElencoComuni(10472).CAP = "12050"

        ElencoComuni(10473).Comune = "SAN BENEDETTO DEI MARSI"
        ElencoComuni(10473).Provincia = "AQ"
        ' SAN BENEDETTO DEI MARSI and SAN BENEDETTO IN PERILLIS at 10475 are both in AQ but carry
        ' H772 and H773. A shared name prefix and province do not imply a shared code.
        ElencoComuni(10473).Codice = "H772"
        ElencoComuni(10473).CAP = "67058"

        ElencoComuni(10474).Comune = "SAN BENEDETTO DEL TRONTO"
        ElencoComuni(10474).Provincia = "AP"
        ElencoComuni(10474).Codice = "H769"
        ElencoComuni(10474).CAP = "63039"

        ElencoComuni(10475).Comune = "SAN BENEDETTO IN PERILLIS"
        ElencoComuni(10475).Provincia = "AQ"
        ElencoComuni(10475).Codice = "H773"
        ElencoComuni(10475).CAP = "67020"

        ElencoComuni(10476).Comune = "SAN BENEDETTO PO"
        ElencoComuni(10476).Provincia = "MN"
        ElencoComuni(10476).Codice = "H771"
        ElencoComuni(10476).CAP = "46027"

        ElencoComuni(10477).Comune = "SAN BENEDETTO ULLANO"
        ElencoComuni(10477).Provincia = "CS"
        ElencoComuni(10477).Codice = "H774"
        ElencoComuni(10477).CAP = "87040"

        ElencoComuni(10478).Comune = "SAN BENEDETTO VAL DI SAMBRO"
        ElencoComuni(10478).Provincia = "BO"
        ' No short SAN BENEDETTO row is in BO. A prefix match on SAN BENEDETTO together with
        ' province BO therefore lands only on this row, with G566 and CAP 40048.
        ElencoComuni(10478).Codice = "G566"
        ElencoComuni(10478).CAP = "40048"

        ElencoComuni(10479).Comune = "SAN BENIGNO CANAVESE"
        ElencoComuni(10479).Provincia = "TO"
        ElencoComuni(10479).Codice = "H775"
        ElencoComuni(10479).CAP = "10080"

        ElencoComuni(10480).Comune = "SAN BERNARDINO"
        ElencoComuni(10480).Provincia = "CR"
        ' SAN BERNARDINO in CR with H776 is a single row with an empty CAP. Its name is also the
        ' start of SAN BERNARDINO VERBANO, so a StartsWith search for SAN BERNARDINO returns three
        ' rows, 10480 to 10482, with two different codes.
        ElencoComuni(10480).Codice = "H776"
        ElencoComuni(10480).CAP = ""

        ElencoComuni(10481).Comune = "SAN BERNARDINO VERBANO"
        ElencoComuni(10481).Provincia = "NO"
        ' Under NO the row for H777 has no CAP, while the VB row at 10482 has 28804. The province
        ' a caller supplies decides whether a postal code comes back.
        ElencoComuni(10481).Codice = "H777"
        ElencoComuni(10481).CAP = ""

        ' H777 appears again here with province VB instead of NO. The same code also appears
        ' under two provinces for H785 (CZ, VV), H801 (FC, RN), H807 (CZ, VV) and H844 (MI,
        ' LO). A match by code alone returns both provinces.
        ElencoComuni(10482).Comune = "SAN BERNARDINO VERBANO"
        ElencoComuni(10482).Provincia = "VB"
        ElencoComuni(10482).Codice = "H777"
        ElencoComuni(10482).CAP = "28804"

        ElencoComuni(10483).Comune = "SAN BIAGIO"
        ' SAN BIAGIO in AG pairs with SAN BIAGIO PLATANI at 10488 under H778, and only PLATANI
        ' carries a CAP, 92020. The two rows are five indices apart, with other SAN BIAGIO names
        ' between them, so rows that share a code need not be adjacent.
        ElencoComuni(10483).Provincia = "AG"
        ElencoComuni(10483).Codice = "H778"
        ElencoComuni(10483).CAP = ""

        ElencoComuni(10484).Comune = "SAN BIAGIO"
        ' SAN BIAGIO in CE carries H779, the same code as SAN BIAGIO SARACINISCO in FR at 10489,
        ' so H779 also appears under two provinces with different names. H824 (CE, FR), H811 (AL,
        ' AT), H836 (RM, LT), H845 (UD, GO) and H861 (NO, VC) have the same shape: each pairs a
        ' short name with a longer one in another province.
        ElencoComuni(10484).Provincia = "CE"
        ElencoComuni(10484).Codice = "H779"
        ElencoComuni(10484).CAP = ""

        ElencoComuni(10485).Comune = "SAN BIAGIO"
        ' The three short SAN BIAGIO rows carry three distinct codes, H778, H779 and H780, in AG,
        ' CE and IM order. The IM code recurs on SAN BIAGIO DELLA CIMA at 10486, which holds CAP
        ' 18036.
        ElencoComuni(10485).Provincia = "IM"
        ElencoComuni(10485).Codice = "H780"
        ElencoComuni(10485).CAP = ""

        ElencoComuni(10486).Comune = "SAN BIAGIO DELLA CIMA"
        ElencoComuni(10486).Provincia = "IM"
        ElencoComuni(10486).Codice = "H780"
        ElencoComuni(10486).CAP = "18036"

        ElencoComuni(10487).Comune = "SAN BIAGIO DI CALLALTA"
        ElencoComuni(10487).Provincia = "TV"
        ElencoComuni(10487).Codice = "H781"
        ElencoComuni(10487).CAP = "31048"

        ElencoComuni(10488).Comune = "SAN BIAGIO PLATANI"
        ElencoComuni(10488).Provincia = "AG"
        ElencoComuni(10488).Codice = "H778"
        ElencoComuni(10488).CAP = "92020"

        ElencoComuni(10489).Comune = "SAN BIAGIO SARACINISCO"
        ElencoComuni(10489).Provincia = "FR"
        ElencoComuni(10489).Codice = "H779"
        ElencoComuni(10489).CAP = "03040"

        ElencoComuni(10490).Comune = "SAN BIASE"
        ElencoComuni(10490).Provincia = "CB"
        ' SAN BIASE differs from SAN BIAGIO after the fifth letter of the second word. An exact
        ' compare keeps them apart, while a prefix search for "SAN BIA" matches all eight rows
        ' from 10483 to 10490.
        ElencoComuni(10490).Codice = "H782"
        ElencoComuni(10490).CAP = ""

        ElencoComuni(10491).Comune = "SAN BONIFACIO"
        ElencoComuni(10491).Provincia = "VR"
        ElencoComuni(10491).Codice = "H783"
        ElencoComuni(10491).CAP = "37047"

        ElencoComuni(10492).Comune = "SAN BUONO"
        ElencoComuni(10492).Provincia = "CH"
        ElencoComuni(10492).Codice = "H784"
        ElencoComuni(10492).CAP = "66050"

        ElencoComuni(10493).Comune = "SAN CALOGERO"
        ElencoComuni(10493).Provincia = "CZ"
        ' Both SAN CALOGERO rows have the same name and H785, so name plus code is not a key
        ' either. Only the province tells them apart, and only the VV row has CAP 89842.
        ElencoComuni(10493).Codice = "H785"
        ElencoComuni(10493).CAP = ""

        ElencoComuni(10494).Comune = "SAN CALOGERO"
        ElencoComuni(10494).Provincia = "VV"
        ElencoComuni(10494).Codice = "H785"
        ElencoComuni(10494).CAP = "89842"

        ' Some names hold two forms joined by " * ". An exact compare needs the whole string,
        ' separator included. Input carrying only the first form will not equal this entry.
        ElencoComuni(10495).Comune = "SAN CANDIDO * INNICHEN"
        ElencoComuni(10495).Provincia = "BZ"
        ' SAN CANDIDO * INNICHEN is the only row with H786 and has no CAP. Splitting on " * "
        ' yields SAN CANDIDO and INNICHEN, but the name column stores neither form on its own.
        ElencoComuni(10495).Codice = "H786"
        ElencoComuni(10495).CAP = ""

        ElencoComuni(10496).Comune = "SAN CANZIAN D'ISONZO"
        ElencoComuni(10496).Provincia = "GO"
        ElencoComuni(10496).Codice = "H787"
        ' The longer name comes first in this H787 pair, so a first-hit lookup by code returns CAP
        ' 34075 here, even though SAN CANZIANO at 10497 has none.
        ElencoComuni(10496).CAP = "34075"

        ' SAN CANZIANO and SAN CANZIAN D'ISONZO share H787 in GO, so one code maps to two
        ' names within a single province.
        ElencoComuni(10497).Comune = "SAN CANZIANO"
        ElencoComuni(10497).Provincia = "GO"
        ElencoComuni(10497).Codice = "H787"
        ElencoComuni(10497).CAP = ""

        ElencoComuni(10498).Comune = "SAN CARLO"
        ' SAN CARLO in NO shares H788 with SAN CARLO D'OSSOLA at 10502, and neither row has a CAP.
        ElencoComuni(10498).Provincia = "NO"
        ElencoComuni(10498).Codice = "H788"
        ElencoComuni(10498).CAP = ""

        ElencoComuni(10499).Comune = "SAN CARLO"
        ElencoComuni(10499).Provincia = "TO"
        ' SAN CARLO in TO starts a group of three TO rows with H789, at 10499, 10500 and 10501.
        ' Only SAN CARLO CANAVESE has a CAP, 10070, so a lookup by H789 that stops at the first
        ' hit returns the short name and an empty postal code.
        ElencoComuni(10499).Codice = "H789"
        ElencoComuni(10499).CAP = ""

        ElencoComuni(10500).Comune = "SAN CARLO CANAVESE"
        ElencoComuni(10500).Provincia = "TO"
        ElencoComuni(10500).Codice = "H789"
        ElencoComuni(10500).CAP = "10070"

        ' The trailing apostrophe is part of the stored name. Input written as SAN CARLO DI CIRIE
        ' without it does not equal this entry under an exact compare.
        ElencoComuni(10501).Comune = "SAN CARLO DI CIRIE'"
        ElencoComuni(10501).Provincia = "TO"
        ElencoComuni(10501).Codice = "H789"
        ElencoComuni(10501).CAP = ""

        ' This row comes after "SAN CARLO DI CIRIE'" at 10501, but in ordinal order an
        ' apostrophe sorts before "I". Names are therefore ordered as if apostrophes were
        ' skipped, not by character codes. A binary search that compares names ordinally can
        ' step past an entry like this one.
        ElencoComuni(10502).Comune = "SAN CARLO D'OSSOLA"
        ElencoComuni(10502).Provincia = "NO"
        ElencoComuni(10502).Codice = "H788"
        ElencoComuni(10502).CAP = ""

        ElencoComuni(10503).Comune = "SAN CASCIANO DEI BAGNI"
        ElencoComuni(10503).Provincia = "SI"
        ' SAN CASCIANO DEI BAGNI in SI and SAN CASCIANO IN VAL DI PESA in FI share a prefix but
        ' have codes H790 and H791 and different provinces. Only the SI row has a CAP.
        ElencoComuni(10503).Codice = "H790"
        ElencoComuni(10503).CAP = "53040"

        ElencoComuni(10504).Comune = "SAN CASCIANO IN VAL DI PESA"
        ElencoComuni(10504).Provincia = "FI"
        ElencoComuni(10504).Codice = "H791"
        ElencoComuni(10504).CAP = ""

        ElencoComuni(10505).Comune = "SAN CASSIANO"
        ElencoComuni(10505).Provincia = "LE"
        ElencoComuni(10505).Codice = "M264"
        ElencoComuni(10505).CAP = ""

        ElencoComuni(10506).Comune = "SAN CATALDO"
        ElencoComuni(10506).Provincia = "CL"
        ElencoComuni(10506).Codice = "H792"
        ElencoComuni(10506).CAP = "93017"

        ElencoComuni(10507).Comune = "SAN CESAREO"
        ElencoComuni(10507).Provincia = "RM"
        ElencoComuni(10507).Codice = "M295"
        ElencoComuni(10507).CAP = "00030"

        ElencoComuni(10508).Comune = "SAN CESARIO"
        ' The two short SAN CESARIO rows, LE with H793 and MO with H794, each pair with the longer
        ' row in the same province: DI LECCE with CAP 73016 and SUL PANARO with CAP 41018. A
        ' prefix search for SAN CESARIO returns all four rows, 10508 to 10511.
        ElencoComuni(10508).Provincia = "LE"
        ElencoComuni(10508).Codice = "H793"
        ElencoComuni(10508).CAP = ""

        ElencoComuni(10509).Comune = "SAN CESARIO"
        ElencoComuni(10509).Provincia = "MO"
        ElencoComuni(10509).Codice = "H794"
        ElencoComuni(10509).CAP = ""

        ElencoComuni(10510).Comune = "SAN CESARIO DI LECCE"
        ElencoComuni(10510).Provincia = "LE"
        ElencoComuni(10510).Codice = "H793"
        ElencoComuni(10510).CAP = "73016"

        ElencoComuni(10511).Comune = "SAN CESARIO SUL PANARO"
        ElencoComuni(10511).Provincia = "MO"
        ElencoComuni(10511).Codice = "H794"
        ElencoComuni(10511).CAP = "41018"

        ElencoComuni(10512).Comune = "SAN CHIRICO NUOVO"
        ' SAN CHIRICO NUOVO and SAN CHIRICO RAPARO are both in PZ and both have CAPs, 85010 and
        ' 85030, yet carry different codes. CAP 85030 is also on SAN COSTANTINO ALBANESE at 10534,
        ' so a CAP does not single out a row.
        ElencoComuni(10512).Provincia = "PZ"
        ElencoComuni(10512).Codice = "H795"
        ElencoComuni(10512).CAP = "85010"

        ElencoComuni(10513).Comune = "SAN CHIRICO RAPARO"
        ElencoComuni(10513).Provincia = "PZ"
        ElencoComuni(10513).Codice = "H796"
        ElencoComuni(10513).CAP = "85030"

        ElencoComuni(10514).Comune = "SAN CIPIRELLO"
        ElencoComuni(10514).Provincia = "PA"
        ElencoComuni(10514).Codice = "H797"
        ElencoComuni(10514).CAP = "90040"

        ElencoComuni(10515).Comune = "SAN CIPRIANO"
        ' The short SAN CIPRIANO rows come in CE, PV, SA order with H798, H799 and H800. Their
        ' longer partners follow as D'AVERSA at 10518, PICENTINO at 10519 and PO at 10520, so the
        ' offsets from short to long row are +3, +4 and +2. A partner cannot be found at a fixed
        ' offset.
        ElencoComuni(10515).Provincia = "CE"
        ElencoComuni(10515).Codice = "H798"
        ElencoComuni(10515).CAP = ""

        ElencoComuni(10516).Comune = "SAN CIPRIANO"
        ElencoComuni(10516).Provincia = "PV"
        ElencoComuni(10516).Codice = "H799"
        ElencoComuni(10516).CAP = ""

        ElencoComuni(10517).Comune = "SAN CIPRIANO"
        ElencoComuni(10517).Provincia = "SA"
        ElencoComuni(10517).Codice = "H800"
        ElencoComuni(10517).CAP = ""

        ElencoComuni(10518).Comune = "SAN CIPRIANO D'AVERSA"
        ElencoComuni(10518).Provincia = "CE"
        ElencoComuni(10518).Codice = "H798"
        ElencoComuni(10518).CAP = "81036"

        ElencoComuni(10519).Comune = "SAN CIPRIANO PICENTINO"
        ElencoComuni(10519).Provincia = "SA"
        ElencoComuni(10519).Codice = "H800"
        ElencoComuni(10519).CAP = "84099"

        ElencoComuni(10520).Comune = "SAN CIPRIANO PO"
        ElencoComuni(10520).Provincia = "PV"
        ElencoComuni(10520).Codice = "H799"
        ElencoComuni(10520).CAP = "27043"

        ElencoComuni(10521).Comune = "SAN CLEMENTE"
        ' Both SAN CLEMENTE rows have the same name and H801, and only the RN row carries CAP
        ' 47832, so a name-only lookup returns two rows, one without a postal code.
        ElencoComuni(10521).Provincia = "FC"
        ElencoComuni(10521).Codice = "H801"
        ElencoComuni(10521).CAP = ""

        ElencoComuni(10522).Comune = "SAN CLEMENTE"
        ElencoComuni(10522).Provincia = "RN"
        ElencoComuni(10522).Codice = "H801"
        ElencoComuni(10522).CAP = "47832"

        ElencoComuni(10523).Comune = "SAN COLOMBANO"
        ' SAN COLOMBANO in GE, MI and TO maps to H802, H803 and H804. The longer names that share
        ' these codes follow in MI, TO, GE order, as AL LAMBRO, BELMONTE and CERTENOLI, and each
        ' of them has a CAP while all three short rows leave it empty.
        ElencoComuni(10523).Provincia = "GE"
        ElencoComuni(10523).Codice = "H802"
        ElencoComuni(10523).CAP = ""

        ElencoComuni(10524).Comune = "SAN COLOMBANO"
        ElencoComuni(10524).Provincia = "MI"
        ElencoComuni(10524).Codice = "H803"
        ElencoComuni(10524).CAP = ""

        ElencoComuni(10525).Comune = "SAN COLOMBANO"
        ElencoComuni(10525).Provincia = "TO"
        ElencoComuni(10525).Codice = "H804"
        ElencoComuni(10525).CAP = ""

        ElencoComuni(10526).Comune = "SAN COLOMBANO AL LAMBRO"
        ElencoComuni(10526).Provincia = "MI"
        ElencoComuni(10526).Codice = "H803"
        ElencoComuni(10526).CAP = "20078"

        ElencoComuni(10527).Comune = "SAN COLOMBANO BELMONTE"
        ElencoComuni(10527).Provincia = "TO"
        ElencoComuni(10527).Codice = "H804"
        ElencoComuni(10527).CAP = "10080"

        ElencoComuni(10528).Comune = "SAN COLOMBANO CERTENOLI"
        ElencoComuni(10528).Provincia = "GE"
        ElencoComuni(10528).Codice = "H802"
        ElencoComuni(10528).CAP = "16040"

        ElencoComuni(10529).Comune = "SAN CONO"
        ElencoComuni(10529).Provincia = "CT"
        ElencoComuni(10529).Codice = "H805"
        ElencoComuni(10529).CAP = "95040"

        ElencoComuni(10530).Comune = "SAN COSMO"
        ' SAN COSMO and SAN COSMO ALBANESE share H806 in CS, and only the longer name has CAP
        ' 87060.
        ElencoComuni(10530).Provincia = "CS"
        ElencoComuni(10530).Codice = "H806"
        ElencoComuni(10530).CAP = ""

        ElencoComuni(10531).Comune = "SAN COSMO ALBANESE"
        ElencoComuni(10531).Provincia = "CS"
        ElencoComuni(10531).Codice = "H806"
        ElencoComuni(10531).CAP = "87060"

        ElencoComuni(10532).Comune = "SAN COSTANTINO"
        ' H807 is on three rows: this one, SAN COSTANTINO CALABRO in CZ at 10535, and the same
        ' longer name in VV at 10536. Only 10536 has a CAP, 89851, so H807 yields three rows, two
        ' names, two provinces and one postal code.
        ElencoComuni(10532).Provincia = "CZ"
        ElencoComuni(10532).Codice = "H807"
        ElencoComuni(10532).CAP = ""

        ElencoComuni(10533).Comune = "SAN COSTANTINO"
        ElencoComuni(10533).Provincia = "PZ"
        ElencoComuni(10533).Codice = "H808"
        ElencoComuni(10533).CAP = ""

        ElencoComuni(10534).Comune = "SAN COSTANTINO ALBANESE"
        ElencoComuni(10534).Provincia = "PZ"
        ElencoComuni(10534).Codice = "H808"
        ElencoComuni(10534).CAP = "85030"

        ElencoComuni(10535).Comune = "SAN COSTANTINO CALABRO"
        ElencoComuni(10535).Provincia = "CZ"
        ElencoComuni(10535).Codice = "H807"
        ElencoComuni(10535).CAP = ""

        ElencoComuni(10536).Comune = "SAN COSTANTINO CALABRO"
        ElencoComuni(10536).Provincia = "VV"
        ElencoComuni(10536).Codice = "H807"
        ElencoComuni(10536).CAP = "89851"

        ElencoComuni(10537).Comune = "SAN COSTANZO"
        ElencoComuni(10537).Provincia = "PU"
        ElencoComuni(10537).Codice = "H809"
        ElencoComuni(10537).CAP = ""

        ElencoComuni(10538).Comune = "SAN CRISTOFORO"
        ElencoComuni(10538).Provincia = "AL"
        ElencoComuni(10538).Codice = "H810"
        ElencoComuni(10538).CAP = "15060"

        ElencoComuni(10539).Comune = "SAN DAMIANO"
        ' SAN DAMIANO has four short rows, AL, CN, MI and PV, with H811 to H814 in that order. The
        ' longer names sharing these codes sit at 10543 to 10546, and D'ASTI, the partner of the
        ' AL row, is in AT.
        ElencoComuni(10539).Provincia = "AL"
        ElencoComuni(10539).Codice = "H811"
        ElencoComuni(10539).CAP = ""

        ElencoComuni(10540).Comune = "SAN DAMIANO"
        ElencoComuni(10540).Provincia = "CN"
        ElencoComuni(10540).Codice = "H812"
        ElencoComuni(10540).CAP = ""

        ElencoComuni(10541).Comune = "SAN DAMIANO"
        ElencoComuni(10541).Provincia = "MI"
        ElencoComuni(10541).Codice = "H813"
        ' This short row carries a CAP, 20050, while SAN DAMIANO DI MONZA at 10545 shares H813 and
        ' leaves CAP empty. That is the reverse of pairs such as 10468 and 10474, so code that
        ' expects the longer name to hold the postal code misses it for H813.
        ElencoComuni(10541).CAP = "20050"

        ElencoComuni(10542).Comune = "SAN DAMIANO"
        ElencoComuni(10542).Provincia = "PV"
        ElencoComuni(10542).Codice = "H814"
        ElencoComuni(10542).CAP = ""

        ElencoComuni(10543).Comune = "SAN DAMIANO AL COLLE"
        ElencoComuni(10543).Provincia = "PV"
        ElencoComuni(10543).Codice = "H814"
        ElencoComuni(10543).CAP = "27040"

        ElencoComuni(10544).Comune = "SAN DAMIANO D'ASTI"
        ElencoComuni(10544).Provincia = "AT"
        ElencoComuni(10544).Codice = "H811"
        ElencoComuni(10544).CAP = "14015"

        ElencoComuni(10545).Comune = "SAN DAMIANO DI MONZA"
        ElencoComuni(10545).Provincia = "MI"
        ElencoComuni(10545).Codice = "H813"
        ElencoComuni(10545).CAP = ""

        ElencoComuni(10546).Comune = "SAN DAMIANO MACRA"
        ElencoComuni(10546).Provincia = "CN"
        ElencoComuni(10546).Codice = "H812"
        ElencoComuni(10546).CAP = "12029"

        ElencoComuni(10547).Comune = "SAN DANIELE"
        ' SAN DANIELE in CR uses H815, which also sits on SAN DANIELE PO with CAP 26046 and on SAN
        ' DANIELE RIPA PO at 10552 with an empty CAP. This code spans three rows in one province.
        ElencoComuni(10547).Provincia = "CR"
        ElencoComuni(10547).Codice = "H815"
        ElencoComuni(10547).CAP = ""

        ElencoComuni(10548).Comune = "SAN DANIELE"
        ElencoComuni(10548).Provincia = "UD"
        ElencoComuni(10548).Codice = "H816"
        ElencoComuni(10548).CAP = ""

        ElencoComuni(10549).Comune = "SAN DANIELE DEL CARSO"
        ElencoComuni(10549).Provincia = "GO"
        ' SAN DANIELE DEL CARSO in GO is the only row for H817. Its name starts with SAN DANIELE,
        ' yet it shares no code with either short SAN DANIELE row.
        ElencoComuni(10549).Codice = "H817"
        ElencoComuni(10549).CAP = ""

        ElencoComuni(10550).Comune = "SAN DANIELE DEL FRIULI"
        ElencoComuni(10550).Provincia = "UD"
        ElencoComuni(10550).Codice = "H816"
        ElencoComuni(10550).CAP = "33038"

        ElencoComuni(10551).Comune = "SAN DANIELE PO"
        ElencoComuni(10551).Provincia = "CR"
        ElencoComuni(10551).Codice = "H815"
        ElencoComuni(10551).CAP = "26046"

        ElencoComuni(10552).Comune = "SAN DANIELE RIPA PO"
        ElencoComuni(10552).Provincia = "CR"
        ElencoComuni(10552).Codice = "H815"
        ElencoComuni(10552).CAP = ""

        ElencoComuni(10553).Comune = "SAN DEMETRIO"
        ElencoComuni(10553).Provincia = "CS"
        ElencoComuni(10553).Codice = "H818"
        ElencoComuni(10553).CAP = ""

        ' Rows that share a name are not ordered by province: CS at 10553 comes before AQ at
        ' 10554. Code that walks a block of equal names cannot assume province order within
        ' it.
        ElencoComuni(10554).Comune = "SAN DEMETRIO"
        ElencoComuni(10554).Provincia = "AQ"
        ElencoComuni(10554).Codice = "H819"
        ElencoComuni(10554).CAP = ""

        ElencoComuni(10555).Comune = "SAN DEMETRIO CORONE"
        ElencoComuni(10555).Provincia = "CS"
        ElencoComuni(10555).Codice = "H818"
        ElencoComuni(10555).CAP = "87069"

        ElencoComuni(10556).Comune = "SAN DEMETRIO NE' VESTINI"
        ElencoComuni(10556).Provincia = "AQ"
        ' The apostrophe sits in the middle of this name, and both AQ rows for H819 leave CAP
        ' empty, so this code has no postal code in the slice.
        ElencoComuni(10556).Codice = "H819"
        ElencoComuni(10556).CAP = ""

        ElencoComuni(10557).Comune = "SAN DESIDERIO TERME"
        ElencoComuni(10557).Provincia = "AO"
        ElencoComuni(10557).Codice = "H042"
        ElencoComuni(10557).CAP = ""

        ElencoComuni(10558).Comune = "SAN DIDERO"
        ElencoComuni(10558).Provincia = "TO"
        ElencoComuni(10558).Codice = "H820"
        ElencoComuni(10558).CAP = "10050"

        ElencoComuni(10559).Comune = "SAN DONA' DI PIAVE"
        ElencoComuni(10559).Provincia = "VE"
        ' SAN DONA' DI PIAVE has H823 and comes before SAN DONACI with H822. Even within a run of
        ' nearby H codes, the row order can go backwards.
        ElencoComuni(10559).Codice = "H823"
        ElencoComuni(10559).CAP = "30027"

        ElencoComuni(10560).Comune = "SAN DONACI"
        ElencoComuni(10560).Provincia = "BR"
        ElencoComuni(10560).Codice = "H822"
        ElencoComuni(10560).CAP = "72025"

        ElencoComuni(10561).Comune = "SAN DONATO"
        ' SAN DONATO has five short rows, CE, CS, LE, MI and PR, with H824 to H828 in order. Among
        ' the five longer names that share these codes, D'ENZA at 10566 is the only one without a
        ' CAP, so neither row for H828 gives a postal code.
        ElencoComuni(10561).Provincia = "CE"
        ElencoComuni(10561).Codice = "H824"
        ElencoComuni(10561).CAP = ""

        ElencoComuni(10562).Comune = "SAN DONATO"
        ElencoComuni(10562).Provincia = "CS"
        ElencoComuni(10562).Codice = "H825"
        ElencoComuni(10562).CAP = ""

        ElencoComuni(10563).Comune = "SAN DONATO"
        ElencoComuni(10563).Provincia = "LE"
        ElencoComuni(10563).Codice = "H826"
        ElencoComuni(10563).CAP = ""

        ElencoComuni(10564).Comune = "SAN DONATO"
        ElencoComuni(10564).Provincia = "MI"
        ElencoComuni(10564).Codice = "H827"
        ElencoComuni(10564).CAP = ""

        ElencoComuni(10565).Comune = "SAN DONATO"
        ElencoComuni(10565).Provincia = "PR"
        ElencoComuni(10565).Codice = "H828"
        ElencoComuni(10565).CAP = ""

        ElencoComuni(10566).Comune = "SAN DONATO D'ENZA"
        ElencoComuni(10566).Provincia = "PR"
        ElencoComuni(10566).Codice = "H828"
        ElencoComuni(10566).CAP = ""

        ElencoComuni(10567).Comune = "SAN DONATO DI LECCE"
        ElencoComuni(10567).Provincia = "LE"
        ElencoComuni(10567).Codice = "H826"
        ElencoComuni(10567).CAP = "73010"

        ElencoComuni(10568).Comune = "SAN DONATO DI NINEA"
        ElencoComuni(10568).Provincia = "CS"
        ElencoComuni(10568).Codice = "H825"
        ElencoComuni(10568).CAP = "87010"

        ElencoComuni(10569).Comune = "SAN DONATO MILANESE"
        ElencoComuni(10569).Provincia = "MI"
        ElencoComuni(10569).Codice = "H827"
        ElencoComuni(10569).CAP = "20097"

        ElencoComuni(10570).Comune = "SAN DONATO VAL DI COMINO"
        ElencoComuni(10570).Provincia = "FR"
        ElencoComuni(10570).Codice = "H824"
        ElencoComuni(10570).CAP = "03046"

        ElencoComuni(10571).Comune = "SAN DORLIGO DELLA VALLE"
        ElencoComuni(10571).Provincia = "TS"
        ElencoComuni(10571).Codice = "D324"
        ElencoComuni(10571).CAP = "34018"

        ElencoComuni(10572).Comune = "SAN FEDELE"
        ElencoComuni(10572).Provincia = "CO"
        ElencoComuni(10572).Codice = "H830"
        ElencoComuni(10572).CAP = ""

        ElencoComuni(10573).Comune = "SAN FEDELE INTELVI"
        ElencoComuni(10573).Provincia = "CO"
        ElencoComuni(10573).Codice = "H830"
        ElencoComuni(10573).CAP = "22028"

        ElencoComuni(10574).Comune = "SAN FELE"
        ElencoComuni(10574).Provincia = "PZ"
        ElencoComuni(10574).Codice = "H831"
        ElencoComuni(10574).CAP = "85020"

        ElencoComuni(10575).Comune = "SAN FELICE"
        ElencoComuni(10575).Provincia = "BS"
        ElencoComuni(10575).Codice = "H832"
        ElencoComuni(10575).CAP = ""

        ElencoComuni(10576).Comune = "SAN FELICE"
        ' H833 is on four CB rows: this one, and DEL LITTORIO, DEL MOLISE and SLAVO at 10584,
        ' 10585 and 10587. Only DEL MOLISE has a CAP, 86030, and it is neither the first nor the
        ' last of the four.
        ElencoComuni(10576).Provincia = "CB"
        ElencoComuni(10576).Codice = "H833"
        ElencoComuni(10576).CAP = ""

        ElencoComuni(10577).Comune = "SAN FELICE"
        ' SAN FELICE in CE has CAP 81050, while SAN FELICE A CANCELLO at 10581 shares H834 with a
        ' different CAP, 81027. One code can map to two non-empty postal codes, and which one a
        ' lookup returns depends on which row it takes.
        ElencoComuni(10577).Provincia = "CE"
        ElencoComuni(10577).Codice = "H834"
        ElencoComuni(10577).CAP = "81050"

        ElencoComuni(10578).Comune = "SAN FELICE"
        ElencoComuni(10578).Provincia = "MO"
        ElencoComuni(10578).Codice = "H835"
        ElencoComuni(10578).CAP = ""

        ElencoComuni(10579).Comune = "SAN FELICE"
        ElencoComuni(10579).Provincia = "RM"
        ElencoComuni(10579).Codice = "H836"
        ElencoComuni(10579).CAP = ""

        ' This row sits between the RM row and SAN FELICE A CANCELLO because the character after
        ' "SAN FELICE " is an asterisk, which comes before letters in character-code order. H837
        ' occurs only here.
        ElencoComuni(10580).Comune = "SAN FELICE * SANKT FELIX"
        ElencoComuni(10580).Provincia = "BZ"
        ElencoComuni(10580).Codice = "H837"
        ElencoComuni(10580).CAP = ""

        ElencoComuni(10581).Comune = "SAN FELICE A CANCELLO"
        ElencoComuni(10581).Provincia = "CE"
        ElencoComuni(10581).Codice = "H834"
        ElencoComuni(10581).CAP = "81027"

        ElencoComuni(10582).Comune = "SAN FELICE CIRCEO"
        ElencoComuni(10582).Provincia = "LT"
        ElencoComuni(10582).Codice = "H836"
        ElencoComuni(10582).CAP = "04017"

        ElencoComuni(10583).Comune = "SAN FELICE DEL BENACO"
        ' SAN FELICE DEL BENACO is the only row with H838, while the short SAN FELICE row in BS
        ' carries H832, shared with DI SCOVOLO at 10586. The two longer BS names under SAN FELICE
        ' therefore have different codes.
        ElencoComuni(10583).Provincia = "BS"
        ElencoComuni(10583).Codice = "H838"
        ElencoComuni(10583).CAP = "25010"

        ElencoComuni(10584).Comune = "SAN FELICE DEL LITTORIO"
        ElencoComuni(10584).Provincia = "CB"
        ElencoComuni(10584).Codice = "H833"
        ElencoComuni(10584).CAP = ""

        ElencoComuni(10585).Comune = "SAN FELICE DEL MOLISE"
        ElencoComuni(10585).Provincia = "CB"
        ElencoComuni(10585).Codice = "H833"
        ElencoComuni(10585).CAP = "86030"

        ElencoComuni(10586).Comune = "SAN FELICE DI SCOVOLO"
        ElencoComuni(10586).Provincia = "BS"
        ElencoComuni(10586).Codice = "H832"
        ElencoComuni(10586).CAP = ""

        ElencoComuni(10587).Comune = "SAN FELICE SLAVO"
        ElencoComuni(10587).Provincia = "CB"
        ElencoComuni(10587).Codice = "H833"
        ElencoComuni(10587).CAP = ""

        ElencoComuni(10588).Comune = "SAN FELICE SUL PANARO"
        ElencoComuni(10588).Provincia = "MO"
        ElencoComuni(10588).Codice = "H835"
        ElencoComuni(10588).CAP = "41038"

        ElencoComuni(10589).Comune = "SAN FERDINANDO"
        ' SAN FERDINANDO in FG, ME and RC uses H839, F901 and M277. Only the FG code recurs, on
        ' SAN FERDINANDO DI PUGLIA with CAP 71046.
        ElencoComuni(10589).Provincia = "FG"
        ElencoComuni(10589).Codice = "H839"
        ElencoComuni(10589).CAP = ""

        ElencoComuni(10590).Comune = "SAN FERDINANDO"
        ElencoComuni(10590).Provincia = "ME"
        ElencoComuni(10590).Codice = "F901"
        ElencoComuni(10590).CAP = ""

        ElencoComuni(10591).Comune = "SAN FERDINANDO"
        ElencoComuni(10591).Provincia = "RC"
        ElencoComuni(10591).Codice = "M277"
        ElencoComuni(10591).CAP = ""

        ElencoComuni(10592).Comune = "SAN FERDINANDO DI PUGLIA"
        ElencoComuni(10592).Provincia = "FG"
        ElencoComuni(10592).Codice = "H839"
        ElencoComuni(10592).CAP = "71046"

        ElencoComuni(10593).Comune = "SAN FERMO DELLA BATTAGLIA"
        ElencoComuni(10593).Provincia = "CO"
        ElencoComuni(10593).Codice = "H840"
        ElencoComuni(10593).CAP = "22020"

        ElencoComuni(10594).Comune = "SAN FILI"
        ElencoComuni(10594).Provincia = "CS"
        ElencoComuni(10594).Codice = "H841"
        ElencoComuni(10594).CAP = "87037"

        ElencoComuni(10595).Comune = "SAN FILIPPO DEL MELA"
        ElencoComuni(10595).Provincia = "ME"
        ElencoComuni(10595).Codice = "H842"
        ElencoComuni(10595).CAP = "98044"

        ElencoComuni(10596).Comune = "SAN FIOR"
        ElencoComuni(10596).Provincia = "TV"
        ElencoComuni(10596).Codice = "H843"
        ElencoComuni(10596).CAP = "31020"

        ElencoComuni(10597).Comune = "SAN FIORANO"
        ElencoComuni(10597).Provincia = "MI"
        ElencoComuni(10597).Codice = "H844"
        ElencoComuni(10597).CAP = ""

        ElencoComuni(10598).Comune = "SAN FIORANO"
        ElencoComuni(10598).Provincia = "LO"
        ElencoComuni(10598).Codice = "H844"
        ElencoComuni(10598).CAP = "26848"

        ElencoComuni(10599).Comune = "SAN FLORIANO"
        ElencoComuni(10599).Provincia = "UD"
        ElencoComuni(10599).Codice = "H845"
        ElencoComuni(10599).CAP = ""

        ElencoComuni(10600).Comune = "SAN FLORIANO DEL COLLIO"
        ElencoComuni(10600).Provincia = "GO"
        ElencoComuni(10600).Codice = "H845"
        ElencoComuni(10600).CAP = "34070"

        ElencoComuni(10601).Comune = "SAN FLORO"
        ElencoComuni(10601).Provincia = "CZ"
        ElencoComuni(10601).Codice = "H846"
        ElencoComuni(10601).CAP = "88021"

        ElencoComuni(10602).Comune = "SAN FRANCESCO AL CAMPO"
        ' CAP 10070 here is also on SAN CARLO CANAVESE at 10500, and 10080 is on both 10479 and
        ' 10527. A search from a postal code to a municipality can return more than one row even
        ' within TO.
        ElencoComuni(10602).Provincia = "TO"
        ElencoComuni(10602).Codice = "H847"
        ElencoComuni(10602).CAP = "10070"

        ElencoComuni(10603).Comune = "SAN FRANCESCO D'AGLIENTU"
        ' SAN FRANCESCO D'AGLIENTU in SS and SAN FRANCESCO D'ALBARO in GE differ only after the
        ' apostrophe. They carry H848 and H849 and neither has a CAP.
        ElencoComuni(10603).Provincia = "SS"
        ElencoComuni(10603).Codice = "H848"
        ElencoComuni(10603).CAP = ""

        ElencoComuni(10604).Comune = "SAN FRANCESCO D'ALBARO"
        ElencoComuni(10604).Provincia = "GE"
        ElencoComuni(10604).Codice = "H849"
        ElencoComuni(10604).CAP = ""

        ElencoComuni(10605).Comune = "SAN FRATELLO"
        ElencoComuni(10605).Provincia = "ME"
        ElencoComuni(10605).Codice = "H850"
        ElencoComuni(10605).CAP = "98075"

        ElencoComuni(10606).Comune = "SAN FRUTTUOSO"
        ElencoComuni(10606).Provincia = "GE"
        ElencoComuni(10606).Codice = "H853"
        ElencoComuni(10606).CAP = ""

        ElencoComuni(10607).Comune = "SAN GALLO"
        ElencoComuni(10607).Provincia = "BG"
        ElencoComuni(10607).Codice = "H854"
        ElencoComuni(10607).CAP = ""

        ' Rows 10607 and 10608 match in every field. A uniqueness check over the table will
        ' report this pair, and a search by name returns it twice.
        ElencoComuni(10608).Comune = "SAN GALLO"
        ElencoComuni(10608).Provincia = "BG"
        ElencoComuni(10608).Codice = "H854"
        ElencoComuni(10608).CAP = ""

        ElencoComuni(10609).Comune = "SAN GAVINO"
        ElencoComuni(10609).Provincia = "CA"
        ElencoComuni(10609).Codice = "H856"
        ElencoComuni(10609).CAP = ""

        ElencoComuni(10610).Comune = "SAN GAVINO MONREALE"
        ElencoComuni(10610).Provincia = "CA"
        ElencoComuni(10610).Codice = "H856"
        ElencoComuni(10610).CAP = "09037"

        ElencoComuni(10611).Comune = "SAN GEMINI"
        ElencoComuni(10611).Provincia = "TR"
        ElencoComuni(10611).Codice = "H857"
        ElencoComuni(10611).CAP = "05029"

        ElencoComuni(10612).Comune = "SAN GENESIO"
        ' SAN GENESIO in PV, with H859, comes before the BZ row with H858. Its partner SAN GENESIO
        ' ED UNITI at 10615 shares H859 and holds CAP 27010.
        ElencoComuni(10612).Provincia = "PV"
        ElencoComuni(10612).Codice = "H859"
        ElencoComuni(10612).CAP = ""

        ElencoComuni(10613).Comune = "SAN GENESIO * JENESIEN"
        ElencoComuni(10613).Provincia = "BZ"
        ElencoComuni(10613).Codice = "H858"
        ElencoComuni(10613).CAP = ""

        ' This row and 10613 share H858 and province BZ. Both carry a second form after " * ",
        ' and the first forms differ. A search on the short form finds only 10613.
        ElencoComuni(10614).Comune = "SAN GENESIO ATESINO * JENESIEN"
        ElencoComuni(10614).Provincia = "BZ"
        ElencoComuni(10614).Codice = "H858"
        ElencoComuni(10614).CAP = ""

        ElencoComuni(10615).Comune = "SAN GENESIO ED UNITI"
        ElencoComuni(10615).Provincia = "PV"
        ElencoComuni(10615).Codice = "H859"
        ElencoComuni(10615).CAP = "27010"

        ElencoComuni(10616).Comune = "SAN GENNARO"
        ElencoComuni(10616).Provincia = "NA"
        ElencoComuni(10616).Codice = "H860"
        ElencoComuni(10616).CAP = ""

        ElencoComuni(10617).Comune = "SAN GENNARO VESUVIANO"
        ElencoComuni(10617).Provincia = "NA"
        ElencoComuni(10617).Codice = "H860"
        ElencoComuni(10617).CAP = "80040"

        ElencoComuni(10618).Comune = "SAN GERMANO"
        ' SAN GERMANO has four short rows, FR, NO, TO and VI. The FR row uses C034, outside the H
        ' run, while the other three use H861 to H863. Their longer partners are CHISONE in TO,
        ' DEI BERICI in VI and VERCELLESE, which is in VC rather than NO.
        ElencoComuni(10618).Provincia = "FR"
        ElencoComuni(10618).Codice = "C034"
        ElencoComuni(10618).CAP = ""

        ElencoComuni(10619).Comune = "SAN GERMANO"
        ElencoComuni(10619).Provincia = "NO"
        ElencoComuni(10619).Codice = "H861"
        ElencoComuni(10619).CAP = ""

        ElencoComuni(10620).Comune = "SAN GERMANO"
        ElencoComuni(10620).Provincia = "TO"
        ElencoComuni(10620).Codice = "H862"
        ElencoComuni(10620).CAP = ""

        ElencoComuni(10621).Comune = "SAN GERMANO"
        ElencoComuni(10621).Provincia = "VI"
        ElencoComuni(10621).Codice = "H863"
        ElencoComuni(10621).CAP = ""

        ElencoComuni(10622).Comune = "SAN GERMANO CHISONE"
        ElencoComuni(10622).Provincia = "TO"
        ElencoComuni(10622).Codice = "H862"
        ElencoComuni(10622).CAP = "10065"

        ElencoComuni(10623).Comune = "SAN GERMANO DEI BERICI"
        ElencoComuni(10623).Provincia = "VI"
        ElencoComuni(10623).Codice = "H863"
        ElencoComuni(10623).CAP = "36040"

        ElencoComuni(10624).Comune = "SAN GERMANO VERCELLESE"
        ElencoComuni(10624).Provincia = "VC"
        ElencoComuni(10624).Codice = "H861"
        ElencoComuni(10624).CAP = "13047"

        ElencoComuni(10625).Comune = "SAN GERVASIO"
        ' SAN GERVASIO in BG and BS carries H864 and H865, but the longer names come in the
        ' opposite code order: BRESCIANO with H865 at 10627, then D'ADDA with H864 at 10628.
        ElencoComuni(10625).Provincia = "BG"
        ElencoComuni(10625).Codice = "H864"
        ElencoComuni(10625).CAP = ""

        ElencoComuni(10626).Comune = "SAN GERVASIO"
        ElencoComuni(10626).Provincia = "BS"
        ElencoComuni(10626).Codice = "H865"
        ElencoComuni(10626).CAP = ""

        ElencoComuni(10627).Comune = "SAN GERVASIO BRESCIANO"
        ElencoComuni(10627).Provincia = "BS"
        ElencoComuni(10627).Codice = "H865"
        ElencoComuni(10627).CAP = "25020"

        ElencoComuni(10628).Comune = "SAN GERVASIO D'ADDA"
        ElencoComuni(10628).Provincia = "BG"
        ElencoComuni(10628).Codice = "H864"
        ElencoComuni(10628).CAP = "24042"

        ElencoComuni(10629).Comune = "SAN GIACOMO"
        ' SAN GIACOMO appears as a short or first form on five rows, CB, SA, SO, TN and the BZ row
        ' with " * ". The TN row with H869 has no other row for its code and no CAP.
        ElencoComuni(10629).Provincia = "CB"
        ElencoComuni(10629).Codice = "H867"
        ElencoComuni(10629).CAP = ""

        ElencoComuni(10630).Comune = "SAN GIACOMO"
        ElencoComuni(10630).Provincia = "SA"
        ElencoComuni(10630).Codice = "F618"
        ElencoComuni(10630).CAP = ""

        ElencoComuni(10631).Comune = "SAN GIACOMO"
        ElencoComuni(10631).Provincia = "SO"
        ElencoComuni(10631).Codice = "H868"
        ElencoComuni(10631).CAP = ""

        ElencoComuni(10632).Comune = "SAN GIACOMO"
        ElencoComuni(10632).Provincia = "TN"
        ElencoComuni(10632).Codice = "H869"
        ElencoComuni(10632).CAP = ""

        ElencoComuni(10633).Comune = "SAN GIACOMO * SANKT JAKOB IN AHRN"
        ' Rows 10633 and 10638 share H866, province BZ and the form after " * ", SANKT JAKOB IN
        ' AHRN. A search on that second form finds both rows, while a search on the first form
        ' finds them under different names; JENESIEN at 10613 and 10614 behaves the same way.
        ElencoComuni(10633).Provincia = "BZ"
        ElencoComuni(10633).Codice = "H866"
        ElencoComuni(10633).CAP = ""

        ElencoComuni(10634).Comune = "SAN GIACOMO DEGLI SCHIAVONI"
        ElencoComuni(10634).Provincia = "CB"
        ElencoComuni(10634).Codice = "H867"
        ElencoComuni(10634).CAP = "86030"

        ElencoComuni(10635).Comune = "SAN GIACOMO DELLE SEGNATE"
        ElencoComuni(10635).Provincia = "MN"
        ElencoComuni(10635).Codice = "H870"
        ElencoComuni(10635).CAP = "46020"

        ElencoComuni(10636).Comune = "SAN GIACOMO FILIPPO"
        ElencoComuni(10636).Provincia = "SO"
        ElencoComuni(10636).Codice = "H868"
        ElencoComuni(10636).CAP = "23020"

        ElencoComuni(10637).Comune = "SAN GIACOMO IN COLLE"
        ElencoComuni(10637).Provincia = "TS"
        ElencoComuni(10637).Codice = "H871"
        ElencoComuni(10637).CAP = ""

        ElencoComuni(10638).Comune = "SAN GIACOMO IN VALLE AURINA * SANKT JAKOB IN AHRN"
        ElencoComuni(10638).Provincia = "BZ"
        ElencoComuni(10638).Codice = "H866"
        ElencoComuni(10638).CAP = ""

        ElencoComuni(10639).Comune = "SAN GIACOMO VERCELLESE"
        ElencoComuni(10639).Provincia = "VC"
        ElencoComuni(10639).Codice = "B952"
        ElencoComuni(10639).CAP = "13030"

        ' SAN GILLIO, with H873 and CAP 10040, and SAN GILLIO TORINESE, with H874, are both in TO
        ' but carry different codes. A longer name that extends a shorter one in the same province
        ' does not always share its code.
        ElencoComuni(10640).Comune = "SAN GILLIO"
        ElencoComuni(10640).Provincia = "TO"
        ElencoComuni(10640).Codice = "H873"
        ElencoComuni(10640).CAP = "10040"

        ' Indices 10641, 10642 and 10643 match in name, province, code and CAP. A search by
        ' this name returns three identical hits. A caller that expects exactly one match, or
        ' that counts matches, gets a different result here than for most names.
        ElencoComuni(10641).Comune = "SAN GILLIO TORINESE"
        ElencoComuni(10641).Provincia = "TO"
        ElencoComuni(10641).Codice = "H874"
        ElencoComuni(10641).CAP = ""

        ElencoComuni(10642).Comune = "SAN GILLIO TORINESE"
        ElencoComuni(10642).Provincia = "TO"
        ElencoComuni(10642).Codice = "H874"
        ElencoComuni(10642).CAP = ""

        ElencoComuni(10643).Comune = "SAN GILLIO TORINESE"
        ElencoComuni(10643).Provincia = "TO"
        ElencoComuni(10643).Codice = "H874"
        ElencoComuni(10643).CAP = ""

        ElencoComuni(10644).Comune = "SAN GIMIGNANO"
        ElencoComuni(10644).Provincia = "SI"
        ElencoComuni(10644).Codice = "H875"
        ElencoComuni(10644).CAP = "53037"

        ElencoComuni(10645).Comune = "SAN GINESIO"
        ElencoComuni(10645).Provincia = "MC"
        ElencoComuni(10645).Codice = "H876"
        ElencoComuni(10645).CAP = "62026"

        ElencoComuni(10646).Comune = "SAN GIORGIO"
        ' The six SAN GIORGIO rows use H878, H880, H881, H882, H883 and H884, so the numeric part
        ' rises with the index. Their provinces break alphabetical order at the last step, where
        ' MN at 10650 comes before MI at 10651.
        ElencoComuni(10646).Provincia = "AL"
        ElencoComuni(10646).Codice = "H878"
        ElencoComuni(10646).CAP = ""

        ElencoComuni(10647).Comune = "SAN GIORGIO"
        ElencoComuni(10647).Provincia = "CE"
        ElencoComuni(10647).Codice = "H880"
        ElencoComuni(10647).CAP = ""

        ElencoComuni(10648).Comune = "SAN GIORGIO"
        ElencoComuni(10648).Provincia = "CS"
        ElencoComuni(10648).Codice = "H881"
        ElencoComuni(10648).CAP = ""

        ElencoComuni(10649).Comune = "SAN GIORGIO"
        ElencoComuni(10649).Provincia = "LE"
        ElencoComuni(10649).Codice = "H882"
        ElencoComuni(10649).CAP = ""

        ElencoComuni(10650).Comune = "SAN GIORGIO"
        ElencoComuni(10650).Provincia = "MN"
        ElencoComuni(10650).Codice = "H883"
        ElencoComuni(10650).CAP = ""

        ' SAN GIORGIO has six rows in this slice, each with its own province and code. In
        ' several cases, as with H880, H881 and H882, a code appears only under this short
        ' name within the slice.
        ElencoComuni(10651).Comune = "SAN GIORGIO"
        ElencoComuni(10651).Provincia = "MI"
        ElencoComuni(10651).Codice = "H884"
        ' Every SAN GIORGIO row in this slice leaves CAP empty, so none of the codes from H878 to
        ' H884 yields a postal code from these rows.
        ElencoComuni(10651).CAP = ""

    End Sub

End Module
#End If
