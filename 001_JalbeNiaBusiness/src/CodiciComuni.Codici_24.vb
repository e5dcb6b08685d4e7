' Fills slots 4823 through 5023 of the shared array DF_CodiceFiscale_Funzioni.ElencoComuni with
' 201 place records. Each record gets a name (Comune), a province abbreviation (Provincia), a
' four-character code (Codice) and a postal code (CAP), all held as text. The single private
' routine only writes into that array, so readers of ElencoComuni see these values only after it
' has run, and the slots must already exist when it starts. In this range the names ascend in
' character order from FIUMALBO to FRANCAVILLA IN SINNI. No one field is a unique key: names,
' codes and postal codes all repeat across rows.
Partial Module CodiciComuni

    ''' <summary>
    ''' The routine is Private inside a Partial Module, so only code in CodiciComuni can call it,
    ''' from any of that module's partial files. It takes no arguments and returns nothing; its
    ''' whole effect is the writes into ElencoComuni. Every write uses a literal index and a literal
    ''' value, so a second call leaves exactly the same state, and whatever an earlier step put in
    ''' slots 4823 to 5023 is replaced. If ElencoComuni is an array shorter than 5024 elements, the
    ''' first out-of-range write throws IndexOutOfRangeException, and the slots written before it
    ''' keep their new values.
    ''' </summary>
    Private Sub Codici_24()
        ' Index 4823 opens this range. The slot is located only by its index, and nothing checks
        ' whether it already held data before its four fields are overwritten one statement at a
        ' time. Because the fields are set by separate statements rather than as one unit, another
        ' thread reading ElencoComuni while this runs could see a slot whose Comune is new but
        ' whose other fields are not yet set.
        DF_CodiceFiscale_Funzioni.ElencoComuni(4823).Comune = "FIUMALBO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4823).Provincia = "MO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4823).Codice = "D617"
        ' CAP is stored as a five-character string rather than a number. That keeps postal codes
        ' that start with zero, such as "00054" further down, exactly as written.
        DF_CodiceFiscale_Funzioni.ElencoComuni(4823).CAP = "41022"

        ' FIUMANA in FC with code D618 has no postal code on this row. The next slot carries the
        ' same record.
        DF_CodiceFiscale_Funzioni.ElencoComuni(4824).Comune = "FIUMANA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4824).Provincia = "FC"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4824).Codice = "D618"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4824).CAP = ""

        ' Index 4825 receives exactly the same four values as index 4824. A search that stops at
        ' the first match returns 4824. A search that collects every match returns both slots, so
        ' a count of FIUMANA rows in FC gives two.
        DF_CodiceFiscale_Funzioni.ElencoComuni(4825).Comune = "FIUMANA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4825).Provincia = "FC"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4825).Codice = "D618"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4825).CAP = ""

        ' FIUMARA in RC is the only row in this range with code D619, so a reverse lookup from
        ' that code yields this one slot.
        DF_CodiceFiscale_Funzioni.ElencoComuni(4826).Comune = "FIUMARA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4826).Provincia = "RC"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4826).Codice = "D619"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4826).CAP = "89050"

        ' FIUME appears twice in a row, with different Provincia (FM here, UD next) and different
        ' Codice (D620, D621). A lookup by Comune alone cannot tell them apart and must also
        ' compare Provincia.
        DF_CodiceFiscale_Funzioni.ElencoComuni(4827).Comune = "FIUME"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4827).Provincia = "FM"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4827).Codice = "D620"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4827).CAP = ""

        ' This FIUME row in UD has code D621, and the FIUME VENETO row that follows in PN has the
        ' same code. A search by code therefore cannot assume one province per code.
        DF_CodiceFiscale_Funzioni.ElencoComuni(4828).Comune = "FIUME"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4828).Provincia = "UD"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4828).Codice = "D621"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4828).CAP = ""

        ' D621 repeats here under a different name and a different province than the row above. A
        ' reverse lookup from D621 yields two rows, FIUME/UD and FIUME VENETO/PN. Only this row
        ' has a CAP, so which CAP a caller gets depends on which of the two rows its search
        ' reaches first.
        DF_CodiceFiscale_Funzioni.ElencoComuni(4829).Comune = "FIUME VENETO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4829).Provincia = "PN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4829).Codice = "D621"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4829).CAP = "33080"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4830).Comune = "FIUMEDINISI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4830).Provincia = "ME"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4830).Codice = "D622"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4830).CAP = "98022"

        ' FIUMEFREDDO is written twice, once for CT with D623 and once for CS with D624, and
        ' neither of these two rows has a CAP. Choosing between them needs Provincia.
        DF_CodiceFiscale_Funzioni.ElencoComuni(4831).Comune = "FIUMEFREDDO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4831).Provincia = "CT"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4831).Codice = "D623"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4831).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(4832).Comune = "FIUMEFREDDO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4832).Provincia = "CS"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4832).Codice = "D624"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4832).CAP = ""

        ' FIUMEFREDDO BRUZIO shares D624 and CS with the plain FIUMEFREDDO row above it. This
        ' pattern, a short name and a longer name on one code and province, recurs throughout the
        ' range.
        DF_CodiceFiscale_Funzioni.ElencoComuni(4833).Comune = "FIUMEFREDDO BRUZIO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4833).Provincia = "CS"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4833).Codice = "D624"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4833).CAP = "87030"

        ' D623 and CT match the first FIUMEFREDDO row, so D623 leads to two slots, 4831 and 4834.
        ' In both FIUMEFREDDO pairs, only the longer name carries a postal code: 95013 here and
        ' 87030 on BRUZIO.
        DF_CodiceFiscale_Funzioni.ElencoComuni(4834).Comune = "FIUMEFREDDO DI SICILIA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4834).Provincia = "CT"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4834).Codice = "D623"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4834).CAP = "95013"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4835).Comune = "FIUMENERO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4835).Provincia = "BG"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4835).Codice = "D625"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4835).CAP = "24020"

        ' FIUMICELLO has two rows: BS with D626 and UD with D627. The same name therefore maps to
        ' two codes.
        DF_CodiceFiscale_Funzioni.ElencoComuni(4836).Comune = "FIUMICELLO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4836).Provincia = "BS"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4836).Codice = "D626"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4836).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(4837).Comune = "FIUMICELLO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4837).Provincia = "UD"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4837).Codice = "D627"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4837).CAP = "33050"

        ' FIUMICELLO URAGO reuses D626 and BS from the FIUMICELLO row two slots up. Code D626 thus
        ' resolves to two different names, and neither of them has a CAP.
        DF_CodiceFiscale_Funzioni.ElencoComuni(4838).Comune = "FIUMICELLO URAGO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4838).Provincia = "BS"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4838).Codice = "D626"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4838).CAP = ""

        ' FIUMICINO uses code M297, which breaks the run of D6xx codes around it. Codes therefore
        ' do not follow from a row's alphabetical position or index, and a caller can only get
        ' them by reading the slot.
        DF_CodiceFiscale_Funzioni.ElencoComuni(4839).Comune = "FIUMICINO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4839).Provincia = "RM"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4839).Codice = "M297"
        ' "00054" keeps its two leading zeros because it is a string. Converting it with an
        ' integer parse would give 54, and writing 54 back as text would give a two-character
        ' postal code instead of five characters.
        DF_CodiceFiscale_Funzioni.ElencoComuni(4839).CAP = "00054"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4840).Comune = "FIUMINATA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4840).Provincia = "MC"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4840).Codice = "D628"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4840).CAP = "62025"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4841).Comune = "FIVIZZANO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4841).Provincia = "MS"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4841).Codice = "D629"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4841).CAP = "54013"

        ' FLAIBANO in UD has CAP 33030, which the FORGARIA NEL FRIULI row further down also
        ' carries. Two different places can therefore share one postal code, and CAP cannot
        ' identify a single row.
        DF_CodiceFiscale_Funzioni.ElencoComuni(4842).Comune = "FLAIBANO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4842).Provincia = "UD"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4842).Codice = "D630"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4842).CAP = "33030"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4843).Comune = "FLAVON"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4843).Provincia = "TN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4843).Codice = "D631"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4843).CAP = "38010"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4844).Comune = "FLECCHIA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4844).Provincia = "VC"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4844).Codice = "D632"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4844).CAP = ""

        ' The Comune text holds two names joined by " * ". An exact comparison against "FLERES"
        ' alone, or against "PFLERSCH" alone, does not match this row; a search has to compare the
        ' whole string or split it on the separator first.
        DF_CodiceFiscale_Funzioni.ElencoComuni(4845).Comune = "FLERES * PFLERSCH"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4845).Provincia = "BZ"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4845).Codice = "D633"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4845).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(4846).Comune = "FLERO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4846).Provincia = "BS"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4846).Codice = "D634"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4846).CAP = "25020"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4847).Comune = "FLORESTA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4847).Provincia = "ME"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4847).Codice = "D635"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4847).CAP = "98030"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4848).Comune = "FLORIDIA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4848).Provincia = "SR"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4848).Codice = "D636"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4848).CAP = "96014"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4849).Comune = "FLORINAS"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4849).Provincia = "SS"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4849).Codice = "D637"
        ' "07030" keeps its leading zero as text, like the other postal codes here that start with
        ' 0, such as "09010" for FLUMINIMAGGIORE and "08010" for FLUSSIO.
        DF_CodiceFiscale_Funzioni.ElencoComuni(4849).CAP = "07030"

        ' FLUMERI has CAP 83040, and FONTANAROSA, also in AV, has the same CAP further down. A
        ' lookup from postal code to place must therefore be ready to return more than one row.
        DF_CodiceFiscale_Funzioni.ElencoComuni(4850).Comune = "FLUMERI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4850).Provincia = "AV"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4850).Codice = "D638"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4850).CAP = "83040"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4851).Comune = "FLUMINIMAGGIORE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4851).Provincia = "CA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4851).Codice = "D639"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4851).CAP = "09010"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4852).Comune = "FLUSSIO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4852).Provincia = "NU"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4852).Codice = "D640"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4852).CAP = "08010"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4853).Comune = "FOBELLO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4853).Provincia = "VC"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4853).Codice = "D641"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4853).CAP = "13025"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4854).Comune = "FOCE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4854).Provincia = "GE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4854).Codice = "D642"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4854).CAP = ""

        ' FOGGIA in FG with D643 and 71100 is a plain single-row entry: no other row in this range
        ' shares its name, code or postal code.
        DF_CodiceFiscale_Funzioni.ElencoComuni(4855).Comune = "FOGGIA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4855).Provincia = "FG"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4855).Codice = "D643"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4855).CAP = "71100"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4856).Comune = "FOGLIANISE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4856).Provincia = "BN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4856).Codice = "D644"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4856).CAP = "82030"

        ' FOGLIANO DI MONFALCONE in TS and FOGLIANO REDIPUGLIA in GO, the next row, both carry
        ' D645. As with D621 earlier, one code appears under two provinces, and only the second
        ' row has a CAP.
        DF_CodiceFiscale_Funzioni.ElencoComuni(4857).Comune = "FOGLIANO DI MONFALCONE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4857).Provincia = "TS"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4857).Codice = "D645"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4857).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(4858).Comune = "FOGLIANO REDIPUGLIA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4858).Provincia = "GO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4858).Codice = "D645"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4858).CAP = "34070"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4859).Comune = "FOGLIZZO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4859).Provincia = "TO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4859).Codice = "D646"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4859).CAP = "10090"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4860).Comune = "FOGNA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4860).Provincia = "SA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4860).Codice = "D647"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4860).CAP = ""

        ' FOIANA * VOELLAN is another two-name Comune joined by " * " in BZ. As with FLERES, a
        ' search for either name alone finds it only if the caller splits the string first.
        DF_CodiceFiscale_Funzioni.ElencoComuni(4861).Comune = "FOIANA * VOELLAN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4861).Provincia = "BZ"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4861).Codice = "D648"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4861).CAP = ""

        ' FOIANO occurs twice, AR with D649 and BN with D650. Each code is shared with a longer
        ' name in the same province: FOIANO DELLA CHIANA for D649 and FOIANO DI VAL FORTORE for
        ' D650.
        DF_CodiceFiscale_Funzioni.ElencoComuni(4862).Comune = "FOIANO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4862).Provincia = "AR"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4862).Codice = "D649"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4862).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(4863).Comune = "FOIANO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4863).Provincia = "BN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4863).Codice = "D650"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4863).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(4864).Comune = "FOIANO DELLA CHIANA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4864).Provincia = "AR"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4864).Codice = "D649"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4864).CAP = "52045"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4865).Comune = "FOIANO DI VAL FORTORE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4865).Provincia = "BN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4865).Codice = "D650"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4865).CAP = "82020"

        ' FOLAS-REVIAN joins two words with a hyphen rather than " * ", and its code H249 lies
        ' outside the D6xx run. Callers that split names on one separator will not split this one
        ' the same way.
        DF_CodiceFiscale_Funzioni.ElencoComuni(4866).Comune = "FOLAS-REVIAN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4866).Provincia = "TN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4866).Codice = "H249"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4866).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(4867).Comune = "FOLGARIA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4867).Provincia = "TN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4867).Codice = "D651"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4867).CAP = "38064"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4868).Comune = "FOLIGNANO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4868).Provincia = "AP"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4868).Codice = "D652"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4868).CAP = "63040"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4869).Comune = "FOLIGNO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4869).Provincia = "PG"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4869).Codice = "D653"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4869).CAP = "06034"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4870).Comune = "FOLLINA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4870).Provincia = "TV"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4870).Codice = "D654"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4870).CAP = "31051"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4871).Comune = "FOLLO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4871).Provincia = "SP"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4871).Codice = "D655"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4871).CAP = "19020"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4872).Comune = "FOLLONICA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4872).Provincia = "GR"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4872).Codice = "D656"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4872).CAP = "58022"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4873).Comune = "FOLSOGNO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4873).Provincia = "NO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4873).Codice = "D657"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4873).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(4874).Comune = "FOLZANO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4874).Provincia = "BS"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4874).Codice = "D658"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4874).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(4875).Comune = "FOMARCO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4875).Provincia = "NO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4875).Codice = "D659"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4875).CAP = ""

        ' FOMBIO appears twice with the same name and the same code D660, under MI here and LO
        ' next. Even a lookup by both Comune and Codice returns two rows, which differ only in
        ' Provincia and CAP.
        DF_CodiceFiscale_Funzioni.ElencoComuni(4876).Comune = "FOMBIO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4876).Provincia = "MI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4876).Codice = "D660"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4876).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(4877).Comune = "FOMBIO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4877).Provincia = "LO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4877).Codice = "D660"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4877).CAP = "26861"

        ' FONDACHELLI-FANTINA is hyphenated like FOLAS-REVIAN and has no CAP. Exact comparison
        ' must include the hyphen, so "FONDACHELLI FANTINA" with a space would not match.
        DF_CodiceFiscale_Funzioni.ElencoComuni(4878).Comune = "FONDACHELLI-FANTINA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4878).Provincia = "ME"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4878).Codice = "D661"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4878).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(4879).Comune = "FONDI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4879).Provincia = "LT"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4879).Codice = "D662"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4879).CAP = "04022"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4880).Comune = "FONDO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4880).Provincia = "TN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4880).Codice = "D663"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4880).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(4881).Comune = "FONDRA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4881).Provincia = "BG"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4881).Codice = "D664"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4881).CAP = "24010"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4882).Comune = "FONNI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4882).Provincia = "NU"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4882).Codice = "D665"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4882).CAP = "08023"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4883).Comune = "FONTAINEMORE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4883).Provincia = "AO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4883).Codice = "D666"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4883).CAP = "11020"

        ' FONTANA occurs twice, FR with D667 and RA with D668. Each code is reused further down:
        ' D667 by FONTANA LIRI in FR, and D668 by two BO names.
        DF_CodiceFiscale_Funzioni.ElencoComuni(4884).Comune = "FONTANA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4884).Provincia = "FR"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4884).Codice = "D667"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4884).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(4885).Comune = "FONTANA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4885).Provincia = "RA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4885).Codice = "D668"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4885).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(4886).Comune = "FONTANA DEL CONTE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4886).Provincia = "FM"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4886).Codice = "D669"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4886).CAP = ""

        ' FONTANA ELICE in BO carries D668, the same code as FONTANA in RA above. That makes a
        ' second province attached to D668.
        DF_CodiceFiscale_Funzioni.ElencoComuni(4887).Comune = "FONTANA ELICE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4887).Provincia = "BO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4887).Codice = "D668"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4887).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(4888).Comune = "FONTANA LIRI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4888).Provincia = "FR"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4888).Codice = "D667"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4888).CAP = "03035"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4889).Comune = "FONTANAFREDDA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4889).Provincia = "PN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4889).Codice = "D670"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4889).CAP = "33074"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4890).Comune = "FONTANAROSA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4890).Provincia = "AV"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4890).Codice = "D671"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4890).CAP = "83040"

        ' FONTANELICE is a third name on D668, also in BO, and the only D668 row with a CAP
        ' (40025). The spellings FONTANA ELICE and FONTANELICE differ by a space, so a string
        ' comparison treats them as two names sharing one code.
        DF_CodiceFiscale_Funzioni.ElencoComuni(4891).Comune = "FONTANELICE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4891).Provincia = "BO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4891).Codice = "D668"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4891).CAP = "40025"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4892).Comune = "FONTANELLA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4892).Provincia = "BG"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4892).Codice = "D672"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4892).CAP = "24056"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4893).Comune = "FONTANELLATO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4893).Provincia = "PR"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4893).Codice = "D673"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4893).CAP = "43012"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4894).Comune = "FONTANELLE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4894).Provincia = "TV"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4894).Codice = "D674"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4894).CAP = "31043"

        ' FONTANETO D'AGOGNA contains an apostrophe and shares D675 and NO with the first
        ' FONTANETTO row below. Because the apostrophe (character 39) sorts before letters, names
        ' like this stay in ascending order here.
        DF_CodiceFiscale_Funzioni.ElencoComuni(4895).Comune = "FONTANETO D'AGOGNA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4895).Provincia = "NO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4895).Codice = "D675"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4895).CAP = "28010"

        ' FONTANETTO is written twice in NO, with D675 here and D676 next. The pair Comune plus
        ' Provincia is therefore not unique either: a lookup needs Codice as well to reach one
        ' slot.
        DF_CodiceFiscale_Funzioni.ElencoComuni(4896).Comune = "FONTANETTO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4896).Provincia = "NO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4896).Codice = "D675"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4896).CAP = ""

        ' This second FONTANETTO/NO row uses D676, which is then reused by FONTANETTO DA PO and
        ' FONTANETTO PO, both in VC. D676 thus spans two provinces and three name strings.
        DF_CodiceFiscale_Funzioni.ElencoComuni(4897).Comune = "FONTANETTO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4897).Provincia = "NO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4897).Codice = "D676"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4897).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(4898).Comune = "FONTANETTO DA PO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4898).Provincia = "VC"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4898).Codice = "D676"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4898).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(4899).Comune = "FONTANETTO PO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4899).Provincia = "VC"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4899).Codice = "D676"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4899).CAP = "13040"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4900).Comune = "FONTANIGORDA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4900).Provincia = "GE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4900).Codice = "D677"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4900).CAP = "16023"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4901).Comune = "FONTANILE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4901).Provincia = "AT"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4901).Codice = "D678"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4901).CAP = "14044"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4902).Comune = "FONTANIVA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4902).Provincia = "PD"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4902).Codice = "D679"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4902).CAP = "35014"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4903).Comune = "FONTE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4903).Provincia = "TV"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4903).Codice = "D680"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4903).CAP = "31010"

        ' FONTE NUOVA in RM uses an M-prefixed code, M309, like FIUMICINO above in the same
        ' province. A code's leading letter gives no hint of its neighbours in this ordering.
        DF_CodiceFiscale_Funzioni.ElencoComuni(4904).Comune = "FONTE NUOVA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4904).Provincia = "RM"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4904).Codice = "M309"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4904).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(4905).Comune = "FONTECCHIO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4905).Provincia = "AQ"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4905).Codice = "D681"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4905).CAP = "67020"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4906).Comune = "FONTECHIARI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4906).Provincia = "FR"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4906).Codice = "D682"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4906).CAP = "03030"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4907).Comune = "FONTEGRECA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4907).Provincia = "CE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4907).Codice = "D683"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4907).CAP = "81014"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4908).Comune = "FONTENO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4908).Provincia = "BG"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4908).Codice = "D684"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4908).CAP = "24060"

        ' Index 4909 gets the same four values as 4908, CAP 24060 included. A caller counting rows
        ' for FONTENO, D684 or BG sees this record twice.
        DF_CodiceFiscale_Funzioni.ElencoComuni(4909).Comune = "FONTENO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4909).Provincia = "BG"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4909).Codice = "D684"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4909).CAP = "24060"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4910).Comune = "FONTEVIVO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4910).Provincia = "PR"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4910).Codice = "D685"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4910).CAP = "43010"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4911).Comune = "FONZASO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4911).Provincia = "BL"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4911).Codice = "D686"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4911).CAP = "32030"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4912).Comune = "FOPPA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4912).Provincia = "PV"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4912).Codice = "D687"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4912).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(4913).Comune = "FOPPOLO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4913).Provincia = "BG"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4913).Codice = "D688"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4913).CAP = "24010"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4914).Comune = "FORANO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4914).Provincia = "RI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4914).Codice = "D689"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4914).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(4915).Comune = "FORCABOBOLINA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4915).Provincia = "CH"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4915).Codice = "D690"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4915).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(4916).Comune = "FORCE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4916).Provincia = "AP"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4916).Codice = "D691"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4916).CAP = "63045"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4917).Comune = "FORCELLO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4917).Provincia = "CR"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4917).Codice = "D692"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4917).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(4918).Comune = "FORCHIA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4918).Provincia = "BN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4918).Codice = "D693"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4918).CAP = "82011"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4919).Comune = "FORCOLA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4919).Provincia = "SO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4919).Codice = "D694"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4919).CAP = "23010"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4920).Comune = "FORDONGIANUS"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4920).Provincia = "CA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4920).Codice = "D695"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4920).CAP = ""

        ' FORDONGIANUS appears in CA and again in OR with the same code, D695. As with FOMBIO,
        ' name plus code still matches two rows, and only the OR row has a CAP.
        DF_CodiceFiscale_Funzioni.ElencoComuni(4921).Comune = "FORDONGIANUS"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4921).Provincia = "OR"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4921).Codice = "D695"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4921).CAP = "09083"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4922).Comune = "FORENZA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4922).Provincia = "PZ"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4922).Codice = "D696"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4922).CAP = "85023"

        ' FORESTO has three rows with three codes: BG with D697, NO with D698, TO with D699. Each
        ' code is then reused by a longer name: FORESTO SPARSO in BG, FORESTO SESIA in VC and
        ' FORESTO DI SUSA in TO.
        DF_CodiceFiscale_Funzioni.ElencoComuni(4923).Comune = "FORESTO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4923).Provincia = "BG"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4923).Codice = "D697"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4923).CAP = ""

        ' The FORESTO row in NO has D698, but FORESTO SESIA with the same code is in VC. A reverse
        ' lookup from D698 therefore yields two different provinces.
        DF_CodiceFiscale_Funzioni.ElencoComuni(4924).Comune = "FORESTO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4924).Provincia = "NO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4924).Codice = "D698"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4924).CAP = ""

        ' This FORESTO in TO has a CAP, while FORESTO DI SUSA on the same D699 code does not. The
        ' usual pattern, where the longer name carries the postal code, does not hold for every
        ' pair.
        DF_CodiceFiscale_Funzioni.ElencoComuni(4925).Comune = "FORESTO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4925).Provincia = "TO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4925).Codice = "D699"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4925).CAP = "10053"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4926).Comune = "FORESTO DI SUSA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4926).Provincia = "TO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4926).Codice = "D699"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4926).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(4927).Comune = "FORESTO SESIA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4927).Provincia = "VC"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4927).Codice = "D698"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4927).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(4928).Comune = "FORESTO SPARSO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4928).Provincia = "BG"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4928).Codice = "D697"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4928).CAP = "24060"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4929).Comune = "FORGARIA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4929).Provincia = "UD"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4929).Codice = "D700"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4929).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(4930).Comune = "FORGARIA NEL FRIULI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4930).Provincia = "UD"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4930).Codice = "D700"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4930).CAP = "33030"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4931).Comune = "FORINO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4931).Provincia = "AV"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4931).Codice = "D701"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4931).CAP = "83020"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4932).Comune = "FORIO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4932).Provincia = "NA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4932).Codice = "D702"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4932).CAP = "80075"

        ' "FORLI" here (CB, D703) and "FORLI'" in the next slot (FC, D704) differ only by a
        ' trailing apostrophe. An ordinal comparison keeps them distinct. Code that strips
        ' punctuation before comparing would merge them into one name with two codes and two
        ' provinces.
        DF_CodiceFiscale_Funzioni.ElencoComuni(4933).Comune = "FORLI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4933).Provincia = "CB"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4933).Codice = "D703"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4933).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(4934).Comune = "FORLI'"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4934).Provincia = "FC"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4934).Codice = "D704"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4934).CAP = ""

        ' FORLI' DEL SANNIO in IS carries D703, the same code as the FORLI row in CB. D703
        ' therefore leads to two names in two provinces, and only this row has a CAP (86084).
        DF_CodiceFiscale_Funzioni.ElencoComuni(4935).Comune = "FORLI' DEL SANNIO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4935).Provincia = "IS"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4935).Codice = "D703"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4935).CAP = "86084"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4936).Comune = "FORLIMPOPOLI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4936).Provincia = "FC"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4936).Codice = "D705"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4936).CAP = ""

        ' FORMAZZA is written for NO and for VB with the same code D706, and only the VB row has a
        ' CAP. A caller must compare Provincia to choose one.
        DF_CodiceFiscale_Funzioni.ElencoComuni(4937).Comune = "FORMAZZA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4937).Provincia = "NO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4937).Codice = "D706"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4937).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(4938).Comune = "FORMAZZA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4938).Provincia = "VB"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4938).Codice = "D706"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4938).CAP = "28863"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4939).Comune = "FORMELLO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4939).Provincia = "RM"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4939).Codice = "D707"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4939).CAP = "00060"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4940).Comune = "FORMIA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4940).Provincia = "LT"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4940).Codice = "D708"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4940).CAP = "04023"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4941).Comune = "FORMICOLA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4941).Provincia = "CE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4941).Codice = "D709"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4941).CAP = "81040"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4942).Comune = "FORMIGARA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4942).Provincia = "CR"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4942).Codice = "D710"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4942).CAP = "26020"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4943).Comune = "FORMIGINE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4943).Provincia = "MO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4943).Codice = "D711"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4943).CAP = "41043"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4944).Comune = "FORMIGLIANA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4944).Provincia = "VC"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4944).Codice = "D712"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4944).CAP = "13030"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4945).Comune = "FORMIGNANA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4945).Provincia = "FE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4945).Codice = "D713"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4945).CAP = "44035"

        ' Provincia here is "*" rather than a two-letter abbreviation, and the Comune holds two
        ' names joined by "=". Code that requires two letters in Provincia, or a single plain name
        ' in Comune, must allow for this row.
        DF_CodiceFiscale_Funzioni.ElencoComuni(4946).Comune = "FORMOSA=TAIWAN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4946).Provincia = "*"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4946).Codice = "Z217"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4946).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(4947).Comune = "FORNACE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4947).Provincia = "TN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4947).Codice = "D714"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4947).CAP = "38040"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4948).Comune = "FORNELLI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4948).Provincia = "IS"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4948).Codice = "D715"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4948).CAP = "86070"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4949).Comune = "FORNERO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4949).Provincia = "NO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4949).Codice = "D716"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4949).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(4950).Comune = "FORNI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4950).Provincia = "VI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4950).Codice = "D717"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4950).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(4951).Comune = "FORNI AVOLTRI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4951).Provincia = "UD"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4951).Codice = "D718"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4951).CAP = "33020"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4952).Comune = "FORNI DI SOPRA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4952).Provincia = "UD"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4952).Codice = "D719"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4952).CAP = "33024"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4953).Comune = "FORNI DI SOTTO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4953).Provincia = "UD"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4953).Codice = "D720"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4953).CAP = "33020"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4954).Comune = "FORNI IN VAL D'ASTICO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4954).Provincia = "VI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4954).Codice = "D721"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4954).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(4955).Comune = "FORNO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4955).Provincia = "NO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4955).Codice = "D722"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4955).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(4956).Comune = "FORNO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4956).Provincia = "TN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4956).Codice = "D723"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4956).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(4957).Comune = "FORNO ALPI GRAIE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4957).Provincia = "TO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4957).Codice = "D724"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4957).CAP = "10070"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4958).Comune = "FORNO CANAVESE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4958).Provincia = "TO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4958).Codice = "D725"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4958).CAP = "10084"

        ' FORNO DI CANALE uses code B574, far from the D7xx codes on either side. The code
        ' sequence is not monotonic across slots and cannot be searched by binary search on
        ' Codice.
        DF_CodiceFiscale_Funzioni.ElencoComuni(4959).Comune = "FORNO DI CANALE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4959).Provincia = "BL"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4959).Codice = "B574"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4959).CAP = ""

        ' FORNO DI RIVARA shares D725 and TO with FORNO CANAVESE two slots up. Likewise D724 is
        ' shared by FORNO ALPI GRAIE and FORNO GROSCAVALLO, both in TO.
        DF_CodiceFiscale_Funzioni.ElencoComuni(4960).Comune = "FORNO DI RIVARA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4960).Provincia = "TO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4960).Codice = "D725"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4960).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(4961).Comune = "FORNO DI ZOLDO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4961).Provincia = "BL"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4961).Codice = "D726"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4961).CAP = "32012"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4962).Comune = "FORNO GROSCAVALLO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4962).Provincia = "TO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4962).Codice = "D724"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4962).CAP = ""

        ' FORNOVO has two rows, BG with D727 and PR with D728. D727 then covers three BG name
        ' strings: FORNOVO, FORNOVO DI SAN GIOVANNI and FORNOVO SAN GIOVANNI. Only the last of
        ' these has a CAP.
        DF_CodiceFiscale_Funzioni.ElencoComuni(4963).Comune = "FORNOVO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4963).Provincia = "BG"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4963).Codice = "D727"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4963).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(4964).Comune = "FORNOVO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4964).Provincia = "PR"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4964).Codice = "D728"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4964).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(4965).Comune = "FORNOVO DI SAN GIOVANNI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4965).Provincia = "BG"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4965).Codice = "D727"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4965).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(4966).Comune = "FORNOVO DI TARO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4966).Provincia = "PR"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4966).Codice = "D728"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4966).CAP = "43045"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4967).Comune = "FORNOVO SAN GIOVANNI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4967).Provincia = "BG"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4967).Codice = "D727"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4967).CAP = "24040"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4968).Comune = "FOROTONDO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4968).Provincia = "AL"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4968).Codice = "D729"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4968).CAP = ""

        ' FORRU in CA uses C882, another code outside the surrounding D7xx run, and has no CAP.
        DF_CodiceFiscale_Funzioni.ElencoComuni(4969).Comune = "FORRU"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4969).Provincia = "CA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4969).Codice = "C882"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4969).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(4970).Comune = "FORTE DEI MARMI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4970).Provincia = "LU"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4970).Codice = "D730"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4970).CAP = "55042"

        ' FORTEZZA * FRANZENSFESTE is the third " * " name in this range, and all three are in BZ.
        DF_CodiceFiscale_Funzioni.ElencoComuni(4971).Comune = "FORTEZZA * FRANZENSFESTE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4971).Provincia = "BZ"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4971).Codice = "D731"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4971).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(4972).Comune = "FORTUNAGO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4972).Provincia = "PV"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4972).Codice = "D732"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4972).CAP = "27040"

        ' FORZA D'AGRO' contains two apostrophes, one inside the name and one at its end. A
        ' comparison has to reproduce both exactly to match this row.
        DF_CodiceFiscale_Funzioni.ElencoComuni(4973).Comune = "FORZA D'AGRO'"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4973).Provincia = "ME"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4973).Codice = "D733"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4973).CAP = "98030"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4974).Comune = "FOSCIANDORA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4974).Provincia = "LU"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4974).Codice = "D734"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4974).CAP = "55020"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4975).Comune = "FOSDINOVO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4975).Provincia = "MS"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4975).Codice = "D735"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4975).CAP = "54035"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4976).Comune = "FOSSA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4976).Provincia = "AQ"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4976).Codice = "D736"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4976).CAP = "67020"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4977).Comune = "FOSSA GUAZZONA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4977).Provincia = "CR"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4977).Codice = "D739"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4977).CAP = ""

        ' FOSSACECA appears under CB, CE and CH with three codes: D737, D683 and D738. Each code
        ' is also carried by a differently spelled name in the same province: FOSSALTO, FONTEGRECA
        ' and FOSSACESIA.
        DF_CodiceFiscale_Funzioni.ElencoComuni(4978).Comune = "FOSSACECA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4978).Provincia = "CB"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4978).Codice = "D737"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4978).CAP = ""

        ' D683 on this FOSSACECA/CE row is the same code as FONTEGRECA/CE further up. Two
        ' unrelated-looking names therefore resolve to one code. Because rows are sorted by name,
        ' the two D683 slots are not adjacent.
        DF_CodiceFiscale_Funzioni.ElencoComuni(4979).Comune = "FOSSACECA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4979).Provincia = "CE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4979).Codice = "D683"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4979).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(4980).Comune = "FOSSACECA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4980).Provincia = "CH"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4980).Codice = "D738"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4980).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(4981).Comune = "FOSSACESIA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4981).Provincia = "CH"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4981).Codice = "D738"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4981).CAP = "66022"

        ' FOSSALTA is written twice in VE, with D740 and D741. These codes reappear on FOSSALTA DI
        ' PIAVE and FOSSALTA DI PORTOGRUARO, so name plus province again needs the code to tell
        ' the rows apart.
        DF_CodiceFiscale_Funzioni.ElencoComuni(4982).Comune = "FOSSALTA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4982).Provincia = "VE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4982).Codice = "D740"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4982).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(4983).Comune = "FOSSALTA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4983).Provincia = "VE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4983).Codice = "D741"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4983).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(4984).Comune = "FOSSALTA DI PIAVE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4984).Provincia = "VE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4984).Codice = "D740"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4984).CAP = "30020"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4985).Comune = "FOSSALTA DI PORTOGRUARO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4985).Provincia = "VE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4985).Codice = "D741"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4985).CAP = "30025"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4986).Comune = "FOSSALTO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4986).Provincia = "CB"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4986).Codice = "D737"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4986).CAP = "86020"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4987).Comune = "FOSSANO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4987).Provincia = "CN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4987).Codice = "D742"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4987).CAP = "12045"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4988).Comune = "FOSSARMATO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4988).Provincia = "PV"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4988).Codice = "D743"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4988).CAP = "27010"

        ' Slot 4989 repeats slot 4988 exactly, CAP 27010 included. Lookups for FOSSARMATO in PV
        ' find two identical rows.
        DF_CodiceFiscale_Funzioni.ElencoComuni(4989).Comune = "FOSSARMATO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4989).Provincia = "PV"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4989).Codice = "D743"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4989).CAP = "27010"

        ' FOSSATO has two rows: CZ with D744 and PG with D745. Each code pairs with a longer name
        ' in the same province, FOSSATO SERRALTA and FOSSATO DI VICO, while FOSSATO CALABRO in RC
        ' has its own code, D746.
        DF_CodiceFiscale_Funzioni.ElencoComuni(4990).Comune = "FOSSATO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4990).Provincia = "CZ"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4990).Codice = "D744"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4990).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(4991).Comune = "FOSSATO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4991).Provincia = "PG"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4991).Codice = "D745"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4991).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(4992).Comune = "FOSSATO CALABRO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4992).Provincia = "RC"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4992).Codice = "D746"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4992).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(4993).Comune = "FOSSATO DI VICO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4993).Provincia = "PG"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4993).Codice = "D745"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4993).CAP = "06022"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4994).Comune = "FOSSATO SERRALTA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4994).Provincia = "CZ"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4994).Codice = "D744"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4994).CAP = "88050"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4995).Comune = "FOSSENO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4995).Provincia = "NO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4995).Codice = "D747"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4995).CAP = ""

        ' FOSSO' ends in an apostrophe, which sorts before letters and so keeps FOSSO' ahead of
        ' FOSSOMBRONE in this ascending run.
        DF_CodiceFiscale_Funzioni.ElencoComuni(4996).Comune = "FOSSO'"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4996).Provincia = "VE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4996).Codice = "D748"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4996).CAP = "30030"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4997).Comune = "FOSSOMBRONE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4997).Provincia = "PU"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4997).Codice = "D749"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4997).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(4998).Comune = "FOZA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4998).Provincia = "VI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4998).Codice = "D750"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4998).CAP = "36010"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4999).Comune = "FRABOSA SOPRANA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4999).Provincia = "CN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4999).Codice = "D751"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4999).CAP = "12082"

        DF_CodiceFiscale_Funzioni.ElencoComuni(5000).Comune = "FRABOSA SOTTANA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(5000).Provincia = "CN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(5000).Codice = "D752"
        DF_CodiceFiscale_Funzioni.ElencoComuni(5000).CAP = "12083"

        DF_CodiceFiscale_Funzioni.ElencoComuni(5001).Comune = "FRACCHIA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(5001).Provincia = "CR"
        DF_CodiceFiscale_Funzioni.ElencoComuni(5001).Codice = "D753"
        DF_CodiceFiscale_Funzioni.ElencoComuni(5001).CAP = ""

        ' FRACONALTO uses D559, below the D75x codes around it. Its CAP, 15060, is also carried by
        ' FRANCAVILLA BISIO in the same province, AL.
        DF_CodiceFiscale_Funzioni.ElencoComuni(5002).Comune = "FRACONALTO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(5002).Provincia = "AL"
        DF_CodiceFiscale_Funzioni.ElencoComuni(5002).Codice = "D559"
        DF_CodiceFiscale_Funzioni.ElencoComuni(5002).CAP = "15060"

        DF_CodiceFiscale_Funzioni.ElencoComuni(5003).Comune = "FRAGAGNANO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(5003).Provincia = "TA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(5003).Codice = "D754"
        DF_CodiceFiscale_Funzioni.ElencoComuni(5003).CAP = "74022"

        ' FRAGNETO L'ABATE and FRAGNETO MONFORTE, both in BN, share CAP 82020 with FOIANO DI VAL
        ' FORTORE. Three different codes therefore sit behind one postal code.
        DF_CodiceFiscale_Funzioni.ElencoComuni(5004).Comune = "FRAGNETO L'ABATE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(5004).Provincia = "BN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(5004).Codice = "D755"
        DF_CodiceFiscale_Funzioni.ElencoComuni(5004).CAP = "82020"

        DF_CodiceFiscale_Funzioni.ElencoComuni(5005).Comune = "FRAGNETO MONFORTE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(5005).Provincia = "BN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(5005).Codice = "D756"
        DF_CodiceFiscale_Funzioni.ElencoComuni(5005).CAP = "82020"

        DF_CodiceFiscale_Funzioni.ElencoComuni(5006).Comune = "FRAINE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(5006).Provincia = "CH"
        DF_CodiceFiscale_Funzioni.ElencoComuni(5006).Codice = "D757"
        DF_CodiceFiscale_Funzioni.ElencoComuni(5006).CAP = "66050"

        DF_CodiceFiscale_Funzioni.ElencoComuni(5007).Comune = "FRAMURA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(5007).Provincia = "SP"
        DF_CodiceFiscale_Funzioni.ElencoComuni(5007).Codice = "D758"
        DF_CodiceFiscale_Funzioni.ElencoComuni(5007).CAP = "19014"

        ' FRANCAVILLA fills eight consecutive slots, 5008 to 5015, in provinces AL, AP, BR, CZ,
        ' CH, CS, ME and PZ with codes D759 to D766. None of these eight rows has a CAP, so a
        ' name-only lookup returns eight candidates.
        DF_CodiceFiscale_Funzioni.ElencoComuni(5008).Comune = "FRANCAVILLA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(5008).Provincia = "AL"
        DF_CodiceFiscale_Funzioni.ElencoComuni(5008).Codice = "D759"
        DF_CodiceFiscale_Funzioni.ElencoComuni(5008).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(5009).Comune = "FRANCAVILLA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(5009).Provincia = "AP"
        DF_CodiceFiscale_Funzioni.ElencoComuni(5009).Codice = "D760"
        DF_CodiceFiscale_Funzioni.ElencoComuni(5009).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(5010).Comune = "FRANCAVILLA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(5010).Provincia = "BR"
        DF_CodiceFiscale_Funzioni.ElencoComuni(5010).Codice = "D761"
        DF_CodiceFiscale_Funzioni.ElencoComuni(5010).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(5011).Comune = "FRANCAVILLA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(5011).Provincia = "CZ"
        DF_CodiceFiscale_Funzioni.ElencoComuni(5011).Codice = "D762"
        DF_CodiceFiscale_Funzioni.ElencoComuni(5011).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(5012).Comune = "FRANCAVILLA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(5012).Provincia = "CH"
        DF_CodiceFiscale_Funzioni.ElencoComuni(5012).Codice = "D763"
        DF_CodiceFiscale_Funzioni.ElencoComuni(5012).CAP = ""

        ' FRANCAVILLA in CS with D764 is the one FRANCAVILLA code in this range that no longer
        ' name reuses.
        DF_CodiceFiscale_Funzioni.ElencoComuni(5013).Comune = "FRANCAVILLA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(5013).Provincia = "CS"
        DF_CodiceFiscale_Funzioni.ElencoComuni(5013).Codice = "D764"
        DF_CodiceFiscale_Funzioni.ElencoComuni(5013).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(5014).Comune = "FRANCAVILLA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(5014).Provincia = "ME"
        DF_CodiceFiscale_Funzioni.ElencoComuni(5014).Codice = "D765"
        DF_CodiceFiscale_Funzioni.ElencoComuni(5014).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(5015).Comune = "FRANCAVILLA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(5015).Provincia = "PZ"
        DF_CodiceFiscale_Funzioni.ElencoComuni(5015).Codice = "D766"
        DF_CodiceFiscale_Funzioni.ElencoComuni(5015).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(5016).Comune = "FRANCAVILLA AL MARE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(5016).Provincia = "CH"
        DF_CodiceFiscale_Funzioni.ElencoComuni(5016).Codice = "D763"
        DF_CodiceFiscale_Funzioni.ElencoComuni(5016).CAP = "66023"

        ' D762 is carried by three rows: FRANCAVILLA/CZ, FRANCAVILLA ANGITOLA/CZ here, and
        ' FRANCAVILLA ANGITOLA/VV next. Only the VV row has a CAP (89815).
        DF_CodiceFiscale_Funzioni.ElencoComuni(5017).Comune = "FRANCAVILLA ANGITOLA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(5017).Provincia = "CZ"
        DF_CodiceFiscale_Funzioni.ElencoComuni(5017).Codice = "D762"
        DF_CodiceFiscale_Funzioni.ElencoComuni(5017).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(5018).Comune = "FRANCAVILLA ANGITOLA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(5018).Provincia = "VV"
        DF_CodiceFiscale_Funzioni.ElencoComuni(5018).Codice = "D762"
        DF_CodiceFiscale_Funzioni.ElencoComuni(5018).CAP = "89815"

        DF_CodiceFiscale_Funzioni.ElencoComuni(5019).Comune = "FRANCAVILLA BISIO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(5019).Provincia = "AL"
        DF_CodiceFiscale_Funzioni.ElencoComuni(5019).Codice = "D759"
        DF_CodiceFiscale_Funzioni.ElencoComuni(5019).CAP = "15060"

        DF_CodiceFiscale_Funzioni.ElencoComuni(5020).Comune = "FRANCAVILLA D'ETE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(5020).Provincia = "AP"
        DF_CodiceFiscale_Funzioni.ElencoComuni(5020).Codice = "D760"
        DF_CodiceFiscale_Funzioni.ElencoComuni(5020).CAP = "63010"

        DF_CodiceFiscale_Funzioni.ElencoComuni(5021).Comune = "FRANCAVILLA DI SICILIA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(5021).Provincia = "ME"
        DF_CodiceFiscale_Funzioni.ElencoComuni(5021).Codice = "D765"
        DF_CodiceFiscale_Funzioni.ElencoComuni(5021).CAP = "98034"

        ' FRANCAVILLA FONTANA in BR reuses D761 from the plain FRANCAVILLA/BR row and carries CAP
        ' 72021.
        DF_CodiceFiscale_Funzioni.ElencoComuni(5022).Comune = "FRANCAVILLA FONTANA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(5022).Provincia = "BR"
        DF_CodiceFiscale_Funzioni.ElencoComuni(5022).Codice = "D761"
        DF_CodiceFiscale_Funzioni.ElencoComuni(5022).CAP = "72021"

        ' Index 5023 is the last slot written here. It pairs with FRANCAVILLA/PZ on D766 and has
        ' no CAP. For the routine to finish, ElencoComuni must reach at least this index.
        DF_CodiceFiscale_Funzioni.ElencoComuni(5023).Comune = "FRANCAVILLA IN SINNI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(5023).Provincia = "PZ"
        DF_CodiceFiscale_Funzioni.ElencoComuni(5023).Codice = "D766"
        DF_CodiceFiscale_Funzioni.ElencoComuni(5023).CAP = ""

    End Sub

End Module
