' Fills slots 8240 through 8440 of the ElencoComuni table, 201 rows in all. Each row gets a place
' name (Comune), a province tag (Provincia), a four-character code (Codice) and a postal code
' (CAP) kept as text. Codici_41 takes no arguments, reads nothing back and returns nothing, so its
' whole effect is 804 literal field writes that leave every other slot untouched. The table must
' already reach index 8440, with writable slots, before the call. Rows go in ascending
' character-code order of Comune, and because every value is a constant, calling the method again
' rewrites the same data.
Partial Module CodiciComuni

#Region " Caricamento Standard "

    ''' <summary>
    ''' Runs straight through with no branches, loops or checks, so it has no input handling of its
    ''' own. The two ways it can fail both come from the table. An index past the upper bound throws
    ''' an out-of-range exception at the first such write. If the element type were a reference
    ''' type, a slot still holding Nothing would throw NullReferenceException. Either way, rows
    ''' already written stay written and later rows are skipped. Being Private, it is reachable only
    ''' from code inside CodiciComuni.
    ''' </summary>
    Private Sub Codici_41()

        ' Each row's index is 8240 plus its position counting from zero, so ORTA NOVA, the tenth
        ' row, lands at 8240 + 9 = 8249. Adding a row inside the block means shifting every later
        ' index; otherwise the new row overwrites an existing one. CAP here is the empty string,
        ' as in many rows of this block, so readers of CAP cannot count on five digits.
        ElencoComuni(8240).Comune = "ORSARA-DAUNO IRPINA"
        ElencoComuni(8240).Provincia = "AV"
        ElencoComuni(8240).Codice = "G125"
        ElencoComuni(8240).CAP = ""

        ' The four assignments in a row are independent of one another and all use the same index,
        ' so a failure on a row's first write stops the method before any of that row's fields
        ' change.
        ElencoComuni(8241).Comune = "ORSENIGO"
        ElencoComuni(8241).Provincia = "CO"
        ElencoComuni(8241).Codice = "G126"
        ElencoComuni(8241).CAP = "22030"

        ElencoComuni(8242).Comune = "ORSERA"
        ElencoComuni(8242).Provincia = "PL"
        ElencoComuni(8242).Codice = "G127"
        ElencoComuni(8242).CAP = ""

        ElencoComuni(8243).Comune = "ORSOGNA"
        ElencoComuni(8243).Provincia = "CH"
        ElencoComuni(8243).Codice = "G128"
        ElencoComuni(8243).CAP = "66036"

        ElencoComuni(8244).Comune = "ORSOMARSO"
        ElencoComuni(8244).Provincia = "CS"
        ElencoComuni(8244).Codice = "G129"
        ElencoComuni(8244).CAP = "87020"

        ' ORTA is written three times, at 8245 (CE), 8246 (FG) and 8247 (NO), each with its own
        ' code, so Comune alone does not pick one row and a name search must also compare
        ' Provincia. Equal names are not kept in Provincia order: here CE, FG, NO happen to rise,
        ' but at 8296–8297 and 8301–8302 MI comes before LO.
        ElencoComuni(8245).Comune = "ORTA"
        ElencoComuni(8245).Provincia = "CE"
        ElencoComuni(8245).Codice = "G130"
        ElencoComuni(8245).CAP = ""

        ElencoComuni(8246).Comune = "ORTA"
        ElencoComuni(8246).Provincia = "FG"
        ElencoComuni(8246).Codice = "G131"
        ElencoComuni(8246).CAP = ""

        ElencoComuni(8247).Comune = "ORTA"
        ElencoComuni(8247).Provincia = "NO"
        ElencoComuni(8247).Codice = "G132"
        ElencoComuni(8247).CAP = ""

        ' G130 is also the code of ORTA at 8245, so a search by Codice returns two rows with
        ' different names in the same province. The next two rows repeat the pattern: G131 links
        ' 8246 and 8249, and G132 links 8247 and 8250, each time pairing a short name with a
        ' longer one.
        ElencoComuni(8248).Comune = "ORTA DI ATELLA"
        ElencoComuni(8248).Provincia = "CE"
        ElencoComuni(8248).Codice = "G130"
        ElencoComuni(8248).CAP = "81030"

        ElencoComuni(8249).Comune = "ORTA NOVA"
        ElencoComuni(8249).Provincia = "FG"
        ElencoComuni(8249).Codice = "G131"
        ElencoComuni(8249).CAP = "71045"

        ElencoComuni(8250).Comune = "ORTA NOVARESE"
        ElencoComuni(8250).Provincia = "NO"
        ElencoComuni(8250).Codice = "G132"
        ElencoComuni(8250).CAP = ""

        ElencoComuni(8251).Comune = "ORTA SAN GIULIO"
        ElencoComuni(8251).Provincia = "NO"
        ElencoComuni(8251).Codice = "G134"
        ElencoComuni(8251).CAP = "28016"

        ' CAP is a string so that leading zeros survive. Converted to an integer, "09040" here and
        ' "01028" on the next row would become 9040 and 1028, and would no longer compare equal to
        ' the five-character text.
        ElencoComuni(8252).Comune = "ORTACESUS"
        ElencoComuni(8252).Provincia = "CA"
        ElencoComuni(8252).Codice = "G133"
        ElencoComuni(8252).CAP = "09040"

        ElencoComuni(8253).Comune = "ORTE"
        ElencoComuni(8253).Provincia = "VT"
        ElencoComuni(8253).Codice = "G135"
        ElencoComuni(8253).CAP = "01028"

        ElencoComuni(8254).Comune = "ORTELLE"
        ElencoComuni(8254).Provincia = "LE"
        ElencoComuni(8254).Codice = "G136"
        ElencoComuni(8254).CAP = "73030"

        ElencoComuni(8255).Comune = "ORTEZZANO"
        ElencoComuni(8255).Provincia = "AP"
        ElencoComuni(8255).Codice = "G137"
        ElencoComuni(8255).CAP = "63020"

        ElencoComuni(8256).Comune = "ORTI"
        ElencoComuni(8256).Provincia = "RC"
        ElencoComuni(8256).Codice = "G138"
        ElencoComuni(8256).CAP = "89060"

        ElencoComuni(8257).Comune = "ORTIGNANO"
        ElencoComuni(8257).Provincia = "AR"
        ElencoComuni(8257).Codice = "G139"
        ElencoComuni(8257).CAP = "52010"

        ' Shares G139 with ORTIGNANO at 8257 but leaves CAP empty, while 8257 carries 52010. A
        ' code search that stops at the first match in index order therefore returns 8257 together
        ' with its postal code.
        ElencoComuni(8258).Comune = "ORTIGNANO RAGGIOLO"
        ElencoComuni(8258).Provincia = "AR"
        ElencoComuni(8258).Codice = "G139"
        ElencoComuni(8258).CAP = ""

        ' Codice values do not follow the array order. G125 to G139 rise with the names above, but
        ' this row has M240, ORTODONICO below has F479 and ORVINIO has B595. The array is
        ' therefore sorted by name only, and a lookup by code cannot bisect it.
        ElencoComuni(8259).Comune = "ORTISE'"
        ElencoComuni(8259).Provincia = "TN"
        ElencoComuni(8259).Codice = "M240"
        ElencoComuni(8259).CAP = ""

        ' The name holds two forms joined by " * ", and the row above ends in an apostrophe. Every
        ' name in this block is uppercase, so an exact, case-sensitive comparison must reproduce
        ' both these characters and the casing. This asterisk sits inside Comune, unlike the rows
        ' whose Provincia is "*", so a check for that tag must read Provincia.
        ElencoComuni(8260).Comune = "ORTISEI * SANKT ULRICH"
        ElencoComuni(8260).Provincia = "BZ"
        ElencoComuni(8260).Codice = "G140"
        ElencoComuni(8260).CAP = ""

        ElencoComuni(8261).Comune = "ORTODONICO"
        ElencoComuni(8261).Provincia = "SA"
        ElencoComuni(8261).Codice = "F479"
        ElencoComuni(8261).CAP = "84060"

        ElencoComuni(8262).Comune = "ORTONA"
        ElencoComuni(8262).Provincia = "CH"
        ElencoComuni(8262).Codice = "G141"
        ElencoComuni(8262).CAP = "66026"

        ElencoComuni(8263).Comune = "ORTONA DEI MARSI"
        ElencoComuni(8263).Provincia = "AQ"
        ElencoComuni(8263).Codice = "G142"
        ElencoComuni(8263).CAP = "67050"

        ElencoComuni(8264).Comune = "ORTONOVO"
        ElencoComuni(8264).Provincia = "SP"
        ElencoComuni(8264).Codice = "G143"
        ElencoComuni(8264).CAP = "19034"

        ElencoComuni(8265).Comune = "ORTOVERO"
        ElencoComuni(8265).Provincia = "SV"
        ElencoComuni(8265).Codice = "G144"
        ElencoComuni(8265).CAP = "17037"

        ' Postal codes repeat across rows: 67050 also appears at 8263, and 08020 appears at 8268,
        ' 8276, 8324 and 8335. A CAP alone therefore does not pick out one row.
        ElencoComuni(8266).Comune = "ORTUCCHIO"
        ElencoComuni(8266).Provincia = "AQ"
        ElencoComuni(8266).Codice = "G145"
        ElencoComuni(8266).CAP = "67050"

        ElencoComuni(8267).Comune = "ORTUERI"
        ElencoComuni(8267).Provincia = "NU"
        ElencoComuni(8267).Codice = "G146"
        ElencoComuni(8267).CAP = "08036"

        ElencoComuni(8268).Comune = "ORUNE"
        ElencoComuni(8268).Provincia = "NU"
        ElencoComuni(8268).Codice = "G147"
        ElencoComuni(8268).CAP = "08020"

        ElencoComuni(8269).Comune = "ORVIETO"
        ElencoComuni(8269).Provincia = "TR"
        ElencoComuni(8269).Codice = "G148"
        ElencoComuni(8269).CAP = "05018"

        ElencoComuni(8270).Comune = "ORVINIO"
        ElencoComuni(8270).Provincia = "RI"
        ElencoComuni(8270).Codice = "B595"
        ElencoComuni(8270).CAP = "02035"

        ElencoComuni(8271).Comune = "ORZINUOVI"
        ElencoComuni(8271).Provincia = "BS"
        ElencoComuni(8271).Codice = "G149"
        ElencoComuni(8271).CAP = "25034"

        ElencoComuni(8272).Comune = "ORZIVECCHI"
        ElencoComuni(8272).Provincia = "BS"
        ElencoComuni(8272).Codice = "G150"
        ElencoComuni(8272).CAP = "25030"

        ElencoComuni(8273).Comune = "OSASCO"
        ElencoComuni(8273).Provincia = "TO"
        ElencoComuni(8273).Codice = "G151"
        ElencoComuni(8273).CAP = "10060"

        ElencoComuni(8274).Comune = "OSASIO"
        ElencoComuni(8274).Provincia = "TO"
        ElencoComuni(8274).Codice = "G152"
        ElencoComuni(8274).CAP = "10040"

        ElencoComuni(8275).Comune = "OSCHIRI"
        ElencoComuni(8275).Provincia = "SS"
        ElencoComuni(8275).Codice = "G153"
        ElencoComuni(8275).CAP = "07027"

        ElencoComuni(8276).Comune = "OSIDDA"
        ElencoComuni(8276).Provincia = "NU"
        ElencoComuni(8276).Codice = "G154"
        ElencoComuni(8276).CAP = "08020"

        ElencoComuni(8277).Comune = "OSIGLIA"
        ElencoComuni(8277).Provincia = "SV"
        ElencoComuni(8277).Codice = "G155"
        ElencoComuni(8277).CAP = "17010"

        ElencoComuni(8278).Comune = "OSILO"
        ElencoComuni(8278).Provincia = "SS"
        ElencoComuni(8278).Codice = "G156"
        ElencoComuni(8278).CAP = "07033"

        ElencoComuni(8279).Comune = "OSIMO"
        ElencoComuni(8279).Provincia = "AN"
        ElencoComuni(8279).Codice = "G157"
        ElencoComuni(8279).CAP = "60027"

        ElencoComuni(8280).Comune = "OSINI"
        ElencoComuni(8280).Provincia = "NU"
        ElencoComuni(8280).Codice = "G158"
        ElencoComuni(8280).CAP = "08040"

        ElencoComuni(8281).Comune = "OSIO SOPRA"
        ElencoComuni(8281).Provincia = "BG"
        ElencoComuni(8281).Codice = "G159"
        ElencoComuni(8281).CAP = "24040"

        ElencoComuni(8282).Comune = "OSIO SOTTO"
        ElencoComuni(8282).Provincia = "BG"
        ElencoComuni(8282).Codice = "G160"
        ElencoComuni(8282).CAP = "24046"

        ' OSMATE and OSMATE-LENTATE on the next row share E529 and both leave CAP empty, so
        ' following the code from one to the other yields no postal code within this block. The
        ' hyphen is part of the name and must be matched as written.
        ElencoComuni(8283).Comune = "OSMATE"
        ElencoComuni(8283).Provincia = "VA"
        ElencoComuni(8283).Codice = "E529"
        ElencoComuni(8283).CAP = ""

        ElencoComuni(8284).Comune = "OSMATE-LENTATE"
        ElencoComuni(8284).Provincia = "VA"
        ElencoComuni(8284).Codice = "E529"
        ElencoComuni(8284).CAP = ""

        ElencoComuni(8285).Comune = "OSNAGO"
        ElencoComuni(8285).Provincia = "CO"
        ElencoComuni(8285).Codice = "G161"
        ElencoComuni(8285).CAP = ""

        ' OSNAGO appears under CO at 8285 and under LC here with the same code, G161, and only
        ' this row has a CAP. The same code under two province tags recurs for G166, G171, G218
        ' and G241 below, so Codice plus Provincia, not Codice alone, separates such pairs.
        ElencoComuni(8286).Comune = "OSNAGO"
        ElencoComuni(8286).Provincia = "LC"
        ElencoComuni(8286).Codice = "G161"
        ElencoComuni(8286).CAP = "23875"

        ElencoComuni(8287).Comune = "OSOLI"
        ElencoComuni(8287).Provincia = "AP"
        ElencoComuni(8287).Codice = "G162"
        ElencoComuni(8287).CAP = ""

        ElencoComuni(8288).Comune = "OSOPPO"
        ElencoComuni(8288).Provincia = "UD"
        ElencoComuni(8288).Codice = "G163"
        ElencoComuni(8288).CAP = "33010"

        ElencoComuni(8289).Comune = "OSPEDALETTI"
        ElencoComuni(8289).Provincia = "IM"
        ElencoComuni(8289).Codice = "G164"
        ElencoComuni(8289).CAP = "18014"

        ' Four OSPEDALETTO rows follow (AV, MI, PD, TN, codes G165 to G168), and only the TN row
        ' has a CAP. Each of the first three codes returns on a longer name below. For example,
        ' searching G166 in this block finds 8291, 8296 and 8297, whose CAP values are "", "" and
        ' "26864", so only the third row gives a postal code.
        ElencoComuni(8290).Comune = "OSPEDALETTO"
        ElencoComuni(8290).Provincia = "AV"
        ElencoComuni(8290).Codice = "G165"
        ElencoComuni(8290).CAP = ""

        ElencoComuni(8291).Comune = "OSPEDALETTO"
        ElencoComuni(8291).Provincia = "MI"
        ElencoComuni(8291).Codice = "G166"
        ElencoComuni(8291).CAP = ""

        ElencoComuni(8292).Comune = "OSPEDALETTO"
        ElencoComuni(8292).Provincia = "PD"
        ElencoComuni(8292).Codice = "G167"
        ElencoComuni(8292).CAP = ""

        ElencoComuni(8293).Comune = "OSPEDALETTO"
        ElencoComuni(8293).Provincia = "TN"
        ElencoComuni(8293).Codice = "G168"
        ElencoComuni(8293).CAP = "38050"

        ElencoComuni(8294).Comune = "OSPEDALETTO D'ALPINOLO"
        ElencoComuni(8294).Provincia = "AV"
        ElencoComuni(8294).Codice = "G165"
        ElencoComuni(8294).CAP = "83014"

        ElencoComuni(8295).Comune = "OSPEDALETTO EUGANEO"
        ElencoComuni(8295).Provincia = "PD"
        ElencoComuni(8295).Codice = "G167"
        ElencoComuni(8295).CAP = "35045"

        ElencoComuni(8296).Comune = "OSPEDALETTO LODIGIANO"
        ElencoComuni(8296).Provincia = "MI"
        ElencoComuni(8296).Codice = "G166"
        ElencoComuni(8296).CAP = ""

        ElencoComuni(8297).Comune = "OSPEDALETTO LODIGIANO"
        ElencoComuni(8297).Provincia = "LO"
        ElencoComuni(8297).Codice = "G166"
        ElencoComuni(8297).CAP = "26864"

        ' OSPITALE and OSPITALE DI CADORE share G169: the shorter name has no CAP and the longer
        ' one has 32010. This is the same short-name-without-CAP, long-name-with-CAP pattern seen
        ' for G165, G167 and G205.
        ElencoComuni(8298).Comune = "OSPITALE"
        ElencoComuni(8298).Provincia = "BL"
        ElencoComuni(8298).Codice = "G169"
        ElencoComuni(8298).CAP = ""

        ElencoComuni(8299).Comune = "OSPITALE DI CADORE"
        ElencoComuni(8299).Provincia = "BL"
        ElencoComuni(8299).Codice = "G169"
        ElencoComuni(8299).CAP = "32010"

        ElencoComuni(8300).Comune = "OSPITALETTO"
        ElencoComuni(8300).Provincia = "BS"
        ElencoComuni(8300).Codice = "G170"
        ElencoComuni(8300).CAP = "25035"

        ' Both OSSAGO LODIGIANO rows, MI and LO, share G171, and neither has a CAP. MI is written
        ' before LO although L sorts before M, so rows with equal names are not ordered by
        ' Provincia.
        ElencoComuni(8301).Comune = "OSSAGO LODIGIANO"
        ElencoComuni(8301).Provincia = "MI"
        ElencoComuni(8301).Codice = "G171"
        ElencoComuni(8301).CAP = ""

        ElencoComuni(8302).Comune = "OSSAGO LODIGIANO"
        ElencoComuni(8302).Provincia = "LO"
        ElencoComuni(8302).Codice = "G171"
        ElencoComuni(8302).CAP = ""

        ElencoComuni(8303).Comune = "OSSALENGO"
        ElencoComuni(8303).Provincia = "CR"
        ElencoComuni(8303).Codice = "G172"
        ElencoComuni(8303).CAP = ""

        ElencoComuni(8304).Comune = "OSSANA"
        ElencoComuni(8304).Provincia = "TN"
        ElencoComuni(8304).Codice = "G173"
        ElencoComuni(8304).CAP = "38026"

        ElencoComuni(8305).Comune = "OSSANESGA"
        ElencoComuni(8305).Provincia = "BG"
        ElencoComuni(8305).Codice = "G174"
        ElencoComuni(8305).CAP = ""

        ElencoComuni(8306).Comune = "OSSECCA VITTUGLIA"
        ElencoComuni(8306).Provincia = "GO"
        ElencoComuni(8306).Codice = "G175"
        ElencoComuni(8306).CAP = ""

        ElencoComuni(8307).Comune = "OSSEGLIANO SAN MICHELE"
        ElencoComuni(8307).Provincia = "GO"
        ElencoComuni(8307).Codice = "G176"
        ElencoComuni(8307).CAP = ""

        ElencoComuni(8308).Comune = "OSSERO"
        ElencoComuni(8308).Provincia = "PL"
        ElencoComuni(8308).Codice = "G177"
        ElencoComuni(8308).CAP = ""

        ElencoComuni(8309).Comune = "OSSI"
        ElencoComuni(8309).Provincia = "SS"
        ElencoComuni(8309).Codice = "G178"
        ElencoComuni(8309).CAP = "07045"

        ElencoComuni(8310).Comune = "OSSIMO"
        ElencoComuni(8310).Provincia = "BS"
        ElencoComuni(8310).Codice = "G179"
        ElencoComuni(8310).CAP = ""

        ElencoComuni(8311).Comune = "OSSOLARO"
        ElencoComuni(8311).Provincia = "CR"
        ElencoComuni(8311).Codice = "G180"
        ElencoComuni(8311).CAP = ""

        ElencoComuni(8312).Comune = "OSSONA"
        ElencoComuni(8312).Provincia = "MI"
        ElencoComuni(8312).Codice = "G181"
        ElencoComuni(8312).CAP = "20010"

        ElencoComuni(8313).Comune = "OSSUCCIO"
        ElencoComuni(8313).Provincia = "CO"
        ElencoComuni(8313).Codice = "G182"
        ElencoComuni(8313).CAP = "22010"

        ElencoComuni(8314).Comune = "OSTANA"
        ElencoComuni(8314).Provincia = "CN"
        ElencoComuni(8314).Codice = "G183"
        ElencoComuni(8314).CAP = "12030"

        ElencoComuni(8315).Comune = "OSTELLATO"
        ElencoComuni(8315).Provincia = "FE"
        ElencoComuni(8315).Codice = "G184"
        ElencoComuni(8315).CAP = "44020"

        ElencoComuni(8316).Comune = "OSTIANO"
        ElencoComuni(8316).Provincia = "CR"
        ElencoComuni(8316).Codice = "G185"
        ElencoComuni(8316).CAP = "26032"

        ElencoComuni(8317).Comune = "OSTIGLIA"
        ElencoComuni(8317).Provincia = "MN"
        ElencoComuni(8317).Codice = "G186"
        ElencoComuni(8317).CAP = "46035"

        ' OSTRA and OSTRA VETERE have unrelated codes, F401 and F581, yet share the CAP 60010, so
        ' neither a name prefix nor a postal code implies a shared Codice.
        ElencoComuni(8318).Comune = "OSTRA"
        ElencoComuni(8318).Provincia = "AN"
        ElencoComuni(8318).Codice = "F401"
        ElencoComuni(8318).CAP = "60010"

        ElencoComuni(8319).Comune = "OSTRA VETERE"
        ElencoComuni(8319).Provincia = "AN"
        ElencoComuni(8319).Codice = "F581"
        ElencoComuni(8319).CAP = "60010"

        ElencoComuni(8320).Comune = "OSTUNI"
        ElencoComuni(8320).Provincia = "BR"
        ElencoComuni(8320).Codice = "G187"
        ElencoComuni(8320).CAP = "72017"

        ElencoComuni(8321).Comune = "OTRANTO"
        ElencoComuni(8321).Provincia = "LE"
        ElencoComuni(8321).Codice = "G188"
        ElencoComuni(8321).CAP = "73028"

        ElencoComuni(8322).Comune = "OTRICOLI"
        ElencoComuni(8322).Provincia = "TR"
        ElencoComuni(8322).Codice = "G189"
        ElencoComuni(8322).CAP = "05030"

        ' OTTAIANO here and OTTAVIANO at 8326 are different strings with the same code, G190, and
        ' only 8326 has a CAP, 80044. A name search for one spelling never returns the other,
        ' while a code search returns both.
        ElencoComuni(8323).Comune = "OTTAIANO"
        ElencoComuni(8323).Provincia = "NA"
        ElencoComuni(8323).Codice = "G190"
        ElencoComuni(8323).CAP = ""

        ElencoComuni(8324).Comune = "OTTANA"
        ElencoComuni(8324).Provincia = "NU"
        ElencoComuni(8324).Codice = "G191"
        ElencoComuni(8324).CAP = "08020"

        ElencoComuni(8325).Comune = "OTTATI"
        ElencoComuni(8325).Provincia = "SA"
        ElencoComuni(8325).Codice = "G192"
        ElencoComuni(8325).CAP = "84020"

        ElencoComuni(8326).Comune = "OTTAVIANO"
        ElencoComuni(8326).Provincia = "NA"
        ElencoComuni(8326).Codice = "G190"
        ElencoComuni(8326).CAP = "80044"

        ElencoComuni(8327).Comune = "OTTIGLIO"
        ElencoComuni(8327).Provincia = "AL"
        ElencoComuni(8327).Codice = "G193"
        ElencoComuni(8327).CAP = "15038"

        ElencoComuni(8328).Comune = "OTTOBIANO"
        ElencoComuni(8328).Provincia = "PV"
        ElencoComuni(8328).Codice = "G194"
        ElencoComuni(8328).CAP = "27030"

        ElencoComuni(8329).Comune = "OTTONE"
        ElencoComuni(8329).Provincia = "PC"
        ElencoComuni(8329).Codice = "G195"
        ElencoComuni(8329).CAP = "29026"

        ElencoComuni(8330).Comune = "OULX"
        ElencoComuni(8330).Provincia = "TO"
        ElencoComuni(8330).Codice = "G196"
        ElencoComuni(8330).CAP = "10056"

        ElencoComuni(8331).Comune = "OVADA"
        ElencoComuni(8331).Provincia = "AL"
        ElencoComuni(8331).Codice = "G197"
        ElencoComuni(8331).CAP = "15076"

        ElencoComuni(8332).Comune = "OVARO"
        ElencoComuni(8332).Provincia = "UD"
        ElencoComuni(8332).Codice = "G198"
        ElencoComuni(8332).CAP = "33025"

        ElencoComuni(8333).Comune = "OVIGLIO"
        ElencoComuni(8333).Provincia = "AL"
        ElencoComuni(8333).Codice = "G199"
        ElencoComuni(8333).CAP = "15026"

        ElencoComuni(8334).Comune = "OVINDOLI"
        ElencoComuni(8334).Provincia = "AQ"
        ElencoComuni(8334).Codice = "G200"
        ElencoComuni(8334).CAP = "67046"

        ElencoComuni(8335).Comune = "OVODDA"
        ElencoComuni(8335).Provincia = "NU"
        ElencoComuni(8335).Codice = "G201"
        ElencoComuni(8335).CAP = "08020"

        ' G012 is far below the neighbouring G-codes (G201 above, G202 below), another case where
        ' code order and name order part ways.
        ElencoComuni(8336).Comune = "OYACE"
        ElencoComuni(8336).Provincia = "AO"
        ElencoComuni(8336).Codice = "G012"
        ElencoComuni(8336).CAP = "11010"

        ElencoComuni(8337).Comune = "OZEGNA"
        ElencoComuni(8337).Provincia = "TO"
        ElencoComuni(8337).Codice = "G202"
        ElencoComuni(8337).CAP = "10080"

        ElencoComuni(8338).Comune = "OZIERI"
        ElencoComuni(8338).Provincia = "SS"
        ElencoComuni(8338).Codice = "G203"
        ElencoComuni(8338).CAP = "07014"

        ' G204 is written three times (8339, 8342, 8343), and only 8343 carries a CAP, 15039. G205
        ' is written at 8340 and 8341, with a CAP only on 8341.
        ElencoComuni(8339).Comune = "OZZANO"
        ElencoComuni(8339).Provincia = "AL"
        ElencoComuni(8339).Codice = "G204"
        ElencoComuni(8339).CAP = ""

        ElencoComuni(8340).Comune = "OZZANO"
        ElencoComuni(8340).Provincia = "BO"
        ElencoComuni(8340).Codice = "G205"
        ElencoComuni(8340).CAP = ""

        ElencoComuni(8341).Comune = "OZZANO DELL'EMILIA"
        ElencoComuni(8341).Provincia = "BO"
        ElencoComuni(8341).Codice = "G205"
        ElencoComuni(8341).CAP = "40064"

        ElencoComuni(8342).Comune = "OZZANO DI ROBIANO"
        ElencoComuni(8342).Provincia = "AL"
        ElencoComuni(8342).Codice = "G204"
        ElencoComuni(8342).CAP = ""

        ElencoComuni(8343).Comune = "OZZANO MONFERRATO"
        ElencoComuni(8343).Provincia = "AL"
        ElencoComuni(8343).Codice = "G204"
        ElencoComuni(8343).CAP = "15039"

        ElencoComuni(8344).Comune = "OZZERO"
        ElencoComuni(8344).Provincia = "MI"
        ElencoComuni(8344).Codice = "G206"
        ElencoComuni(8344).CAP = "20080"

        ElencoComuni(8345).Comune = "PABILLONIS"
        ElencoComuni(8345).Provincia = "CA"
        ElencoComuni(8345).Codice = "G207"
        ElencoComuni(8345).CAP = "09030"

        ElencoComuni(8346).Comune = "PACE DEL MELA"
        ElencoComuni(8346).Provincia = "ME"
        ElencoComuni(8346).Codice = "G209"
        ElencoComuni(8346).CAP = "98042"

        ElencoComuni(8347).Comune = "PACECO"
        ElencoComuni(8347).Provincia = "TP"
        ElencoComuni(8347).Codice = "G208"
        ElencoComuni(8347).CAP = "91027"

        ElencoComuni(8348).Comune = "PACENTRO"
        ElencoComuni(8348).Provincia = "AQ"
        ElencoComuni(8348).Codice = "G210"
        ElencoComuni(8348).CAP = "67030"

        ElencoComuni(8349).Comune = "PACHINO"
        ElencoComuni(8349).Provincia = "SR"
        ElencoComuni(8349).Codice = "G211"
        ElencoComuni(8349).CAP = "96018"

        ElencoComuni(8350).Comune = "PACIANO"
        ElencoComuni(8350).Provincia = "PG"
        ElencoComuni(8350).Codice = "G212"
        ElencoComuni(8350).CAP = "06060"

        ElencoComuni(8351).Comune = "PADENGHE"
        ElencoComuni(8351).Provincia = "BS"
        ElencoComuni(8351).Codice = "G213"
        ElencoComuni(8351).CAP = ""

        ElencoComuni(8352).Comune = "PADENGHE SUL GARDA"
        ElencoComuni(8352).Provincia = "BS"
        ElencoComuni(8352).Codice = "G213"
        ElencoComuni(8352).CAP = "25080"

        ElencoComuni(8353).Comune = "PADERGNONE"
        ElencoComuni(8353).Provincia = "TN"
        ElencoComuni(8353).Codice = "G214"
        ElencoComuni(8353).CAP = "38070"

        ' This row and the next hold identical values in all four fields, so any search over these
        ' fields sees two equal matches, and either one yields the same data. The same holds for
        ' PALAZZO PIVERONE at 8426 and 8427.
        ElencoComuni(8354).Comune = "PADERNA"
        ElencoComuni(8354).Provincia = "AL"
        ElencoComuni(8354).Codice = "G215"
        ElencoComuni(8354).CAP = "15050"

        ElencoComuni(8355).Comune = "PADERNA"
        ElencoComuni(8355).Provincia = "AL"
        ElencoComuni(8355).Codice = "G215"
        ElencoComuni(8355).CAP = "15050"

        ElencoComuni(8356).Comune = "PADERNELLO"
        ElencoComuni(8356).Provincia = "BS"
        ElencoComuni(8356).Codice = "G216"
        ElencoComuni(8356).CAP = "25022"

        ' PADERNO appears at 8357–8361 under BS, CO, CR, MI and TV with codes G217 to G221 and no
        ' CAP. Each code recurs on a longer name below: G217 at 8369, G218 at 8363 and 8364, G219
        ' at 8362 and 8368, G220 at 8367 and 8370, and G221 at 8365 and 8366. A code search from
        ' any of these rows reaches the longer names, and among them only some carry a CAP.
        ElencoComuni(8357).Comune = "PADERNO"
        ElencoComuni(8357).Provincia = "BS"
        ElencoComuni(8357).Codice = "G217"
        ElencoComuni(8357).CAP = ""

        ElencoComuni(8358).Comune = "PADERNO"
        ElencoComuni(8358).Provincia = "CO"
        ElencoComuni(8358).Codice = "G218"
        ElencoComuni(8358).CAP = ""

        ElencoComuni(8359).Comune = "PADERNO"
        ElencoComuni(8359).Provincia = "CR"
        ElencoComuni(8359).Codice = "G219"
        ElencoComuni(8359).CAP = ""

        ElencoComuni(8360).Comune = "PADERNO"
        ElencoComuni(8360).Provincia = "MI"
        ElencoComuni(8360).Codice = "G220"
        ElencoComuni(8360).CAP = ""

        ElencoComuni(8361).Comune = "PADERNO"
        ElencoComuni(8361).Provincia = "TV"
        ElencoComuni(8361).Codice = "G221"
        ElencoComuni(8361).CAP = ""

        ElencoComuni(8362).Comune = "PADERNO CREMONESE"
        ElencoComuni(8362).Provincia = "CR"
        ElencoComuni(8362).Codice = "G219"
        ElencoComuni(8362).CAP = ""

        ElencoComuni(8363).Comune = "PADERNO D'ADDA"
        ElencoComuni(8363).Provincia = "CO"
        ElencoComuni(8363).Codice = "G218"
        ElencoComuni(8363).CAP = ""

        ElencoComuni(8364).Comune = "PADERNO D'ADDA"
        ElencoComuni(8364).Provincia = "LC"
        ElencoComuni(8364).Codice = "G218"
        ElencoComuni(8364).CAP = "23877"

        ElencoComuni(8365).Comune = "PADERNO D'ASOLO"
        ElencoComuni(8365).Provincia = "TV"
        ElencoComuni(8365).Codice = "G221"
        ElencoComuni(8365).CAP = ""

        ElencoComuni(8366).Comune = "PADERNO DEL GRAPPA"
        ElencoComuni(8366).Provincia = "TV"
        ElencoComuni(8366).Codice = "G221"
        ElencoComuni(8366).CAP = "31017"

        ElencoComuni(8367).Comune = "PADERNO DUGNANO"
        ElencoComuni(8367).Provincia = "MI"
        ElencoComuni(8367).Codice = "G220"
        ElencoComuni(8367).CAP = "20037"

        ElencoComuni(8368).Comune = "PADERNO FASOLARO"
        ElencoComuni(8368).Provincia = "CR"
        ElencoComuni(8368).Codice = "G219"
        ElencoComuni(8368).CAP = ""

        ElencoComuni(8369).Comune = "PADERNO FRANCIACORTA"
        ElencoComuni(8369).Provincia = "BS"
        ElencoComuni(8369).Codice = "G217"
        ElencoComuni(8369).CAP = "25050"

        ElencoComuni(8370).Comune = "PADERNO MILANESE"
        ElencoComuni(8370).Provincia = "MI"
        ElencoComuni(8370).Codice = "G220"
        ElencoComuni(8370).CAP = ""

        ' PADERNO OSSOLARO and PADERNO PONCHIELLI share G222, with a CAP only on the latter,
        ' 26024. OSSOLARO on its own, at 8311, has the separate code G180.
        ElencoComuni(8371).Comune = "PADERNO OSSOLARO"
        ElencoComuni(8371).Provincia = "CR"
        ElencoComuni(8371).Codice = "G222"
        ElencoComuni(8371).CAP = ""

        ElencoComuni(8372).Comune = "PADERNO PONCHIELLI"
        ElencoComuni(8372).Provincia = "CR"
        ElencoComuni(8372).Codice = "G222"
        ElencoComuni(8372).CAP = "26024"

        ElencoComuni(8373).Comune = "PADERNO ROBBIATE"
        ElencoComuni(8373).Provincia = "CO"
        ElencoComuni(8373).Codice = "G223"
        ElencoComuni(8373).CAP = ""

        ElencoComuni(8374).Comune = "PADOVA"
        ElencoComuni(8374).Provincia = "PD"
        ElencoComuni(8374).Codice = "G224"
        ElencoComuni(8374).CAP = "35100"

        ElencoComuni(8375).Comune = "PADRIA"
        ElencoComuni(8375).Provincia = "SS"
        ElencoComuni(8375).Codice = "G225"
        ElencoComuni(8375).CAP = "07015"

        ElencoComuni(8376).Comune = "PADRU"
        ElencoComuni(8376).Provincia = "SS"
        ElencoComuni(8376).Codice = "M301"
        ElencoComuni(8376).CAP = "07020"

        ElencoComuni(8377).Comune = "PADULA"
        ElencoComuni(8377).Provincia = "SA"
        ElencoComuni(8377).Codice = "G226"
        ElencoComuni(8377).CAP = "84034"

        ElencoComuni(8378).Comune = "PADULI"
        ElencoComuni(8378).Provincia = "BN"
        ElencoComuni(8378).Codice = "G227"
        ElencoComuni(8378).CAP = "82020"

        ElencoComuni(8379).Comune = "PAESANA"
        ElencoComuni(8379).Provincia = "CN"
        ElencoComuni(8379).Codice = "G228"
        ElencoComuni(8379).CAP = "12034"

        ElencoComuni(8380).Comune = "PAESE"
        ElencoComuni(8380).Provincia = "TV"
        ElencoComuni(8380).Codice = "G229"
        ElencoComuni(8380).CAP = "31038"

        ' Rows whose Provincia is "*" carry a code starting with Z (Z126 here, Z236 at 8406, Z734
        ' at 8417) and no CAP. They sit among the ordinary names in plain alphabetical position,
        ' so only the Provincia tag, not the index, sets them apart.
        ElencoComuni(8381).Comune = "PAESI BASSI"
        ElencoComuni(8381).Provincia = "*"
        ElencoComuni(8381).Codice = "Z126"
        ElencoComuni(8381).CAP = ""

        ElencoComuni(8382).Comune = "PAGANI"
        ElencoComuni(8382).Provincia = "SA"
        ElencoComuni(8382).Codice = "G230"
        ElencoComuni(8382).CAP = "84016"

        ElencoComuni(8383).Comune = "PAGANICA"
        ElencoComuni(8383).Provincia = "AQ"
        ElencoComuni(8383).Codice = "G231"
        ElencoComuni(8383).CAP = "67016"

        ' C782 sits among G-codes, as M301 does at 8376, so code order and name order disagree
        ' again. PAGANICO SABINO on the next row has the unrelated G232.
        ElencoComuni(8384).Comune = "PAGANICO"
        ElencoComuni(8384).Provincia = "GR"
        ElencoComuni(8384).Codice = "C782"
        ElencoComuni(8384).CAP = "58048"

        ElencoComuni(8385).Comune = "PAGANICO SABINO"
        ElencoComuni(8385).Provincia = "RI"
        ElencoComuni(8385).Codice = "G232"
        ElencoComuni(8385).CAP = "02020"

        ElencoComuni(8386).Comune = "PAGAZZANO"
        ElencoComuni(8386).Provincia = "BG"
        ElencoComuni(8386).Codice = "G233"
        ElencoComuni(8386).CAP = "24040"

        ElencoComuni(8387).Comune = "PAGLIARA"
        ElencoComuni(8387).Provincia = "ME"
        ElencoComuni(8387).Codice = "G234"
        ElencoComuni(8387).CAP = "98020"

        ElencoComuni(8388).Comune = "PAGLIARE"
        ElencoComuni(8388).Provincia = "AP"
        ElencoComuni(8388).Codice = "G235"
        ElencoComuni(8388).CAP = "63036"

        ElencoComuni(8389).Comune = "PAGLIERES"
        ElencoComuni(8389).Provincia = "CN"
        ElencoComuni(8389).Codice = "G236"
        ElencoComuni(8389).CAP = ""

        ElencoComuni(8390).Comune = "PAGLIETA"
        ElencoComuni(8390).Provincia = "CH"
        ElencoComuni(8390).Codice = "G237"
        ElencoComuni(8390).CAP = "66020"

        ElencoComuni(8391).Comune = "PAGNACCO"
        ElencoComuni(8391).Provincia = "UD"
        ElencoComuni(8391).Codice = "G238"
        ElencoComuni(8391).CAP = "33010"

        ElencoComuni(8392).Comune = "PAGNANO"
        ElencoComuni(8392).Provincia = "CO"
        ElencoComuni(8392).Codice = "G239"
        ElencoComuni(8392).CAP = ""

        ElencoComuni(8393).Comune = "PAGNANO VALSASSINA"
        ElencoComuni(8393).Provincia = "CO"
        ElencoComuni(8393).Codice = "G239"
        ElencoComuni(8393).CAP = ""

        ElencoComuni(8394).Comune = "PAGNO"
        ElencoComuni(8394).Provincia = "CN"
        ElencoComuni(8394).Codice = "G240"
        ElencoComuni(8394).CAP = "12030"

        ElencoComuni(8395).Comune = "PAGNONA"
        ElencoComuni(8395).Provincia = "CO"
        ElencoComuni(8395).Codice = "G241"
        ElencoComuni(8395).CAP = ""

        ElencoComuni(8396).Comune = "PAGNONA"
        ElencoComuni(8396).Provincia = "LC"
        ElencoComuni(8396).Codice = "G241"
        ElencoComuni(8396).CAP = "23833"

        ElencoComuni(8397).Comune = "PAGO"
        ElencoComuni(8397).Provincia = "AV"
        ElencoComuni(8397).Codice = "G242"
        ElencoComuni(8397).CAP = ""

        ElencoComuni(8398).Comune = "PAGO"
        ElencoComuni(8398).Provincia = "BN"
        ElencoComuni(8398).Codice = "G243"
        ElencoComuni(8398).CAP = ""

        ElencoComuni(8399).Comune = "PAGO DEL VALLO DI LAURO"
        ElencoComuni(8399).Provincia = "AV"
        ElencoComuni(8399).Codice = "G242"
        ElencoComuni(8399).CAP = "83020"

        ElencoComuni(8400).Comune = "PAGO VEIANO"
        ElencoComuni(8400).Provincia = "BN"
        ElencoComuni(8400).Codice = "G243"
        ElencoComuni(8400).CAP = "82020"

        ElencoComuni(8401).Comune = "PAINA"
        ElencoComuni(8401).Provincia = "MI"
        ElencoComuni(8401).Codice = "G244"
        ElencoComuni(8401).CAP = "20030"

        ElencoComuni(8402).Comune = "PAIRANA"
        ElencoComuni(8402).Provincia = "PV"
        ElencoComuni(8402).Codice = "G245"
        ElencoComuni(8402).CAP = ""

        ElencoComuni(8403).Comune = "PAISCO"
        ElencoComuni(8403).Provincia = "BS"
        ElencoComuni(8403).Codice = "G246"
        ElencoComuni(8403).CAP = "25051"

        ElencoComuni(8404).Comune = "PAISCO LOVENO"
        ElencoComuni(8404).Provincia = "BS"
        ElencoComuni(8404).Codice = "G247"
        ElencoComuni(8404).CAP = ""

        ElencoComuni(8405).Comune = "PAITONE"
        ElencoComuni(8405).Provincia = "BS"
        ElencoComuni(8405).Codice = "G248"
        ElencoComuni(8405).CAP = "25080"

        ElencoComuni(8406).Comune = "PAKISTAN"
        ElencoComuni(8406).Provincia = "*"
        ElencoComuni(8406).Codice = "Z236"
        ElencoComuni(8406).CAP = ""

        ElencoComuni(8407).Comune = "PALADINA"
        ElencoComuni(8407).Provincia = "BG"
        ElencoComuni(8407).Codice = "G249"
        ElencoComuni(8407).CAP = "24030"

        ElencoComuni(8408).Comune = "PALAGANO"
        ElencoComuni(8408).Provincia = "MO"
        ElencoComuni(8408).Codice = "G250"
        ElencoComuni(8408).CAP = "41046"

        ElencoComuni(8409).Comune = "PALAGIANELLO"
        ElencoComuni(8409).Provincia = "TA"
        ElencoComuni(8409).Codice = "G251"
        ElencoComuni(8409).CAP = "74018"

        ElencoComuni(8410).Comune = "PALAGIANO"
        ElencoComuni(8410).Provincia = "TA"
        ElencoComuni(8410).Codice = "G252"
        ElencoComuni(8410).CAP = "74019"

        ElencoComuni(8411).Comune = "PALAGONIA"
        ElencoComuni(8411).Provincia = "CT"
        ElencoComuni(8411).Codice = "G253"
        ElencoComuni(8411).CAP = "95046"

        ElencoComuni(8412).Comune = "PALAIA"
        ElencoComuni(8412).Provincia = "PI"
        ElencoComuni(8412).Codice = "G254"
        ElencoComuni(8412).CAP = "56036"

        ElencoComuni(8413).Comune = "PALANZANO"
        ElencoComuni(8413).Provincia = "PR"
        ElencoComuni(8413).Codice = "G255"
        ElencoComuni(8413).CAP = "43025"

        ElencoComuni(8414).Comune = "PALANZO"
        ElencoComuni(8414).Provincia = "CO"
        ElencoComuni(8414).Codice = "G256"
        ElencoComuni(8414).CAP = ""

        ElencoComuni(8415).Comune = "PALATA"
        ElencoComuni(8415).Provincia = "CB"
        ElencoComuni(8415).Codice = "G257"
        ElencoComuni(8415).CAP = "86037"

        ElencoComuni(8416).Comune = "PALAU"
        ElencoComuni(8416).Provincia = "SS"
        ElencoComuni(8416).Codice = "G258"
        ElencoComuni(8416).CAP = "07020"

        ' PALAU is written under SS (G258, CAP 07020) at 8416 and under "*" (Z734) here, so the
        ' name alone matches both. The "*" row comes second even though "*" has a lower character
        ' code than any letter, another case of equal names not being ordered by Provincia.
        ElencoComuni(8417).Comune = "PALAU"
        ElencoComuni(8417).Provincia = "*"
        ElencoComuni(8417).Codice = "Z734"
        ElencoComuni(8417).CAP = ""

        ' Provincia here is the three-character "USA", unlike the two-letter tags and "*"
        ' elsewhere in this block, so code that assumes a two-character Provincia would read only
        ' "US". This row shares Z734 with the PALAU row above.
        ElencoComuni(8418).Comune = "PALAU REPUBBLICA"
        ElencoComuni(8418).Provincia = "USA"
        ElencoComuni(8418).Codice = "Z734"
        ElencoComuni(8418).CAP = ""

        ElencoComuni(8419).Comune = "PALAZZAGO"
        ElencoComuni(8419).Provincia = "BG"
        ElencoComuni(8419).Codice = "G259"
        ElencoComuni(8419).CAP = "24030"

        ' PALAZZO appears under CR, PZ and TO with G260, G261 and G262, and each code is reused on
        ' longer names below: G260 at 8425 and 8428, G261 at 8429, and G262 at 8424. Among those
        ' longer rows, all but 8428 carry a CAP.
        ElencoComuni(8420).Comune = "PALAZZO"
        ElencoComuni(8420).Provincia = "CR"
        ElencoComuni(8420).Codice = "G260"
        ElencoComuni(8420).CAP = ""

        ElencoComuni(8421).Comune = "PALAZZO"
        ElencoComuni(8421).Provincia = "PZ"
        ElencoComuni(8421).Codice = "G261"
        ElencoComuni(8421).CAP = ""

        ElencoComuni(8422).Comune = "PALAZZO"
        ElencoComuni(8422).Provincia = "TO"
        ElencoComuni(8422).Codice = "G262"
        ElencoComuni(8422).CAP = ""

        ElencoComuni(8423).Comune = "PALAZZO ADRIANO"
        ElencoComuni(8423).Provincia = "PA"
        ElencoComuni(8423).Codice = "G263"
        ElencoComuni(8423).CAP = "90030"

        ElencoComuni(8424).Comune = "PALAZZO CANAVESE"
        ElencoComuni(8424).Provincia = "TO"
        ElencoComuni(8424).Codice = "G262"
        ElencoComuni(8424).CAP = "10010"

        ElencoComuni(8425).Comune = "PALAZZO PIGNANO"
        ElencoComuni(8425).Provincia = "CR"
        ElencoComuni(8425).Codice = "G260"
        ElencoComuni(8425).CAP = "26020"

        ElencoComuni(8426).Comune = "PALAZZO PIVERONE"
        ElencoComuni(8426).Provincia = "TO"
        ElencoComuni(8426).Codice = "G269"
        ElencoComuni(8426).CAP = ""

        ElencoComuni(8427).Comune = "PALAZZO PIVERONE"
        ElencoComuni(8427).Provincia = "TO"
        ElencoComuni(8427).Codice = "G269"
        ElencoComuni(8427).CAP = ""

        ElencoComuni(8428).Comune = "PALAZZO PUGNANO"
        ElencoComuni(8428).Provincia = "CR"
        ElencoComuni(8428).Codice = "G260"
        ElencoComuni(8428).CAP = ""

        ElencoComuni(8429).Comune = "PALAZZO SAN GERVASIO"
        ElencoComuni(8429).Provincia = "PZ"
        ElencoComuni(8429).Codice = "G261"
        ElencoComuni(8429).CAP = "85026"

        ' Five PALAZZOLO rows (8430–8434) each share a code with a longer name further down: G264
        ' with 8439, C340 with 8437, G265 with 8438, G266 with 8440 and G268 with 8436.
        ElencoComuni(8430).Comune = "PALAZZOLO"
        ElencoComuni(8430).Provincia = "BS"
        ElencoComuni(8430).Codice = "G264"
        ElencoComuni(8430).CAP = ""

        ' C340 is shared by PALAZZOLO under FR here and PALAZZOLO DI CASTROCIELO under CE at 8437.
        ' One code thus spans two province tags and two different names, and neither row has a
        ' CAP.
        ElencoComuni(8431).Comune = "PALAZZOLO"
        ElencoComuni(8431).Provincia = "FR"
        ElencoComuni(8431).Codice = "C340"
        ElencoComuni(8431).CAP = ""

        ElencoComuni(8432).Comune = "PALAZZOLO"
        ElencoComuni(8432).Provincia = "MI"
        ElencoComuni(8432).Codice = "G265"
        ElencoComuni(8432).CAP = ""

        ElencoComuni(8433).Comune = "PALAZZOLO"
        ElencoComuni(8433).Provincia = "NO"
        ElencoComuni(8433).Codice = "G266"
        ElencoComuni(8433).CAP = ""

        ElencoComuni(8434).Comune = "PALAZZOLO"
        ElencoComuni(8434).Provincia = "UD"
        ElencoComuni(8434).Codice = "G268"
        ElencoComuni(8434).CAP = ""

        ElencoComuni(8435).Comune = "PALAZZOLO ACREIDE"
        ElencoComuni(8435).Provincia = "SR"
        ElencoComuni(8435).Codice = "G267"
        ElencoComuni(8435).CAP = "96010"

        ElencoComuni(8436).Comune = "PALAZZOLO DELLO STELLA"
        ElencoComuni(8436).Provincia = "UD"
        ElencoComuni(8436).Codice = "G268"
        ElencoComuni(8436).CAP = "33056"

        ElencoComuni(8437).Comune = "PALAZZOLO DI CASTROCIELO"
        ElencoComuni(8437).Provincia = "CE"
        ElencoComuni(8437).Codice = "C340"
        ElencoComuni(8437).CAP = ""

        ElencoComuni(8438).Comune = "PALAZZOLO MILANESE"
        ElencoComuni(8438).Provincia = "MI"
        ElencoComuni(8438).Codice = "G265"
        ElencoComuni(8438).CAP = "20030"

        ElencoComuni(8439).Comune = "PALAZZOLO SULL'OGLIO"
        ElencoComuni(8439).Provincia = "BS"
        ElencoComuni(8439).Codice = "G264"
        ElencoComuni(8439).CAP = "25036"

        ' Last row: PALAZZOLO VERCELLESE under VC shares G266 with PALAZZOLO under NO at 8433,
        ' another code spanning two province tags. After this write the method returns, so 8440 is
        ' the highest index it touches and the bound the table must reach.
        ElencoComuni(8440).Comune = "PALAZZOLO VERCELLESE"
        ElencoComuni(8440).Provincia = "VC"
        ElencoComuni(8440).Codice = "G266"
        ElencoComuni(8440).CAP = "13040"

    End Sub

#End Region

End Module
