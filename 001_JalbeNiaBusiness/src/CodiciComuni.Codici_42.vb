' Fills a fixed, contiguous block of the shared ElencoComuni table with place records, one record
' per index from 8441 to 8641. Each record gets four string fields: a name (Comune), a province or
' area tag (Provincia), a short code (Codice) and a postal code (CAP), always written in that
' order. The method only assigns values; it reads nothing, computes nothing and returns nothing,
' so the table is usable for these indices only after it has run. The same name, the same code and
' the same CAP can each appear on several rows, so any lookup over this block must expect more
' than one match for any single field.
Partial Friend Module CodiciComuni

    ''' <summary>
    ''' Writes 201 records, indices 8441 through 8641 inclusive (8641 - 8441 + 1 = 201), so
    ''' ElencoComuni must already have an upper bound of at least 8641 or the first out-of-range
    ''' write throws IndexOutOfRangeException and leaves the block partly filled. If the element
    ''' type is a class rather than a structure, each element must already be instantiated, because
    ''' every line dereferences ElencoComuni(i) directly. Calling it again simply rewrites the same
    ''' values, so repeated calls leave the same end state.
    ''' </summary>
    Private Sub Codici_42()


        ' Codice G270 is set on three consecutive rows, 8441 to 8443, each with a different name,
        ' so a lookup by code alone returns three records, not one; code is not a unique key in
        ' this table.
        ElencoComuni(8441).Comune = "PALAZZUOLO"
        ElencoComuni(8441).Provincia = "FI"
        ElencoComuni(8441).Codice = "G270"
        ' CAP is assigned an empty string on many rows rather than being left unassigned, so every
        ' row in this block ends with a non-Nothing CAP string, and callers that show or compare
        ' CAP must handle the empty value.
        ElencoComuni(8441).CAP = ""

        ElencoComuni(8442).Comune = "PALAZZUOLO DI ROMAGNA"
        ElencoComuni(8442).Provincia = "FI"
        ElencoComuni(8442).Codice = "G270"
        ElencoComuni(8442).CAP = ""

        ' Of the three G270 rows only this one carries a non-empty CAP, 50035; a caller that looks
        ' up G270 and takes the first match gets row 8441 and an empty CAP, while one that picks
        ' the first match with a non-empty CAP gets row 8443.
        ElencoComuni(8443).Comune = "PALAZZUOLO SUL SENIO"
        ElencoComuni(8443).Provincia = "FI"
        ElencoComuni(8443).Codice = "G270"
        ElencoComuni(8443).CAP = "50035"

        ElencoComuni(8444).Comune = "PALENA"
        ElencoComuni(8444).Provincia = "CH"
        ElencoComuni(8444).Codice = "G271"
        ElencoComuni(8444).CAP = "66017"

        ElencoComuni(8445).Comune = "PALERMITI"
        ElencoComuni(8445).Provincia = "CZ"
        ElencoComuni(8445).Codice = "G272"
        ElencoComuni(8445).CAP = "88050"

        ' Provincia here is PA; the same two-letter value appears again at 8490 alongside a
        ' different kind of entry, so filtering by Provincia = "PA" returns PALERMO, PANAMA ZONA
        ' DEL CANALE and PARTINICO among others, not just one group.
        ElencoComuni(8446).Comune = "PALERMO"
        ElencoComuni(8446).Provincia = "PA"
        ElencoComuni(8446).Codice = "G273"
        ElencoComuni(8446).CAP = "90100"

        ElencoComuni(8447).Comune = "PALESTRINA"
        ElencoComuni(8447).Provincia = "RM"
        ElencoComuni(8447).Codice = "G274"
        ' CAP is stored as a string so the leading zeros survive: "00036" stays five characters,
        ' while converting it with CInt or Integer.Parse yields 36 and loses the fixed width, so
        ' comparisons and output should treat CAP as text.
        ElencoComuni(8447).CAP = "00036"

        ElencoComuni(8448).Comune = "PALESTRO"
        ElencoComuni(8448).Provincia = "PV"
        ElencoComuni(8448).Codice = "G275"
        ElencoComuni(8448).CAP = "27030"

        ElencoComuni(8449).Comune = "PALIANO"
        ElencoComuni(8449).Provincia = "FR"
        ElencoComuni(8449).Codice = "G276"
        ElencoComuni(8449).CAP = "03018"

        ElencoComuni(8450).Comune = "PALIZZI"
        ElencoComuni(8450).Provincia = "RC"
        ElencoComuni(8450).Codice = "G277"
        ElencoComuni(8450).CAP = "89030"

        ' PALLAGORIO appears at 8451 with province CZ and at 8452 with KR, sharing code G278; the
        ' name alone is not unique, but name plus Provincia separates these two rows.
        ElencoComuni(8451).Comune = "PALLAGORIO"
        ElencoComuni(8451).Provincia = "CZ"
        ElencoComuni(8451).Codice = "G278"
        ElencoComuni(8451).CAP = ""

        ' Only the second PALLAGORIO row has a CAP, 88818, so a name-only search that keeps the
        ' first hit returns the CZ row with an empty CAP.
        ElencoComuni(8452).Comune = "PALLAGORIO"
        ElencoComuni(8452).Provincia = "KR"
        ElencoComuni(8452).Codice = "G278"
        ElencoComuni(8452).CAP = "88818"

        ElencoComuni(8453).Comune = "PALLANZA"
        ElencoComuni(8453).Provincia = "NO"
        ElencoComuni(8453).Codice = "G279"
        ElencoComuni(8453).CAP = ""

        ElencoComuni(8454).Comune = "PALLANZENO"
        ElencoComuni(8454).Provincia = "NO"
        ElencoComuni(8454).Codice = "G280"
        ElencoComuni(8454).CAP = ""

        ElencoComuni(8455).Comune = "PALLANZENO"
        ElencoComuni(8455).Provincia = "VB"
        ElencoComuni(8455).Codice = "G280"
        ElencoComuni(8455).CAP = "28884"

        ElencoComuni(8456).Comune = "PALLARE"
        ElencoComuni(8456).Provincia = "SV"
        ElencoComuni(8456).Codice = "G281"
        ElencoComuni(8456).CAP = "17043"

        ' Two rows named PALMA carry different codes, G282 under AG and G283 under CE; G282
        ' reappears at 8460 with PALMA DI MONTECHIARO, also AG, so the same code can link rows
        ' whose names differ.
        ElencoComuni(8457).Comune = "PALMA"
        ElencoComuni(8457).Provincia = "AG"
        ElencoComuni(8457).Codice = "G282"
        ElencoComuni(8457).CAP = ""

        ElencoComuni(8458).Comune = "PALMA"
        ElencoComuni(8458).Provincia = "CE"
        ElencoComuni(8458).Codice = "G283"
        ElencoComuni(8458).CAP = ""

        ' PALMA CAMPANIA shares code G283 with the PALMA row at 8458 but has Provincia NA instead
        ' of CE, so rows that share a code do not always share a province.
        ElencoComuni(8459).Comune = "PALMA CAMPANIA"
        ElencoComuni(8459).Provincia = "NA"
        ElencoComuni(8459).Codice = "G283"
        ElencoComuni(8459).CAP = "80036"

        ElencoComuni(8460).Comune = "PALMA DI MONTECHIARO"
        ElencoComuni(8460).Provincia = "AG"
        ElencoComuni(8460).Codice = "G282"
        ElencoComuni(8460).CAP = "92020"

        ElencoComuni(8461).Comune = "PALMANOVA"
        ElencoComuni(8461).Provincia = "UD"
        ElencoComuni(8461).Codice = "G284"
        ElencoComuni(8461).CAP = "33057"

        ElencoComuni(8462).Comune = "PALMARIGGI"
        ElencoComuni(8462).Provincia = "LE"
        ElencoComuni(8462).Codice = "G285"
        ElencoComuni(8462).CAP = "73020"

        ' Both PALMAS rows have Provincia CA yet different codes, G286 and G287, so even name plus
        ' province is not unique here; only the code tells 8463 from 8464.
        ElencoComuni(8463).Comune = "PALMAS"
        ElencoComuni(8463).Provincia = "CA"
        ElencoComuni(8463).Codice = "G286"
        ElencoComuni(8463).CAP = ""

        ElencoComuni(8464).Comune = "PALMAS"
        ElencoComuni(8464).Provincia = "CA"
        ElencoComuni(8464).Codice = "G287"
        ElencoComuni(8464).CAP = ""

        ' G286 is carried by three rows, 8463, 8465 and 8466, across two names and two provinces
        ' (CA, OR); G287 likewise links 8464 with PALMAS SUERGIU at 8467, which is not adjacent to
        ' it.
        ElencoComuni(8465).Comune = "PALMAS ARBOREA"
        ElencoComuni(8465).Provincia = "CA"
        ElencoComuni(8465).Codice = "G286"
        ElencoComuni(8465).CAP = ""

        ElencoComuni(8466).Comune = "PALMAS ARBOREA"
        ElencoComuni(8466).Provincia = "OR"
        ElencoComuni(8466).Codice = "G286"
        ElencoComuni(8466).CAP = "09090"

        ElencoComuni(8467).Comune = "PALMAS SUERGIU"
        ElencoComuni(8467).Provincia = "CA"
        ElencoComuni(8467).Codice = "G287"
        ElencoComuni(8467).CAP = ""

        ElencoComuni(8468).Comune = "PALMI"
        ElencoComuni(8468).Provincia = "RC"
        ElencoComuni(8468).Codice = "G288"
        ElencoComuni(8468).CAP = "89015"

        ElencoComuni(8469).Comune = "PALMIANO"
        ElencoComuni(8469).Provincia = "AP"
        ElencoComuni(8469).Codice = "G289"
        ElencoComuni(8469).CAP = "63049"

        ' The code G081 sits between G289 and G290 in index order, so codes do not rise with the
        ' index; the rows follow the name, and a search by code has to scan rather than assume
        ' code order.
        ElencoComuni(8470).Comune = "PALMIRA"
        ElencoComuni(8470).Provincia = "PZ"
        ElencoComuni(8470).Codice = "G081"
        ElencoComuni(8470).CAP = ""

        ElencoComuni(8471).Comune = "PALMOLI"
        ElencoComuni(8471).Provincia = "CH"
        ElencoComuni(8471).Codice = "G290"
        ElencoComuni(8471).CAP = "66050"

        ' PALO under BA (G291) and PALO under SA (G292) are two rows with the same name and
        ' different province and code; G291 is shared with PALO DEL COLLE at 8474 and G292 with
        ' PALOMONTE at 8478.
        ElencoComuni(8472).Comune = "PALO"
        ElencoComuni(8472).Provincia = "BA"
        ElencoComuni(8472).Codice = "G291"
        ElencoComuni(8472).CAP = ""

        ElencoComuni(8473).Comune = "PALO"
        ElencoComuni(8473).Provincia = "SA"
        ElencoComuni(8473).Codice = "G292"
        ElencoComuni(8473).CAP = ""

        ElencoComuni(8474).Comune = "PALO DEL COLLE"
        ElencoComuni(8474).Provincia = "BA"
        ElencoComuni(8474).Codice = "G291"
        ElencoComuni(8474).CAP = "70027"

        ElencoComuni(8475).Comune = "PALOMBARA"
        ElencoComuni(8475).Provincia = "RM"
        ElencoComuni(8475).Codice = "G293"
        ElencoComuni(8475).CAP = ""

        ElencoComuni(8476).Comune = "PALOMBARA SABINA"
        ElencoComuni(8476).Provincia = "RM"
        ElencoComuni(8476).Codice = "G293"
        ElencoComuni(8476).CAP = "00018"

        ElencoComuni(8477).Comune = "PALOMBARO"
        ElencoComuni(8477).Provincia = "CH"
        ElencoComuni(8477).Codice = "G294"
        ElencoComuni(8477).CAP = "66010"

        ElencoComuni(8478).Comune = "PALOMONTE"
        ElencoComuni(8478).Provincia = "SA"
        ElencoComuni(8478).Codice = "G292"
        ElencoComuni(8478).CAP = "84020"

        ElencoComuni(8479).Comune = "PALOSCO"
        ElencoComuni(8479).Provincia = "BG"
        ElencoComuni(8479).Codice = "G295"
        ElencoComuni(8479).CAP = "24050"

        ' The apostrophe inside the double-quoted literal is part of the string, not a Visual
        ' Basic comment marker, so the stored name is the five characters PALU'; a search for PALU
        ' without the apostrophe does not match by equality.
        ElencoComuni(8480).Comune = "PALU'"
        ElencoComuni(8480).Provincia = "TN"
        ElencoComuni(8480).Codice = "G296"
        ElencoComuni(8480).CAP = ""

        ' This second PALU' row has a different province (VR) and code (G297) from the first, and
        ' only this one has a CAP, 37050.
        ElencoComuni(8481).Comune = "PALU'"
        ElencoComuni(8481).Provincia = "VR"
        ElencoComuni(8481).Codice = "G297"
        ElencoComuni(8481).CAP = "37050"

        ElencoComuni(8482).Comune = "PALU' DEL FERSINA"
        ElencoComuni(8482).Provincia = "TN"
        ElencoComuni(8482).Codice = "G296"
        ElencoComuni(8482).CAP = "38050"

        ElencoComuni(8483).Comune = "PALUDI"
        ElencoComuni(8483).Provincia = "CS"
        ElencoComuni(8483).Codice = "G298"
        ElencoComuni(8483).CAP = "87060"

        ' The name holds two forms separated by " * "; an exact comparison must supply the whole
        ' string, so a search for PALUS or PLAUS alone needs a substring or split step to find
        ' this row. PARCINES * PARTSCHINS at 8521 follows the same pattern.
        ElencoComuni(8484).Comune = "PALUS * PLAUS"
        ElencoComuni(8484).Provincia = "BZ"
        ElencoComuni(8484).Codice = "G299"
        ElencoComuni(8484).CAP = ""

        ElencoComuni(8485).Comune = "PALUZZA"
        ElencoComuni(8485).Provincia = "UD"
        ElencoComuni(8485).Codice = "G300"
        ElencoComuni(8485).CAP = "33026"

        ElencoComuni(8486).Comune = "PALVARETO"
        ElencoComuni(8486).Provincia = "CR"
        ElencoComuni(8486).Codice = "G301"
        ElencoComuni(8486).CAP = ""

        ElencoComuni(8487).Comune = "PALVARETO"
        ElencoComuni(8487).Provincia = "CR"
        ElencoComuni(8487).Codice = "G301"
        ElencoComuni(8487).CAP = ""

        ElencoComuni(8488).Comune = "PAMPARATO"
        ElencoComuni(8488).Provincia = "CN"
        ElencoComuni(8488).Codice = "G302"
        ElencoComuni(8488).CAP = "12087"

        ' Provincia "*" is used here with a Z-prefixed code, Z516; other Z-prefixed rows in this
        ' block carry multi-letter tags such as USA, AUS or RCH instead, so a check for "*" alone
        ' does not select every Z-coded row.
        ElencoComuni(8489).Comune = "PANAMA'"
        ElencoComuni(8489).Provincia = "*"
        ElencoComuni(8489).Codice = "Z516"
        ElencoComuni(8489).CAP = ""

        ' Code Z517 appears on two rows with the same name, one tagged PA and one tagged USA, so
        ' filtering by Provincia = "PA" also picks up this row next to PALERMO and PARTINICO.
        ElencoComuni(8490).Comune = "PANAMA ZONA DEL CANALE"
        ElencoComuni(8490).Provincia = "PA"
        ElencoComuni(8490).Codice = "Z517"
        ElencoComuni(8490).CAP = ""

        ElencoComuni(8491).Comune = "PANAMA ZONA DEL CANALE"
        ElencoComuni(8491).Provincia = "USA"
        ElencoComuni(8491).Codice = "Z517"
        ElencoComuni(8491).CAP = ""

        ' PANCALIERI starts a run of rows where each name has one province, one code and one CAP,
        ' the simplest case for lookups by any of the four fields.
        ElencoComuni(8492).Comune = "PANCALIERI"
        ElencoComuni(8492).Provincia = "TO"
        ElencoComuni(8492).Codice = "G303"
        ElencoComuni(8492).CAP = "10060"

        ElencoComuni(8493).Comune = "PANCARANA"
        ElencoComuni(8493).Provincia = "PV"
        ElencoComuni(8493).Codice = "G304"
        ElencoComuni(8493).CAP = "27050"

        ElencoComuni(8494).Comune = "PANCHIA'"
        ElencoComuni(8494).Provincia = "TN"
        ElencoComuni(8494).Codice = "G305"
        ElencoComuni(8494).CAP = "38030"

        ElencoComuni(8495).Comune = "PANDINO"
        ElencoComuni(8495).Provincia = "CR"
        ElencoComuni(8495).Codice = "G306"
        ElencoComuni(8495).CAP = "26025"

        ElencoComuni(8496).Comune = "PANETTIERI"
        ElencoComuni(8496).Provincia = "CS"
        ElencoComuni(8496).Codice = "G307"
        ElencoComuni(8496).CAP = "87050"

        ElencoComuni(8497).Comune = "PANICALE"
        ElencoComuni(8497).Provincia = "PG"
        ElencoComuni(8497).Codice = "G308"
        ElencoComuni(8497).CAP = "06064"

        ElencoComuni(8498).Comune = "PANICOCOLI"
        ElencoComuni(8498).Provincia = "NA"
        ElencoComuni(8498).Codice = "G309"
        ElencoComuni(8498).CAP = ""

        ' The province tag GO on this row appears nowhere else in the block; province tags are
        ' free strings, not members of a fixed list checked by this method.
        ElencoComuni(8499).Comune = "PANIQUA"
        ElencoComuni(8499).Provincia = "GO"
        ElencoComuni(8499).Codice = "G310"
        ElencoComuni(8499).CAP = ""

        ElencoComuni(8500).Comune = "PANNARANO"
        ElencoComuni(8500).Provincia = "BN"
        ElencoComuni(8500).Codice = "G311"
        ElencoComuni(8500).CAP = "82017"

        ElencoComuni(8501).Comune = "PANNI"
        ElencoComuni(8501).Provincia = "FG"
        ElencoComuni(8501).Codice = "G312"
        ElencoComuni(8501).CAP = "71020"

        ElencoComuni(8502).Comune = "PANNONE"
        ElencoComuni(8502).Provincia = "TN"
        ElencoComuni(8502).Codice = "G313"
        ElencoComuni(8502).CAP = ""

        ElencoComuni(8503).Comune = "PANNONE"
        ElencoComuni(8503).Provincia = "TN"
        ElencoComuni(8503).Codice = "G313"
        ElencoComuni(8503).CAP = ""

        ElencoComuni(8504).Comune = "PANTASINA"
        ElencoComuni(8504).Provincia = "IM"
        ElencoComuni(8504).Codice = "G314"
        ElencoComuni(8504).CAP = ""

        ElencoComuni(8505).Comune = "PANTELLERIA"
        ElencoComuni(8505).Provincia = "TP"
        ElencoComuni(8505).Codice = "G315"
        ElencoComuni(8505).CAP = "91017"

        ElencoComuni(8506).Comune = "PANTIGLIATE"
        ElencoComuni(8506).Provincia = "MI"
        ElencoComuni(8506).Codice = "G316"
        ElencoComuni(8506).CAP = "20090"

        ElencoComuni(8507).Comune = "PAOLA"
        ElencoComuni(8507).Provincia = "CS"
        ElencoComuni(8507).Codice = "G317"
        ElencoComuni(8507).CAP = "87027"

        ElencoComuni(8508).Comune = "PAOLISI"
        ElencoComuni(8508).Provincia = "BN"
        ElencoComuni(8508).Codice = "G318"
        ElencoComuni(8508).CAP = "82011"

        ElencoComuni(8509).Comune = "PAPARELLA SAN MARCO"
        ElencoComuni(8509).Provincia = "TP"
        ElencoComuni(8509).Codice = "G319"
        ElencoComuni(8509).CAP = ""

        ElencoComuni(8510).Comune = "PAPASIDERO"
        ElencoComuni(8510).Provincia = "CS"
        ElencoComuni(8510).Codice = "G320"
        ElencoComuni(8510).CAP = "87020"

        ElencoComuni(8511).Comune = "PAPIAGO"
        ElencoComuni(8511).Provincia = "PV"
        ElencoComuni(8511).Codice = "G321"
        ElencoComuni(8511).CAP = ""

        ElencoComuni(8512).Comune = "PAPIGNO"
        ElencoComuni(8512).Provincia = "TR"
        ElencoComuni(8512).Codice = "G322"
        ElencoComuni(8512).CAP = "05037"

        ElencoComuni(8513).Comune = "PAPOZZE"
        ElencoComuni(8513).Provincia = "RO"
        ElencoComuni(8513).Codice = "G323"
        ElencoComuni(8513).CAP = "45010"

        ' Another "*" row with a Z code, Z730; PAPUASIA at 8515 then uses the three-letter tag
        ' AUS, so code that assumes Provincia is always exactly two characters will mishandle both
        ' kinds of rows.
        ElencoComuni(8514).Comune = "PAPUA NUOVA GUINEA"
        ElencoComuni(8514).Provincia = "*"
        ElencoComuni(8514).Codice = "Z730"
        ElencoComuni(8514).CAP = ""

        ElencoComuni(8515).Comune = "PAPUASIA"
        ElencoComuni(8515).Provincia = "AUS"
        ElencoComuni(8515).Codice = "Z720"
        ElencoComuni(8515).CAP = ""

        ElencoComuni(8516).Comune = "PARABIAGO"
        ElencoComuni(8516).Provincia = "MI"
        ElencoComuni(8516).Codice = "G324"
        ElencoComuni(8516).CAP = "20015"

        ElencoComuni(8517).Comune = "PARABITA"
        ElencoComuni(8517).Provincia = "LE"
        ElencoComuni(8517).Codice = "G325"
        ElencoComuni(8517).CAP = "73052"

        ElencoComuni(8518).Comune = "PARACORIO"
        ElencoComuni(8518).Provincia = "RC"
        ElencoComuni(8518).Codice = "G326"
        ElencoComuni(8518).CAP = ""

        ElencoComuni(8519).Comune = "PARAGUAY"
        ElencoComuni(8519).Provincia = "*"
        ElencoComuni(8519).Codice = "Z610"
        ElencoComuni(8519).CAP = ""

        ElencoComuni(8520).Comune = "PARATICO"
        ElencoComuni(8520).Provincia = "BS"
        ElencoComuni(8520).Codice = "G327"
        ElencoComuni(8520).CAP = "25030"

        ElencoComuni(8521).Comune = "PARCINES * PARTSCHINS"
        ElencoComuni(8521).Provincia = "BZ"
        ElencoComuni(8521).Codice = "G328"
        ElencoComuni(8521).CAP = ""

        ' The code A239 starts with a different letter from its G-coded neighbours, confirming
        ' that code prefixes do not follow alphabetical position in the name.
        ElencoComuni(8522).Comune = "PARCO"
        ElencoComuni(8522).Provincia = "PA"
        ElencoComuni(8522).Codice = "A239"
        ElencoComuni(8522).CAP = ""

        ElencoComuni(8523).Comune = "PARE'"
        ElencoComuni(8523).Provincia = "CO"
        ElencoComuni(8523).Codice = "G329"
        ElencoComuni(8523).CAP = "22020"

        ElencoComuni(8524).Comune = "PARELLA"
        ElencoComuni(8524).Provincia = "TO"
        ElencoComuni(8524).Codice = "G330"
        ElencoComuni(8524).CAP = "10010"

        ElencoComuni(8525).Comune = "PARENTI"
        ElencoComuni(8525).Provincia = "CS"
        ElencoComuni(8525).Codice = "G331"
        ElencoComuni(8525).CAP = "87040"

        ' PARENZO has the province tag PL, which does not appear on any other row in this block.
        ElencoComuni(8526).Comune = "PARENZO"
        ElencoComuni(8526).Provincia = "PL"
        ElencoComuni(8526).Codice = "G332"
        ElencoComuni(8526).CAP = ""

        ElencoComuni(8527).Comune = "PARETE"
        ElencoComuni(8527).Provincia = "CE"
        ElencoComuni(8527).Codice = "G333"
        ElencoComuni(8527).CAP = "81030"

        ElencoComuni(8528).Comune = "PARETO"
        ElencoComuni(8528).Provincia = "AL"
        ElencoComuni(8528).Codice = "G334"
        ElencoComuni(8528).CAP = "15010"

        ElencoComuni(8529).Comune = "PARGHELIA"
        ElencoComuni(8529).Provincia = "CZ"
        ElencoComuni(8529).Codice = "G335"
        ElencoComuni(8529).CAP = ""

        ElencoComuni(8530).Comune = "PARGHELIA"
        ElencoComuni(8530).Provincia = "VV"
        ElencoComuni(8530).Codice = "G335"
        ElencoComuni(8530).CAP = "89861"

        ' PARI carries code C782 with CAP 58040; the code's letter again differs from its
        ' neighbours, so no row's code can be inferred from its position.
        ElencoComuni(8531).Comune = "PARI"
        ElencoComuni(8531).Provincia = "GR"
        ElencoComuni(8531).Codice = "C782"
        ElencoComuni(8531).CAP = "58040"

        ElencoComuni(8532).Comune = "PARLASCO"
        ElencoComuni(8532).Provincia = "CO"
        ElencoComuni(8532).Codice = "G336"
        ElencoComuni(8532).CAP = ""

        ElencoComuni(8533).Comune = "PARLASCO"
        ElencoComuni(8533).Provincia = "LC"
        ElencoComuni(8533).Codice = "G336"
        ElencoComuni(8533).CAP = "23837"

        ElencoComuni(8534).Comune = "PARMA"
        ElencoComuni(8534).Provincia = "PR"
        ElencoComuni(8534).Codice = "G337"
        ElencoComuni(8534).CAP = "43100"

        ElencoComuni(8535).Comune = "PARODI"
        ElencoComuni(8535).Provincia = "AL"
        ElencoComuni(8535).Codice = "G338"
        ElencoComuni(8535).CAP = ""

        ElencoComuni(8536).Comune = "PARODI LIGURE"
        ElencoComuni(8536).Provincia = "AL"
        ElencoComuni(8536).Codice = "G338"
        ElencoComuni(8536).CAP = "15060"

        ElencoComuni(8537).Comune = "PAROLDO"
        ElencoComuni(8537).Provincia = "CN"
        ElencoComuni(8537).Codice = "G339"
        ElencoComuni(8537).CAP = "12070"

        ElencoComuni(8538).Comune = "PAROLISE"
        ElencoComuni(8538).Provincia = "AV"
        ElencoComuni(8538).Codice = "G340"
        ElencoComuni(8538).CAP = "83050"

        ' Three names starting with PARONA share code G341 and province VR (8539, 8541, 8542),
        ' while PARONA at 8540 has PV and G342, sitting between them; rows with one code are not
        ' always contiguous.
        ElencoComuni(8539).Comune = "PARONA"
        ElencoComuni(8539).Provincia = "VR"
        ElencoComuni(8539).Codice = "G341"
        ElencoComuni(8539).CAP = ""

        ElencoComuni(8540).Comune = "PARONA"
        ElencoComuni(8540).Provincia = "PV"
        ElencoComuni(8540).Codice = "G342"
        ElencoComuni(8540).CAP = "27020"

        ElencoComuni(8541).Comune = "PARONA ALL'ADIGE"
        ElencoComuni(8541).Provincia = "VR"
        ElencoComuni(8541).Codice = "G341"
        ElencoComuni(8541).CAP = ""

        ' Among the three G341 rows only PARONA DI VALPOLICELLA has a CAP, 37025, so the CAP for a
        ' code depends on which matching row is picked.
        ElencoComuni(8542).Comune = "PARONA DI VALPOLICELLA"
        ElencoComuni(8542).Provincia = "VR"
        ElencoComuni(8542).Codice = "G341"
        ElencoComuni(8542).CAP = "37025"

        ElencoComuni(8543).Comune = "PARONE"
        ElencoComuni(8543).Provincia = "VC"
        ElencoComuni(8543).Codice = "G343"
        ElencoComuni(8543).CAP = ""

        ElencoComuni(8544).Comune = "PARRANO"
        ElencoComuni(8544).Provincia = "TR"
        ElencoComuni(8544).Codice = "G344"
        ElencoComuni(8544).CAP = "05010"

        ElencoComuni(8545).Comune = "PARRAVICINO"
        ElencoComuni(8545).Provincia = "CO"
        ElencoComuni(8545).Codice = "G345"
        ElencoComuni(8545).CAP = ""

        ElencoComuni(8546).Comune = "PARRE"
        ElencoComuni(8546).Provincia = "BG"
        ElencoComuni(8546).Codice = "G346"
        ElencoComuni(8546).CAP = ""

        ElencoComuni(8547).Comune = "PARTANNA"
        ElencoComuni(8547).Provincia = "TP"
        ElencoComuni(8547).Codice = "G347"
        ElencoComuni(8547).CAP = "91028"

        ElencoComuni(8548).Comune = "PARTINICO"
        ElencoComuni(8548).Provincia = "PA"
        ElencoComuni(8548).Codice = "G348"
        ElencoComuni(8548).CAP = "90047"

        ElencoComuni(8549).Comune = "PARUZZARO"
        ElencoComuni(8549).Provincia = "NO"
        ElencoComuni(8549).Codice = "G349"
        ElencoComuni(8549).CAP = "28040"

        ElencoComuni(8550).Comune = "PARZANICA"
        ElencoComuni(8550).Provincia = "BG"
        ElencoComuni(8550).Codice = "G350"
        ElencoComuni(8550).CAP = "24060"

        ElencoComuni(8551).Comune = "PASCELUPO"
        ElencoComuni(8551).Provincia = "PG"
        ElencoComuni(8551).Codice = "G351"
        ElencoComuni(8551).CAP = "06020"

        ElencoComuni(8552).Comune = "PASIAN DI PRATO"
        ElencoComuni(8552).Provincia = "UD"
        ElencoComuni(8552).Codice = "G352"
        ElencoComuni(8552).CAP = "33037"

        ' PASIAN SCHIAVONESCO uses code A700 and no CAP, unlike the G-coded PASIAN DI PRATO just
        ' above it with CAP 33037.
        ElencoComuni(8553).Comune = "PASIAN SCHIAVONESCO"
        ElencoComuni(8553).Provincia = "UD"
        ElencoComuni(8553).Codice = "A700"
        ElencoComuni(8553).CAP = ""

        ElencoComuni(8554).Comune = "PASIANO DI PORDENONE"
        ElencoComuni(8554).Provincia = "PN"
        ElencoComuni(8554).Codice = "G353"
        ElencoComuni(8554).CAP = "33087"

        ' The CAP 25050 is set both here and on PASSIRANO at 8565, so a lookup by CAP can return
        ' several rows; CAP is not a key.
        ElencoComuni(8555).Comune = "PASPARDO"
        ElencoComuni(8555).Provincia = "BS"
        ElencoComuni(8555).Codice = "G354"
        ElencoComuni(8555).CAP = "25050"

        ' The name contains parentheses and the tag RCH has three letters; any parsing that splits
        ' names on spaces or strips punctuation changes this value.
        ElencoComuni(8556).Comune = "PASQUA (ISOLA)"
        ElencoComuni(8556).Provincia = "RCH"
        ElencoComuni(8556).Codice = "Z721"
        ElencoComuni(8556).CAP = ""

        ElencoComuni(8557).Comune = "PASSARERA"
        ElencoComuni(8557).Provincia = "CR"
        ElencoComuni(8557).Codice = "G355"
        ElencoComuni(8557).CAP = ""

        ElencoComuni(8558).Comune = "PASSARIANO"
        ElencoComuni(8558).Provincia = "UD"
        ElencoComuni(8558).Codice = "G356"
        ElencoComuni(8558).CAP = ""

        ElencoComuni(8559).Comune = "PASSERANO"
        ElencoComuni(8559).Provincia = "AL"
        ElencoComuni(8559).Codice = "G357"
        ElencoComuni(8559).CAP = ""

        ' PASSERANO MARMORITO is tagged AT with code G358 while PASSERANO just above is tagged AL
        ' with G357; similar names do not imply the same province or code.
        ElencoComuni(8560).Comune = "PASSERANO MARMORITO"
        ElencoComuni(8560).Provincia = "AT"
        ElencoComuni(8560).Codice = "G358"
        ElencoComuni(8560).CAP = ""

        ElencoComuni(8561).Comune = "PASSIGNANO"
        ElencoComuni(8561).Provincia = "PG"
        ElencoComuni(8561).Codice = "G359"
        ElencoComuni(8561).CAP = ""

        ElencoComuni(8562).Comune = "PASSIGNANO SUL TRASIMENO"
        ElencoComuni(8562).Provincia = "PG"
        ElencoComuni(8562).Codice = "G359"
        ElencoComuni(8562).CAP = "06065"

        ElencoComuni(8563).Comune = "PASSIRANA"
        ElencoComuni(8563).Provincia = "MI"
        ElencoComuni(8563).Codice = "G360"
        ElencoComuni(8563).CAP = ""

        ElencoComuni(8564).Comune = "PASSIRANA MILANESE"
        ElencoComuni(8564).Provincia = "MI"
        ElencoComuni(8564).Codice = "G360"
        ElencoComuni(8564).CAP = ""

        ElencoComuni(8565).Comune = "PASSIRANO"
        ElencoComuni(8565).Provincia = "BS"
        ElencoComuni(8565).Codice = "G361"
        ElencoComuni(8565).CAP = "25050"

        ElencoComuni(8566).Comune = "PASTENA"
        ElencoComuni(8566).Provincia = "FR"
        ElencoComuni(8566).Codice = "G362"
        ElencoComuni(8566).CAP = "03020"

        ' CAP 82100 is the only five-digit value on this row; CAP values are not tied to code or
        ' province order and can repeat across rows.
        ElencoComuni(8567).Comune = "PASTENE"
        ElencoComuni(8567).Provincia = "BN"
        ElencoComuni(8567).Codice = "G363"
        ElencoComuni(8567).CAP = "82100"

        ElencoComuni(8568).Comune = "PASTORANO"
        ElencoComuni(8568).Provincia = "CE"
        ElencoComuni(8568).Codice = "G364"
        ElencoComuni(8568).CAP = "81050"

        ElencoComuni(8569).Comune = "PASTRENGO"
        ElencoComuni(8569).Provincia = "VR"
        ElencoComuni(8569).Codice = "G365"
        ElencoComuni(8569).CAP = "37010"

        ElencoComuni(8570).Comune = "PASTURAGO"
        ElencoComuni(8570).Provincia = "MI"
        ElencoComuni(8570).Codice = "G366"
        ElencoComuni(8570).CAP = ""

        ElencoComuni(8571).Comune = "PASTURANA"
        ElencoComuni(8571).Provincia = "AL"
        ElencoComuni(8571).Codice = "G367"
        ElencoComuni(8571).CAP = "15060"

        ElencoComuni(8572).Comune = "PASTURO"
        ElencoComuni(8572).Provincia = "CO"
        ElencoComuni(8572).Codice = "G368"
        ElencoComuni(8572).CAP = ""

        ElencoComuni(8573).Comune = "PASTURO"
        ElencoComuni(8573).Provincia = "LC"
        ElencoComuni(8573).Codice = "G368"
        ElencoComuni(8573).CAP = "23818"

        ' Four PATERNO rows follow, tagged AN, AV, CS and PZ with codes G369, G370, G372 and M269;
        ' each of the first three codes also appears on a longer name further down (8580, 8581,
        ' 8579).
        ElencoComuni(8574).Comune = "PATERNO"
        ElencoComuni(8574).Provincia = "AN"
        ElencoComuni(8574).Codice = "G369"
        ElencoComuni(8574).CAP = ""

        ElencoComuni(8575).Comune = "PATERNO"
        ElencoComuni(8575).Provincia = "AV"
        ElencoComuni(8575).Codice = "G370"
        ElencoComuni(8575).CAP = ""

        ElencoComuni(8576).Comune = "PATERNO"
        ElencoComuni(8576).Provincia = "CS"
        ElencoComuni(8576).Codice = "G372"
        ElencoComuni(8576).CAP = ""

        ElencoComuni(8577).Comune = "PATERNO"
        ElencoComuni(8577).Provincia = "PZ"
        ElencoComuni(8577).Codice = "M269"
        ElencoComuni(8577).CAP = ""

        ' PATERNO' with a trailing apostrophe is a separate name with its own code, G371, and is
        ' placed before PATERNO CALABRO even though a space sorts before an apostrophe in ordinal
        ' order, so a binary search by ordinal comparison over this block can miss entries.
        ElencoComuni(8578).Comune = "PATERNO'"
        ElencoComuni(8578).Provincia = "CT"
        ElencoComuni(8578).Codice = "G371"
        ElencoComuni(8578).CAP = "95047"

        ' PATERNO CALABRO shares G372 and province CS with the PATERNO row at 8576, and only this
        ' one has a CAP, 87040.
        ElencoComuni(8579).Comune = "PATERNO CALABRO"
        ElencoComuni(8579).Provincia = "CS"
        ElencoComuni(8579).Codice = "G372"
        ElencoComuni(8579).CAP = "87040"

        ElencoComuni(8580).Comune = "PATERNO D'ANCONA"
        ElencoComuni(8580).Provincia = "AN"
        ElencoComuni(8580).Codice = "G369"
        ElencoComuni(8580).CAP = ""

        ElencoComuni(8581).Comune = "PATERNOPOLI"
        ElencoComuni(8581).Provincia = "AV"
        ElencoComuni(8581).Codice = "G370"
        ElencoComuni(8581).CAP = "83052"

        ElencoComuni(8582).Comune = "PATONE"
        ElencoComuni(8582).Provincia = "TN"
        ElencoComuni(8582).Codice = "G373"
        ElencoComuni(8582).CAP = ""

        ElencoComuni(8583).Comune = "PATRICA"
        ElencoComuni(8583).Provincia = "FR"
        ElencoComuni(8583).Codice = "G374"
        ElencoComuni(8583).CAP = "03010"

        ElencoComuni(8584).Comune = "PATRIGNONE"
        ElencoComuni(8584).Provincia = "AP"
        ElencoComuni(8584).Codice = "G375"
        ElencoComuni(8584).CAP = "63034"

        ElencoComuni(8585).Comune = "PATTADA"
        ElencoComuni(8585).Provincia = "SS"
        ElencoComuni(8585).Codice = "G376"
        ElencoComuni(8585).CAP = "07016"

        ElencoComuni(8586).Comune = "PATTI"
        ElencoComuni(8586).Provincia = "ME"
        ElencoComuni(8586).Codice = "G377"
        ElencoComuni(8586).CAP = "98066"

        ElencoComuni(8587).Comune = "PATU'"
        ElencoComuni(8587).Provincia = "LE"
        ElencoComuni(8587).Codice = "G378"
        ElencoComuni(8587).CAP = "73053"

        ElencoComuni(8588).Comune = "PAU"
        ElencoComuni(8588).Provincia = "CA"
        ElencoComuni(8588).Codice = "G379"
        ElencoComuni(8588).CAP = ""

        ElencoComuni(8589).Comune = "PAU"
        ElencoComuni(8589).Provincia = "OR"
        ElencoComuni(8589).Codice = "G379"
        ElencoComuni(8589).CAP = "09090"

        ElencoComuni(8590).Comune = "PAUGNANO"
        ElencoComuni(8590).Provincia = "TS"
        ElencoComuni(8590).Codice = "G380"
        ElencoComuni(8590).CAP = ""

        ElencoComuni(8591).Comune = "PAULARO"
        ElencoComuni(8591).Provincia = "UD"
        ElencoComuni(8591).Codice = "G381"
        ElencoComuni(8591).CAP = "33027"

        ElencoComuni(8592).Comune = "PAULI ARBAREI"
        ElencoComuni(8592).Provincia = "CA"
        ElencoComuni(8592).Codice = "G382"
        ElencoComuni(8592).CAP = "09020"

        ElencoComuni(8593).Comune = "PAULI GERREI"
        ElencoComuni(8593).Provincia = "CA"
        ElencoComuni(8593).Codice = "G383"
        ElencoComuni(8593).CAP = ""

        ' PAULI MONSERRATO and PAULI PIRRI at 8595 share code F383 and province CA, and neither
        ' has a CAP.
        ElencoComuni(8594).Comune = "PAULI MONSERRATO"
        ElencoComuni(8594).Provincia = "CA"
        ElencoComuni(8594).Codice = "F383"
        ElencoComuni(8594).CAP = ""

        ElencoComuni(8595).Comune = "PAULI PIRRI"
        ElencoComuni(8595).Provincia = "CA"
        ElencoComuni(8595).Codice = "F383"
        ElencoComuni(8595).CAP = ""

        ' PAULILATINO follows the pattern of a name listed twice with different provinces, CA then
        ' OR, one code, G384, and a CAP only on the second row, 09070.
        ElencoComuni(8596).Comune = "PAULILATINO"
        ElencoComuni(8596).Provincia = "CA"
        ElencoComuni(8596).Codice = "G384"
        ElencoComuni(8596).CAP = ""

        ElencoComuni(8597).Comune = "PAULILATINO"
        ElencoComuni(8597).Provincia = "OR"
        ElencoComuni(8597).Codice = "G384"
        ElencoComuni(8597).CAP = "09070"

        ElencoComuni(8598).Comune = "PAULLO"
        ElencoComuni(8598).Provincia = "MI"
        ElencoComuni(8598).Codice = "G385"
        ElencoComuni(8598).CAP = "20067"

        ElencoComuni(8599).Comune = "PAUPISI"
        ElencoComuni(8599).Provincia = "BN"
        ElencoComuni(8599).Codice = "G386"
        ElencoComuni(8599).CAP = "82030"

        ' PAUSULA uses code D042, another code whose prefix does not match its alphabetical
        ' neighbours.
        ElencoComuni(8600).Comune = "PAUSULA"
        ElencoComuni(8600).Provincia = "MC"
        ElencoComuni(8600).Codice = "D042"
        ElencoComuni(8600).CAP = ""

        ElencoComuni(8601).Comune = "PAVAROLO"
        ElencoComuni(8601).Provincia = "TO"
        ElencoComuni(8601).Codice = "G387"
        ElencoComuni(8601).CAP = "10020"

        ' Two PAVIA rows have different provinces and codes, PV with G388 and UD with G389; G389
        ' is shared with PAVIA DI UDINE at 8604, which has the CAP 33050.
        ElencoComuni(8602).Comune = "PAVIA"
        ElencoComuni(8602).Provincia = "PV"
        ElencoComuni(8602).Codice = "G388"
        ElencoComuni(8602).CAP = "27100"

        ElencoComuni(8603).Comune = "PAVIA"
        ElencoComuni(8603).Provincia = "UD"
        ElencoComuni(8603).Codice = "G389"
        ElencoComuni(8603).CAP = ""

        ElencoComuni(8604).Comune = "PAVIA DI UDINE"
        ElencoComuni(8604).Provincia = "UD"
        ElencoComuni(8604).Codice = "G389"
        ElencoComuni(8604).CAP = "33050"

        ' PAVONE appears three times (AL, BS, TO) with codes G390, G391 and G392, and each code
        ' reappears on one longer name at 8608 to 8610, the only rows among them with a CAP.
        ElencoComuni(8605).Comune = "PAVONE"
        ElencoComuni(8605).Provincia = "AL"
        ElencoComuni(8605).Codice = "G390"
        ElencoComuni(8605).CAP = ""

        ElencoComuni(8606).Comune = "PAVONE"
        ElencoComuni(8606).Provincia = "BS"
        ElencoComuni(8606).Codice = "G391"
        ElencoComuni(8606).CAP = ""

        ElencoComuni(8607).Comune = "PAVONE"
        ElencoComuni(8607).Provincia = "TO"
        ElencoComuni(8607).Codice = "G392"
        ElencoComuni(8607).CAP = ""

        ElencoComuni(8608).Comune = "PAVONE CANAVESE"
        ElencoComuni(8608).Provincia = "TO"
        ElencoComuni(8608).Codice = "G392"
        ElencoComuni(8608).CAP = "10018"

        ElencoComuni(8609).Comune = "PAVONE D'ALESSANDRIA"
        ElencoComuni(8609).Provincia = "AL"
        ElencoComuni(8609).Codice = "G390"
        ElencoComuni(8609).CAP = "15040"

        ElencoComuni(8610).Comune = "PAVONE DEL MELLA"
        ElencoComuni(8610).Provincia = "BS"
        ElencoComuni(8610).Codice = "G391"
        ElencoComuni(8610).CAP = "25020"

        ' PAVULLO and PAVULLO NEL FRIGNANO share G393 and MO, and only the longer name has a CAP,
        ' 41026.
        ElencoComuni(8611).Comune = "PAVULLO"
        ElencoComuni(8611).Provincia = "MO"
        ElencoComuni(8611).Codice = "G393"
        ElencoComuni(8611).CAP = ""

        ElencoComuni(8612).Comune = "PAVULLO NEL FRIGNANO"
        ElencoComuni(8612).Provincia = "MO"
        ElencoComuni(8612).Codice = "G393"
        ElencoComuni(8612).CAP = "41026"

        ElencoComuni(8613).Comune = "PAZZANO"
        ElencoComuni(8613).Provincia = "RC"
        ElencoComuni(8613).Codice = "G394"
        ElencoComuni(8613).CAP = "89040"

        ElencoComuni(8614).Comune = "PECCIOLI"
        ElencoComuni(8614).Provincia = "PI"
        ElencoComuni(8614).Codice = "G395"
        ElencoComuni(8614).CAP = "56037"

        ElencoComuni(8615).Comune = "PECCO"
        ElencoComuni(8615).Provincia = "TO"
        ElencoComuni(8615).Codice = "G396"
        ElencoComuni(8615).CAP = "10080"

        ElencoComuni(8616).Comune = "PECETTO"
        ElencoComuni(8616).Provincia = "AL"
        ElencoComuni(8616).Codice = "G397"
        ElencoComuni(8616).CAP = ""

        ElencoComuni(8617).Comune = "PECETTO DI VALENZA"
        ElencoComuni(8617).Provincia = "AL"
        ElencoComuni(8617).Codice = "G397"
        ElencoComuni(8617).CAP = "15040"

        ElencoComuni(8618).Comune = "PECETTO TORINESE"
        ElencoComuni(8618).Provincia = "TO"
        ElencoComuni(8618).Codice = "G398"
        ElencoComuni(8618).CAP = "10020"

        ElencoComuni(8619).Comune = "PECORARA"
        ElencoComuni(8619).Provincia = "PC"
        ElencoComuni(8619).Codice = "G399"
        ElencoComuni(8619).CAP = "29010"

        ElencoComuni(8620).Comune = "PEDACE"
        ElencoComuni(8620).Provincia = "CS"
        ElencoComuni(8620).Codice = "G400"
        ElencoComuni(8620).CAP = "87050"

        ElencoComuni(8621).Comune = "PEDANEA"
        ElencoComuni(8621).Provincia = "AO"
        ElencoComuni(8621).Codice = "G401"
        ElencoComuni(8621).CAP = ""

        ElencoComuni(8622).Comune = "PEDANEA"
        ElencoComuni(8622).Provincia = "AO"
        ElencoComuni(8622).Codice = "G401"
        ElencoComuni(8622).CAP = ""

        ElencoComuni(8623).Comune = "PEDANEA"
        ElencoComuni(8623).Provincia = "AO"
        ElencoComuni(8623).Codice = "G401"
        ElencoComuni(8623).CAP = ""

        ElencoComuni(8624).Comune = "PEDANEA"
        ElencoComuni(8624).Provincia = "AO"
        ElencoComuni(8624).Codice = "G401"
        ElencoComuni(8624).CAP = ""

        ElencoComuni(8625).Comune = "PEDANEA"
        ElencoComuni(8625).Provincia = "AO"
        ElencoComuni(8625).Codice = "G401"
        ElencoComuni(8625).CAP = ""

        ElencoComuni(8626).Comune = "PEDARA"
        ElencoComuni(8626).Provincia = "CT"
        ElencoComuni(8626).Codice = "G402"
        ElencoComuni(8626).CAP = "95030"

        ElencoComuni(8627).Comune = "PEDASO"
        ElencoComuni(8627).Provincia = "AP"
        ElencoComuni(8627).Codice = "G403"
        ElencoComuni(8627).CAP = "63016"

        ElencoComuni(8628).Comune = "PEDAVENA"
        ElencoComuni(8628).Provincia = "BL"
        ElencoComuni(8628).Codice = "G404"
        ElencoComuni(8628).CAP = "32034"

        ElencoComuni(8629).Comune = "PEDAVOLI"
        ElencoComuni(8629).Provincia = "RC"
        ElencoComuni(8629).Codice = "G405"
        ElencoComuni(8629).CAP = ""

        ElencoComuni(8630).Comune = "PEDEMONTE"
        ElencoComuni(8630).Provincia = "VI"
        ElencoComuni(8630).Codice = "G406"
        ElencoComuni(8630).CAP = "36040"

        ElencoComuni(8631).Comune = "PEDERGNAGA"
        ElencoComuni(8631).Provincia = "BS"
        ElencoComuni(8631).Codice = "G407"
        ElencoComuni(8631).CAP = ""

        ' The hyphen is part of the name, so PEDERGNAGA-ORIANO and PEDERGNAGA at 8631 are
        ' different strings that share code G407 and province BS.
        ElencoComuni(8632).Comune = "PEDERGNAGA-ORIANO"
        ElencoComuni(8632).Provincia = "BS"
        ElencoComuni(8632).Codice = "G407"
        ElencoComuni(8632).CAP = "25020"

        ElencoComuni(8633).Comune = "PEDEROBBA"
        ElencoComuni(8633).Provincia = "TV"
        ElencoComuni(8633).Codice = "G408"
        ElencoComuni(8633).CAP = "31040"

        ElencoComuni(8634).Comune = "PEDERSANO"
        ElencoComuni(8634).Provincia = "TN"
        ElencoComuni(8634).Codice = "G409"
        ElencoComuni(8634).CAP = ""

        ElencoComuni(8635).Comune = "PEDESINA"
        ElencoComuni(8635).Provincia = "SO"
        ElencoComuni(8635).Codice = "G410"
        ElencoComuni(8635).CAP = "23010"

        ElencoComuni(8636).Comune = "PEDIVIGLIANO"
        ElencoComuni(8636).Provincia = "CS"
        ElencoComuni(8636).Codice = "G411"
        ElencoComuni(8636).CAP = "87050"

        ElencoComuni(8637).Comune = "PEDRENGO"
        ElencoComuni(8637).Provincia = "BG"
        ElencoComuni(8637).Codice = "G412"
        ElencoComuni(8637).CAP = "24066"

        ElencoComuni(8638).Comune = "PEDRIANO"
        ElencoComuni(8638).Provincia = "MI"
        ElencoComuni(8638).Codice = "G413"
        ElencoComuni(8638).CAP = ""

        ' PEGLI has CAP 16155 and code G414; the next two rows are named PEGLIO, so a prefix
        ' search for PEGLI returns all three.
        ElencoComuni(8639).Comune = "PEGLI"
        ElencoComuni(8639).Provincia = "GE"
        ElencoComuni(8639).Codice = "G414"
        ElencoComuni(8639).CAP = "16155"

        ElencoComuni(8640).Comune = "PEGLIO"
        ElencoComuni(8640).Provincia = "CO"
        ElencoComuni(8640).Codice = "G415"
        ElencoComuni(8640).CAP = "22010"

        ' This is the last index this method writes, 8641; a PEGLIO row tagged CO with code G415
        ' is at 8640, so this row has a different province (PU), a different code (G416) and no
        ' CAP.
        ElencoComuni(8641).Comune = "PEGLIO"
        ElencoComuni(8641).Provincia = "PU"
        ElencoComuni(8641).Codice = "G416"
        ElencoComuni(8641).CAP = ""

    End Sub


End Module
