Partial Friend Module CodiciComuni

    ''' <summary>
    ''' Fills table slots 1406 to 1606, which is 201 rows, in name order. The table must already
    ''' reach index 1606 before this runs, or the first out-of-range write throws
    ''' IndexOutOfRangeException and the later rows stay unset. It is Private inside a module, so
    ''' only code in CodiciComuni, including its other partial parts, can call it. Each row sets all
    ''' four fields one by one. A field left out keeps whatever that slot held before, not an empty
    ''' string.
    ''' </summary>
    Private Sub Codici_7()

        ' Indices run without gaps from 1406. Each assignment names its slot directly, so adding a
        ' row in the middle means renumbering every later index in this block.
        ElencoComuni(1406).Comune = "BORZONASCA"
        ' Each row writes Comune, Provincia, Codice and CAP in that order, and nothing in the
        ' method reads a field back. Swapping the four writes inside a row therefore gives the
        ' same result. Slots below 1406 are never touched here, so they keep whatever they held
        ' when the method was called.
        ElencoComuni(1406).Provincia = "GE"
        ' Every Codice in this block is four characters long: one upper-case letter followed by
        ' three digits. The leading letters A, B, M and Z all occur. A check built on that pattern
        ' accepts every row written here, and a check that expects one fixed leading letter
        ' rejects some of them.
        ElencoComuni(1406).Codice = "B067"
        ' Every CAP in this block is either empty or exactly five digit characters, with no spaces
        ' or separators. A length test that allows only 0 or 5 passes every row here.
        ElencoComuni(1406).CAP = "16041"


        ' This assignment form needs a slot that can take a field write. If the element type of
        ' ElencoComuni is a class rather than a structure, each slot must already hold an
        ' instance. Otherwise the first write to a slot throws NullReferenceException, and that
        ' slot and every later one stay unset.
        ElencoComuni(1407).Comune = "BOSA"
        ElencoComuni(1407).Provincia = "NU"
        ElencoComuni(1407).Codice = "B068"
        ' CAP is kept as text so that leading zeros survive. Stored as a number, "08013" would
        ' become 8013 and lose one of its five digits. "00062" and "03022" further down depend on
        ' this in the same way.
        ElencoComuni(1407).CAP = "08013"


        ' Within this block the names never decrease in character-code order. A binary search over
        ' 1406 to 1606 by Comune can therefore work, but where several rows are equal it may land
        ' on any one of them rather than the lowest index.
        ElencoComuni(1408).Comune = "BOSARO"
        ElencoComuni(1408).Provincia = "RO"
        ElencoComuni(1408).Codice = "B069"
        ElencoComuni(1408).CAP = "45033"


        ' The apostrophe sits inside a double-quoted string literal. It is part of the name and
        ' does not start a Visual Basic comment. The same holds for BREDA DE' BUGNI and BRIGNANO
        ' GERA D'ADDA.
        ElencoComuni(1409).Comune = "BOSCHI SANT'ANNA"
        ' Names in this block contain only upper-case letters, spaces, hyphens, apostrophes and
        ' the " * " separator, with no digits or accented letters. An ordinal, case-sensitive
        ' comparison against lower-case or mixed-case input finds nothing unless that input is
        ' upper-cased first.
        ElencoComuni(1409).Provincia = "VR"
        ElencoComuni(1409).Codice = "B070"
        ElencoComuni(1409).CAP = "37040"


        ' Names are not unique. BOSCO appears three times, under AL and twice under CO, and the
        ' two CO rows have different codes (A598, B072). Name plus province therefore still does
        ' not pick a single row.
        ElencoComuni(1410).Comune = "BOSCO"
        ElencoComuni(1410).Provincia = "AL"
        ElencoComuni(1410).Codice = "B071"
        ' CAP can be an empty string, and many rows here have one. Any code that shows, formats or
        ' checks the postal code has to accept a zero-length value.
        ElencoComuni(1410).CAP = ""


        ' The two CO rows named BOSCO differ only in Codice. A loop that runs from low to high
        ' index and stops at the first name-and-province match returns A598 from this row and
        ' never reaches B072 at 1412.
        ElencoComuni(1411).Comune = "BOSCO"
        ElencoComuni(1411).Provincia = "CO"
        ElencoComuni(1411).Codice = "A598"
        ElencoComuni(1411).CAP = ""


        ' B072 also appears on BOSCO VALTRAVAGLIA at 1416 under VA. The same code therefore spans
        ' two provinces and two different names, and a lookup by code alone returns both rows.
        ElencoComuni(1412).Comune = "BOSCO"
        ElencoComuni(1412).Provincia = "CO"
        ElencoComuni(1412).Codice = "B072"
        ElencoComuni(1412).CAP = ""


        ' A StartsWith("BOSCO") search matches 1410 through 1420, eleven rows, because BOSCOMARE,
        ' BOSCONERO, BOSCOREALE and BOSCOTRECASE share the prefix with no space after it. BOSCHI
        ' SANT'ANNA at 1409 is not included, since its fifth letter is H.
        ElencoComuni(1413).Comune = "BOSCO CHIESANUOVA"
        ElencoComuni(1413).Provincia = "VR"
        ElencoComuni(1413).Codice = "B073"
        ElencoComuni(1413).CAP = "37021"


        ' Codes are not unique either. A598 is also on BOSCO (CO) above, and B071 is shared by
        ' BOSCO (AL) and BOSCO MARENGO, so going from a code back to a name can return several
        ' rows.
        ElencoComuni(1414).Comune = "BOSCO DI GAVIRATE"
        ElencoComuni(1414).Provincia = "CO"
        ElencoComuni(1414).Codice = "A598"
        ElencoComuni(1414).CAP = ""


        ' This row shares B071 with BOSCO (AL) at 1410, but only this one has a CAP. A forward
        ' scan that reads the CAP for code B071 stops at 1410 and returns an empty string, not
        ' "15062".
        ElencoComuni(1415).Comune = "BOSCO MARENGO"
        ElencoComuni(1415).Provincia = "AL"
        ElencoComuni(1415).Codice = "B071"
        ElencoComuni(1415).CAP = "15062"


        ' This row and BOSCO MARENGO just above are the two BOSCO names that carry a CAP, and
        ' those two CAPs are unrelated. The code is shared with a CO row, as noted at 1412.
        ElencoComuni(1416).Comune = "BOSCO VALTRAVAGLIA"
        ElencoComuni(1416).Provincia = "VA"
        ElencoComuni(1416).Codice = "B072"
        ElencoComuni(1416).CAP = ""


        ElencoComuni(1417).Comune = "BOSCOMARE"
        ElencoComuni(1417).Provincia = "IM"
        ElencoComuni(1417).Codice = "B074"
        ElencoComuni(1417).CAP = "18010"


        ' CAP 10080 also appears on BROSSO at 1577, also under TO, far from this row. Rows that
        ' share a CAP need not be close together in the table, so grouping by CAP means scanning
        ' the whole range.
        ElencoComuni(1418).Comune = "BOSCONERO"
        ElencoComuni(1418).Provincia = "TO"
        ElencoComuni(1418).Codice = "B075"
        ElencoComuni(1418).CAP = "10080"


        ' BOSCOREALE and BOSCOTRECASE have consecutive codes (B076, B077) and consecutive CAPs
        ' (80041, 80042). That is not a rule of the table: elsewhere in this block codes and CAPs
        ' skip values, repeat, or run against name order.
        ElencoComuni(1419).Comune = "BOSCOREALE"
        ElencoComuni(1419).Provincia = "NA"
        ElencoComuni(1419).Codice = "B076"
        ElencoComuni(1419).CAP = "80041"


        ElencoComuni(1420).Comune = "BOSCOTRECASE"
        ElencoComuni(1420).Provincia = "NA"
        ElencoComuni(1420).Codice = "B077"
        ElencoComuni(1420).CAP = "80042"


        ElencoComuni(1421).Comune = "BOSENTINO"
        ElencoComuni(1421).Provincia = "TN"
        ElencoComuni(1421).Codice = "B078"
        ElencoComuni(1421).CAP = "38049"


        ElencoComuni(1422).Comune = "BOSIA"
        ElencoComuni(1422).Provincia = "CN"
        ElencoComuni(1422).Codice = "B079"
        ElencoComuni(1422).CAP = "12050"


        ElencoComuni(1423).Comune = "BOSIO"
        ElencoComuni(1423).Provincia = "AL"
        ElencoComuni(1423).Codice = "B080"
        ElencoComuni(1423).CAP = "15060"


        ' B081 appears three times in a row, from 1424 to 1426, under two names (BOSISIO and
        ' BOSISIO PARINI) and two provinces. Only the last of the three has a CAP, so a lookup by
        ' code that takes the first match gets an empty CAP.
        ElencoComuni(1424).Comune = "BOSISIO"
        ElencoComuni(1424).Provincia = "CO"
        ElencoComuni(1424).Codice = "B081"
        ElencoComuni(1424).CAP = ""


        ' The same name and code, B081, appear under two provinces, CO and LC, and only the LC row
        ' has a CAP (23842). A search by name and code returns both rows, which differ only in
        ' province and CAP.
        ElencoComuni(1425).Comune = "BOSISIO PARINI"
        ElencoComuni(1425).Provincia = "CO"
        ElencoComuni(1425).Codice = "B081"
        ElencoComuni(1425).CAP = ""


        ElencoComuni(1426).Comune = "BOSISIO PARINI"
        ElencoComuni(1426).Provincia = "LC"
        ElencoComuni(1426).Codice = "B081"
        ElencoComuni(1426).CAP = "23842"


        ElencoComuni(1427).Comune = "BOSNASCO"
        ElencoComuni(1427).Provincia = "PV"
        ElencoComuni(1427).Codice = "B082"
        ElencoComuni(1427).CAP = "27040"


        ' Provincia "*" marks a foreign country row. Every "*" row in this block has a Z code and
        ' an empty CAP, as with Z153 here, Z358 for BOTSWANA and Z602 for BRASILE.
        ElencoComuni(1428).Comune = "BOSNIA ED ERZEGOVINA"
        ElencoComuni(1428).Provincia = "*"
        ElencoComuni(1428).Codice = "Z153"
        ElencoComuni(1428).CAP = ""


        ElencoComuni(1429).Comune = "BOSSICO"
        ElencoComuni(1429).Provincia = "BG"
        ElencoComuni(1429).Codice = "B083"
        ElencoComuni(1429).CAP = "24060"


        ElencoComuni(1430).Comune = "BOSSOLASCO"
        ElencoComuni(1430).Provincia = "CN"
        ElencoComuni(1430).Codice = "B084"
        ElencoComuni(1430).CAP = "12060"


        ElencoComuni(1431).Comune = "BOTRICELLO"
        ElencoComuni(1431).Provincia = "CZ"
        ElencoComuni(1431).Codice = "B085"
        ElencoComuni(1431).CAP = "88070"


        ElencoComuni(1432).Comune = "BOTRUGNO"
        ElencoComuni(1432).Provincia = "LE"
        ElencoComuni(1432).Codice = "B086"
        ElencoComuni(1432).CAP = "73020"


        ' Foreign rows are placed by name among the Italian ones. BOSNIA ED ERZEGOVINA, BOTSWANA
        ' and BRASILE sit at 1428, 1433 and 1478. A list of countries alone therefore has to
        ' filter the whole range; it cannot take one contiguous run of slots.
        ElencoComuni(1433).Comune = "BOTSWANA"
        ElencoComuni(1433).Provincia = "*"
        ElencoComuni(1433).Codice = "Z358"
        ElencoComuni(1433).CAP = ""


        ' BOTTAIANO and BOTTARONE at 1436 leave CAP empty, while BOTTANUCO between them has one.
        ' Empty and filled CAPs are mixed throughout, with no run of slots where every row has a
        ' value.
        ElencoComuni(1434).Comune = "BOTTAIANO"
        ElencoComuni(1434).Provincia = "CR"
        ElencoComuni(1434).Codice = "B087"
        ElencoComuni(1434).CAP = ""


        ElencoComuni(1435).Comune = "BOTTANUCO"
        ElencoComuni(1435).Provincia = "BG"
        ElencoComuni(1435).Codice = "B088"
        ElencoComuni(1435).CAP = "24040"


        ElencoComuni(1436).Comune = "BOTTARONE"
        ElencoComuni(1436).Provincia = "PV"
        ElencoComuni(1436).Codice = "B089"
        ElencoComuni(1436).CAP = ""


        ElencoComuni(1437).Comune = "BOTTEDO"
        ElencoComuni(1437).Provincia = "MI"
        ElencoComuni(1437).Codice = "B090"
        ElencoComuni(1437).CAP = ""


        ElencoComuni(1438).Comune = "BOTTICINO"
        ElencoComuni(1438).Provincia = "BS"
        ElencoComuni(1438).Codice = "B091"
        ElencoComuni(1438).CAP = "25082"


        ElencoComuni(1439).Comune = "BOTTICINO MATTINA"
        ElencoComuni(1439).Provincia = "BS"
        ElencoComuni(1439).Codice = "B092"
        ' BOTTICINO, BOTTICINO MATTINA and BOTTICINO SERA share CAP 25082 but have codes B091,
        ' B092 and B093. A CAP alone does not identify a row.
        ElencoComuni(1439).CAP = "25082"


        ElencoComuni(1440).Comune = "BOTTICINO SERA"
        ElencoComuni(1440).Provincia = "BS"
        ElencoComuni(1440).Codice = "B093"
        ElencoComuni(1440).CAP = "25082"


        ' BOTTIDDA follows BOTTICINO SERA because C sorts before D at the sixth character. Its
        ' CAP, like the other zero-led ones, has to stay text, or it turns into a four-digit
        ' number.
        ElencoComuni(1441).Comune = "BOTTIDDA"
        ElencoComuni(1441).Provincia = "SS"
        ElencoComuni(1441).Codice = "B094"
        ElencoComuni(1441).CAP = "07010"


        ElencoComuni(1442).Comune = "BOTTRIGHE"
        ElencoComuni(1442).Provincia = "RO"
        ElencoComuni(1442).Codice = "B095"
        ElencoComuni(1442).CAP = "45013"


        ElencoComuni(1443).Comune = "BOUSSON"
        ElencoComuni(1443).Provincia = "TO"
        ElencoComuni(1443).Codice = "B096"
        ElencoComuni(1443).CAP = "10054"


        ElencoComuni(1444).Comune = "BOVA"
        ElencoComuni(1444).Provincia = "RC"
        ElencoComuni(1444).Codice = "B097"
        ElencoComuni(1444).CAP = "89033"


        ' Rows follow name order, not code order: BOVA is B097, BOVA MARINA is B099 and BOVALINO
        ' is B098. A space sorts before any letter, so BOVA MARINA comes before BOVALINO. A new
        ' row belongs where its name sorts, not where its code would fall.
        ElencoComuni(1445).Comune = "BOVA MARINA"
        ElencoComuni(1445).Provincia = "RC"
        ElencoComuni(1445).Codice = "B099"
        ElencoComuni(1445).CAP = "89035"


        ElencoComuni(1446).Comune = "BOVALINO"
        ElencoComuni(1446).Provincia = "RC"
        ElencoComuni(1446).Codice = "B098"
        ElencoComuni(1446).CAP = ""


        ElencoComuni(1447).Comune = "BOVEGNO"
        ElencoComuni(1447).Provincia = "BS"
        ElencoComuni(1447).Codice = "B100"
        ElencoComuni(1447).CAP = "25061"


        ElencoComuni(1448).Comune = "BOVES"
        ElencoComuni(1448).Provincia = "CN"
        ElencoComuni(1448).Codice = "B101"
        ElencoComuni(1448).CAP = "12012"


        ElencoComuni(1449).Comune = "BOVEZZO"
        ElencoComuni(1449).Provincia = "BS"
        ElencoComuni(1449).Codice = "B102"
        ElencoComuni(1449).CAP = "25073"


        ' The first five characters "BOVIL" match 1450 to 1452: three rows in three provinces (TO,
        ' RM, FR) with codes B103, M299 and A720. A loose name match in this area can return codes
        ' with different leading letters.
        ElencoComuni(1450).Comune = "BOVILE"
        ElencoComuni(1450).Provincia = "TO"
        ElencoComuni(1450).Codice = "B103"
        ElencoComuni(1450).CAP = ""


        ElencoComuni(1451).Comune = "BOVILLE"
        ElencoComuni(1451).Provincia = "RM"
        ElencoComuni(1451).Codice = "M299"
        ElencoComuni(1451).CAP = ""


        ElencoComuni(1452).Comune = "BOVILLE ERNICA"
        ElencoComuni(1452).Provincia = "FR"
        ' The first letter of a code does not follow the name. BOVILLE ERNICA is A720, BOVILLE
        ' above is M299 and BRESSANA further down is A395. A search by code cannot assume the code
        ' starts with the name's initial.
        ElencoComuni(1452).Codice = "A720"
        ElencoComuni(1452).CAP = "03022"


        ElencoComuni(1453).Comune = "BOVINO"
        ElencoComuni(1453).Provincia = "FG"
        ElencoComuni(1453).Codice = "B104"
        ElencoComuni(1453).CAP = "71023"


        ' BOVISIO and BOVISIO-MASCIAGO at 1455 share B105, MI and an empty CAP, so they differ
        ' only in name. An exact match on Comune tells them apart, but StartsWith("BOVISIO")
        ' returns both.
        ElencoComuni(1454).Comune = "BOVISIO"
        ElencoComuni(1454).Provincia = "MI"
        ElencoComuni(1454).Codice = "B105"
        ElencoComuni(1454).CAP = ""


        ElencoComuni(1455).Comune = "BOVISIO-MASCIAGO"
        ElencoComuni(1455).Provincia = "MI"
        ElencoComuni(1455).Codice = "B105"
        ElencoComuni(1455).CAP = ""


        ElencoComuni(1456).Comune = "BOVOLENTA"
        ElencoComuni(1456).Provincia = "PD"
        ElencoComuni(1456).Codice = "B106"
        ElencoComuni(1456).CAP = "35024"


        ElencoComuni(1457).Comune = "BOVOLONE"
        ElencoComuni(1457).Provincia = "VR"
        ElencoComuni(1457).Codice = "B107"
        ElencoComuni(1457).CAP = "37051"


        ElencoComuni(1458).Comune = "BOZZANA"
        ElencoComuni(1458).Provincia = "TN"
        ElencoComuni(1458).Codice = "B108"
        ElencoComuni(1458).CAP = "38020"


        ElencoComuni(1459).Comune = "BOZZOLE"
        ElencoComuni(1459).Provincia = "AL"
        ElencoComuni(1459).Codice = "B109"
        ElencoComuni(1459).CAP = "15040"


        ElencoComuni(1460).Comune = "BOZZOLO"
        ElencoComuni(1460).Provincia = "MN"
        ElencoComuni(1460).Codice = "B110"
        ElencoComuni(1460).CAP = "46012"


        ' BRA is the shortest name here, three characters long. StartsWith("BRA") matches 1461
        ' through 1479, nineteen rows. A Contains("BRA") test also hits BRONZOLO * BRANZOLL at
        ' 1575 through its second part.
        ElencoComuni(1461).Comune = "BRA"
        ElencoComuni(1461).Provincia = "CN"
        ElencoComuni(1461).Codice = "B111"
        ElencoComuni(1461).CAP = "12042"


        ' BRACCA is B112, while the three BRACCA DI COSTA SERINA rows that follow are all B113, in
        ' the same province BG. A prefix on the name does not imply a shared code.
        ElencoComuni(1462).Comune = "BRACCA"
        ElencoComuni(1462).Provincia = "BG"
        ElencoComuni(1462).Codice = "B112"
        ElencoComuni(1462).CAP = "24010"


        ElencoComuni(1463).Comune = "BRACCA DI COSTA SERINA"
        ElencoComuni(1463).Provincia = "BG"
        ElencoComuni(1463).Codice = "B113"
        ElencoComuni(1463).CAP = ""


        ' This row and the ones on either side, 1463 to 1465, match in all four fields. A search
        ' that collects every match returns the same values three times.
        ElencoComuni(1464).Comune = "BRACCA DI COSTA SERINA"
        ElencoComuni(1464).Provincia = "BG"
        ElencoComuni(1464).Codice = "B113"
        ElencoComuni(1464).CAP = ""


        ElencoComuni(1465).Comune = "BRACCA DI COSTA SERINA"
        ElencoComuni(1465).Provincia = "BG"
        ElencoComuni(1465).Codice = "B113"
        ElencoComuni(1465).CAP = ""


        ElencoComuni(1466).Comune = "BRACCIANO"
        ElencoComuni(1466).Provincia = "RM"
        ElencoComuni(1466).Codice = "B114"
        ElencoComuni(1466).CAP = "00062"


        ElencoComuni(1467).Comune = "BRACIGLIANO"
        ElencoComuni(1467).Provincia = "SA"
        ElencoComuni(1467).Codice = "B115"
        ElencoComuni(1467).CAP = "84082"


        ' A " * " inside a name joins two forms of the same place, and in this block it only
        ' appears on BZ rows. An exact match on Comune needs both parts and the separator, for
        ' example "BRAIES * PRAGS", not "BRAIES" alone.
        ElencoComuni(1468).Comune = "BRAIES * PRAGS"
        ElencoComuni(1468).Provincia = "BZ"
        ElencoComuni(1468).Codice = "B116"
        ElencoComuni(1468).CAP = ""


        ElencoComuni(1469).Comune = "BRALLO DI PREGOLA"
        ElencoComuni(1469).Provincia = "PV"
        ElencoComuni(1469).Codice = "B117"
        ElencoComuni(1469).CAP = "27050"


        ElencoComuni(1470).Comune = "BRANCALEONE"
        ElencoComuni(1470).Provincia = "RC"
        ElencoComuni(1470).Codice = "B118"
        ElencoComuni(1470).CAP = "89036"


        ElencoComuni(1471).Comune = "BRANCERE"
        ElencoComuni(1471).Provincia = "CR"
        ElencoComuni(1471).Codice = "B119"
        ElencoComuni(1471).CAP = ""


        ' BRANCOLINO is one of two rows here whose code starts with M (with BOVILLE at 1451). Its
        ' code, M220, sits outside the B run of its neighbours, B118 to B120.
        ElencoComuni(1472).Comune = "BRANCOLINO"
        ElencoComuni(1472).Provincia = "TN"
        ElencoComuni(1472).Codice = "M220"
        ElencoComuni(1472).CAP = ""


        ElencoComuni(1473).Comune = "BRANDICO"
        ElencoComuni(1473).Provincia = "BS"
        ElencoComuni(1473).Codice = "B120"
        ElencoComuni(1473).CAP = "25030"


        ElencoComuni(1474).Comune = "BRANDIZZO"
        ElencoComuni(1474).Provincia = "TO"
        ElencoComuni(1474).Codice = "B121"
        ElencoComuni(1474).CAP = "10032"


        ElencoComuni(1475).Comune = "BRANDUZZO"
        ElencoComuni(1475).Provincia = "PV"
        ElencoComuni(1475).Codice = "B122"
        ElencoComuni(1475).CAP = ""


        ' BRANZI and BRACCA at 1462 share CAP 24010, and both are BG. A lookup from this CAP to a
        ' name returns at least these two rows.
        ElencoComuni(1476).Comune = "BRANZI"
        ElencoComuni(1476).Provincia = "BG"
        ElencoComuni(1476).Codice = "B123"
        ElencoComuni(1476).CAP = "24010"


        ElencoComuni(1477).Comune = "BRAONE"
        ElencoComuni(1477).Provincia = "BS"
        ElencoComuni(1477).Codice = "B124"
        ElencoComuni(1477).CAP = "25040"


        ElencoComuni(1478).Comune = "BRASILE"
        ElencoComuni(1478).Provincia = "*"
        ElencoComuni(1478).Codice = "Z602"
        ElencoComuni(1478).CAP = ""


        ElencoComuni(1479).Comune = "BRAZZANO"
        ElencoComuni(1479).Provincia = "GO"
        ElencoComuni(1479).Codice = "B125"
        ElencoComuni(1479).CAP = "34071"


        ElencoComuni(1480).Comune = "BREBBIA"
        ElencoComuni(1480).Provincia = "VA"
        ElencoComuni(1480).Codice = "B126"
        ElencoComuni(1480).CAP = "21020"


        ElencoComuni(1481).Comune = "BRECCIA"
        ElencoComuni(1481).Provincia = "CO"
        ElencoComuni(1481).Codice = "B127"
        ElencoComuni(1481).CAP = "22100"


        ' BREDA shares B128 with BREDA DI PIAVE at 1484, while BREDA DE' BUGNI (CR, B129) sits
        ' between them. Rows with the same code are not always next to each other, even when their
        ' names start alike.
        ElencoComuni(1482).Comune = "BREDA"
        ElencoComuni(1482).Provincia = "TV"
        ElencoComuni(1482).Codice = "B128"
        ElencoComuni(1482).CAP = ""


        ElencoComuni(1483).Comune = "BREDA DE' BUGNI"
        ElencoComuni(1483).Provincia = "CR"
        ElencoComuni(1483).Codice = "B129"
        ElencoComuni(1483).CAP = ""


        ElencoComuni(1484).Comune = "BREDA DI PIAVE"
        ElencoComuni(1484).Provincia = "TV"
        ElencoComuni(1484).Codice = "B128"
        ElencoComuni(1484).CAP = "31030"


        ElencoComuni(1485).Comune = "BREDA GUAZZONE"
        ElencoComuni(1485).Provincia = "CR"
        ElencoComuni(1485).Codice = "B130"
        ElencoComuni(1485).CAP = ""


        ' CAP 21020 appears here, on BREBBIA at 1480 and on BRUNELLO at 1598, all under VA. A
        ' CAP-to-name lookup for 21020 returns at least three rows from this block alone.
        ElencoComuni(1486).Comune = "BREGANO"
        ElencoComuni(1486).Provincia = "VA"
        ElencoComuni(1486).Codice = "B131"
        ElencoComuni(1486).CAP = "21020"


        ElencoComuni(1487).Comune = "BREGANZE"
        ElencoComuni(1487).Provincia = "VI"
        ElencoComuni(1487).Codice = "B132"
        ElencoComuni(1487).CAP = "36042"


        ElencoComuni(1488).Comune = "BREGLIA"
        ElencoComuni(1488).Provincia = "CO"
        ElencoComuni(1488).Codice = "B133"
        ElencoComuni(1488).CAP = ""


        ElencoComuni(1489).Comune = "BREGNANO"
        ElencoComuni(1489).Provincia = "CO"
        ElencoComuni(1489).Codice = "B134"
        ElencoComuni(1489).CAP = "22070"


        ElencoComuni(1490).Comune = "BREGUZZO"
        ElencoComuni(1490).Provincia = "TN"
        ElencoComuni(1490).Codice = "B135"
        ElencoComuni(1490).CAP = "38081"


        ElencoComuni(1491).Comune = "BREIA"
        ElencoComuni(1491).Provincia = "VC"
        ElencoComuni(1491).Codice = "B136"
        ElencoComuni(1491).CAP = "13020"


        ElencoComuni(1492).Comune = "BREMBATE"
        ElencoComuni(1492).Provincia = "BG"
        ElencoComuni(1492).Codice = "B137"
        ElencoComuni(1492).CAP = "24041"


        ElencoComuni(1493).Comune = "BREMBATE DI SOPRA"
        ElencoComuni(1493).Provincia = "BG"
        ElencoComuni(1493).Codice = "B138"
        ElencoComuni(1493).CAP = "24030"


        ' This row matches 1493 in all four fields, so BREMBATE DI SOPRA is returned twice by any
        ' search that collects every match.
        ElencoComuni(1494).Comune = "BREMBATE DI SOPRA"
        ElencoComuni(1494).Provincia = "BG"
        ElencoComuni(1494).Codice = "B138"
        ElencoComuni(1494).CAP = "24030"


        ElencoComuni(1495).Comune = "BREMBATE DI SOTTO"
        ElencoComuni(1495).Provincia = "BG"
        ElencoComuni(1495).Codice = "B139"
        ElencoComuni(1495).CAP = ""


        ElencoComuni(1496).Comune = "BREMBILLA"
        ElencoComuni(1496).Provincia = "BG"
        ElencoComuni(1496).Codice = "B140"
        ElencoComuni(1496).CAP = "24012"


        ' In every two-province pair in this block where one row has a CAP and the other does not,
        ' the empty one comes first: MI before LO here, and likewise CO before LC and CZ before
        ' VV. A forward scan that stops at the first name match therefore returns the row with the
        ' empty CAP.
        ElencoComuni(1497).Comune = "BREMBIO"
        ElencoComuni(1497).Provincia = "MI"
        ElencoComuni(1497).Codice = "B141"
        ElencoComuni(1497).CAP = ""


        ElencoComuni(1498).Comune = "BREMBIO"
        ElencoComuni(1498).Provincia = "LO"
        ElencoComuni(1498).Codice = "B141"
        ElencoComuni(1498).CAP = "26822"


        ElencoComuni(1499).Comune = "BREME"
        ElencoComuni(1499).Provincia = "PV"
        ElencoComuni(1499).Codice = "B142"
        ElencoComuni(1499).CAP = "27020"


        ElencoComuni(1500).Comune = "BRENDOLA"
        ElencoComuni(1500).Provincia = "VI"
        ElencoComuni(1500).Codice = "B143"
        ElencoComuni(1500).CAP = "36040"


        ElencoComuni(1501).Comune = "BRENNA"
        ElencoComuni(1501).Provincia = "CO"
        ElencoComuni(1501).Codice = "B144"
        ElencoComuni(1501).CAP = "22040"


        ' Rows 1502 and 1503 are equal in all four fields, so any search that collects every match
        ' returns BRENNERO * BRENNER twice.
        ElencoComuni(1502).Comune = "BRENNERO * BRENNER"
        ElencoComuni(1502).Provincia = "BZ"
        ElencoComuni(1502).Codice = "B145"
        ElencoComuni(1502).CAP = ""


        ElencoComuni(1503).Comune = "BRENNERO * BRENNER"
        ElencoComuni(1503).Provincia = "BZ"
        ElencoComuni(1503).Codice = "B145"
        ElencoComuni(1503).CAP = ""


        ' BRENNO appears twice under CO, with B146 here and B147 at 1505. B146 is shared with
        ' BRENNO USERIA (VA) and B147 with BRENNO DELLA TORRE (CO), so name plus province leaves
        ' two codes to choose from.
        ElencoComuni(1504).Comune = "BRENNO"
        ElencoComuni(1504).Provincia = "CO"
        ElencoComuni(1504).Codice = "B146"
        ElencoComuni(1504).CAP = ""


        ElencoComuni(1505).Comune = "BRENNO"
        ElencoComuni(1505).Provincia = "CO"
        ElencoComuni(1505).Codice = "B147"
        ElencoComuni(1505).CAP = ""


        ElencoComuni(1506).Comune = "BRENNO DELLA TORRE"
        ElencoComuni(1506).Provincia = "CO"
        ElencoComuni(1506).Codice = "B147"
        ElencoComuni(1506).CAP = ""


        ElencoComuni(1507).Comune = "BRENNO USERIA"
        ElencoComuni(1507).Provincia = "VA"
        ElencoComuni(1507).Codice = "B146"
        ElencoComuni(1507).CAP = "21051"


        ' The two BRENO rows differ in province (BG, BS) and in code (B148, B149). Here name plus
        ' province does pick a single row, unlike BRENNO just above.
        ElencoComuni(1508).Comune = "BRENO"
        ElencoComuni(1508).Provincia = "BG"
        ElencoComuni(1508).Codice = "B148"
        ElencoComuni(1508).CAP = ""


        ElencoComuni(1509).Comune = "BRENO"
        ElencoComuni(1509).Provincia = "BS"
        ElencoComuni(1509).Codice = "B149"
        ElencoComuni(1509).CAP = "25043"


        ElencoComuni(1510).Comune = "BRENTA"
        ElencoComuni(1510).Provincia = "VA"
        ElencoComuni(1510).Codice = "B150"
        ElencoComuni(1510).CAP = "21030"


        ElencoComuni(1511).Comune = "BRENTINO"
        ElencoComuni(1511).Provincia = "VR"
        ElencoComuni(1511).Codice = "B151"
        ElencoComuni(1511).CAP = ""


        ElencoComuni(1512).Comune = "BRENTINO BELLUNO"
        ElencoComuni(1512).Provincia = "VR"
        ElencoComuni(1512).Codice = "B152"
        ElencoComuni(1512).CAP = "37020"


        ElencoComuni(1513).Comune = "BRENTONICO"
        ElencoComuni(1513).Provincia = "TN"
        ElencoComuni(1513).Codice = "B153"
        ElencoComuni(1513).CAP = "38060"


        ElencoComuni(1514).Comune = "BRENZONE"
        ElencoComuni(1514).Provincia = "VR"
        ElencoComuni(1514).Codice = "B154"
        ElencoComuni(1514).CAP = "37010"


        ' Rows 1515 and 1516 are equal in all four fields, including CAP 37020. That CAP also
        ' appears on BRENTINO BELLUNO at 1512, also under VR.
        ElencoComuni(1515).Comune = "BREONIO"
        ElencoComuni(1515).Provincia = "VR"
        ElencoComuni(1515).Codice = "B155"
        ElencoComuni(1515).CAP = "37020"


        ElencoComuni(1516).Comune = "BREONIO"
        ElencoComuni(1516).Provincia = "VR"
        ElencoComuni(1516).Codice = "B155"
        ElencoComuni(1516).CAP = "37020"


        ElencoComuni(1517).Comune = "BRESCELLO"
        ElencoComuni(1517).Provincia = "RE"
        ElencoComuni(1517).Codice = "B156"
        ElencoComuni(1517).CAP = "42041"


        ElencoComuni(1518).Comune = "BRESCIA"
        ElencoComuni(1518).Provincia = "BS"
        ElencoComuni(1518).Codice = "B157"
        ElencoComuni(1518).CAP = "25100"


        ElencoComuni(1519).Comune = "BRESIMO"
        ElencoComuni(1519).Provincia = "TN"
        ElencoComuni(1519).Codice = "B158"
        ElencoComuni(1519).CAP = "38020"


        ElencoComuni(1520).Comune = "BRESSANA"
        ElencoComuni(1520).Provincia = "PV"
        ElencoComuni(1520).Codice = "A395"
        ElencoComuni(1520).CAP = ""


        ElencoComuni(1521).Comune = "BRESSANA BOTTARONE"
        ElencoComuni(1521).Provincia = "PV"
        ElencoComuni(1521).Codice = "B159"
        ElencoComuni(1521).CAP = "27042"


        ' Sorting uses the whole string, so BRESSANONE * BRIXEN falls where "BRESSANONE" sorts.
        ' Its second part, BRIXEN, has no effect on the slot it occupies.
        ElencoComuni(1522).Comune = "BRESSANONE * BRIXEN"
        ElencoComuni(1522).Provincia = "BZ"
        ElencoComuni(1522).Codice = "B160"
        ElencoComuni(1522).CAP = ""


        ElencoComuni(1523).Comune = "BRESSANVIDO"
        ElencoComuni(1523).Provincia = "VI"
        ElencoComuni(1523).Codice = "B161"
        ElencoComuni(1523).CAP = "36050"


        ElencoComuni(1524).Comune = "BRESSO"
        ElencoComuni(1524).Provincia = "MI"
        ElencoComuni(1524).Codice = "B162"
        ElencoComuni(1524).CAP = "20091"


        ' BRESTOVIZZA IN VALLE and BRETTO are both GO with an empty CAP, while BRAZZANO at 1479,
        ' also GO, has 34071. A province does not decide whether a row has a CAP.
        ElencoComuni(1525).Comune = "BRESTOVIZZA IN VALLE"
        ElencoComuni(1525).Provincia = "GO"
        ElencoComuni(1525).Codice = "B163"
        ElencoComuni(1525).CAP = ""


        ElencoComuni(1526).Comune = "BRETTO"
        ElencoComuni(1526).Provincia = "GO"
        ElencoComuni(1526).Codice = "B164"
        ElencoComuni(1526).CAP = ""


        ElencoComuni(1527).Comune = "BREZ"
        ElencoComuni(1527).Provincia = "TN"
        ElencoComuni(1527).Codice = "B165"
        ElencoComuni(1527).CAP = "38021"


        ElencoComuni(1528).Comune = "BREZZO DI BEDERO"
        ElencoComuni(1528).Provincia = "VA"
        ElencoComuni(1528).Codice = "B166"
        ElencoComuni(1528).CAP = "21010"


        ElencoComuni(1529).Comune = "BRIAGLIA"
        ElencoComuni(1529).Provincia = "CN"
        ElencoComuni(1529).Codice = "B167"
        ElencoComuni(1529).CAP = "12080"


        ElencoComuni(1530).Comune = "BRIANZOLA"
        ElencoComuni(1530).Provincia = "CO"
        ElencoComuni(1530).Codice = "B168"
        ElencoComuni(1530).CAP = ""


        ElencoComuni(1531).Comune = "BRIATICO"
        ElencoComuni(1531).Provincia = "CZ"
        ElencoComuni(1531).Codice = "B169"
        ElencoComuni(1531).CAP = ""


        ElencoComuni(1532).Comune = "BRIATICO"
        ElencoComuni(1532).Provincia = "VV"
        ElencoComuni(1532).Codice = "B169"
        ElencoComuni(1532).CAP = "89817"


        ElencoComuni(1533).Comune = "BRIAVACCA"
        ElencoComuni(1533).Provincia = "MI"
        ElencoComuni(1533).Codice = "B170"
        ElencoComuni(1533).CAP = ""


        ElencoComuni(1534).Comune = "BRICHERASIO"
        ElencoComuni(1534).Provincia = "TO"
        ElencoComuni(1534).Codice = "B171"
        ElencoComuni(1534).CAP = "10060"


        ElencoComuni(1535).Comune = "BRIENNO"
        ElencoComuni(1535).Provincia = "CO"
        ElencoComuni(1535).Codice = "B172"
        ElencoComuni(1535).CAP = "22010"


        ElencoComuni(1536).Comune = "BRIENZA"
        ElencoComuni(1536).Provincia = "PZ"
        ElencoComuni(1536).Codice = "B173"
        ElencoComuni(1536).CAP = "85050"


        ' B174 appears four times: here and on the three BRIGA MARITTIMA rows at 1539 to 1541.
        ' BRIGA ALTA (B175) sits between them, so the rows for one code are split by a row with
        ' another code.
        ElencoComuni(1537).Comune = "BRIGA"
        ElencoComuni(1537).Provincia = "CN"
        ElencoComuni(1537).Codice = "B174"
        ElencoComuni(1537).CAP = ""


        ElencoComuni(1538).Comune = "BRIGA ALTA"
        ElencoComuni(1538).Provincia = "CN"
        ElencoComuni(1538).Codice = "B175"
        ElencoComuni(1538).CAP = ""


        ' Rows 1539, 1540 and 1541 are equal in all four fields. A search by name or by code
        ' returns BRIGA MARITTIMA three times, and a search by code B174 returns a fourth row,
        ' BRIGA, as well.
        ElencoComuni(1539).Comune = "BRIGA MARITTIMA"
        ElencoComuni(1539).Provincia = "CN"
        ElencoComuni(1539).Codice = "B174"
        ElencoComuni(1539).CAP = ""


        ElencoComuni(1540).Comune = "BRIGA MARITTIMA"
        ElencoComuni(1540).Provincia = "CN"
        ElencoComuni(1540).Codice = "B174"
        ElencoComuni(1540).CAP = ""


        ElencoComuni(1541).Comune = "BRIGA MARITTIMA"
        ElencoComuni(1541).Provincia = "CN"
        ElencoComuni(1541).Codice = "B174"
        ElencoComuni(1541).CAP = ""


        ElencoComuni(1542).Comune = "BRIGA NOVARESE"
        ElencoComuni(1542).Provincia = "NO"
        ElencoComuni(1542).Codice = "B176"
        ElencoComuni(1542).CAP = "28010"


        ' The two BRIGNANO rows differ in province and code. B177 (AL) is shared with BRIGNANO DEL
        ' CURONE and B178 (BG) with BRIGNANO GERA D'ADDA, so each short name pairs with one longer
        ' name in its own province.
        ElencoComuni(1543).Comune = "BRIGNANO"
        ElencoComuni(1543).Provincia = "AL"
        ElencoComuni(1543).Codice = "B177"
        ElencoComuni(1543).CAP = ""


        ElencoComuni(1544).Comune = "BRIGNANO"
        ElencoComuni(1544).Provincia = "BG"
        ElencoComuni(1544).Codice = "B178"
        ElencoComuni(1544).CAP = ""


        ElencoComuni(1545).Comune = "BRIGNANO DEL CURONE"
        ElencoComuni(1545).Provincia = "AL"
        ElencoComuni(1545).Codice = "B177"
        ElencoComuni(1545).CAP = ""


        ElencoComuni(1546).Comune = "BRIGNANO GERA D'ADDA"
        ElencoComuni(1546).Provincia = "BG"
        ElencoComuni(1546).Codice = "B178"
        ElencoComuni(1546).CAP = "24053"


        ' BRIGNANO GERA D'ADDA comes before BRIGNANO-FRASCATA because a space (character code 32)
        ' sorts before a hyphen (45). The same order puts BOSCO VALTRAVAGLIA before BOSCOMARE.
        ElencoComuni(1547).Comune = "BRIGNANO-FRASCATA"
        ElencoComuni(1547).Provincia = "AL"
        ElencoComuni(1547).Codice = "B179"
        ElencoComuni(1547).CAP = ""


        ' BRINDISI appears under BR (B180, CAP 72100) and under PZ (B181, no CAP). B181 is also on
        ' BRINDISI MONTAGNA, so a lookup by code B181 returns two different names.
        ElencoComuni(1548).Comune = "BRINDISI"
        ElencoComuni(1548).Provincia = "BR"
        ElencoComuni(1548).Codice = "B180"
        ElencoComuni(1548).CAP = "72100"


        ElencoComuni(1549).Comune = "BRINDISI"
        ElencoComuni(1549).Provincia = "PZ"
        ElencoComuni(1549).Codice = "B181"
        ElencoComuni(1549).CAP = ""


        ElencoComuni(1550).Comune = "BRINDISI MONTAGNA"
        ElencoComuni(1550).Provincia = "PZ"
        ElencoComuni(1550).Codice = "B181"
        ElencoComuni(1550).CAP = ""


        ElencoComuni(1551).Comune = "BRINZIO"
        ElencoComuni(1551).Provincia = "VA"
        ElencoComuni(1551).Codice = "B182"
        ElencoComuni(1551).CAP = "21030"


        ElencoComuni(1552).Comune = "BRIONA"
        ElencoComuni(1552).Provincia = "NO"
        ElencoComuni(1552).Codice = "B183"
        ElencoComuni(1552).CAP = "28072"


        ElencoComuni(1553).Comune = "BRIONE"
        ElencoComuni(1553).Provincia = "BS"
        ElencoComuni(1553).Codice = "B184"
        ElencoComuni(1553).CAP = "25060"


        ' BRIONE appears under BS (B184) and TN (B185), each with its own CAP. Name plus province
        ' picks one row, and so does code alone.
        ElencoComuni(1554).Comune = "BRIONE"
        ElencoComuni(1554).Provincia = "TN"
        ElencoComuni(1554).Codice = "B185"
        ElencoComuni(1554).CAP = "38083"


        ' Provincia is two letters or "*". "PL" appears only on this row in this block, so code
        ' that checks provinces against a fixed list has to include it, or this row fails the
        ' check.
        ElencoComuni(1555).Comune = "BRIONI MAGGIORE"
        ElencoComuni(1555).Provincia = "PL"
        ElencoComuni(1555).Codice = "B186"
        ElencoComuni(1555).CAP = ""


        ElencoComuni(1556).Comune = "BRIOSCO"
        ElencoComuni(1556).Provincia = "MI"
        ElencoComuni(1556).Codice = "B187"
        ElencoComuni(1556).CAP = "20040"


        ElencoComuni(1557).Comune = "BRISIGHELLA"
        ElencoComuni(1557).Provincia = "RA"
        ElencoComuni(1557).Codice = "B188"
        ElencoComuni(1557).CAP = "48013"


        ElencoComuni(1558).Comune = "BRISINO"
        ElencoComuni(1558).Provincia = "NO"
        ElencoComuni(1558).Codice = "B189"
        ElencoComuni(1558).CAP = ""


        ' BRISSAGO (B190) and BRISSAGO-VALTRAVAGLIA (B191) have different codes, while BOVISIO and
        ' BOVISIO-MASCIAGO share B105. A hyphenated suffix says nothing about whether the code is
        ' shared.
        ElencoComuni(1559).Comune = "BRISSAGO"
        ElencoComuni(1559).Provincia = "VA"
        ElencoComuni(1559).Codice = "B190"
        ElencoComuni(1559).CAP = ""


        ElencoComuni(1560).Comune = "BRISSAGO-VALTRAVAGLIA"
        ElencoComuni(1560).Provincia = "VA"
        ElencoComuni(1560).Codice = "B191"
        ElencoComuni(1560).CAP = ""


        ElencoComuni(1561).Comune = "BRISSOGNE"
        ElencoComuni(1561).Provincia = "AO"
        ElencoComuni(1561).Codice = "B192"
        ElencoComuni(1561).CAP = "11020"


        ElencoComuni(1562).Comune = "BRITTOLI"
        ElencoComuni(1562).Provincia = "PE"
        ElencoComuni(1562).Codice = "B193"
        ElencoComuni(1562).CAP = "65010"


        ElencoComuni(1563).Comune = "BRIVIO"
        ElencoComuni(1563).Provincia = "CO"
        ElencoComuni(1563).Codice = "B194"
        ElencoComuni(1563).CAP = ""


        ' The same code, B194, appears under two provinces, CO and LC. As with BRIATICO (CZ, VV)
        ' and BROGNATURO (CZ, VV), only one of the two rows has a CAP.
        ElencoComuni(1564).Comune = "BRIVIO"
        ElencoComuni(1564).Provincia = "LC"
        ElencoComuni(1564).Codice = "B194"
        ElencoComuni(1564).CAP = "23883"


        ' BROCCO and BROCCOSTELLA share B195 and FR, and only the second has a CAP. No space
        ' separates the two names, so StartsWith("BROCCO") matches both and the first match has an
        ' empty CAP.
        ElencoComuni(1565).Comune = "BROCCO"
        ElencoComuni(1565).Provincia = "FR"
        ElencoComuni(1565).Codice = "B195"
        ElencoComuni(1565).CAP = ""


        ElencoComuni(1566).Comune = "BROCCOSTELLA"
        ElencoComuni(1566).Provincia = "FR"
        ElencoComuni(1566).Codice = "B195"
        ElencoComuni(1566).CAP = "03030"


        ElencoComuni(1567).Comune = "BROGLIANO"
        ElencoComuni(1567).Provincia = "VI"
        ElencoComuni(1567).Codice = "B196"
        ElencoComuni(1567).CAP = "36070"


        ElencoComuni(1568).Comune = "BROGNATURO"
        ElencoComuni(1568).Provincia = "CZ"
        ElencoComuni(1568).Codice = "B197"
        ElencoComuni(1568).CAP = ""


        ElencoComuni(1569).Comune = "BROGNATURO"
        ElencoComuni(1569).Provincia = "VV"
        ElencoComuni(1569).Codice = "B197"
        ElencoComuni(1569).CAP = "89822"


        ElencoComuni(1570).Comune = "BROLO"
        ElencoComuni(1570).Provincia = "ME"
        ElencoComuni(1570).Codice = "B198"
        ElencoComuni(1570).CAP = "98061"


        ElencoComuni(1571).Comune = "BROLPASINO"
        ElencoComuni(1571).Provincia = "CR"
        ElencoComuni(1571).Codice = "B199"
        ElencoComuni(1571).CAP = ""


        ElencoComuni(1572).Comune = "BRONDELLO"
        ElencoComuni(1572).Provincia = "CN"
        ElencoComuni(1572).Codice = "B200"
        ElencoComuni(1572).CAP = "12030"


        ElencoComuni(1573).Comune = "BRONI"
        ElencoComuni(1573).Provincia = "PV"
        ElencoComuni(1573).Codice = "B201"
        ElencoComuni(1573).CAP = "27043"


        ElencoComuni(1574).Comune = "BRONTE"
        ElencoComuni(1574).Provincia = "CT"
        ElencoComuni(1574).Codice = "B202"
        ElencoComuni(1574).CAP = "95034"


        ' Only a Contains or EndsWith test on Comune finds this row from its second part,
        ' "BRANZOLL". Both StartsWith and an exact match need the text before the separator.
        ElencoComuni(1575).Comune = "BRONZOLO * BRANZOLL"
        ElencoComuni(1575).Provincia = "BZ"
        ElencoComuni(1575).Codice = "B203"
        ElencoComuni(1575).CAP = ""


        ElencoComuni(1576).Comune = "BROSSASCO"
        ElencoComuni(1576).Provincia = "CN"
        ElencoComuni(1576).Codice = "B204"
        ElencoComuni(1576).CAP = "12020"


        ElencoComuni(1577).Comune = "BROSSO"
        ElencoComuni(1577).Provincia = "TO"
        ElencoComuni(1577).Codice = "B205"
        ElencoComuni(1577).CAP = "10080"


        ' BROVELLO (B206) has a code of its own. The two BROVELLO-CARPUGNINO rows that follow
        ' share B207 instead, so StartsWith("BROVELLO") returns three rows with two codes.
        ElencoComuni(1578).Comune = "BROVELLO"
        ElencoComuni(1578).Provincia = "NO"
        ElencoComuni(1578).Codice = "B206"
        ElencoComuni(1578).CAP = ""


        ElencoComuni(1579).Comune = "BROVELLO-CARPUGNINO"
        ElencoComuni(1579).Provincia = "NO"
        ElencoComuni(1579).Codice = "B207"
        ElencoComuni(1579).CAP = ""


        ' The two BROVELLO-CARPUGNINO rows, under NO and VB, both leave CAP empty. Unlike the
        ' other two-province pairs in this block, neither row here supplies a CAP for this name.
        ElencoComuni(1580).Comune = "BROVELLO-CARPUGNINO"
        ElencoComuni(1580).Provincia = "VB"
        ElencoComuni(1580).Codice = "B207"
        ElencoComuni(1580).CAP = ""


        ElencoComuni(1581).Comune = "BROVIDA"
        ElencoComuni(1581).Provincia = "SV"
        ElencoComuni(1581).Codice = "B208"
        ElencoComuni(1581).CAP = ""


        ' Rows 1581 and 1582 are equal in all four fields, so BROVIDA (SV) comes back twice from
        ' any search that collects every match.
        ElencoComuni(1582).Comune = "BROVIDA"
        ElencoComuni(1582).Provincia = "SV"
        ElencoComuni(1582).Codice = "B208"
        ElencoComuni(1582).CAP = ""


        ElencoComuni(1583).Comune = "BROZOLO"
        ElencoComuni(1583).Provincia = "TO"
        ElencoComuni(1583).Codice = "B209"
        ElencoComuni(1583).CAP = "10020"


        ElencoComuni(1584).Comune = "BROZZI"
        ElencoComuni(1584).Provincia = "FI"
        ElencoComuni(1584).Codice = "B210"
        ElencoComuni(1584).CAP = "50145"


        ' BROZZI appears four times, at 1584 to 1587, with all four fields the same each time, so
        ' a name search returns four equal rows.
        ElencoComuni(1585).Comune = "BROZZI"
        ElencoComuni(1585).Provincia = "FI"
        ElencoComuni(1585).Codice = "B210"
        ElencoComuni(1585).CAP = "50145"


        ElencoComuni(1586).Comune = "BROZZI"
        ElencoComuni(1586).Provincia = "FI"
        ElencoComuni(1586).Codice = "B210"
        ElencoComuni(1586).CAP = "50145"


        ElencoComuni(1587).Comune = "BROZZI"
        ElencoComuni(1587).Provincia = "FI"
        ElencoComuni(1587).Codice = "B210"
        ElencoComuni(1587).CAP = "50145"


        ElencoComuni(1588).Comune = "BROZZO"
        ElencoComuni(1588).Provincia = "BS"
        ElencoComuni(1588).Codice = "B211"
        ElencoComuni(1588).CAP = "25060"


        ElencoComuni(1589).Comune = "BRUGHERIO"
        ElencoComuni(1589).Provincia = "MI"
        ElencoComuni(1589).Codice = "B212"
        ElencoComuni(1589).CAP = "20047"


        ElencoComuni(1590).Comune = "BRUGINE"
        ElencoComuni(1590).Provincia = "PD"
        ElencoComuni(1590).Codice = "B213"
        ElencoComuni(1590).CAP = "35020"


        ElencoComuni(1591).Comune = "BRUGNATO"
        ElencoComuni(1591).Provincia = "SP"
        ElencoComuni(1591).Codice = "B214"
        ElencoComuni(1591).CAP = "19020"


        ElencoComuni(1592).Comune = "BRUGNERA"
        ElencoComuni(1592).Provincia = "PN"
        ElencoComuni(1592).Codice = "B215"
        ElencoComuni(1592).CAP = "33070"


        ElencoComuni(1593).Comune = "BRUINO"
        ElencoComuni(1593).Provincia = "TO"
        ElencoComuni(1593).Codice = "B216"
        ElencoComuni(1593).CAP = "10090"


        ElencoComuni(1594).Comune = "BRUMANO"
        ElencoComuni(1594).Provincia = "BG"
        ElencoComuni(1594).Codice = "B217"
        ElencoComuni(1594).CAP = "24037"


        ElencoComuni(1595).Comune = "BRUNATE"
        ElencoComuni(1595).Provincia = "CO"
        ElencoComuni(1595).Codice = "B218"
        ElencoComuni(1595).CAP = "22034"


        ' BRUNEI appears twice with the same code Z207, once under "GB" and once under "*". A
        ' filter on Provincia = "*" finds only the second row, while a search by code finds both.
        ElencoComuni(1596).Comune = "BRUNEI"
        ' A Z code does not imply Provincia "*": this row has Z207 under "GB". A test on Codice
        ' starting with "Z" returns this row, while a test on Provincia = "*" leaves it out.
        ElencoComuni(1596).Provincia = "GB"
        ElencoComuni(1596).Codice = "Z207"
        ElencoComuni(1596).CAP = ""


        ElencoComuni(1597).Comune = "BRUNEI"
        ElencoComuni(1597).Provincia = "*"
        ElencoComuni(1597).Codice = "Z207"
        ElencoComuni(1597).CAP = ""


        ElencoComuni(1598).Comune = "BRUNELLO"
        ElencoComuni(1598).Provincia = "VA"
        ElencoComuni(1598).Codice = "B219"
        ElencoComuni(1598).CAP = "21020"


        ElencoComuni(1599).Comune = "BRUNICO * BRUNECK"
        ElencoComuni(1599).Provincia = "BZ"
        ElencoComuni(1599).Codice = "B220"
        ElencoComuni(1599).CAP = ""


        ElencoComuni(1600).Comune = "BRUNO"
        ElencoComuni(1600).Provincia = "AT"
        ElencoComuni(1600).Codice = "B221"
        ElencoComuni(1600).CAP = "14046"


        ElencoComuni(1601).Comune = "BRUNTINO"
        ElencoComuni(1601).Provincia = "BG"
        ElencoComuni(1601).Codice = "B222"
        ElencoComuni(1601).CAP = ""


        ElencoComuni(1602).Comune = "BRUSAPORTO"
        ElencoComuni(1602).Provincia = "BG"
        ElencoComuni(1602).Codice = "B223"
        ElencoComuni(1602).CAP = "24060"


        ' BRUSASCHETTO (AL) sits between BRUSAPORTO (BG) and BRUSASCO (TO), because H sorts before
        ' O at the eighth character. Name order decides placement, so rows of one province are not
        ' grouped together.
        ElencoComuni(1603).Comune = "BRUSASCHETTO"
        ElencoComuni(1603).Provincia = "AL"
        ElencoComuni(1603).Codice = "B224"
        ElencoComuni(1603).CAP = "15020"


        ElencoComuni(1604).Comune = "BRUSASCO"
        ElencoComuni(1604).Provincia = "TO"
        ElencoComuni(1604).Codice = "B225"
        ElencoComuni(1604).CAP = "10020"


        ' BRUSASCO is B225 with CAP 10020, while BRUSASCO CAVAGNOLO is B226 with no CAP. The
        ' longer name takes neither the code nor the CAP of the shorter one.
        ElencoComuni(1605).Comune = "BRUSASCO CAVAGNOLO"
        ElencoComuni(1605).Provincia = "TO"
        ElencoComuni(1605).Codice = "B226"
        ElencoComuni(1605).CAP = ""


        ' Index 1606 is the last slot written here, and it repeats 1605 in all four fields. A
        ' block that fills later slots has to start at 1607, or it overwrites this row or leaves a
        ' slot unset.
        ElencoComuni(1606).Comune = "BRUSASCO CAVAGNOLO"
        ElencoComuni(1606).Provincia = "TO"
        ElencoComuni(1606).Codice = "B226"
        ElencoComuni(1606).CAP = ""


    End Sub

End Module
