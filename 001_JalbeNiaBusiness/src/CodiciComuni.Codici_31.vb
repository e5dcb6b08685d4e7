' Fills a shared table, ElencoComuni, with fixed rows of four string fields each: a place name
' (Comune), a province or area tag (Provincia), a four-character code (Codice) and a postal code
' (CAP). Codici_31 writes indices 6230 to 6430 in one straight run with no loops or branches. Each
' statement line sets all four fields of one index, chained with the colon statement separator.
' Rows are sorted by Comune, from LONATE CEPPINO to MAGLIOLO. The array has to be allocated large
' enough before the method runs.
Partial Module CodiciComuni
    ''' <summary>
    ''' Takes no arguments and returns nothing, so its whole effect is on ElencoComuni. The indices
    ''' are literal constants, so the array's upper bound must be at least 6430 when this runs.
    ''' Otherwise the first out-of-range assignment throws IndexOutOfRangeException, leaving the
    ''' earlier rows of this run written and the later ones untouched. If the element type is a
    ''' class rather than a structure, each element must already exist, because a Nothing element
    ''' throws NullReferenceException on its first field assignment. Running the method again
    ''' rewrites the same constants.
    ''' </summary>
    Private Sub Codici_31()
        ' Index 6230 is the first slot this method fills, and each following line uses the next
        ' index. The indices therefore rise by one with no gaps up to 6430, giving 201 rows in
        ' all. Every row sets all four fields, so no field of these slots keeps a value from
        ' before the call.
        ElencoComuni(6230).Comune = "LONATE CEPPINO" : ElencoComuni(6230).Provincia = "VA" : ElencoComuni(6230).Codice = "E665" : ElencoComuni(6230).CAP = "21050"
        ElencoComuni(6231).Comune = "LONATE POZZOLO" : ElencoComuni(6231).Provincia = "VA" : ElencoComuni(6231).Codice = "E666" : ElencoComuni(6231).CAP = "21015"
        ElencoComuni(6232).Comune = "LONATO" : ElencoComuni(6232).Provincia = "BS" : ElencoComuni(6232).Codice = "E667" : ElencoComuni(6232).CAP = "25017"
        ElencoComuni(6233).Comune = "LONDA" : ElencoComuni(6233).Provincia = "FI" : ElencoComuni(6233).Codice = "E668" : ElencoComuni(6233).CAP = "50060"
        ElencoComuni(6234).Comune = "LONGANO" : ElencoComuni(6234).Provincia = "IS" : ElencoComuni(6234).Codice = "E669" : ElencoComuni(6234).CAP = "86090"
        ' CAP is set to an empty string here instead of being left unassigned, so the field reads
        ' as a zero-length String. Many rows in this block do the same, so code that formats or
        ' compares CAP has to handle an empty value as well as a five-digit one.
        ElencoComuni(6235).Comune = "LONGARDORE" : ElencoComuni(6235).Provincia = "CR" : ElencoComuni(6235).Codice = "E670" : ElencoComuni(6235).CAP = ""
        ElencoComuni(6236).Comune = "LONGARE" : ElencoComuni(6236).Provincia = "VI" : ElencoComuni(6236).Codice = "E671" : ElencoComuni(6236).CAP = "36023"
        ElencoComuni(6237).Comune = "LONGARONE" : ElencoComuni(6237).Provincia = "BL" : ElencoComuni(6237).Codice = "E672" : ElencoComuni(6237).CAP = "32013"
        ElencoComuni(6238).Comune = "LONGHENA" : ElencoComuni(6238).Provincia = "BS" : ElencoComuni(6238).Codice = "E673" : ElencoComuni(6238).CAP = "25030"
        ElencoComuni(6239).Comune = "LONGI" : ElencoComuni(6239).Provincia = "ME" : ElencoComuni(6239).Codice = "E674" : ElencoComuni(6239).CAP = "98070"
        ElencoComuni(6240).Comune = "LONGIANO" : ElencoComuni(6240).Provincia = "FC" : ElencoComuni(6240).Codice = "E675" : ElencoComuni(6240).CAP = ""
        ' The Comune value holds two names joined by a space, an asterisk and a space, and all of
        ' these are stored as ordinary characters. An exact comparison must include them. A search
        ' for LONGIARU' on its own finds this row only by a prefix or partial match.
        ElencoComuni(6241).Comune = "LONGIARU' * KAMPILL" : ElencoComuni(6241).Provincia = "BZ" : ElencoComuni(6241).Codice = "E676" : ElencoComuni(6241).CAP = ""
        ElencoComuni(6242).Comune = "LONGOBARDI" : ElencoComuni(6242).Provincia = "CS" : ElencoComuni(6242).Codice = "E677" : ElencoComuni(6242).CAP = "87030"
        ElencoComuni(6243).Comune = "LONGOBUCCO" : ElencoComuni(6243).Provincia = "CS" : ElencoComuni(6243).Codice = "E678" : ElencoComuni(6243).CAP = "87066"
        ' LONGONE appears three times, with Provincia CO, LI and RI and Codice E679, E680 and
        ' E681. Comune alone therefore does not pick out one row. For these three, pairing the
        ' name with Provincia does.
        ElencoComuni(6244).Comune = "LONGONE" : ElencoComuni(6244).Provincia = "CO" : ElencoComuni(6244).Codice = "E679" : ElencoComuni(6244).CAP = ""
        ElencoComuni(6245).Comune = "LONGONE" : ElencoComuni(6245).Provincia = "LI" : ElencoComuni(6245).Codice = "E680" : ElencoComuni(6245).CAP = ""
        ElencoComuni(6246).Comune = "LONGONE" : ElencoComuni(6246).Provincia = "RI" : ElencoComuni(6246).Codice = "E681" : ElencoComuni(6246).CAP = ""
        ' LONGONE AL SEGRINO reuses E679 from index 6244, and E681 appears at 6246, 6248 and 6249,
        ' so Codice is not unique in the table. A lookup for E681 meets three rows with different
        ' Comune values, and only the last of them, LONGONE SABINO, has a CAP.
        ElencoComuni(6247).Comune = "LONGONE AL SEGRINO" : ElencoComuni(6247).Provincia = "CO" : ElencoComuni(6247).Codice = "E679" : ElencoComuni(6247).CAP = "22030"
        ElencoComuni(6248).Comune = "LONGONE DI SAN SALVATORE MAGGIORE" : ElencoComuni(6248).Provincia = "RI" : ElencoComuni(6248).Codice = "E681" : ElencoComuni(6248).CAP = ""
        ElencoComuni(6249).Comune = "LONGONE SABINO" : ElencoComuni(6249).Provincia = "RI" : ElencoComuni(6249).Codice = "E681" : ElencoComuni(6249).CAP = "02020"
        ElencoComuni(6250).Comune = "LONIGO" : ElencoComuni(6250).Provincia = "VI" : ElencoComuni(6250).Codice = "E682" : ElencoComuni(6250).CAP = "36045"
        ' The trailing apostrophe is part of the stored name. Under an exact string comparison,
        ' LORANZE without it does not equal this value. Inside a VB double-quoted literal the
        ' apostrophe needs no escaping and does not start a comment.
        ElencoComuni(6251).Comune = "LORANZE'" : ElencoComuni(6251).Provincia = "TO" : ElencoComuni(6251).Codice = "E683" : ElencoComuni(6251).CAP = "10010"
        ElencoComuni(6252).Comune = "LOREGGIA" : ElencoComuni(6252).Provincia = "PD" : ElencoComuni(6252).Codice = "E684" : ElencoComuni(6252).CAP = "35010"
        ' LOREGLIA is stored under two provinces that share Codice E685: NO with an empty CAP
        ' here, and VB with 28893 at the next index. A search by Codice that stops at its first
        ' hit in ascending index order would return index 6253 and its empty CAP before it reached
        ' 6254.
        ElencoComuni(6253).Comune = "LOREGLIA" : ElencoComuni(6253).Provincia = "NO" : ElencoComuni(6253).Codice = "E685" : ElencoComuni(6253).CAP = ""
        ElencoComuni(6254).Comune = "LOREGLIA" : ElencoComuni(6254).Provincia = "VB" : ElencoComuni(6254).Codice = "E685" : ElencoComuni(6254).CAP = "28893"
        ElencoComuni(6255).Comune = "LORENTINO" : ElencoComuni(6255).Provincia = "BG" : ElencoComuni(6255).Codice = "E686" : ElencoComuni(6255).CAP = ""
        ElencoComuni(6256).Comune = "LORENZAGO" : ElencoComuni(6256).Provincia = "BL" : ElencoComuni(6256).Codice = "E687" : ElencoComuni(6256).CAP = ""
        ElencoComuni(6257).Comune = "LORENZAGO DI CADORE" : ElencoComuni(6257).Provincia = "BL" : ElencoComuni(6257).Codice = "E687" : ElencoComuni(6257).CAP = "32040"
        ElencoComuni(6258).Comune = "LORENZANA" : ElencoComuni(6258).Provincia = "PI" : ElencoComuni(6258).Codice = "E688" : ElencoComuni(6258).CAP = "56043"
        ElencoComuni(6259).Comune = "LOREO" : ElencoComuni(6259).Provincia = "RO" : ElencoComuni(6259).Codice = "E689" : ElencoComuni(6259).CAP = "45017"
        ElencoComuni(6260).Comune = "LORETO" : ElencoComuni(6260).Provincia = "AN" : ElencoComuni(6260).Codice = "E690" : ElencoComuni(6260).CAP = "60025"
        ElencoComuni(6261).Comune = "LORETO" : ElencoComuni(6261).Provincia = "PE" : ElencoComuni(6261).Codice = "E691" : ElencoComuni(6261).CAP = ""
        ElencoComuni(6262).Comune = "LORETO APRUTINO" : ElencoComuni(6262).Provincia = "PE" : ElencoComuni(6262).Codice = "E691" : ElencoComuni(6262).CAP = "65014"
        ElencoComuni(6263).Comune = "LORIA" : ElencoComuni(6263).Provincia = "TV" : ElencoComuni(6263).Codice = "E692" : ElencoComuni(6263).CAP = "31037"
        ElencoComuni(6264).Comune = "LORO" : ElencoComuni(6264).Provincia = "AR" : ElencoComuni(6264).Codice = "E693" : ElencoComuni(6264).CAP = ""
        ElencoComuni(6265).Comune = "LORO" : ElencoComuni(6265).Provincia = "MC" : ElencoComuni(6265).Codice = "E694" : ElencoComuni(6265).CAP = ""
        ElencoComuni(6266).Comune = "LORO CIUFFENNA" : ElencoComuni(6266).Provincia = "AR" : ElencoComuni(6266).Codice = "E693" : ElencoComuni(6266).CAP = "52024"
        ElencoComuni(6267).Comune = "LORO PICENO" : ElencoComuni(6267).Provincia = "MC" : ElencoComuni(6267).Codice = "E694" : ElencoComuni(6267).CAP = "62020"
        ElencoComuni(6268).Comune = "LORSICA" : ElencoComuni(6268).Provincia = "GE" : ElencoComuni(6268).Codice = "E695" : ElencoComuni(6268).CAP = "16045"
        ElencoComuni(6269).Comune = "LOSE" : ElencoComuni(6269).Provincia = "GO" : ElencoComuni(6269).Codice = "E696" : ElencoComuni(6269).CAP = ""
        ElencoComuni(6270).Comune = "LOSETO" : ElencoComuni(6270).Provincia = "BA" : ElencoComuni(6270).Codice = "E697" : ElencoComuni(6270).CAP = "70020"
        ElencoComuni(6271).Comune = "LOSINE" : ElencoComuni(6271).Provincia = "BS" : ElencoComuni(6271).Codice = "E698" : ElencoComuni(6271).CAP = "25050"
        ElencoComuni(6272).Comune = "LOTTULO" : ElencoComuni(6272).Provincia = "CN" : ElencoComuni(6272).Codice = "E699" : ElencoComuni(6272).CAP = "12020"
        ' CAP is kept as a String so that leading zeros survive. For example, "08040" converted to
        ' an Integer becomes 8040, which prints as four digits. Any numeric handling has to pad
        ' back to five characters to match the stored form.
        ElencoComuni(6273).Comune = "LOTZORAI" : ElencoComuni(6273).Provincia = "NU" : ElencoComuni(6273).Codice = "E700" : ElencoComuni(6273).CAP = "08040"
        ElencoComuni(6274).Comune = "LOVENO" : ElencoComuni(6274).Provincia = "BS" : ElencoComuni(6274).Codice = "E701" : ElencoComuni(6274).CAP = ""
        ElencoComuni(6275).Comune = "LOVENO" : ElencoComuni(6275).Provincia = "CO" : ElencoComuni(6275).Codice = "E702" : ElencoComuni(6275).CAP = ""
        ElencoComuni(6276).Comune = "LOVENO GRUMELLO" : ElencoComuni(6276).Provincia = "BS" : ElencoComuni(6276).Codice = "E701" : ElencoComuni(6276).CAP = ""
        ElencoComuni(6277).Comune = "LOVENO SOPRA MENAGGIO" : ElencoComuni(6277).Provincia = "CO" : ElencoComuni(6277).Codice = "E702" : ElencoComuni(6277).CAP = ""
        ElencoComuni(6278).Comune = "LOVER" : ElencoComuni(6278).Provincia = "TN" : ElencoComuni(6278).Codice = "E703" : ElencoComuni(6278).CAP = ""
        ElencoComuni(6279).Comune = "LOVERE" : ElencoComuni(6279).Provincia = "BG" : ElencoComuni(6279).Codice = "E704" : ElencoComuni(6279).CAP = "24065"
        ElencoComuni(6280).Comune = "LOVERO" : ElencoComuni(6280).Provincia = "SO" : ElencoComuni(6280).Codice = "E705" : ElencoComuni(6280).CAP = ""
        ElencoComuni(6281).Comune = "LOZIO" : ElencoComuni(6281).Provincia = "BS" : ElencoComuni(6281).Codice = "E706" : ElencoComuni(6281).CAP = "25053"
        ElencoComuni(6282).Comune = "LOZZA" : ElencoComuni(6282).Provincia = "VA" : ElencoComuni(6282).Codice = "E707" : ElencoComuni(6282).CAP = "21040"
        ' LOZZO has rows under BL, PD and VA with codes E708, E709 and E710. Each of those codes
        ' returns further down under a longer name in the same province: E708 at 6288 and 6289,
        ' and E709 at 6287. A row's Codice can be matched to its longer-named rows through Codice
        ' together with Provincia.
        ElencoComuni(6283).Comune = "LOZZO" : ElencoComuni(6283).Provincia = "BL" : ElencoComuni(6283).Codice = "E708" : ElencoComuni(6283).CAP = ""
        ElencoComuni(6284).Comune = "LOZZO" : ElencoComuni(6284).Provincia = "PD" : ElencoComuni(6284).Codice = "E709" : ElencoComuni(6284).CAP = ""
        ElencoComuni(6285).Comune = "LOZZO" : ElencoComuni(6285).Provincia = "VA" : ElencoComuni(6285).Codice = "E710" : ElencoComuni(6285).CAP = ""
        ElencoComuni(6286).Comune = "LOZZO" : ElencoComuni(6286).Provincia = "VA" : ElencoComuni(6286).Codice = "E710" : ElencoComuni(6286).CAP = ""
        ElencoComuni(6287).Comune = "LOZZO ATESTINO" : ElencoComuni(6287).Provincia = "PD" : ElencoComuni(6287).Codice = "E709" : ElencoComuni(6287).CAP = "35034"
        ElencoComuni(6288).Comune = "LOZZO CADORE" : ElencoComuni(6288).Provincia = "BL" : ElencoComuni(6288).Codice = "E708" : ElencoComuni(6288).CAP = ""
        ElencoComuni(6289).Comune = "LOZZO DI CADORE" : ElencoComuni(6289).Provincia = "BL" : ElencoComuni(6289).Codice = "E708" : ElencoComuni(6289).CAP = "32040"
        ElencoComuni(6290).Comune = "LOZZOLO" : ElencoComuni(6290).Provincia = "VC" : ElencoComuni(6290).Codice = "E711" : ElencoComuni(6290).CAP = "13045"
        ' The Comune LU is the same two-character text as the Provincia LU stored at index 6294. A
        ' search that matches a value without saying which field it compares could therefore hit
        ' both rows.
        ElencoComuni(6291).Comune = "LU" : ElencoComuni(6291).Provincia = "AL" : ElencoComuni(6291).Codice = "E712" : ElencoComuni(6291).CAP = "15040"
        ElencoComuni(6292).Comune = "LUBRIANO" : ElencoComuni(6292).Provincia = "VT" : ElencoComuni(6292).Codice = "E713" : ElencoComuni(6292).CAP = "01020"
        ' LUCCA is stored twice, under AG with E714 and under LU with E715, and only the LU row
        ' has a CAP. The AG row shares E714 with LUCCA SICULA at 6295, so the name LUCCA on its
        ' own is ambiguous between these two rows.
        ElencoComuni(6293).Comune = "LUCCA" : ElencoComuni(6293).Provincia = "AG" : ElencoComuni(6293).Codice = "E714" : ElencoComuni(6293).CAP = ""
        ElencoComuni(6294).Comune = "LUCCA" : ElencoComuni(6294).Provincia = "LU" : ElencoComuni(6294).Codice = "E715" : ElencoComuni(6294).CAP = "55100"
        ElencoComuni(6295).Comune = "LUCCA SICULA" : ElencoComuni(6295).Provincia = "AG" : ElencoComuni(6295).Codice = "E714" : ElencoComuni(6295).CAP = "92010"
        ElencoComuni(6296).Comune = "LUCERA" : ElencoComuni(6296).Provincia = "FG" : ElencoComuni(6296).Codice = "E716" : ElencoComuni(6296).CAP = "71036"
        ElencoComuni(6297).Comune = "LUCERNATE" : ElencoComuni(6297).Provincia = "MI" : ElencoComuni(6297).Codice = "E717" : ElencoComuni(6297).CAP = "20017"
        ElencoComuni(6298).Comune = "LUCIGNANO" : ElencoComuni(6298).Provincia = "AR" : ElencoComuni(6298).Codice = "E718" : ElencoComuni(6298).CAP = "52046"
        ElencoComuni(6299).Comune = "LUCINASCO" : ElencoComuni(6299).Provincia = "IM" : ElencoComuni(6299).Codice = "E719" : ElencoComuni(6299).CAP = "18027"
        ElencoComuni(6300).Comune = "LUCINICO" : ElencoComuni(6300).Provincia = "GO" : ElencoComuni(6300).Codice = "E720" : ElencoComuni(6300).CAP = "34070"
        ElencoComuni(6301).Comune = "LUCINO" : ElencoComuni(6301).Provincia = "CO" : ElencoComuni(6301).Codice = "E721" : ElencoComuni(6301).CAP = "22070"
        ElencoComuni(6302).Comune = "LUCITO" : ElencoComuni(6302).Provincia = "CB" : ElencoComuni(6302).Codice = "E722" : ElencoComuni(6302).CAP = "86030"
        ElencoComuni(6303).Comune = "LUCO DEI MARSI" : ElencoComuni(6303).Provincia = "AQ" : ElencoComuni(6303).Codice = "E723" : ElencoComuni(6303).CAP = "67056"
        ElencoComuni(6304).Comune = "LUCOLI" : ElencoComuni(6304).Provincia = "AQ" : ElencoComuni(6304).Codice = "E724" : ElencoComuni(6304).CAP = "67045"
        ElencoComuni(6305).Comune = "LUDRIANO" : ElencoComuni(6305).Provincia = "BS" : ElencoComuni(6305).Codice = "E725" : ElencoComuni(6305).CAP = "25030"
        ' Codice values do not follow index order. This row carries C033 between E725 and E726,
        ' and later rows carry E392, B387, E342 and M236. No Codice can be worked out from its
        ' index or its neighbours; each one is exactly what its literal gives.
        ElencoComuni(6306).Comune = "LUGAGNANO" : ElencoComuni(6306).Provincia = "MI" : ElencoComuni(6306).Codice = "C033" : ElencoComuni(6306).CAP = ""
        ElencoComuni(6307).Comune = "LUGAGNANO" : ElencoComuni(6307).Provincia = "PC" : ElencoComuni(6307).Codice = "E726" : ElencoComuni(6307).CAP = ""
        ElencoComuni(6308).Comune = "LUGAGNANO VAL D'ARDA" : ElencoComuni(6308).Provincia = "PC" : ElencoComuni(6308).Codice = "E726" : ElencoComuni(6308).CAP = "29018"
        ElencoComuni(6309).Comune = "LUGNACCO" : ElencoComuni(6309).Provincia = "TO" : ElencoComuni(6309).Codice = "E727" : ElencoComuni(6309).CAP = "10080"
        ElencoComuni(6310).Comune = "LUGNANO" : ElencoComuni(6310).Provincia = "RI" : ElencoComuni(6310).Codice = "E728" : ElencoComuni(6310).CAP = ""
        ElencoComuni(6311).Comune = "LUGNANO" : ElencoComuni(6311).Provincia = "RM" : ElencoComuni(6311).Codice = "E392" : ElencoComuni(6311).CAP = ""
        ElencoComuni(6312).Comune = "LUGNANO" : ElencoComuni(6312).Provincia = "TR" : ElencoComuni(6312).Codice = "E729" : ElencoComuni(6312).CAP = ""
        ElencoComuni(6313).Comune = "LUGNANO DI VILLA TROIANA" : ElencoComuni(6313).Provincia = "RI" : ElencoComuni(6313).Codice = "E728" : ElencoComuni(6313).CAP = ""
        ElencoComuni(6314).Comune = "LUGNANO IN TEVERINA" : ElencoComuni(6314).Provincia = "TR" : ElencoComuni(6314).Codice = "E729" : ElencoComuni(6314).CAP = "05020"
        ElencoComuni(6315).Comune = "LUGNANO LABICANO" : ElencoComuni(6315).Provincia = "RM" : ElencoComuni(6315).Codice = "E392" : ElencoComuni(6315).CAP = ""
        ElencoComuni(6316).Comune = "LUGO" : ElencoComuni(6316).Provincia = "RA" : ElencoComuni(6316).Codice = "E730" : ElencoComuni(6316).CAP = "48022"
        ElencoComuni(6317).Comune = "LUGO" : ElencoComuni(6317).Provincia = "VI" : ElencoComuni(6317).Codice = "E731" : ElencoComuni(6317).CAP = ""
        ElencoComuni(6318).Comune = "LUGO DI VICENZA" : ElencoComuni(6318).Provincia = "VI" : ElencoComuni(6318).Codice = "E731" : ElencoComuni(6318).CAP = "36030"
        ElencoComuni(6319).Comune = "LUICO" : ElencoComuni(6319).Provincia = "GO" : ElencoComuni(6319).Codice = "E732" : ElencoComuni(6319).CAP = ""
        ElencoComuni(6320).Comune = "LUIGNANO" : ElencoComuni(6320).Provincia = "CR" : ElencoComuni(6320).Codice = "E733" : ElencoComuni(6320).CAP = ""
        ElencoComuni(6321).Comune = "LUINO" : ElencoComuni(6321).Provincia = "VA" : ElencoComuni(6321).Codice = "E734" : ElencoComuni(6321).CAP = "21016"
        ElencoComuni(6322).Comune = "LUISAGO" : ElencoComuni(6322).Provincia = "CO" : ElencoComuni(6322).Codice = "E735" : ElencoComuni(6322).CAP = "22070"
        ' Every Comune in this block is in upper case. Under binary string comparison, mixed-case
        ' input such as Lula does not match LULA, so input must be upper-cased first or compared
        ' case-insensitively.
        ElencoComuni(6323).Comune = "LULA" : ElencoComuni(6323).Provincia = "NU" : ElencoComuni(6323).Codice = "E736" : ElencoComuni(6323).CAP = "08020"
        ElencoComuni(6324).Comune = "LUMARZO" : ElencoComuni(6324).Provincia = "GE" : ElencoComuni(6324).Codice = "E737" : ElencoComuni(6324).CAP = "16024"
        ElencoComuni(6325).Comune = "LUMEZZANE" : ElencoComuni(6325).Provincia = "BS" : ElencoComuni(6325).Codice = "E738" : ElencoComuni(6325).CAP = "25065"
        ElencoComuni(6326).Comune = "LUMEZZANE PIEVE" : ElencoComuni(6326).Provincia = "BS" : ElencoComuni(6326).Codice = "E739" : ElencoComuni(6326).CAP = "25066"
        ElencoComuni(6327).Comune = "LUMEZZANE SAN SEBASTIANO" : ElencoComuni(6327).Provincia = "BS" : ElencoComuni(6327).Codice = "E740" : ElencoComuni(6327).CAP = ""
        ElencoComuni(6328).Comune = "LUMEZZANE SANT'APOLLONIO" : ElencoComuni(6328).Provincia = "BS" : ElencoComuni(6328).Codice = "E741" : ElencoComuni(6328).CAP = "25067"
        ElencoComuni(6329).Comune = "LUNAMATRONA" : ElencoComuni(6329).Provincia = "CA" : ElencoComuni(6329).Codice = "E742" : ElencoComuni(6329).CAP = "09022"
        ElencoComuni(6330).Comune = "LUNANO" : ElencoComuni(6330).Provincia = "PU" : ElencoComuni(6330).Codice = "E743" : ElencoComuni(6330).CAP = ""
        ElencoComuni(6331).Comune = "LUNDO" : ElencoComuni(6331).Provincia = "TN" : ElencoComuni(6331).Codice = "E744" : ElencoComuni(6331).CAP = "38070"
        ElencoComuni(6332).Comune = "LUNGAVILLA" : ElencoComuni(6332).Provincia = "PV" : ElencoComuni(6332).Codice = "B387" : ElencoComuni(6332).CAP = "27053"
        ElencoComuni(6333).Comune = "LUNGRO" : ElencoComuni(6333).Provincia = "CS" : ElencoComuni(6333).Codice = "E745" : ElencoComuni(6333).CAP = "87010"
        ElencoComuni(6334).Comune = "LUOGOSANO" : ElencoComuni(6334).Provincia = "AV" : ElencoComuni(6334).Codice = "E746" : ElencoComuni(6334).CAP = "83040"
        ElencoComuni(6335).Comune = "LUOGOSANTO" : ElencoComuni(6335).Provincia = "SS" : ElencoComuni(6335).Codice = "E747" : ElencoComuni(6335).CAP = "07020"
        ElencoComuni(6336).Comune = "LUPARA" : ElencoComuni(6336).Provincia = "CB" : ElencoComuni(6336).Codice = "E748" : ElencoComuni(6336).CAP = "86030"
        ElencoComuni(6337).Comune = "LURAGO" : ElencoComuni(6337).Provincia = "CO" : ElencoComuni(6337).Codice = "E749" : ElencoComuni(6337).CAP = ""
        ElencoComuni(6338).Comune = "LURAGO D'ERBA" : ElencoComuni(6338).Provincia = "CO" : ElencoComuni(6338).Codice = "E749" : ElencoComuni(6338).CAP = "22040"
        ElencoComuni(6339).Comune = "LURAGO MARINONE" : ElencoComuni(6339).Provincia = "CO" : ElencoComuni(6339).Codice = "E750" : ElencoComuni(6339).CAP = "22070"
        ElencoComuni(6340).Comune = "LURANO" : ElencoComuni(6340).Provincia = "BG" : ElencoComuni(6340).Codice = "E751" : ElencoComuni(6340).CAP = "24050"
        ElencoComuni(6341).Comune = "LURAS" : ElencoComuni(6341).Provincia = "SS" : ElencoComuni(6341).Codice = "E752" : ElencoComuni(6341).CAP = "07025"
        ' LURATE ABBATE and LURATE CACCIVIO share E753, and only the second has a CAP. Rows whose
        ' names differ after the first word can still carry one code.
        ElencoComuni(6342).Comune = "LURATE ABBATE" : ElencoComuni(6342).Provincia = "CO" : ElencoComuni(6342).Codice = "E753" : ElencoComuni(6342).CAP = ""
        ElencoComuni(6343).Comune = "LURATE CACCIVIO" : ElencoComuni(6343).Provincia = "CO" : ElencoComuni(6343).Codice = "E753" : ElencoComuni(6343).CAP = "22075"
        ElencoComuni(6344).Comune = "LUSCIANO" : ElencoComuni(6344).Provincia = "CE" : ElencoComuni(6344).Codice = "E754" : ElencoComuni(6344).CAP = "81030"
        ElencoComuni(6345).Comune = "LUSCIANO E DUCENTA" : ElencoComuni(6345).Provincia = "CE" : ElencoComuni(6345).Codice = "E755" : ElencoComuni(6345).CAP = ""
        ElencoComuni(6346).Comune = "LUSCIANO E DUCENTA" : ElencoComuni(6346).Provincia = "CE" : ElencoComuni(6346).Codice = "E755" : ElencoComuni(6346).CAP = ""
        ElencoComuni(6347).Comune = "LUSERNA" : ElencoComuni(6347).Provincia = "TO" : ElencoComuni(6347).Codice = "E756" : ElencoComuni(6347).CAP = "10060"
        ' LUSERNA occurs under TO with E756 and under TN with E757, and both rows have a CAP.
        ' Unlike the LOREGLIA pair, Provincia and Codice both differ here, so either field
        ' separates the two rows.
        ElencoComuni(6348).Comune = "LUSERNA" : ElencoComuni(6348).Provincia = "TN" : ElencoComuni(6348).Codice = "E757" : ElencoComuni(6348).CAP = "38040"
        ElencoComuni(6349).Comune = "LUSERNA SAN GIOVANNI" : ElencoComuni(6349).Provincia = "TO" : ElencoComuni(6349).Codice = "E758" : ElencoComuni(6349).CAP = "10062"
        ElencoComuni(6350).Comune = "LUSERNETTA" : ElencoComuni(6350).Provincia = "TO" : ElencoComuni(6350).Codice = "E759" : ElencoComuni(6350).CAP = "10060"
        ElencoComuni(6351).Comune = "LUSEVERA" : ElencoComuni(6351).Provincia = "UD" : ElencoComuni(6351).Codice = "E760" : ElencoComuni(6351).CAP = "33010"
        ElencoComuni(6352).Comune = "LUSIA" : ElencoComuni(6352).Provincia = "RO" : ElencoComuni(6352).Codice = "E761" : ElencoComuni(6352).CAP = "45020"
        ElencoComuni(6353).Comune = "LUSIANA" : ElencoComuni(6353).Provincia = "VI" : ElencoComuni(6353).Codice = "E762" : ElencoComuni(6353).CAP = "36046"
        ElencoComuni(6354).Comune = "LUSIGLIE'" : ElencoComuni(6354).Provincia = "TO" : ElencoComuni(6354).Codice = "E763" : ElencoComuni(6354).CAP = "10080"
        ElencoComuni(6355).Comune = "LUSON * LUESEN" : ElencoComuni(6355).Provincia = "BZ" : ElencoComuni(6355).Codice = "E764" : ElencoComuni(6355).CAP = ""
        ' Provincia here is the one-character string "*", which is a stored value and not a
        ' pattern. In this block, every row whose Provincia is not two letters has a Codice
        ' starting with Z and an empty CAP. These are "*" at 6356, 6379 and 6393, "P" at 6369, and
        ' "AUS" at 6389.
        ElencoComuni(6356).Comune = "LUSSEMBURGO" : ElencoComuni(6356).Provincia = "*" : ElencoComuni(6356).Codice = "Z120" : ElencoComuni(6356).CAP = ""
        ElencoComuni(6357).Comune = "LUSSINGRANDE" : ElencoComuni(6357).Provincia = "PL" : ElencoComuni(6357).Codice = "E765" : ElencoComuni(6357).CAP = ""
        ElencoComuni(6358).Comune = "LUSSINPICCOLO" : ElencoComuni(6358).Provincia = "PL" : ElencoComuni(6358).Codice = "E766" : ElencoComuni(6358).CAP = ""
        ElencoComuni(6359).Comune = "LUSTRA" : ElencoComuni(6359).Provincia = "SA" : ElencoComuni(6359).Codice = "E767" : ElencoComuni(6359).CAP = "84050"
        ElencoComuni(6360).Comune = "LUTAGO * LUTTACH" : ElencoComuni(6360).Provincia = "BZ" : ElencoComuni(6360).Codice = "E768" : ElencoComuni(6360).CAP = ""
        ElencoComuni(6361).Comune = "LUVINATE" : ElencoComuni(6361).Provincia = "VA" : ElencoComuni(6361).Codice = "E769" : ElencoComuni(6361).CAP = "21020"
        ' LUVINO, under CO, uses E734, the same Codice as LUINO at 6321 under VA. Rows sharing a
        ' Codice can therefore differ in both Comune and Provincia.
        ElencoComuni(6362).Comune = "LUVINO" : ElencoComuni(6362).Provincia = "CO" : ElencoComuni(6362).Codice = "E734" : ElencoComuni(6362).CAP = ""
        ElencoComuni(6363).Comune = "LUZZANA" : ElencoComuni(6363).Provincia = "BG" : ElencoComuni(6363).Codice = "E770" : ElencoComuni(6363).CAP = "24069"
        ElencoComuni(6364).Comune = "LUZZANA" : ElencoComuni(6364).Provincia = "BG" : ElencoComuni(6364).Codice = "E770" : ElencoComuni(6364).CAP = "24069"
        ElencoComuni(6365).Comune = "LUZZANO" : ElencoComuni(6365).Provincia = "BN" : ElencoComuni(6365).Codice = "E771" : ElencoComuni(6365).CAP = "82010"
        ElencoComuni(6366).Comune = "LUZZARA" : ElencoComuni(6366).Provincia = "RE" : ElencoComuni(6366).Codice = "E772" : ElencoComuni(6366).CAP = "42045"
        ElencoComuni(6367).Comune = "LUZZI" : ElencoComuni(6367).Provincia = "CS" : ElencoComuni(6367).Codice = "E773" : ElencoComuni(6367).CAP = "87040"
        ElencoComuni(6368).Comune = "LUZZOGNO" : ElencoComuni(6368).Provincia = "NO" : ElencoComuni(6368).Codice = "E774" : ElencoComuni(6368).CAP = ""
        ElencoComuni(6369).Comune = "MACAO" : ElencoComuni(6369).Provincia = "P" : ElencoComuni(6369).Codice = "Z231" : ElencoComuni(6369).CAP = ""
        ElencoComuni(6370).Comune = "MACCAGNO" : ElencoComuni(6370).Provincia = "VA" : ElencoComuni(6370).Codice = "E775" : ElencoComuni(6370).CAP = "21010"
        ' MACCAGNO SUPERIORE, at the next index, shares E775 with MACCAGNO at 6370, while MACCAGNO
        ' INFERIORE has its own E776. Names that begin alike need not share a Codice.
        ElencoComuni(6371).Comune = "MACCAGNO INFERIORE" : ElencoComuni(6371).Provincia = "VA" : ElencoComuni(6371).Codice = "E776" : ElencoComuni(6371).CAP = ""
        ElencoComuni(6372).Comune = "MACCAGNO SUPERIORE" : ElencoComuni(6372).Provincia = "VA" : ElencoComuni(6372).Codice = "E775" : ElencoComuni(6372).CAP = ""
        ElencoComuni(6373).Comune = "MACCASTORNA" : ElencoComuni(6373).Provincia = "MI" : ElencoComuni(6373).Codice = "E777" : ElencoComuni(6373).CAP = ""
        ElencoComuni(6374).Comune = "MACCASTORNA" : ElencoComuni(6374).Provincia = "LO" : ElencoComuni(6374).Codice = "E777" : ElencoComuni(6374).CAP = "26843"
        ElencoComuni(6375).Comune = "MACCHIA D'ISERNIA" : ElencoComuni(6375).Provincia = "IS" : ElencoComuni(6375).Codice = "E778" : ElencoComuni(6375).CAP = "86070"
        ' Sorting compares character by character. The space after MACCHIA (character code 32)
        ' comes before the letter G, so MACCHIA VALFORTORE at 6376 comes before MACCHIAGODENA at
        ' 6377, even though its Codice, E780, is higher than E779.
        ElencoComuni(6376).Comune = "MACCHIA VALFORTORE" : ElencoComuni(6376).Provincia = "CB" : ElencoComuni(6376).Codice = "E780" : ElencoComuni(6376).CAP = "86040"
        ElencoComuni(6377).Comune = "MACCHIAGODENA" : ElencoComuni(6377).Provincia = "IS" : ElencoComuni(6377).Codice = "E779" : ElencoComuni(6377).CAP = "86096"
        ElencoComuni(6378).Comune = "MACCIO" : ElencoComuni(6378).Provincia = "CO" : ElencoComuni(6378).Codice = "E781" : ElencoComuni(6378).CAP = ""
        ElencoComuni(6379).Comune = "MACEDONIA" : ElencoComuni(6379).Provincia = "*" : ElencoComuni(6379).Codice = "Z148" : ElencoComuni(6379).CAP = ""
        ElencoComuni(6380).Comune = "MACELLO" : ElencoComuni(6380).Provincia = "TO" : ElencoComuni(6380).Codice = "E782" : ElencoComuni(6380).CAP = "10060"
        ElencoComuni(6381).Comune = "MACERATA" : ElencoComuni(6381).Provincia = "MC" : ElencoComuni(6381).Codice = "E783" : ElencoComuni(6381).CAP = "62100"
        ' E784 links MACERATA under NA with MACERATA CAMPANIA and MACERATA MARCIANISE, both under
        ' CE. A Codice can therefore span rows of different provinces as well as different names.
        ElencoComuni(6382).Comune = "MACERATA" : ElencoComuni(6382).Provincia = "NA" : ElencoComuni(6382).Codice = "E784" : ElencoComuni(6382).CAP = ""
        ElencoComuni(6383).Comune = "MACERATA CAMPANIA" : ElencoComuni(6383).Provincia = "CE" : ElencoComuni(6383).Codice = "E784" : ElencoComuni(6383).CAP = "81047"
        ElencoComuni(6384).Comune = "MACERATA FELTRIA" : ElencoComuni(6384).Provincia = "PU" : ElencoComuni(6384).Codice = "E785" : ElencoComuni(6384).CAP = ""
        ElencoComuni(6385).Comune = "MACERATA MARCIANISE" : ElencoComuni(6385).Provincia = "CE" : ElencoComuni(6385).Codice = "E784" : ElencoComuni(6385).CAP = ""
        ElencoComuni(6386).Comune = "MACHERIO" : ElencoComuni(6386).Provincia = "MI" : ElencoComuni(6386).Codice = "E786" : ElencoComuni(6386).CAP = "20050"
        ElencoComuni(6387).Comune = "MACLODIO" : ElencoComuni(6387).Provincia = "BS" : ElencoComuni(6387).Codice = "E787" : ElencoComuni(6387).CAP = "25030"
        ElencoComuni(6388).Comune = "MACOMER" : ElencoComuni(6388).Provincia = "NU" : ElencoComuni(6388).Codice = "E788" : ElencoComuni(6388).CAP = "08015"
        ' Provincia has three characters here and Comune contains parentheses. Code that assumes a
        ' two-letter Provincia or a name made only of letters, spaces and apostrophes does not
        ' hold for this row.
        ElencoComuni(6389).Comune = "MACQUARIE (ISOLE)" : ElencoComuni(6389).Provincia = "AUS" : ElencoComuni(6389).Codice = "Z708" : ElencoComuni(6389).CAP = ""
        ElencoComuni(6390).Comune = "MACRA" : ElencoComuni(6390).Provincia = "CN" : ElencoComuni(6390).Codice = "E789" : ElencoComuni(6390).CAP = "12020"
        ElencoComuni(6391).Comune = "MACUGNAGA" : ElencoComuni(6391).Provincia = "NO" : ElencoComuni(6391).Codice = "E790" : ElencoComuni(6391).CAP = ""
        ElencoComuni(6392).Comune = "MACUGNAGA" : ElencoComuni(6392).Provincia = "VB" : ElencoComuni(6392).Codice = "E790" : ElencoComuni(6392).CAP = "28876"
        ElencoComuni(6393).Comune = "MADAGASCAR" : ElencoComuni(6393).Provincia = "*" : ElencoComuni(6393).Codice = "Z327" : ElencoComuni(6393).CAP = ""
        ElencoComuni(6394).Comune = "MADDALONI" : ElencoComuni(6394).Provincia = "CE" : ElencoComuni(6394).Codice = "E791" : ElencoComuni(6394).CAP = "81024"
        ElencoComuni(6395).Comune = "MADERNO" : ElencoComuni(6395).Provincia = "BS" : ElencoComuni(6395).Codice = "E792" : ElencoComuni(6395).CAP = "25088"
        ElencoComuni(6396).Comune = "MADESIMO" : ElencoComuni(6396).Provincia = "SO" : ElencoComuni(6396).Codice = "E342" : ElencoComuni(6396).CAP = "23024"
        ElencoComuni(6397).Comune = "MADICE" : ElencoComuni(6397).Provincia = "TN" : ElencoComuni(6397).Codice = "M236" : ElencoComuni(6397).CAP = ""
        ElencoComuni(6398).Comune = "MADIGNANO" : ElencoComuni(6398).Provincia = "CR" : ElencoComuni(6398).Codice = "E793" : ElencoComuni(6398).CAP = "26020"
        ElencoComuni(6399).Comune = "MADONE" : ElencoComuni(6399).Provincia = "BG" : ElencoComuni(6399).Codice = "E794" : ElencoComuni(6399).CAP = "24040"
        ' As with LOREGLIA, MACCASTORNA and MACUGNAGA, this name is stored once under NO with an
        ' empty CAP and then under a second province with a CAP and the same Codice. Lookups by
        ' Codice can reach the empty-CAP row first.
        ElencoComuni(6400).Comune = "MADONNA DEL SASSO" : ElencoComuni(6400).Provincia = "NO" : ElencoComuni(6400).Codice = "E795" : ElencoComuni(6400).CAP = ""
        ElencoComuni(6401).Comune = "MADONNA DEL SASSO" : ElencoComuni(6401).Provincia = "VB" : ElencoComuni(6401).Codice = "E795" : ElencoComuni(6401).CAP = "28894"
        ElencoComuni(6402).Comune = "MADRANO" : ElencoComuni(6402).Provincia = "TN" : ElencoComuni(6402).Codice = "E796" : ElencoComuni(6402).CAP = "38050"
        ElencoComuni(6403).Comune = "MADRUZZO" : ElencoComuni(6403).Provincia = "TN" : ElencoComuni(6403).Codice = "E797" : ElencoComuni(6403).CAP = "38076"
        ElencoComuni(6404).Comune = "MADRUZZO" : ElencoComuni(6404).Provincia = "TN" : ElencoComuni(6404).Codice = "E797" : ElencoComuni(6404).CAP = "38076"
        ElencoComuni(6405).Comune = "MAENZA" : ElencoComuni(6405).Provincia = "LT" : ElencoComuni(6405).Codice = "E798" : ElencoComuni(6405).CAP = "04010"
        ElencoComuni(6406).Comune = "MAFALDA" : ElencoComuni(6406).Provincia = "CB" : ElencoComuni(6406).Codice = "E799" : ElencoComuni(6406).CAP = "86030"
        ElencoComuni(6407).Comune = "MAGASA" : ElencoComuni(6407).Provincia = "BS" : ElencoComuni(6407).Codice = "E800" : ElencoComuni(6407).CAP = "25080"
        ElencoComuni(6408).Comune = "MAGENTA" : ElencoComuni(6408).Provincia = "MI" : ElencoComuni(6408).Codice = "E801" : ElencoComuni(6408).CAP = "20013"
        ElencoComuni(6409).Comune = "MAGGIANICO" : ElencoComuni(6409).Provincia = "CO" : ElencoComuni(6409).Codice = "E802" : ElencoComuni(6409).CAP = ""
        ElencoComuni(6410).Comune = "MAGGIORA" : ElencoComuni(6410).Provincia = "NO" : ElencoComuni(6410).Codice = "E803" : ElencoComuni(6410).CAP = "28014"
        ElencoComuni(6411).Comune = "MAGHERNO" : ElencoComuni(6411).Provincia = "PV" : ElencoComuni(6411).Codice = "E804" : ElencoComuni(6411).CAP = "27010"
        ElencoComuni(6412).Comune = "MAGIONE" : ElencoComuni(6412).Provincia = "PG" : ElencoComuni(6412).Codice = "E805" : ElencoComuni(6412).CAP = "06063"
        ElencoComuni(6413).Comune = "MAGISANO" : ElencoComuni(6413).Provincia = "CZ" : ElencoComuni(6413).Codice = "E806" : ElencoComuni(6413).CAP = "88050"
        ' MAGLIANO takes six rows, 6414 to 6419, each with its own code from E807 to E812 and each
        ' with an empty CAP. Most of these codes return further down under a longer MAGLIANO name
        ' that does have a CAP.
        ElencoComuni(6414).Comune = "MAGLIANO" : ElencoComuni(6414).Provincia = "AP" : ElencoComuni(6414).Codice = "E807" : ElencoComuni(6414).CAP = ""
        ElencoComuni(6415).Comune = "MAGLIANO" : ElencoComuni(6415).Provincia = "CN" : ElencoComuni(6415).Codice = "E808" : ElencoComuni(6415).CAP = ""
        ' This row and the one above both have Comune MAGLIANO and Provincia CN, yet their codes
        ' differ: E808 and E809. Even name plus province does not identify a row. E808 returns at
        ' MAGLIANO ALPI, and E809 at MAGLIANO ALFIERI and MAGLIANO D'ALBA.
        ElencoComuni(6416).Comune = "MAGLIANO" : ElencoComuni(6416).Provincia = "CN" : ElencoComuni(6416).Codice = "E809" : ElencoComuni(6416).CAP = ""
        ElencoComuni(6417).Comune = "MAGLIANO" : ElencoComuni(6417).Provincia = "GR" : ElencoComuni(6417).Codice = "E810" : ElencoComuni(6417).CAP = ""
        ElencoComuni(6418).Comune = "MAGLIANO" : ElencoComuni(6418).Provincia = "AQ" : ElencoComuni(6418).Codice = "E811" : ElencoComuni(6418).CAP = ""
        ElencoComuni(6419).Comune = "MAGLIANO" : ElencoComuni(6419).Provincia = "RI" : ElencoComuni(6419).Codice = "E812" : ElencoComuni(6419).CAP = ""
        ElencoComuni(6420).Comune = "MAGLIANO ALFIERI" : ElencoComuni(6420).Provincia = "CN" : ElencoComuni(6420).Codice = "E809" : ElencoComuni(6420).CAP = "12050"
        ElencoComuni(6421).Comune = "MAGLIANO ALPI" : ElencoComuni(6421).Provincia = "CN" : ElencoComuni(6421).Codice = "E808" : ElencoComuni(6421).CAP = ""
        ElencoComuni(6422).Comune = "MAGLIANO D'ALBA" : ElencoComuni(6422).Provincia = "CN" : ElencoComuni(6422).Codice = "E809" : ElencoComuni(6422).CAP = ""
        ElencoComuni(6423).Comune = "MAGLIANO DE' MARSI" : ElencoComuni(6423).Provincia = "AQ" : ElencoComuni(6423).Codice = "E811" : ElencoComuni(6423).CAP = "67062"
        ElencoComuni(6424).Comune = "MAGLIANO DI TENNA" : ElencoComuni(6424).Provincia = "AP" : ElencoComuni(6424).Codice = "E807" : ElencoComuni(6424).CAP = "63025"
        ElencoComuni(6425).Comune = "MAGLIANO IN TOSCANA" : ElencoComuni(6425).Provincia = "GR" : ElencoComuni(6425).Codice = "E810" : ElencoComuni(6425).CAP = "58051"
        ' "00060" keeps two leading zeros. As an Integer it would become 60, so CAP must stay text
        ' to keep its five-character form.
        ElencoComuni(6426).Comune = "MAGLIANO ROMANO" : ElencoComuni(6426).Provincia = "RM" : ElencoComuni(6426).Codice = "E813" : ElencoComuni(6426).CAP = "00060"
        ElencoComuni(6427).Comune = "MAGLIANO SABINA" : ElencoComuni(6427).Provincia = "RI" : ElencoComuni(6427).Codice = "E812" : ElencoComuni(6427).CAP = "02046"
        ElencoComuni(6428).Comune = "MAGLIANO VETERE" : ElencoComuni(6428).Provincia = "SA" : ElencoComuni(6428).Codice = "E814" : ElencoComuni(6428).CAP = "84050"
        ElencoComuni(6429).Comune = "MAGLIE" : ElencoComuni(6429).Provincia = "LE" : ElencoComuni(6429).Codice = "E815" : ElencoComuni(6429).CAP = "73024"
        ' MAGLIOLO at index 6430 is the last slot this method writes. No index above 6430 is
        ' touched here, so such slots keep whatever they held before the call.
        ElencoComuni(6430).Comune = "MAGLIOLO" : ElencoComuni(6430).Provincia = "SV" : ElencoComuni(6430).Codice = "E816" : ElencoComuni(6430).CAP = "17020"
    End Sub
End Module
