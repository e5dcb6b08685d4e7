Option Strict Off
Option Explicit On

Partial Module CodiciComuni
	
	
	''' <summary>
	''' Fills slots 12662 through 12862 inclusive of ElencoComuni, which is 12862 - 12662 + 1 = 201
	''' rows. Each row sets its four string fields. The slots must already exist before this runs.
	''' Assignments run in order with no rollback, so an out-of-range index throws and leaves the
	''' earlier rows of this range already written. Every index is written explicitly, so if another
	''' fill routine writes the same index, whichever runs later wins.
	''' </summary>
	Private Sub Codici_63()
		
        ' CAP is set to an empty string wherever no postal code is given. It is assigned on every
        ' row, so for this range it is never left unset.
        DF_CodiceFiscale_Funzioni.ElencoComuni(12662).Comune = "TORRAZZA"
        ' Both Comune and Provincia are stored in upper case throughout this range. An ordinal
        ' equality test against user input therefore matches only after the input is upper-cased
        ' or a case-insensitive comparison is used. Each block sets the four fields in the same
        ' order, Comune, Provincia, Codice, CAP, and repeats one literal index on all four lines.
        ' When a block is moved or renumbered, all four indices must change together, or one slot
        ' ends up holding fields from two different rows.
        DF_CodiceFiscale_Funzioni.ElencoComuni(12662).Provincia = "IM"
        ' Every Codice in this range is four characters: one letter followed by three digits.
        DF_CodiceFiscale_Funzioni.ElencoComuni(12662).Codice = "L236"
        ' Every non-empty CAP in this range is exactly five digits, so Len(CAP) here is either 0
        ' or 5, and a test such as Len(CAP) = 5 separates rows with a postal code from rows
        ' without one; for this row it is false. Because CAP is a String and Option Strict is Off,
        ' comparing it with a numeric value relies on implicit conversion, which throws for the
        ' empty string.
        DF_CodiceFiscale_Funzioni.ElencoComuni(12662).CAP = ""

        ' An exact match on Comune = "TORRAZZA" finds only row 12662. A StartsWith test on the
        ' same text also returns 12663 and 12664, which have their own codes L237 and L238 and sit
        ' under PV and TO. A caller that completes partial names has to expect several candidates
        ' that share a leading word yet differ in province, code and CAP.
        DF_CodiceFiscale_Funzioni.ElencoComuni(12663).Comune = "TORRAZZA COSTE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12663).Provincia = "PV"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12663).Codice = "L237"
        ' The same CAP 27050 is stored again on TORRICELLA VERZATE at 12746 and 12747, under the
        ' same province but with code L292. A reverse lookup from CAP to Comune therefore cannot
        ' assume one row per postal code. In this range, this value alone returns three rows with
        ' two different names.
        DF_CodiceFiscale_Funzioni.ElencoComuni(12663).CAP = "27050"

        DF_CodiceFiscale_Funzioni.ElencoComuni(12664).Comune = "TORRAZZA PIEMONTE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12664).Provincia = "TO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12664).Codice = "L238"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12664).CAP = "10037"

        ' TORRAZZO appears under VC and BI with the same code L239, and only the BI row has a CAP.
        ' A lookup by code returns both rows, and only Provincia tells them apart.
        DF_CodiceFiscale_Funzioni.ElencoComuni(12665).Comune = "TORRAZZO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12665).Provincia = "VC"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12665).Codice = "L239"
        ' Here the VC row without a CAP is written before the BI row that has one. The same order
        ' holds for each name in this range that repeats under two provinces with one code: TORRE
        ' DE' BUSI, TORRIANA, TRAMATZA, TRAREGO VIGGIONA, TRASQUERA and TREMENICO all put the
        ' empty-CAP row first. A scan that walks upward and stops at the first name or code match
        ' therefore returns the row with no postal code.
        DF_CodiceFiscale_Funzioni.ElencoComuni(12665).CAP = ""
        DF_CodiceFiscale_Funzioni.ElencoComuni(12666).Comune = "TORRAZZO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12666).Provincia = "BI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12666).Codice = "L239"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12666).CAP = "13884"

        ' Five rows named TORRE follow, under CZ, CN, PU, RM and SO, each with its own code. The
        ' name alone does not identify a row. Each of these codes, L240 to L244, appears again
        ' further down under a longer name.
        DF_CodiceFiscale_Funzioni.ElencoComuni(12667).Comune = "TORRE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12667).Provincia = "CZ"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12667).Codice = "L240"
        ' All five TORRE rows leave CAP empty. For four of the five codes, a postal code is stored
        ' only on the longer name: L240 gets 88060 at 12698, L241 gets 12080 at 12702, L243 gets
        ' 03010 at 12678 and L244 gets 23020 at 12699. L242 has no CAP on either of its rows,
        ' since TORRE SAN MARCO at 12708 is empty as well.
        DF_CodiceFiscale_Funzioni.ElencoComuni(12667).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(12668).Comune = "TORRE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12668).Provincia = "CN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12668).Codice = "L241"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12668).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(12669).Comune = "TORRE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12669).Provincia = "PU"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12669).Codice = "L242"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12669).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(12670).Comune = "TORRE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12670).Provincia = "RM"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12670).Codice = "L243"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12670).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(12671).Comune = "TORRE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12671).Provincia = "SO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12671).Codice = "L244"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12671).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(12672).Comune = "TORRE ANNUNZIATA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12672).Provincia = "NA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12672).Codice = "L245"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12672).CAP = "80058"

        DF_CodiceFiscale_Funzioni.ElencoComuni(12673).Comune = "TORRE BAIRO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12673).Provincia = "TO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12673).Codice = "L247"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12673).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(12674).Comune = "TORRE BERETTI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12674).Provincia = "PV"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12674).Codice = "L249"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12674).CAP = "27030"

        ' TORRE BERETTI at 12674 and this longer name are both under PV but carry different codes,
        ' L249 and L250, and only the shorter one has a CAP. A longer name that begins with a
        ' shorter one is therefore not always the same entry under another spelling. Compare the
        ' TORRITA and TORRICELLA rows further down, where the longer name keeps the shorter row's
        ' code.
        DF_CodiceFiscale_Funzioni.ElencoComuni(12675).Comune = "TORRE BERETTI E CASTELLARO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12675).Provincia = "PV"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12675).Codice = "L250"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12675).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(12676).Comune = "TORRE BOLDONE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12676).Provincia = "BG"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12676).Codice = "L251"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12676).CAP = "24020"

        DF_CodiceFiscale_Funzioni.ElencoComuni(12677).Comune = "TORRE BORMIDA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12677).Provincia = "CN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12677).Codice = "L252"
        ' The CAP 12050 appears again on TREISO at 12836, also under CN but with code L367. Two
        ' rows in one province can therefore share a postal code while keeping separate codes, so
        ' Provincia plus CAP does not identify a single row either.
        DF_CodiceFiscale_Funzioni.ElencoComuni(12677).CAP = "12050"

        ' TORRE CAJETANI under FR shares L243 with TORRE under RM at 12670. One code can sit under
        ' different provinces and different names, so code to province is not one-to-one.
        DF_CodiceFiscale_Funzioni.ElencoComuni(12678).Comune = "TORRE CAJETANI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12678).Provincia = "FR"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12678).Codice = "L243"
        ' CAP is held as text, which keeps the leading zero of "03010". Converted to a number it
        ' would become 3010 and no longer match five-character postal codes.
        DF_CodiceFiscale_Funzioni.ElencoComuni(12678).CAP = "03010"

        ' TORRE CANAVESE shares L247 with TORRE BAIRO at 12673, both under TO.
        DF_CodiceFiscale_Funzioni.ElencoComuni(12679).Comune = "TORRE CANAVESE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12679).Provincia = "TO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12679).Codice = "L247"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12679).CAP = "10010"

        ' An apostrophe inside a double-quoted Visual Basic string is an ordinary character and
        ' does not start a comment. Names such as TORRE D'ANGIOLINI, TORRE DE' BUSI and TOVO DI
        ' SANT'AGATA therefore need no escaping here; only a double quote inside the text would
        ' have to be doubled. Any text later built from Comune that treats the apostrophe as a
        ' delimiter has to escape it at that point.
        DF_CodiceFiscale_Funzioni.ElencoComuni(12680).Comune = "TORRE D'ANGIOLINI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12680).Provincia = "CR"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12680).Codice = "L255"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12680).CAP = ""

        ' Rows 12681 and 12682 are identical in all four fields, so a search by name, province or
        ' code returns both. Deleting one of these blocks does not close the gap. The index
        ' numbers are literal, so that slot would simply stay unwritten.
        DF_CodiceFiscale_Funzioni.ElencoComuni(12681).Comune = "TORRE D'ARESE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12681).Provincia = "PV"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12681).Codice = "L256"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12681).CAP = "27010"

        DF_CodiceFiscale_Funzioni.ElencoComuni(12682).Comune = "TORRE D'ARESE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12682).Provincia = "PV"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12682).Codice = "L256"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12682).CAP = "27010"

        DF_CodiceFiscale_Funzioni.ElencoComuni(12683).Comune = "TORRE DE' BUSI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12683).Provincia = "BG"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12683).Codice = "L257"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12683).CAP = ""

        ' TORRE DE' BUSI is listed under BG and LC with the same code L257. Only the LC row has a
        ' CAP.
        DF_CodiceFiscale_Funzioni.ElencoComuni(12684).Comune = "TORRE DE' BUSI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12684).Provincia = "LC"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12684).Codice = "L257"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12684).CAP = "23806"

        ' Rows 12685 and 12686 are identical in all four fields. Any search for this name or code
        ' returns two rows.
        DF_CodiceFiscale_Funzioni.ElencoComuni(12685).Comune = "TORRE DE' NEGRI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12685).Provincia = "PV"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12685).Codice = "L262"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12685).CAP = "27011"

        DF_CodiceFiscale_Funzioni.ElencoComuni(12686).Comune = "TORRE DE' NEGRI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12686).Provincia = "PV"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12686).Codice = "L262"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12686).CAP = "27011"

        DF_CodiceFiscale_Funzioni.ElencoComuni(12687).Comune = "TORRE DE' PASSERI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12687).Provincia = "PE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12687).Codice = "L263"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12687).CAP = "65029"

        ' L258 is also used by TORRE DEI MALAMBERTI at 12692 under CR. Only this row carries a
        ' CAP.
        DF_CodiceFiscale_Funzioni.ElencoComuni(12688).Comune = "TORRE DE' PICENARDI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12688).Provincia = "CR"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12688).Codice = "L258"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12688).CAP = "26038"

        DF_CodiceFiscale_Funzioni.ElencoComuni(12689).Comune = "TORRE DE' RATTI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12689).Provincia = "AL"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12689).Codice = "L264"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12689).CAP = "15060"

        DF_CodiceFiscale_Funzioni.ElencoComuni(12690).Comune = "TORRE DE' ROVERI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12690).Provincia = "BG"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12690).Codice = "L265"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12690).CAP = "24060"

        DF_CodiceFiscale_Funzioni.ElencoComuni(12691).Comune = "TORRE DE' TORTI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12691).Provincia = "PV"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12691).Codice = "L266"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12691).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(12692).Comune = "TORRE DEI MALAMBERTI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12692).Provincia = "CR"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12692).Codice = "L258"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12692).CAP = ""

        ' A prefix search on "TORRE DE" returns every row from 12683 to 12695, covering the DE',
        ' DEI and DEL forms together. "TORRE DEL" narrows this to 12693 through 12695, and "TORRE
        ' DE'" to 12683 through 12691. The three spellings are stored exactly as written, with no
        ' normalization between them, so the search text alone decides which group is reached.
        DF_CodiceFiscale_Funzioni.ElencoComuni(12693).Comune = "TORRE DEL GRECO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12693).Provincia = "NA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12693).Codice = "L259"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12693).CAP = "80059"

        DF_CodiceFiscale_Funzioni.ElencoComuni(12694).Comune = "TORRE DEL MANGANO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12694).Provincia = "PV"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12694).Codice = "L260"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12694).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(12695).Comune = "TORRE DEL MONTE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12695).Provincia = "PV"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12695).Codice = "L261"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12695).CAP = ""

        ' A prefix search on "TORRE DI " returns the four rows 12696 to 12699 but not TORRE
        ' D'ISOLA at 12700, because that name has an apostrophe where these have an "I" and a
        ' space. Searching on "TORRE D" reaches all of them, along with the D'ANGIOLINI, D'ARESE,
        ' DE', DEI and DEL rows above.
        DF_CodiceFiscale_Funzioni.ElencoComuni(12696).Comune = "TORRE DI MOSTO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12696).Provincia = "VE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12696).Codice = "L267"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12696).CAP = "30020"

        DF_CodiceFiscale_Funzioni.ElencoComuni(12697).Comune = "TORRE DI PALME"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12697).Provincia = "AP"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12697).Codice = "L268"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12697).CAP = "63017"

        DF_CodiceFiscale_Funzioni.ElencoComuni(12698).Comune = "TORRE DI RUGGIERO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12698).Provincia = "CZ"
        ' Walking upward by Codice, a search for L240 reaches TORRE at 12667, which has an empty
        ' CAP, before this row with 88060. A caller that wants a postal code for a code has to
        ' keep looking past rows whose CAP is empty. Stopping at the first hit yields an empty CAP
        ' for L240, L241, L243 and L244 alike.
        DF_CodiceFiscale_Funzioni.ElencoComuni(12698).Codice = "L240"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12698).CAP = "88060"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12699).Comune = "TORRE DI SANTA MARIA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12699).Provincia = "SO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12699).Codice = "L244"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12699).CAP = "23020"

        ' TORRE D'ISOLA comes after TORRE DI SANTA MARIA here. In ordinal comparison the
        ' apostrophe sorts before "I", so the rows are not in strict ordinal name order. A binary
        ' search over Comune that assumes ordinal order could miss rows.
        DF_CodiceFiscale_Funzioni.ElencoComuni(12700).Comune = "TORRE D'ISOLA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12700).Provincia = "PV"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12700).Codice = "L269"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12700).CAP = "27020"

        DF_CodiceFiscale_Funzioni.ElencoComuni(12701).Comune = "TORRE LE NOCELLE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12701).Provincia = "AV"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12701).Codice = "L272"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12701).CAP = "83030"

        ' The accented final vowel is written as a vowel followed by an apostrophe, here and in
        ' TORTOLI', TRAVACO' and others. An exact comparison against Comune must use this same
        ' form to match.
        DF_CodiceFiscale_Funzioni.ElencoComuni(12702).Comune = "TORRE MONDOVI'"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12702).Provincia = "CN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12702).Codice = "L241"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12702).CAP = "12080"

        ' TORRE ORSAIA under SA and TORRE ORSINA under TR differ in only two letters, yet they
        ' have different provinces, different codes (L274 and L275) and different CAPs. A tolerant
        ' or similarity-based match on Comune could land on either one. Resolving a single code
        ' here needs the full name together with Provincia.
        DF_CodiceFiscale_Funzioni.ElencoComuni(12703).Comune = "TORRE ORSAIA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12703).Provincia = "SA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12703).Codice = "L274"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12703).CAP = "84077"

        DF_CodiceFiscale_Funzioni.ElencoComuni(12704).Comune = "TORRE ORSINA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12704).Provincia = "TR"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12704).Codice = "L275"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12704).CAP = "05030"

        DF_CodiceFiscale_Funzioni.ElencoComuni(12705).Comune = "TORRE PALLAVICINA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12705).Provincia = "BG"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12705).Codice = "L276"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12705).CAP = "24050"

        DF_CodiceFiscale_Funzioni.ElencoComuni(12706).Comune = "TORRE PELLICE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12706).Provincia = "TO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12706).Codice = "L277"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12706).CAP = "10066"

        DF_CodiceFiscale_Funzioni.ElencoComuni(12707).Comune = "TORRE SAN GIORGIO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12707).Provincia = "CN"
        ' Prefix matching on "TORRE SAN" returns four rows, 12707 to 12710, because TORRE SANTA
        ' SUSANNA also starts with those letters. Adding the trailing space, "TORRE SAN ", drops
        ' it and returns three. The four rows sit under four different provinces, CN, PU, AP and
        ' BR, with codes L278, L242, L279 and L280.
        DF_CodiceFiscale_Funzioni.ElencoComuni(12707).Codice = "L278"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12707).CAP = "12030"

        DF_CodiceFiscale_Funzioni.ElencoComuni(12708).Comune = "TORRE SAN MARCO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12708).Provincia = "PU"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12708).Codice = "L242"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12708).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(12709).Comune = "TORRE SAN PATRIZIO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12709).Provincia = "AP"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12709).Codice = "L279"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12709).CAP = "63010"

        DF_CodiceFiscale_Funzioni.ElencoComuni(12710).Comune = "TORRE SANTA SUSANNA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12710).Provincia = "BR"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12710).Codice = "L280"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12710).CAP = "72028"

        DF_CodiceFiscale_Funzioni.ElencoComuni(12711).Comune = "TORRE UZZONE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12711).Provincia = "CN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12711).Codice = "L283"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12711).CAP = ""

        ' L285 is also used by TORREVECCHIA PIA at 12724. The spaced spelling and the joined
        ' spelling are separate rows, and only the joined one has a CAP.
        DF_CodiceFiscale_Funzioni.ElencoComuni(12712).Comune = "TORRE VECCHIA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12712).Provincia = "PV"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12712).Codice = "L285"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12712).CAP = ""

        ' TORREANO is written at 12713, after every spaced TORRE name, yet its code L246 falls
        ' between L245 at 12672 and L247 at 12673. The row order and the order of the codes
        ' disagree even among L codes. Neither an index range nor a code range can be used to
        ' locate a name without scanning.
        DF_CodiceFiscale_Funzioni.ElencoComuni(12713).Comune = "TORREANO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12713).Provincia = "UD"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12713).Codice = "L246"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12713).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(12714).Comune = "TORREBELVICINO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12714).Provincia = "VI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12714).Codice = "L248"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12714).CAP = "36036"

        DF_CodiceFiscale_Funzioni.ElencoComuni(12715).Comune = "TORREBRUNA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12715).Provincia = "CH"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12715).Codice = "L253"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12715).CAP = "66050"

        DF_CodiceFiscale_Funzioni.ElencoComuni(12716).Comune = "TORRECUSO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12716).Provincia = "BN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12716).Codice = "L254"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12716).CAP = "82030"

        ' The joined names interleave with the spaced ones in code order. L269 is TORRE D'ISOLA at
        ' 12700, L270 and L271 are TORREGLIA and TORREGROTTA at 12717 and 12718, L272 is TORRE LE
        ' NOCELLE at 12701, and L273 is TORREMAGGIORE at 12719. A table sorted by Codice would put
        ' these rows in a different sequence from the one written here.
        DF_CodiceFiscale_Funzioni.ElencoComuni(12717).Comune = "TORREGLIA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12717).Provincia = "PD"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12717).Codice = "L270"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12717).CAP = "35038"

        DF_CodiceFiscale_Funzioni.ElencoComuni(12718).Comune = "TORREGROTTA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12718).Provincia = "ME"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12718).Codice = "L271"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12718).CAP = "98040"

        DF_CodiceFiscale_Funzioni.ElencoComuni(12719).Comune = "TORREMAGGIORE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12719).Provincia = "FG"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12719).Codice = "L273"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12719).CAP = "71017"

        ' M286 does not follow the L2xx codes around it. The same holds for A355, B044, D449,
        ' F224, I236, I550 and M280 in this range, so a code cannot be inferred from a row's
        ' alphabetical position.
        DF_CodiceFiscale_Funzioni.ElencoComuni(12720).Comune = "TORRENOVA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12720).Provincia = "ME"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12720).Codice = "M286"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12720).CAP = "98070"

        DF_CodiceFiscale_Funzioni.ElencoComuni(12721).Comune = "TORRESINA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12721).Provincia = "CN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12721).Codice = "L281"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12721).CAP = "12070"

        DF_CodiceFiscale_Funzioni.ElencoComuni(12722).Comune = "TORRETTA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12722).Provincia = "PA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12722).Codice = "L282"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12722).CAP = "90040"

        ' TORREVECCHIA under CH and TORRE VECCHIA under PV at 12712 differ only by a space, yet
        ' they carry different codes, L284 and L285, and different provinces. Removing spaces from
        ' names before comparing them would merge these two rows. L284 also belongs to
        ' TORREVECCHIA TEATINA at 12725, and only that longer name carries a CAP, 66010.
        DF_CodiceFiscale_Funzioni.ElencoComuni(12723).Comune = "TORREVECCHIA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12723).Provincia = "CH"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12723).Codice = "L284"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12723).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(12724).Comune = "TORREVECCHIA PIA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12724).Provincia = "PV"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12724).Codice = "L285"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12724).CAP = "27010"

        DF_CodiceFiscale_Funzioni.ElencoComuni(12725).Comune = "TORREVECCHIA TEATINA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12725).Provincia = "CH"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12725).Codice = "L284"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12725).CAP = "66010"

        ' TORRI under RI and under VR each reappear with a longer name: L286 as TORRI IN SABINA at
        ' 12730 and L287 as TORRI DEL BENACO at 12728.
        DF_CodiceFiscale_Funzioni.ElencoComuni(12726).Comune = "TORRI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12726).Provincia = "RI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12726).Codice = "L286"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12726).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(12727).Comune = "TORRI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12727).Provincia = "VR"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12727).Codice = "L287"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12727).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(12728).Comune = "TORRI DEL BENACO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12728).Provincia = "VR"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12728).Codice = "L287"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12728).CAP = "37010"

        DF_CodiceFiscale_Funzioni.ElencoComuni(12729).Comune = "TORRI DI QUARTESOLO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12729).Provincia = "VI"
        ' TORRI DI QUARTESOLO holds L297, which sits between TORRICELLA DEL PIZZO at 12742 with
        ' L296 and TORRIGLIA at 12748 with L298, although this row comes earlier, at 12729. It is
        ' one more place where the index order of the rows and the numeric order of the codes part
        ' ways, even within one leading letter.
        DF_CodiceFiscale_Funzioni.ElencoComuni(12729).Codice = "L297"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12729).CAP = "36040"

        DF_CodiceFiscale_Funzioni.ElencoComuni(12730).Comune = "TORRI IN SABINA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12730).Provincia = "RI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12730).Codice = "L286"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12730).CAP = "02049"

        ' TORRIA under IM is a prefix of TORRIANA and TORRIANO just below. A StartsWith test on
        ' "TORRIA" therefore returns 12731 to 12734, four rows under IM, FC, RN and PV. The FC and
        ' RN rows share I550, while the IM and PV rows have L288 and L289.
        DF_CodiceFiscale_Funzioni.ElencoComuni(12731).Comune = "TORRIA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12731).Provincia = "IM"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12731).Codice = "L288"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12731).CAP = ""

        ' TORRIANA appears under FC and RN with the same code I550. Only the RN row has a CAP.
        DF_CodiceFiscale_Funzioni.ElencoComuni(12732).Comune = "TORRIANA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12732).Provincia = "FC"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12732).Codice = "I550"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12732).CAP = ""
        DF_CodiceFiscale_Funzioni.ElencoComuni(12733).Comune = "TORRIANA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12733).Provincia = "RN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12733).Codice = "I550"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12733).CAP = "47825"

        DF_CodiceFiscale_Funzioni.ElencoComuni(12734).Comune = "TORRIANO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12734).Provincia = "PV"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12734).Codice = "L289"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12734).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(12735).Comune = "TORRICE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12735).Provincia = "FR"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12735).Codice = "L290"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12735).CAP = "03020"

        ' Six consecutive rows are named TORRICELLA, 12736 to 12741, under CH, CN, PV, RI, TA and
        ' TE, each with its own code. Only the TA row has a CAP, 74020. Resolving this name needs
        ' Provincia as well, and with it each of the six pairs points to exactly one row. Across
        ' this range, any two rows that share both Comune and Provincia are identical in all four
        ' fields.
        DF_CodiceFiscale_Funzioni.ElencoComuni(12736).Comune = "TORRICELLA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12736).Provincia = "CH"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12736).Codice = "L291"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12736).CAP = ""

        ' This TORRICELLA under CN shares L281 with TORRESINA at 12721. Different names in the
        ' same province can share a code.
        DF_CodiceFiscale_Funzioni.ElencoComuni(12737).Comune = "TORRICELLA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12737).Provincia = "CN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12737).Codice = "L281"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12737).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(12738).Comune = "TORRICELLA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12738).Provincia = "PV"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12738).Codice = "L292"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12738).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(12739).Comune = "TORRICELLA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12739).Provincia = "RI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12739).Codice = "L293"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12739).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(12740).Comune = "TORRICELLA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12740).Provincia = "TA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12740).Codice = "L294"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12740).CAP = "74020"

        DF_CodiceFiscale_Funzioni.ElencoComuni(12741).Comune = "TORRICELLA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12741).Provincia = "TE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12741).Codice = "L295"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12741).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(12742).Comune = "TORRICELLA DEL PIZZO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12742).Provincia = "CR"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12742).Codice = "L296"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12742).CAP = "26040"

        ' TORRICELLA IN SABINA shares L293 and RI with TORRICELLA at 12739, and both leave CAP
        ' empty, so L293 has no postal code anywhere in this range. The other TORRICELLA pairs
        ' differ. L291 gets 66019 on TORRICELLA PELIGNA at 12744, and L295 gets 64010 on
        ' TORRICELLA SICURA at 12745, in both cases on the longer name.
        DF_CodiceFiscale_Funzioni.ElencoComuni(12743).Comune = "TORRICELLA IN SABINA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12743).Provincia = "RI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12743).Codice = "L293"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12743).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(12744).Comune = "TORRICELLA PELIGNA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12744).Provincia = "CH"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12744).Codice = "L291"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12744).CAP = "66019"

        DF_CodiceFiscale_Funzioni.ElencoComuni(12745).Comune = "TORRICELLA SICURA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12745).Provincia = "TE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12745).Codice = "L295"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12745).CAP = "64010"

        ' Rows 12746 and 12747 are identical. Together with TORRICELLA at 12738, three rows carry
        ' L292.
        DF_CodiceFiscale_Funzioni.ElencoComuni(12746).Comune = "TORRICELLA VERZATE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12746).Provincia = "PV"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12746).Codice = "L292"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12746).CAP = "27050"

        DF_CodiceFiscale_Funzioni.ElencoComuni(12747).Comune = "TORRICELLA VERZATE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12747).Provincia = "PV"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12747).Codice = "L292"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12747).CAP = "27050"

        DF_CodiceFiscale_Funzioni.ElencoComuni(12748).Comune = "TORRIGLIA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12748).Provincia = "GE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12748).Codice = "L298"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12748).CAP = "16029"

        DF_CodiceFiscale_Funzioni.ElencoComuni(12749).Comune = "TORRILE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12749).Provincia = "PR"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12749).Codice = "L299"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12749).CAP = "43030"

        DF_CodiceFiscale_Funzioni.ElencoComuni(12750).Comune = "TORRINO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12750).Provincia = "PV"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12750).Codice = "L300"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12750).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(12751).Comune = "TORRIONI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12751).Provincia = "AV"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12751).Codice = "L301"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12751).CAP = "83010"

        ' TORRITA appears twice, under RM with L302 and under SI with L303. Each reappears with
        ' the same province and code under a longer name: TORRITA DI SIENA at 12754 and TORRITA
        ' TIBERINA at 12755. Only the longer names carry a CAP, 53049 and 00060. Those rows follow
        ' the order of their full names, so the SI one comes before the RM one, the reverse of the
        ' short rows.
        DF_CodiceFiscale_Funzioni.ElencoComuni(12752).Comune = "TORRITA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12752).Provincia = "RM"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12752).Codice = "L302"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12752).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(12753).Comune = "TORRITA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12753).Provincia = "SI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12753).Codice = "L303"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12753).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(12754).Comune = "TORRITA DI SIENA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12754).Provincia = "SI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12754).Codice = "L303"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12754).CAP = "53049"

        DF_CodiceFiscale_Funzioni.ElencoComuni(12755).Comune = "TORRITA TIBERINA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12755).Provincia = "RM"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12755).Codice = "L302"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12755).CAP = "00060"

        ' The CAP "08048" keeps its leading zero only because it is stored as text.
        DF_CodiceFiscale_Funzioni.ElencoComuni(12756).Comune = "TORTOLI'"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12756).Provincia = "NU"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12756).Codice = "A355"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12756).CAP = "08048"

        DF_CodiceFiscale_Funzioni.ElencoComuni(12757).Comune = "TORTONA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12757).Provincia = "AL"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12757).Codice = "L304"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12757).CAP = "15057"

        ' A StartsWith test on "TORTOR" returns four rows, 12758 to 12761, under CS, SA, TE and ME
        ' with codes L305 to L308. The shorter prefix "TORTO" also takes in TORTOLI' and TORTONA,
        ' giving six rows from 12756 to 12761.
        DF_CodiceFiscale_Funzioni.ElencoComuni(12758).Comune = "TORTORA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12758).Provincia = "CS"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12758).Codice = "L305"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12758).CAP = "87020"

        DF_CodiceFiscale_Funzioni.ElencoComuni(12759).Comune = "TORTORELLA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12759).Provincia = "SA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12759).Codice = "L306"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12759).CAP = "84030"

        DF_CodiceFiscale_Funzioni.ElencoComuni(12760).Comune = "TORTORETO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12760).Provincia = "TE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12760).Codice = "L307"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12760).CAP = "64018"

        DF_CodiceFiscale_Funzioni.ElencoComuni(12761).Comune = "TORTORICI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12761).Provincia = "ME"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12761).Codice = "L308"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12761).CAP = "98078"

        DF_CodiceFiscale_Funzioni.ElencoComuni(12762).Comune = "TORVISCOSA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12762).Provincia = "UD"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12762).Codice = "L309"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12762).CAP = "33050"

        DF_CodiceFiscale_Funzioni.ElencoComuni(12763).Comune = "TOSCANELLA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12763).Provincia = "RM"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12763).Codice = "L310"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12763).CAP = ""

        ' TOSCOLANO and TOSCOLANO-MADERNO at 12765 are both under BS but carry different codes,
        ' L311 and L312, and only the plain name has a CAP, 25088. Spaced longer names elsewhere
        ' in this range keep the shorter name's code, but this hyphenated compound is a separate
        ' entry. TRAVEDONA and TRAVEDONA-MONATE below behave the same way.
        DF_CodiceFiscale_Funzioni.ElencoComuni(12764).Comune = "TOSCOLANO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12764).Provincia = "BS"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12764).Codice = "L311"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12764).CAP = "25088"

        DF_CodiceFiscale_Funzioni.ElencoComuni(12765).Comune = "TOSCOLANO-MADERNO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12765).Provincia = "BS"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12765).Codice = "L312"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12765).CAP = ""

        ' An exact match on "TOSS" returns only this row. A StartsWith test on it also returns
        ' TOSSICIA at 12767 and TOSSIGNANO at 12768, which are under TE and BO with codes L314 and
        ' B044 and share nothing with this row beyond the first four letters.
        DF_CodiceFiscale_Funzioni.ElencoComuni(12766).Comune = "TOSS"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12766).Provincia = "TN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12766).Codice = "L313"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12766).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(12767).Comune = "TOSSICIA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12767).Provincia = "TE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12767).Codice = "L314"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12767).CAP = "64049"

        DF_CodiceFiscale_Funzioni.ElencoComuni(12768).Comune = "TOSSIGNANO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12768).Provincia = "BO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12768).Codice = "B044"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12768).CAP = "40021"

        ' TOVO under GE shares L315 with TOVO SAN GIACOMO under SV at 12772, so the same code
        ' appears under two provinces.
        DF_CodiceFiscale_Funzioni.ElencoComuni(12769).Comune = "TOVO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12769).Provincia = "GE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12769).Codice = "L315"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12769).CAP = ""
        ' This TOVO under SO pairs with TOVO DI SANT'AGATA at 12771, which keeps both SO and L316,
        ' whereas the GE TOVO pairs with a longer name under SV. A longer row that shares a code
        ' with a shorter one therefore does not always share its province. A rule that carries
        ' Provincia over from the shorter name would not hold for L315.
        DF_CodiceFiscale_Funzioni.ElencoComuni(12770).Comune = "TOVO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12770).Provincia = "SO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12770).Codice = "L316"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12770).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(12771).Comune = "TOVO DI SANT'AGATA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12771).Provincia = "SO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12771).Codice = "L316"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12771).CAP = "23030"

        DF_CodiceFiscale_Funzioni.ElencoComuni(12772).Comune = "TOVO SAN GIACOMO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12772).Provincia = "SV"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12772).Codice = "L315"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12772).CAP = "17020"

        DF_CodiceFiscale_Funzioni.ElencoComuni(12773).Comune = "TRABIA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12773).Provincia = "PA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12773).Codice = "L317"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12773).CAP = "90019"

        DF_CodiceFiscale_Funzioni.ElencoComuni(12774).Comune = "TRABUCHELLO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12774).Provincia = "BG"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12774).Codice = "L318"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12774).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(12775).Comune = "TRADATE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12775).Provincia = "VA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12775).Codice = "L319"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12775).CAP = "21049"

        DF_CodiceFiscale_Funzioni.ElencoComuni(12776).Comune = "TRAETTO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12776).Provincia = "CE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12776).Codice = "F224"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12776).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(12777).Comune = "TRAFFIUME"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12777).Provincia = "NO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12777).Codice = "L320"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12777).CAP = ""

        ' TRAMATZA appears under CA and OR with code L321. Only the OR row has a CAP.
        DF_CodiceFiscale_Funzioni.ElencoComuni(12778).Comune = "TRAMATZA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12778).Provincia = "CA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12778).Codice = "L321"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12778).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(12779).Comune = "TRAMATZA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12779).Provincia = "OR"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12779).Codice = "L321"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12779).CAP = "09070"

        DF_CodiceFiscale_Funzioni.ElencoComuni(12780).Comune = "TRAMBILENO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12780).Provincia = "TN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12780).Codice = "L322"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12780).CAP = "38068"

        ' This Comune holds two spellings joined by " O ". An exact match on TRAMBILENO alone
        ' finds only row 12780, even though both rows carry L322.
        DF_CodiceFiscale_Funzioni.ElencoComuni(12781).Comune = "TRAMBILLENO O TRAMBILENO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12781).Provincia = "TN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12781).Codice = "L322"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12781).CAP = ""

        ' TRAMONTI under SA has L323, while TRAMONTI DI SOPRA and TRAMONTI DI SOTTO are both under
        ' PN with L324 and L325. Here the longer names do not extend the shorter row at all:
        ' province and code both differ, so sharing a leading word says nothing about sharing a
        ' code.
        DF_CodiceFiscale_Funzioni.ElencoComuni(12782).Comune = "TRAMONTI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12782).Provincia = "SA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12782).Codice = "L323"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12782).CAP = "84010"

        ' TRAMONTI DI SOPRA and TRAMONTI DI SOTTO both carry CAP 33090, as does TRAVESIO at 12813,
        ' all under PN with three different codes. Even a lookup by CAP and Provincia together
        ' still returns three rows for this value.
        DF_CodiceFiscale_Funzioni.ElencoComuni(12783).Comune = "TRAMONTI DI SOPRA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12783).Provincia = "PN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12783).Codice = "L324"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12783).CAP = "33090"

        DF_CodiceFiscale_Funzioni.ElencoComuni(12784).Comune = "TRAMONTI DI SOTTO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12784).Provincia = "PN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12784).Codice = "L325"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12784).CAP = "33090"

        DF_CodiceFiscale_Funzioni.ElencoComuni(12785).Comune = "TRAMUTOLA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12785).Provincia = "PZ"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12785).Codice = "L326"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12785).CAP = "85057"

        DF_CodiceFiscale_Funzioni.ElencoComuni(12786).Comune = "TRANA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12786).Provincia = "TO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12786).Codice = "L327"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12786).CAP = "10090"

        ' TRANA under TO and TRANI under BA differ only in their last letter, with codes L327 and
        ' L328 and CAPs 10090 and 70059. Neither name is a prefix of any other Comune in this
        ' range, so an exact match and a prefix match each return the same single row.
        DF_CodiceFiscale_Funzioni.ElencoComuni(12787).Comune = "TRANI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12787).Provincia = "BA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12787).Codice = "L328"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12787).CAP = "70059"

        DF_CodiceFiscale_Funzioni.ElencoComuni(12788).Comune = "TRANSACQUA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12788).Provincia = "TN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12788).Codice = "L329"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12788).CAP = "38054"

        ' This is the only row in this range whose Provincia is "*" rather than a two-letter
        ' province, and its Codice starts with Z. Code that reads Provincia as a province
        ' abbreviation has to allow for this value.
        DF_CodiceFiscale_Funzioni.ElencoComuni(12789).Comune = "TRANSKEI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12789).Provincia = "*"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12789).Codice = "Z365"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12789).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(12790).Comune = "TRAONA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12790).Provincia = "SO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12790).Codice = "L330"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12790).CAP = "23019"

        DF_CodiceFiscale_Funzioni.ElencoComuni(12791).Comune = "TRAPANI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12791).Provincia = "TP"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12791).Codice = "L331"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12791).CAP = "91100"

        ' TRAPPETO shares CAP 90040 with TORRETTA at 12722. Both are under PA, with codes L332 and
        ' L282, so this is another postal code that maps to more than one row and more than one
        ' code.
        DF_CodiceFiscale_Funzioni.ElencoComuni(12792).Comune = "TRAPPETO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12792).Provincia = "PA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12792).Codice = "L332"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12792).CAP = "90040"

        DF_CodiceFiscale_Funzioni.ElencoComuni(12793).Comune = "TRAREGO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12793).Provincia = "NO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12793).Codice = "L333"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12793).CAP = ""

        ' TRAREGO at 12793 and this name under NO and VB make three rows with L333. Only the VB
        ' row has a CAP.
        DF_CodiceFiscale_Funzioni.ElencoComuni(12794).Comune = "TRAREGO VIGGIONA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12794).Provincia = "NO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12794).Codice = "L333"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12794).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(12795).Comune = "TRAREGO VIGGIONA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12795).Provincia = "VB"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12795).Codice = "L333"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12795).CAP = "28826"

        DF_CodiceFiscale_Funzioni.ElencoComuni(12796).Comune = "TRASACCO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12796).Provincia = "AQ"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12796).Codice = "L334"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12796).CAP = "67059"

        DF_CodiceFiscale_Funzioni.ElencoComuni(12797).Comune = "TRASAGHIS"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12797).Provincia = "UD"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12797).Codice = "L335"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12797).CAP = "33010"

        ' TRASQUERA follows the same pattern as TRAREGO VIGGIONA just above. One code, L336, is
        ' listed under NO without a CAP and then under VB with 28868. A filter on Provincia = "VB"
        ' finds only the row that has a postal code.
        DF_CodiceFiscale_Funzioni.ElencoComuni(12798).Comune = "TRASQUERA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12798).Provincia = "NO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12798).Codice = "L336"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12798).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(12799).Comune = "TRASQUERA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12799).Provincia = "VB"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12799).Codice = "L336"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12799).CAP = "28868"

        DF_CodiceFiscale_Funzioni.ElencoComuni(12800).Comune = "TRASSILICO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12800).Provincia = "LU"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12800).Codice = "D449"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12800).CAP = "55020"

        DF_CodiceFiscale_Funzioni.ElencoComuni(12801).Comune = "TRATALIAS"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12801).Provincia = "CA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12801).Codice = "L337"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12801).CAP = "09010"

        ' TRAUSELLA and TRAVERSELLA at 12810 both hold CAP 10080 under TO, with codes L338 and
        ' L345. A CAP lookup here returns two different names.
        DF_CodiceFiscale_Funzioni.ElencoComuni(12802).Comune = "TRAUSELLA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12802).Provincia = "TO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12802).Codice = "L338"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12802).CAP = "10080"

        DF_CodiceFiscale_Funzioni.ElencoComuni(12803).Comune = "TRAVACO' SICCOMARIO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12803).Provincia = "PV"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12803).Codice = "I236"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12803).CAP = "27020"

        DF_CodiceFiscale_Funzioni.ElencoComuni(12804).Comune = "TRAVAGLIATO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12804).Provincia = "BS"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12804).Codice = "L339"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12804).CAP = "25039"

        ' TRAVE and TRAVES at 12812 both carry L340 under TO. Only TRAVES has a CAP.
        DF_CodiceFiscale_Funzioni.ElencoComuni(12805).Comune = "TRAVE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12805).Provincia = "TO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12805).Codice = "L340"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12805).CAP = ""

        ' TRAVEDONA has L341 and TRAVEDONA-MONATE at 12807 has L342; both are under VA and neither
        ' has a CAP. As with TOSCOLANO-MADERNO, the hyphenated name does not reuse the plain
        ' name's code, so stripping the hyphenated suffix does not turn one row into the other.
        DF_CodiceFiscale_Funzioni.ElencoComuni(12806).Comune = "TRAVEDONA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12806).Provincia = "VA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12806).Codice = "L341"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12806).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(12807).Comune = "TRAVEDONA-MONATE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12807).Provincia = "VA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12807).Codice = "L342"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12807).CAP = ""

        ' A StartsWith test on "TRAVERS" returns four rows, 12808 to 12811, under CO, TO, TO and
        ' PR with four different codes. TRAVES at 12812 is left out because it lacks the R.
        ' TRAVERSA and TRAVERSE differ only in their final letter and also differ in province.
        DF_CodiceFiscale_Funzioni.ElencoComuni(12808).Comune = "TRAVERSA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12808).Provincia = "CO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12808).Codice = "L343"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12808).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(12809).Comune = "TRAVERSE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12809).Provincia = "TO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12809).Codice = "L344"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12809).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(12810).Comune = "TRAVERSELLA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12810).Provincia = "TO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12810).Codice = "L345"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12810).CAP = "10080"

        DF_CodiceFiscale_Funzioni.ElencoComuni(12811).Comune = "TRAVERSETOLO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12811).Provincia = "PR"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12811).Codice = "L346"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12811).CAP = "43029"

        DF_CodiceFiscale_Funzioni.ElencoComuni(12812).Comune = "TRAVES"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12812).Provincia = "TO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12812).Codice = "L340"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12812).CAP = "10070"

        DF_CodiceFiscale_Funzioni.ElencoComuni(12813).Comune = "TRAVESIO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12813).Provincia = "PN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12813).Codice = "L347"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12813).CAP = "33090"

        DF_CodiceFiscale_Funzioni.ElencoComuni(12814).Comune = "TRAVO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12814).Provincia = "PC"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12814).Codice = "L348"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12814).CAP = "29020"

        DF_CodiceFiscale_Funzioni.ElencoComuni(12815).Comune = "TREBASELEGHE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12815).Provincia = "PD"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12815).Codice = "L349"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12815).CAP = "35010"

        ' TREBBIANO with a double B, under PV with L350, and TREBIANO with a single B at 12819,
        ' under GE with L352, are different rows. A spelling-tolerant match could return either
        ' one. TREBBIANO NIZZA just below shares L350 and PV, and neither L350 nor L352 has a CAP
        ' on any row in this range.
        DF_CodiceFiscale_Funzioni.ElencoComuni(12816).Comune = "TREBBIANO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12816).Provincia = "PV"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12816).Codice = "L350"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12816).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(12817).Comune = "TREBBIANO NIZZA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12817).Provincia = "PV"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12817).Codice = "L350"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12817).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(12818).Comune = "TREBECCO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12818).Provincia = "PC"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12818).Codice = "L351"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12818).CAP = ""

        ' TREBIANO and TREBIANO MAGRA at 12820 share L352 under GE, and neither has a CAP.
        DF_CodiceFiscale_Funzioni.ElencoComuni(12819).Comune = "TREBIANO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12819).Provincia = "GE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12819).Codice = "L352"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12819).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(12820).Comune = "TREBIANO MAGRA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12820).Provincia = "GE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12820).Codice = "L352"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12820).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(12821).Comune = "TREBISACCE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12821).Provincia = "CS"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12821).Codice = "L353"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12821).CAP = "87075"

        ' A prefix search on "TRECAS" returns TRECASALI, TRECASE and TRECASTAGNI, 12822 to 12824,
        ' under PR, NA and CT with codes L354, M280 and L355. Their CAPs are 43010, 80040 and
        ' 95039, so this group differs in every field except the leading letters.
        DF_CodiceFiscale_Funzioni.ElencoComuni(12822).Comune = "TRECASALI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12822).Provincia = "PR"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12822).Codice = "L354"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12822).CAP = "43010"

        DF_CodiceFiscale_Funzioni.ElencoComuni(12823).Comune = "TRECASE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12823).Provincia = "NA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12823).Codice = "M280"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12823).CAP = "80040"

        DF_CodiceFiscale_Funzioni.ElencoComuni(12824).Comune = "TRECASTAGNI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12824).Provincia = "CT"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12824).Codice = "L355"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12824).CAP = "95039"

        DF_CodiceFiscale_Funzioni.ElencoComuni(12825).Comune = "TRECATE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12825).Provincia = "NO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12825).Codice = "L356"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12825).CAP = "28069"

        DF_CodiceFiscale_Funzioni.ElencoComuni(12826).Comune = "TRECCHINA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12826).Provincia = "PZ"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12826).Codice = "L357"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12826).CAP = "85049"

        DF_CodiceFiscale_Funzioni.ElencoComuni(12827).Comune = "TRECELLA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12827).Provincia = "MI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12827).Codice = "L358"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12827).CAP = "20060"

        DF_CodiceFiscale_Funzioni.ElencoComuni(12828).Comune = "TRECENTA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12828).Provincia = "RO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12828).Codice = "L359"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12828).CAP = "45027"

        DF_CodiceFiscale_Funzioni.ElencoComuni(12829).Comune = "TREDOSSI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12829).Provincia = "CR"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12829).Codice = "L360"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12829).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(12830).Comune = "TREDOZIO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12830).Provincia = "FC"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12830).Codice = "L361"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12830).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(12831).Comune = "TREGASIO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12831).Provincia = "MI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12831).Codice = "L362"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12831).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(12832).Comune = "TREGLIO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12832).Provincia = "CH"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12832).Codice = "L363"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12832).CAP = "66030"

        DF_CodiceFiscale_Funzioni.ElencoComuni(12833).Comune = "TREGNAGO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12833).Provincia = "VR"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12833).Codice = "L364"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12833).CAP = "37039"

        DF_CodiceFiscale_Funzioni.ElencoComuni(12834).Comune = "TREGOLO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12834).Provincia = "CO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12834).Codice = "L365"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12834).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(12835).Comune = "TREIA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12835).Provincia = "MC"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12835).Codice = "L366"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12835).CAP = "62010"

        DF_CodiceFiscale_Funzioni.ElencoComuni(12836).Comune = "TREISO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12836).Provincia = "CN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12836).Codice = "L367"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12836).CAP = "12050"

        DF_CodiceFiscale_Funzioni.ElencoComuni(12837).Comune = "TREMENICO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12837).Provincia = "CO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12837).Codice = "L368"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12837).CAP = ""
        ' TREMENICO appears under CO and LC with the same code L368. Only the LC row has a CAP.
        DF_CodiceFiscale_Funzioni.ElencoComuni(12838).Comune = "TREMENICO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12838).Provincia = "LC"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12838).Codice = "L368"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12838).CAP = "23836"

        ' TREMESTIERI and TREMESTIERI ETNEO at 12840 share L369 under CT, and again the postal
        ' code 95030 sits only on the longer name. A code lookup that stops at the first hit
        ' returns this row, with its empty CAP.
        DF_CodiceFiscale_Funzioni.ElencoComuni(12839).Comune = "TREMESTIERI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12839).Provincia = "CT"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12839).Codice = "L369"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12839).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(12840).Comune = "TREMESTIERI ETNEO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12840).Provincia = "CT"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12840).Codice = "L369"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12840).CAP = "95030"

        ' Rows 12841 to 12843 are three identical TREMEZZINA entries with no CAP, so a lookup on
        ' L370 returns three rows.
        DF_CodiceFiscale_Funzioni.ElencoComuni(12841).Comune = "TREMEZZINA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12841).Provincia = "CO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12841).Codice = "L370"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12841).CAP = ""
        DF_CodiceFiscale_Funzioni.ElencoComuni(12842).Comune = "TREMEZZINA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12842).Provincia = "CO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12842).Codice = "L370"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12842).CAP = ""
        DF_CodiceFiscale_Funzioni.ElencoComuni(12843).Comune = "TREMEZZINA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12843).Provincia = "CO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12843).Codice = "L370"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12843).CAP = ""

        ' A StartsWith test on "TREMEZZ" returns the three identical TREMEZZINA rows and this one,
        ' 12841 to 12844. They carry two codes, L370 and L371, and only this row has a CAP.
        ' Grouping the results by Codice collapses the three TREMEZZINA rows into one and keeps
        ' TREMEZZO separate.
        DF_CodiceFiscale_Funzioni.ElencoComuni(12844).Comune = "TREMEZZO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12844).Provincia = "CO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12844).Codice = "L371"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12844).CAP = "22019"

        DF_CodiceFiscale_Funzioni.ElencoComuni(12845).Comune = "TREMOSINE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12845).Provincia = "BS"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12845).Codice = "L372"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12845).CAP = "25010"

        DF_CodiceFiscale_Funzioni.ElencoComuni(12846).Comune = "TRENNO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12846).Provincia = "MI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12846).Codice = "L373"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12846).CAP = "20153"

        ' The asterisk here is part of the Comune text. In this range the "*" marker for a foreign
        ' entry appears only in Provincia, so a test for that marker must look at Provincia and
        ' not Comune.
        DF_CodiceFiscale_Funzioni.ElencoComuni(12847).Comune = "TRENS * TRENS"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12847).Provincia = "BZ"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12847).Codice = "L374"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12847).CAP = ""

        ' A StartsWith test on "TRENT" returns six rows, 12848 to 12853, under CS, GO, SA, TN, CE
        ' and CE, with codes L375 through L379; TRENTOLA and TRENTOLA DUCENTA both have L379.
        ' TRENTA under CS and TRENTA D'ISONZO under GO share their leading word but neither
        ' province nor code.
        DF_CodiceFiscale_Funzioni.ElencoComuni(12848).Comune = "TRENTA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12848).Provincia = "CS"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12848).Codice = "L375"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12848).CAP = "87050"

        DF_CodiceFiscale_Funzioni.ElencoComuni(12849).Comune = "TRENTA D'ISONZO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12849).Provincia = "GO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12849).Codice = "L376"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12849).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(12850).Comune = "TRENTINARA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12850).Provincia = "SA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12850).Codice = "L377"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12850).CAP = "84070"

        DF_CodiceFiscale_Funzioni.ElencoComuni(12851).Comune = "TRENTO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12851).Provincia = "TN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12851).Codice = "L378"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12851).CAP = "38100"

        ' TRENTOLA and TRENTOLA DUCENTA at 12853 share L379. The CAP is on the shorter name only,
        ' so rows sharing a code do not agree on whether a postal code is present.
        DF_CodiceFiscale_Funzioni.ElencoComuni(12852).Comune = "TRENTOLA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12852).Provincia = "CE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12852).Codice = "L379"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12852).CAP = "81038"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12853).Comune = "TRENTOLA DUCENTA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12853).Provincia = "CE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12853).Codice = "L379"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12853).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(12854).Comune = "TRENZANO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12854).Provincia = "BS"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12854).Codice = "L380"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12854).CAP = "25030"

        DF_CodiceFiscale_Funzioni.ElencoComuni(12855).Comune = "TREPPO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12855).Provincia = "UD"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12855).Codice = "L381"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12855).CAP = ""
        ' TREPPO at 12855 and TREPPO CARNICO share L381. The CAP is on the longer name.
        DF_CodiceFiscale_Funzioni.ElencoComuni(12856).Comune = "TREPPO CARNICO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12856).Provincia = "UD"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12856).Codice = "L381"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12856).CAP = "33020"

        ' TREPPO GRANDE starts with the same word as TREPPO and TREPPO CARNICO, and all three are
        ' under UD. It carries L382, while the other two share L381. A common prefix within one
        ' province is therefore not enough to infer a shared code.
        DF_CodiceFiscale_Funzioni.ElencoComuni(12857).Comune = "TREPPO GRANDE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12857).Provincia = "UD"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12857).Codice = "L382"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12857).CAP = "33010"

        DF_CodiceFiscale_Funzioni.ElencoComuni(12858).Comune = "TREPUZZI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12858).Provincia = "LE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12858).Codice = "L383"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12858).CAP = "73019"

        DF_CodiceFiscale_Funzioni.ElencoComuni(12859).Comune = "TREQUANDA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12859).Provincia = "SI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12859).Codice = "L384"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12859).CAP = "53020"

        ' TRES is a prefix of TRESANA at 12861 and TRESCHE-CONCA at 12862. A StartsWith test on
        ' "TRES" returns three rows under TN, MS and VI, while equality returns only this one,
        ' with L385 and CAP 38010.
        DF_CodiceFiscale_Funzioni.ElencoComuni(12860).Comune = "TRES"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12860).Provincia = "TN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12860).Codice = "L385"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12860).CAP = "38010"

        DF_CodiceFiscale_Funzioni.ElencoComuni(12861).Comune = "TRESANA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12861).Provincia = "MS"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12861).Codice = "L386"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12861).CAP = "54012"

        ' This row at 12862 is the last slot this method writes. Hyphenated names are stored as
        ' written, so the hyphen is part of the value to be matched.
        DF_CodiceFiscale_Funzioni.ElencoComuni(12862).Comune = "TRESCHE-CONCA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12862).Provincia = "VI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(12862).Codice = "L387"
        ' CAP is empty on this last row, as on the other two hyphenated names in this range,
        ' TOSCOLANO-MADERNO and TRAVEDONA-MONATE.
        DF_CodiceFiscale_Funzioni.ElencoComuni(12862).CAP = ""
		
	End Sub
End Module
