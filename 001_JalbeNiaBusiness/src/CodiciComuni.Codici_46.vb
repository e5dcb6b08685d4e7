' Fills indexes 9245 through 9445 of the module-level ElencoComuni array. Each record gets four
' strings: Comune, Provincia, Codice and CAP. Codici_46 sets the four fields of each slot in turn,
' so the array must exist and reach index 9445 before it runs, and it overwrites whatever those
' slots held before. In the resulting table no field is a unique key, and many CAP values are
' empty strings. Code that reads the table has to expect repeated names, shared codes, exact
' duplicate rows and blank postal codes.
Partial Module CodiciComuni

    ''' <summary>
    ''' Takes no arguments and returns nothing; its only effect is on ElencoComuni. It is Private,
    ''' so only code inside CodiciComuni can call it. Every statement indexes the array directly, so
    ''' the array must be allocated with an upper bound of at least 9445, or the first index past
    ''' the end throws IndexOutOfRangeException. If the elements are structures, the fields are
    ''' written in place. If they are class instances, each slot must already hold an object, or the
    ''' assignment to .Comune throws NullReferenceException. Calling it a second time rewrites the
    ''' same 201 slots with identical values.
    ''' </summary>
    Private Sub Codici_46()

        ' The slice starts at 9245 and runs without gaps, one row per statement. Inserting or
        ' removing a row means renumbering every later index; otherwise two statements write the
        ' same slot and the later one silently wins. Names keep their hyphens, as in
        ' PONT-SAINT-MARTIN, so a comparison against typed input only matches if both sides are
        ' written the same way.
        ElencoComuni(9245).Comune = "PONT-SAINT-MARTIN" : ElencoComuni(9245).Provincia = "AO" : ElencoComuni(9245).Codice = "G854" : ElencoComuni(9245).CAP = ""
        ' CAP is held as a string so leading zeros survive: "04027" stored as an Integer would
        ' become 4027 and lose a digit. Code that converts CAP to a number, or that expects
        ' exactly five characters, has to handle that and also the many rows where CAP is empty.
        ElencoComuni(9246).Comune = "PONZA" : ElencoComuni(9246).Provincia = "LT" : ElencoComuni(9246).Codice = "G871" : ElencoComuni(9246).CAP = "04027"
        ' Rows 9247 and 9248 share Codice "A370" and Provincia "RM" under two different Comune
        ' strings. A search by Codice alone therefore returns both rows, and a search that keeps
        ' only the first hit gets PONZA and never PONZA D'ARCINAZZO.
        ElencoComuni(9247).Comune = "PONZA" : ElencoComuni(9247).Provincia = "RM" : ElencoComuni(9247).Codice = "A370" : ElencoComuni(9247).CAP = ""
        ElencoComuni(9248).Comune = "PONZA D'ARCINAZZO" : ElencoComuni(9248).Provincia = "RM" : ElencoComuni(9248).Codice = "A370" : ElencoComuni(9248).CAP = ""
        ' The name PONZANO fills four slots, 9249 to 9252, with Provincia AL, AP, RM and TV and
        ' four different codes. A lookup by Comune alone is ambiguous; adding Provincia narrows
        ' each of these to a single row.
        ElencoComuni(9249).Comune = "PONZANO" : ElencoComuni(9249).Provincia = "AL" : ElencoComuni(9249).Codice = "G872" : ElencoComuni(9249).CAP = ""
        ElencoComuni(9250).Comune = "PONZANO" : ElencoComuni(9250).Provincia = "AP" : ElencoComuni(9250).Codice = "G873" : ElencoComuni(9250).CAP = ""
        ElencoComuni(9251).Comune = "PONZANO" : ElencoComuni(9251).Provincia = "RM" : ElencoComuni(9251).Codice = "G874" : ElencoComuni(9251).CAP = ""
        ElencoComuni(9252).Comune = "PONZANO" : ElencoComuni(9252).Provincia = "TV" : ElencoComuni(9252).Codice = "G875" : ElencoComuni(9252).CAP = "31050"
        ' G873 appears at 9250 with an empty CAP and here with "63020". G872 and G874 follow the
        ' same pattern: the short name is blank and the longer name carries the CAP. G875 is the
        ' reverse, with "31050" at 9252 and an empty CAP at 9256. Taking the first row for a
        ' Codice therefore sometimes yields a CAP and sometimes not; to get a postal code, skip
        ' empty values.
        ElencoComuni(9253).Comune = "PONZANO DI FERMO" : ElencoComuni(9253).Provincia = "AP" : ElencoComuni(9253).Codice = "G873" : ElencoComuni(9253).CAP = "63020"
        ElencoComuni(9254).Comune = "PONZANO MONFERRATO" : ElencoComuni(9254).Provincia = "AL" : ElencoComuni(9254).Codice = "G872" : ElencoComuni(9254).CAP = "15020"
        ElencoComuni(9255).Comune = "PONZANO ROMANO" : ElencoComuni(9255).Provincia = "RM" : ElencoComuni(9255).Codice = "G874" : ElencoComuni(9255).CAP = "00060"
        ElencoComuni(9256).Comune = "PONZANO VENETO" : ElencoComuni(9256).Provincia = "TV" : ElencoComuni(9256).Codice = "G875" : ElencoComuni(9256).CAP = ""
        ElencoComuni(9257).Comune = "PONZATE" : ElencoComuni(9257).Provincia = "CO" : ElencoComuni(9257).Codice = "G876" : ElencoComuni(9257).CAP = ""
        ElencoComuni(9258).Comune = "PONZONE" : ElencoComuni(9258).Provincia = "AL" : ElencoComuni(9258).Codice = "G877" : ElencoComuni(9258).CAP = "15010"
        ElencoComuni(9259).Comune = "POPOLI" : ElencoComuni(9259).Provincia = "PE" : ElencoComuni(9259).Codice = "G878" : ElencoComuni(9259).CAP = "65026"
        ElencoComuni(9260).Comune = "POPPI" : ElencoComuni(9260).Provincia = "AR" : ElencoComuni(9260).Codice = "G879" : ElencoComuni(9260).CAP = "52014"
        ' Comune lengths in this block run from three characters, as in POR here, to forty-one, as
        ' at 9425. Any fixed-width column, field or buffer that shows these names must allow for
        ' the longest one.
        ElencoComuni(9261).Comune = "POR" : ElencoComuni(9261).Provincia = "TN" : ElencoComuni(9261).Codice = "G880" : ElencoComuni(9261).CAP = ""
        ElencoComuni(9262).Comune = "PORANO" : ElencoComuni(9262).Provincia = "TR" : ElencoComuni(9262).Codice = "G881" : ElencoComuni(9262).CAP = "05010"
        ElencoComuni(9263).Comune = "PORCARI" : ElencoComuni(9263).Provincia = "LU" : ElencoComuni(9263).Codice = "G882" : ElencoComuni(9263).CAP = "55016"
        ElencoComuni(9264).Comune = "PORCHIA" : ElencoComuni(9264).Provincia = "AP" : ElencoComuni(9264).Codice = "G883" : ElencoComuni(9264).CAP = "63030"
        ElencoComuni(9265).Comune = "PORCHIANO" : ElencoComuni(9265).Provincia = "TR" : ElencoComuni(9265).Codice = "G884" : ElencoComuni(9265).CAP = ""
        ElencoComuni(9266).Comune = "PORCHIANO ASCOLI" : ElencoComuni(9266).Provincia = "AP" : ElencoComuni(9266).Codice = "G885" : ElencoComuni(9266).CAP = ""
        ElencoComuni(9267).Comune = "PORCHIANO DEL MONTE" : ElencoComuni(9267).Provincia = "TR" : ElencoComuni(9267).Codice = "G884" : ElencoComuni(9267).CAP = "05020"
        ' Apostrophes stay inside the Comune text, as in DELL'ASCENSIONE. If a name is ever
        ' concatenated into an SQL string or other quoted text, the apostrophe closes the literal
        ' early unless it is escaped or passed as a parameter.
        ElencoComuni(9268).Comune = "PORCHIANO DELL'ASCENSIONE" : ElencoComuni(9268).Provincia = "AP" : ElencoComuni(9268).Codice = "G885" : ElencoComuni(9268).CAP = ""
        ElencoComuni(9269).Comune = "PORCIA" : ElencoComuni(9269).Provincia = "PN" : ElencoComuni(9269).Codice = "G886" : ElencoComuni(9269).CAP = "33080"
        ElencoComuni(9270).Comune = "PORCILI" : ElencoComuni(9270).Provincia = "SA" : ElencoComuni(9270).Codice = "G887" : ElencoComuni(9270).CAP = ""
        ElencoComuni(9271).Comune = "PORDENONE" : ElencoComuni(9271).Provincia = "PN" : ElencoComuni(9271).Codice = "G888" : ElencoComuni(9271).CAP = "33170"
        ElencoComuni(9272).Comune = "PORLEZZA" : ElencoComuni(9272).Provincia = "CO" : ElencoComuni(9272).Codice = "G889" : ElencoComuni(9272).CAP = "22018"
        ElencoComuni(9273).Comune = "PORNASSIO" : ElencoComuni(9273).Provincia = "IM" : ElencoComuni(9273).Codice = "G890" : ElencoComuni(9273).CAP = "18024"
        ElencoComuni(9274).Comune = "PORPETTO" : ElencoComuni(9274).Provincia = "UD" : ElencoComuni(9274).Codice = "G891" : ElencoComuni(9274).CAP = "33050"
        ' PORRETTA and PORRETTA TERME share A558 in BO, and only the second has a CAP (40046).
        ' Both spellings resolve to the same Codice, so converting a Codice back to a name has two
        ' candidates here.
        ElencoComuni(9275).Comune = "PORRETTA" : ElencoComuni(9275).Provincia = "BO" : ElencoComuni(9275).Codice = "A558" : ElencoComuni(9275).CAP = ""
        ElencoComuni(9276).Comune = "PORRETTA TERME" : ElencoComuni(9276).Provincia = "BO" : ElencoComuni(9276).Codice = "A558" : ElencoComuni(9276).CAP = "40046"
        ' Comune values run in ascending ordinal order throughout this block. "PORTA SAN MARCO"
        ' sorts before "PORTACOMARO" because the space (code 32) is lower than C (code 67). A
        ' culture-aware comparison that treats spaces, hyphens or apostrophes differently may rank
        ' some names another way. Anything that depends on this order must compare with the same
        ' ordinal rule.
        ElencoComuni(9277).Comune = "PORTA AL BORGO" : ElencoComuni(9277).Provincia = "FI" : ElencoComuni(9277).Codice = "G892" : ElencoComuni(9277).CAP = ""
        ElencoComuni(9278).Comune = "PORTA CARRATICA" : ElencoComuni(9278).Provincia = "FI" : ElencoComuni(9278).Codice = "G893" : ElencoComuni(9278).CAP = ""
        ' PORTA LITTORIA has E470 while the rows around it have G8xx codes, so Codice does not
        ' follow the array order. A search by Codice cannot stop early or bisect on position; it
        ' has to look at every row or use its own index.
        ElencoComuni(9279).Comune = "PORTA LITTORIA" : ElencoComuni(9279).Provincia = "AO" : ElencoComuni(9279).Codice = "E470" : ElencoComuni(9279).CAP = ""
        ElencoComuni(9280).Comune = "PORTA LUCCHESE" : ElencoComuni(9280).Provincia = "FI" : ElencoComuni(9280).Codice = "G896" : ElencoComuni(9280).CAP = ""
        ElencoComuni(9281).Comune = "PORTA OMBRIANO" : ElencoComuni(9281).Provincia = "CR" : ElencoComuni(9281).Codice = "G897" : ElencoComuni(9281).CAP = ""
        ElencoComuni(9282).Comune = "PORTA SAN MARCO" : ElencoComuni(9282).Provincia = "FI" : ElencoComuni(9282).Codice = "G899" : ElencoComuni(9282).CAP = ""
        ElencoComuni(9283).Comune = "PORTACOMARO" : ElencoComuni(9283).Provincia = "AT" : ElencoComuni(9283).Codice = "G894" : ElencoComuni(9283).CAP = "14037"
        ElencoComuni(9284).Comune = "PORTALBERA" : ElencoComuni(9284).Provincia = "PV" : ElencoComuni(9284).Codice = "G895" : ElencoComuni(9284).CAP = "27040"
        ElencoComuni(9285).Comune = "PORTARIA" : ElencoComuni(9285).Provincia = "PG" : ElencoComuni(9285).Codice = "G898" : ElencoComuni(9285).CAP = ""
        ElencoComuni(9286).Comune = "PORTE" : ElencoComuni(9286).Provincia = "TO" : ElencoComuni(9286).Codice = "G900" : ElencoComuni(9286).CAP = "10060"
        ElencoComuni(9287).Comune = "PORTESE" : ElencoComuni(9287).Provincia = "BS" : ElencoComuni(9287).Codice = "G901" : ElencoComuni(9287).CAP = ""
        ElencoComuni(9288).Comune = "PORTICI" : ElencoComuni(9288).Provincia = "NA" : ElencoComuni(9288).Codice = "G902" : ElencoComuni(9288).CAP = "80055"
        ElencoComuni(9289).Comune = "PORTICO" : ElencoComuni(9289).Provincia = "CE" : ElencoComuni(9289).Codice = "G903" : ElencoComuni(9289).CAP = ""
        ElencoComuni(9290).Comune = "PORTICO" : ElencoComuni(9290).Provincia = "FI" : ElencoComuni(9290).Codice = "G904" : ElencoComuni(9290).CAP = ""
        ElencoComuni(9291).Comune = "PORTICO DI CASERTA" : ElencoComuni(9291).Provincia = "CE" : ElencoComuni(9291).Codice = "G903" : ElencoComuni(9291).CAP = "81050"
        ElencoComuni(9292).Comune = "PORTICO DI ROMAGNA" : ElencoComuni(9292).Provincia = "FI" : ElencoComuni(9292).Codice = "G904" : ElencoComuni(9292).CAP = ""
        ' G904 covers three rows: 9290 and 9292 with Provincia FI, and this one with FC. The same
        ' Codice maps to more than one Provincia. Deriving a province from a code means choosing
        ' among rows rather than trusting the first.
        ElencoComuni(9293).Comune = "PORTICO E SAN BENEDETTO" : ElencoComuni(9293).Provincia = "FC" : ElencoComuni(9293).Codice = "G904" : ElencoComuni(9293).CAP = ""
        ElencoComuni(9294).Comune = "PORTIGLIOLA" : ElencoComuni(9294).Provincia = "RC" : ElencoComuni(9294).Codice = "G905" : ElencoComuni(9294).CAP = "89040"
        ElencoComuni(9295).Comune = "PORTIO" : ElencoComuni(9295).Provincia = "GE" : ElencoComuni(9295).Codice = "E822" : ElencoComuni(9295).CAP = ""
        ' Slots 9296 and 9297 are both PORTO in CO but carry G906 and G907. Even Comune plus
        ' Provincia does not fix a single Codice. Each of these codes reappears with Provincia VA,
        ' at 9300 and 9313.
        ElencoComuni(9296).Comune = "PORTO" : ElencoComuni(9296).Provincia = "CO" : ElencoComuni(9296).Codice = "G906" : ElencoComuni(9296).CAP = ""
        ElencoComuni(9297).Comune = "PORTO" : ElencoComuni(9297).Provincia = "CO" : ElencoComuni(9297).Codice = "G907" : ElencoComuni(9297).CAP = ""
        ElencoComuni(9298).Comune = "PORTO" : ElencoComuni(9298).Provincia = "MI" : ElencoComuni(9298).Codice = "G908" : ElencoComuni(9298).CAP = ""
        ElencoComuni(9299).Comune = "PORTO AZZURRO" : ElencoComuni(9299).Provincia = "LI" : ElencoComuni(9299).Codice = "E680" : ElencoComuni(9299).CAP = "57036"
        ElencoComuni(9300).Comune = "PORTO CERESIO" : ElencoComuni(9300).Provincia = "VA" : ElencoComuni(9300).Codice = "G906" : ElencoComuni(9300).CAP = "21050"
        ElencoComuni(9301).Comune = "PORTO CESAREO" : ElencoComuni(9301).Provincia = "LE" : ElencoComuni(9301).Codice = "M263" : ElencoComuni(9301).CAP = "73010"
        ElencoComuni(9302).Comune = "PORTO CIVITANOVA" : ElencoComuni(9302).Provincia = "MC" : ElencoComuni(9302).Codice = "G911" : ElencoComuni(9302).CAP = ""
        ElencoComuni(9303).Comune = "PORTO D'ADDA" : ElencoComuni(9303).Provincia = "MI" : ElencoComuni(9303).Codice = "G908" : ElencoComuni(9303).CAP = ""
        ElencoComuni(9304).Comune = "PORTO EMPEDOCLE" : ElencoComuni(9304).Provincia = "AG" : ElencoComuni(9304).Codice = "F299" : ElencoComuni(9304).CAP = "92014"
        ElencoComuni(9305).Comune = "PORTO LONGONE" : ElencoComuni(9305).Provincia = "LI" : ElencoComuni(9305).Codice = "E680" : ElencoComuni(9305).CAP = ""
        ElencoComuni(9306).Comune = "PORTO MANTOVANO" : ElencoComuni(9306).Provincia = "MN" : ElencoComuni(9306).Codice = "G917" : ElencoComuni(9306).CAP = "46047"
        ElencoComuni(9307).Comune = "PORTO MAURIZIO" : ElencoComuni(9307).Provincia = "IM" : ElencoComuni(9307).Codice = "G918" : ElencoComuni(9307).CAP = "18100"
        ElencoComuni(9308).Comune = "PORTO RECANATI" : ElencoComuni(9308).Provincia = "MC" : ElencoComuni(9308).Codice = "G919" : ElencoComuni(9308).CAP = "62017"
        ElencoComuni(9309).Comune = "PORTO SAN GIORGIO" : ElencoComuni(9309).Provincia = "AP" : ElencoComuni(9309).Codice = "G920" : ElencoComuni(9309).CAP = "63017"
        ElencoComuni(9310).Comune = "PORTO SANT'ELPIDIO" : ElencoComuni(9310).Provincia = "AP" : ElencoComuni(9310).Codice = "G921" : ElencoComuni(9310).CAP = "63018"
        ElencoComuni(9311).Comune = "PORTO TOLLE" : ElencoComuni(9311).Provincia = "RO" : ElencoComuni(9311).Codice = "G923" : ElencoComuni(9311).CAP = "45018"
        ElencoComuni(9312).Comune = "PORTO TORRES" : ElencoComuni(9312).Provincia = "SS" : ElencoComuni(9312).Codice = "G924" : ElencoComuni(9312).CAP = "07046"
        ElencoComuni(9313).Comune = "PORTO VALTRAVAGLIA" : ElencoComuni(9313).Provincia = "VA" : ElencoComuni(9313).Codice = "G907" : ElencoComuni(9313).CAP = "21010"
        ' Slots 9314, 9315 and 9316 are identical in all four fields, so a search for PORTO VIRO
        ' returns three equal hits. POSCANTE at 9332 and 9333, and PRATOVECCHIO-STIA at 9437 and
        ' 9438, repeat the same way. A list built from matches shows each of these places more
        ' than once unless repeats are removed.
        ElencoComuni(9314).Comune = "PORTO VIRO" : ElencoComuni(9314).Provincia = "RO" : ElencoComuni(9314).Codice = "G926" : ElencoComuni(9314).CAP = "45014"
        ElencoComuni(9315).Comune = "PORTO VIRO" : ElencoComuni(9315).Provincia = "RO" : ElencoComuni(9315).Codice = "G926" : ElencoComuni(9315).CAP = "45014"
        ElencoComuni(9316).Comune = "PORTO VIRO" : ElencoComuni(9316).Provincia = "RO" : ElencoComuni(9316).Codice = "G926" : ElencoComuni(9316).CAP = "45014"
        ElencoComuni(9317).Comune = "PORTOBUFFOLE'" : ElencoComuni(9317).Provincia = "TV" : ElencoComuni(9317).Codice = "G909" : ElencoComuni(9317).CAP = "31040"
        ElencoComuni(9318).Comune = "PORTOCANNONE" : ElencoComuni(9318).Provincia = "CB" : ElencoComuni(9318).Codice = "G910" : ElencoComuni(9318).CAP = "86045"
        ElencoComuni(9319).Comune = "PORTOFERRAIO" : ElencoComuni(9319).Provincia = "LI" : ElencoComuni(9319).Codice = "G912" : ElencoComuni(9319).CAP = "57037"
        ElencoComuni(9320).Comune = "PORTOFINO" : ElencoComuni(9320).Provincia = "GE" : ElencoComuni(9320).Codice = "G913" : ElencoComuni(9320).CAP = "16034"
        ' This is the only row in the block whose Provincia is "*" instead of two capital letters.
        ' It is also the only Codice here starting with Z; the others start with A, B, E, F, G, H
        ' or M. A check that requires a two-letter province rejects this row, and filtering by any
        ' province abbreviation never returns it.
        ElencoComuni(9321).Comune = "PORTOGALLO" : ElencoComuni(9321).Provincia = "*" : ElencoComuni(9321).Codice = "Z128" : ElencoComuni(9321).CAP = ""
        ElencoComuni(9322).Comune = "PORTOGRUARO" : ElencoComuni(9322).Provincia = "VE" : ElencoComuni(9322).Codice = "G914" : ElencoComuni(9322).CAP = "30026"
        ElencoComuni(9323).Comune = "PORTOLE" : ElencoComuni(9323).Provincia = "PL" : ElencoComuni(9323).Codice = "G915" : ElencoComuni(9323).CAP = ""
        ElencoComuni(9324).Comune = "PORTOMAGGIORE" : ElencoComuni(9324).Provincia = "FE" : ElencoComuni(9324).Codice = "G916" : ElencoComuni(9324).CAP = "44015"
        ElencoComuni(9325).Comune = "PORTOPALO DI CAPO PASSERO" : ElencoComuni(9325).Provincia = "SR" : ElencoComuni(9325).Codice = "M257" : ElencoComuni(9325).CAP = ""
        ElencoComuni(9326).Comune = "PORTOSCUSO" : ElencoComuni(9326).Provincia = "CA" : ElencoComuni(9326).Codice = "G922" : ElencoComuni(9326).CAP = "09010"
        ElencoComuni(9327).Comune = "PORTOVENERE" : ElencoComuni(9327).Provincia = "SP" : ElencoComuni(9327).Codice = "G925" : ElencoComuni(9327).CAP = "19025"
        ElencoComuni(9328).Comune = "PORTULA" : ElencoComuni(9328).Provincia = "VC" : ElencoComuni(9328).Codice = "G927" : ElencoComuni(9328).CAP = ""
        ' PORTULA appears under VC and under BI with the same Codice G927, and only the BI row has
        ' a CAP. A name search that ignores Provincia returns two rows that differ only in
        ' Provincia and CAP. PRALUNGO at 9393 and 9394 follows the same pattern. PRAY at 9440 and
        ' 9441 does too, except that neither of its rows has a CAP.
        ElencoComuni(9329).Comune = "PORTULA" : ElencoComuni(9329).Provincia = "BI" : ElencoComuni(9329).Codice = "G927" : ElencoComuni(9329).CAP = "13833"
        ElencoComuni(9330).Comune = "PORZANO" : ElencoComuni(9330).Provincia = "BS" : ElencoComuni(9330).Codice = "G928" : ElencoComuni(9330).CAP = "25024"
        ElencoComuni(9331).Comune = "POSADA" : ElencoComuni(9331).Provincia = "NU" : ElencoComuni(9331).Codice = "G929" : ElencoComuni(9331).CAP = "08020"
        ElencoComuni(9332).Comune = "POSCANTE" : ElencoComuni(9332).Provincia = "BG" : ElencoComuni(9332).Codice = "G930" : ElencoComuni(9332).CAP = ""
        ElencoComuni(9333).Comune = "POSCANTE" : ElencoComuni(9333).Provincia = "BG" : ElencoComuni(9333).Codice = "G930" : ElencoComuni(9333).CAP = ""
        ElencoComuni(9334).Comune = "POSINA" : ElencoComuni(9334).Provincia = "VI" : ElencoComuni(9334).Codice = "G931" : ElencoComuni(9334).CAP = "36010"
        ElencoComuni(9335).Comune = "POSITANO" : ElencoComuni(9335).Provincia = "SA" : ElencoComuni(9335).Codice = "G932" : ElencoComuni(9335).CAP = "84017"
        ElencoComuni(9336).Comune = "POSSAGNO" : ElencoComuni(9336).Provincia = "TV" : ElencoComuni(9336).Codice = "G933" : ElencoComuni(9336).CAP = "31054"
        ElencoComuni(9337).Comune = "POSTA" : ElencoComuni(9337).Provincia = "RI" : ElencoComuni(9337).Codice = "G934" : ElencoComuni(9337).CAP = "02019"
        ElencoComuni(9338).Comune = "POSTA FIBRENO" : ElencoComuni(9338).Provincia = "FR" : ElencoComuni(9338).Codice = "G935" : ElencoComuni(9338).CAP = "03030"
        ' The " * " inside Comune joins two names in a single string, and nothing here splits
        ' them. An exact search for BURGSTALL alone does not match this row. A search for the full
        ' text must include the spaces on both sides of the asterisk. The same layout appears at
        ' 9416, 9424, 9425, 9428 and 9431.
        ElencoComuni(9339).Comune = "POSTAL * BURGSTALL" : ElencoComuni(9339).Provincia = "BZ" : ElencoComuni(9339).Codice = "G936" : ElencoComuni(9339).CAP = ""
        ElencoComuni(9340).Comune = "POSTALESIO" : ElencoComuni(9340).Provincia = "SO" : ElencoComuni(9340).Codice = "G937" : ElencoComuni(9340).CAP = "23010"
        ElencoComuni(9341).Comune = "POSTICCIOLA" : ElencoComuni(9341).Provincia = "PG" : ElencoComuni(9341).Codice = "G938" : ElencoComuni(9341).CAP = ""
        ElencoComuni(9342).Comune = "POSTIGLIONE" : ElencoComuni(9342).Provincia = "SA" : ElencoComuni(9342).Codice = "G939" : ElencoComuni(9342).CAP = "84026"
        ElencoComuni(9343).Comune = "POSTUA" : ElencoComuni(9343).Provincia = "VC" : ElencoComuni(9343).Codice = "G940" : ElencoComuni(9343).CAP = "13010"
        ElencoComuni(9344).Comune = "POSTUMIA GROTTE" : ElencoComuni(9344).Provincia = "TS" : ElencoComuni(9344).Codice = "G941" : ElencoComuni(9344).CAP = ""
        ElencoComuni(9345).Comune = "POTENZA" : ElencoComuni(9345).Provincia = "PZ" : ElencoComuni(9345).Codice = "G942" : ElencoComuni(9345).CAP = "85100"
        ElencoComuni(9346).Comune = "POTENZA PICENA" : ElencoComuni(9346).Provincia = "MC" : ElencoComuni(9346).Codice = "F632" : ElencoComuni(9346).CAP = "62018"
        ElencoComuni(9347).Comune = "POVE" : ElencoComuni(9347).Provincia = "VI" : ElencoComuni(9347).Codice = "G943" : ElencoComuni(9347).CAP = ""
        ElencoComuni(9348).Comune = "POVE DEL GRAPPA" : ElencoComuni(9348).Provincia = "VI" : ElencoComuni(9348).Codice = "G943" : ElencoComuni(9348).CAP = "36020"
        ' CAP values repeat across different places: 31050 appears here and at 9252. 33050 appears
        ' at 9274, 9378 and 9445. A CAP therefore cannot be turned back into a single Comune.
        ElencoComuni(9349).Comune = "POVEGLIANO" : ElencoComuni(9349).Provincia = "TV" : ElencoComuni(9349).Codice = "G944" : ElencoComuni(9349).CAP = "31050"
        ElencoComuni(9350).Comune = "POVEGLIANO VERONESE" : ElencoComuni(9350).Provincia = "VR" : ElencoComuni(9350).Codice = "G945" : ElencoComuni(9350).CAP = "37064"
        ElencoComuni(9351).Comune = "POVERIO" : ElencoComuni(9351).Provincia = "TS" : ElencoComuni(9351).Codice = "G946" : ElencoComuni(9351).CAP = ""
        ElencoComuni(9352).Comune = "POVIGLIO" : ElencoComuni(9352).Provincia = "RE" : ElencoComuni(9352).Codice = "G947" : ElencoComuni(9352).CAP = "42028"
        ElencoComuni(9353).Comune = "POVO" : ElencoComuni(9353).Provincia = "TN" : ElencoComuni(9353).Codice = "G948" : ElencoComuni(9353).CAP = "38050"
        ElencoComuni(9354).Comune = "POVOLETTO" : ElencoComuni(9354).Provincia = "UD" : ElencoComuni(9354).Codice = "G949" : ElencoComuni(9354).CAP = "33040"
        ElencoComuni(9355).Comune = "POZZA" : ElencoComuni(9355).Provincia = "TN" : ElencoComuni(9355).Codice = "G950" : ElencoComuni(9355).CAP = ""
        ElencoComuni(9356).Comune = "POZZA DI FASSA" : ElencoComuni(9356).Provincia = "TN" : ElencoComuni(9356).Codice = "G950" : ElencoComuni(9356).CAP = "38036"
        ElencoComuni(9357).Comune = "POZZAGLIA" : ElencoComuni(9357).Provincia = "PG" : ElencoComuni(9357).Codice = "G951" : ElencoComuni(9357).CAP = ""
        ' G951 links POZZAGLIA in PG with POZZAGLIA SABINA in RI, another code whose rows disagree
        ' on Provincia. Neither row has a CAP, so a postal lookup by this code finds only empty
        ' strings.
        ElencoComuni(9358).Comune = "POZZAGLIA SABINA" : ElencoComuni(9358).Provincia = "RI" : ElencoComuni(9358).Codice = "G951" : ElencoComuni(9358).CAP = ""
        ElencoComuni(9359).Comune = "POZZAGLIO" : ElencoComuni(9359).Provincia = "CR" : ElencoComuni(9359).Codice = "G952" : ElencoComuni(9359).CAP = "26010"
        ' POZZAGLIO ED UNITI has B914, while plain POZZAGLIO at 9359 has G952. A shared leading
        ' word does not imply a shared Codice, so matching has to go by the stored fields and not
        ' by a name prefix.
        ElencoComuni(9360).Comune = "POZZAGLIO ED UNITI" : ElencoComuni(9360).Provincia = "CR" : ElencoComuni(9360).Codice = "B914" : ElencoComuni(9360).CAP = ""
        ElencoComuni(9361).Comune = "POZZALLO" : ElencoComuni(9361).Provincia = "RG" : ElencoComuni(9361).Codice = "G953" : ElencoComuni(9361).CAP = "97016"
        ElencoComuni(9362).Comune = "POZZILLI" : ElencoComuni(9362).Provincia = "IS" : ElencoComuni(9362).Codice = "G954" : ElencoComuni(9362).CAP = "86077"
        ElencoComuni(9363).Comune = "POZZO" : ElencoComuni(9363).Provincia = "MI" : ElencoComuni(9363).Codice = "G955" : ElencoComuni(9363).CAP = ""
        ElencoComuni(9364).Comune = "POZZO" : ElencoComuni(9364).Provincia = "PU" : ElencoComuni(9364).Codice = "G956" : ElencoComuni(9364).CAP = ""
        ElencoComuni(9365).Comune = "POZZO" : ElencoComuni(9365).Provincia = "VI" : ElencoComuni(9365).Codice = "G957" : ElencoComuni(9365).CAP = ""
        ElencoComuni(9366).Comune = "POZZO ALTO" : ElencoComuni(9366).Provincia = "PU" : ElencoComuni(9366).Codice = "G956" : ElencoComuni(9366).CAP = ""
        ElencoComuni(9367).Comune = "POZZO BARONZIO" : ElencoComuni(9367).Provincia = "CR" : ElencoComuni(9367).Codice = "G958" : ElencoComuni(9367).CAP = ""
        ElencoComuni(9368).Comune = "POZZO D'ADDA" : ElencoComuni(9368).Provincia = "MI" : ElencoComuni(9368).Codice = "G955" : ElencoComuni(9368).CAP = "20060"
        ElencoComuni(9369).Comune = "POZZOL GROPPO" : ElencoComuni(9369).Provincia = "AL" : ElencoComuni(9369).Codice = "G960" : ElencoComuni(9369).CAP = "15050"
        ElencoComuni(9370).Comune = "POZZOLENGO" : ElencoComuni(9370).Provincia = "BS" : ElencoComuni(9370).Codice = "G959" : ElencoComuni(9370).CAP = "25010"
        ' G957 links POZZO in VI at 9365 with POZZOLEONE here, and neither name is a prefix of the
        ' other. Grouping rows by Codice cannot be replaced by grouping on the start of Comune.
        ElencoComuni(9371).Comune = "POZZOLEONE" : ElencoComuni(9371).Provincia = "VI" : ElencoComuni(9371).Codice = "G957" : ElencoComuni(9371).CAP = "36050"
        ElencoComuni(9372).Comune = "POZZOLO FORMIGARO" : ElencoComuni(9372).Provincia = "AL" : ElencoComuni(9372).Codice = "G961" : ElencoComuni(9372).CAP = "15068"
        ElencoComuni(9373).Comune = "POZZOMAGGIORE" : ElencoComuni(9373).Provincia = "SS" : ElencoComuni(9373).Codice = "G962" : ElencoComuni(9373).CAP = "07018"
        ElencoComuni(9374).Comune = "POZZONOVO" : ElencoComuni(9374).Provincia = "PD" : ElencoComuni(9374).Codice = "G963" : ElencoComuni(9374).CAP = "35020"
        ElencoComuni(9375).Comune = "POZZUOLI" : ElencoComuni(9375).Provincia = "NA" : ElencoComuni(9375).Codice = "G964" : ElencoComuni(9375).CAP = "80078"
        ElencoComuni(9376).Comune = "POZZUOLO" : ElencoComuni(9376).Provincia = "MI" : ElencoComuni(9376).Codice = "G965" : ElencoComuni(9376).CAP = ""
        ElencoComuni(9377).Comune = "POZZUOLO" : ElencoComuni(9377).Provincia = "UD" : ElencoComuni(9377).Codice = "G966" : ElencoComuni(9377).CAP = ""
        ElencoComuni(9378).Comune = "POZZUOLO DEL FRIULI" : ElencoComuni(9378).Provincia = "UD" : ElencoComuni(9378).Codice = "G966" : ElencoComuni(9378).CAP = "33050"
        ElencoComuni(9379).Comune = "POZZUOLO MARTESANA" : ElencoComuni(9379).Provincia = "MI" : ElencoComuni(9379).Codice = "G965" : ElencoComuni(9379).CAP = "20060"
        ElencoComuni(9380).Comune = "PRA" : ElencoComuni(9380).Provincia = "GE" : ElencoComuni(9380).Codice = "G967" : ElencoComuni(9380).CAP = ""
        ElencoComuni(9381).Comune = "PRADALUNGA" : ElencoComuni(9381).Provincia = "BG" : ElencoComuni(9381).Codice = "G968" : ElencoComuni(9381).CAP = "24020"
        ElencoComuni(9382).Comune = "PRADAMANO" : ElencoComuni(9382).Provincia = "UD" : ElencoComuni(9382).Codice = "G969" : ElencoComuni(9382).CAP = "33040"
        ElencoComuni(9383).Comune = "PRADLEVE" : ElencoComuni(9383).Provincia = "CN" : ElencoComuni(9383).Codice = "G970" : ElencoComuni(9383).CAP = ""
        ' PRADLEVE and PRADLEVES share G970 in CN and differ only by the final letter. A
        ' starts-with search for PRADLEVE returns both rows, while an exact match returns just
        ' 9383, whose CAP is empty.
        ElencoComuni(9384).Comune = "PRADLEVES" : ElencoComuni(9384).Provincia = "CN" : ElencoComuni(9384).Codice = "G970" : ElencoComuni(9384).CAP = "12027"
        ElencoComuni(9385).Comune = "PRADO" : ElencoComuni(9385).Provincia = "PV" : ElencoComuni(9385).Codice = "G971" : ElencoComuni(9385).CAP = ""
        ElencoComuni(9386).Comune = "PRADURO E SASSO" : ElencoComuni(9386).Provincia = "BO" : ElencoComuni(9386).Codice = "G972" : ElencoComuni(9386).CAP = ""
        ElencoComuni(9387).Comune = "PRAGELATO" : ElencoComuni(9387).Provincia = "TO" : ElencoComuni(9387).Codice = "G973" : ElencoComuni(9387).CAP = "10060"
        ElencoComuni(9388).Comune = "PRAIA A MARE" : ElencoComuni(9388).Provincia = "CS" : ElencoComuni(9388).Codice = "G975" : ElencoComuni(9388).CAP = "87028"
        ElencoComuni(9389).Comune = "PRAIANO" : ElencoComuni(9389).Provincia = "SA" : ElencoComuni(9389).Codice = "G976" : ElencoComuni(9389).CAP = "84010"
        ElencoComuni(9390).Comune = "PRALBOINO" : ElencoComuni(9390).Provincia = "BS" : ElencoComuni(9390).Codice = "G977" : ElencoComuni(9390).CAP = "25020"
        ElencoComuni(9391).Comune = "PRALI" : ElencoComuni(9391).Provincia = "TO" : ElencoComuni(9391).Codice = "G978" : ElencoComuni(9391).CAP = "10060"
        ElencoComuni(9392).Comune = "PRALORMO" : ElencoComuni(9392).Provincia = "TO" : ElencoComuni(9392).Codice = "G979" : ElencoComuni(9392).CAP = "10040"
        ElencoComuni(9393).Comune = "PRALUNGO" : ElencoComuni(9393).Provincia = "VC" : ElencoComuni(9393).Codice = "G980" : ElencoComuni(9393).CAP = ""
        ElencoComuni(9394).Comune = "PRALUNGO" : ElencoComuni(9394).Provincia = "BI" : ElencoComuni(9394).Codice = "G980" : ElencoComuni(9394).CAP = "13899"
        ElencoComuni(9395).Comune = "PRALY" : ElencoComuni(9395).Provincia = "TO" : ElencoComuni(9395).Codice = "G978" : ElencoComuni(9395).CAP = ""
        ElencoComuni(9396).Comune = "PRAMAGGIORE" : ElencoComuni(9396).Provincia = "VE" : ElencoComuni(9396).Codice = "G981" : ElencoComuni(9396).CAP = "30020"
        ElencoComuni(9397).Comune = "PRAMOLLO" : ElencoComuni(9397).Provincia = "TO" : ElencoComuni(9397).Codice = "G982" : ElencoComuni(9397).CAP = "10065"
        ElencoComuni(9398).Comune = "PRANDAGLIO" : ElencoComuni(9398).Provincia = "BS" : ElencoComuni(9398).Codice = "G983" : ElencoComuni(9398).CAP = ""
        ElencoComuni(9399).Comune = "PRANZO" : ElencoComuni(9399).Provincia = "TN" : ElencoComuni(9399).Codice = "G984" : ElencoComuni(9399).CAP = ""
        ElencoComuni(9400).Comune = "PRAROLO" : ElencoComuni(9400).Provincia = "VC" : ElencoComuni(9400).Codice = "G985" : ElencoComuni(9400).CAP = "13100"
        ElencoComuni(9401).Comune = "PRAROSTINO" : ElencoComuni(9401).Provincia = "TO" : ElencoComuni(9401).Codice = "G986" : ElencoComuni(9401).CAP = "10060"
        ElencoComuni(9402).Comune = "PRASCO" : ElencoComuni(9402).Provincia = "AL" : ElencoComuni(9402).Codice = "G987" : ElencoComuni(9402).CAP = "15010"
        ElencoComuni(9403).Comune = "PRASCORSANO" : ElencoComuni(9403).Provincia = "TO" : ElencoComuni(9403).Codice = "G988" : ElencoComuni(9403).CAP = "10080"
        ElencoComuni(9404).Comune = "PRASO" : ElencoComuni(9404).Provincia = "TN" : ElencoComuni(9404).Codice = "G989" : ElencoComuni(9404).CAP = "38080"
        ElencoComuni(9405).Comune = "PRATA" : ElencoComuni(9405).Provincia = "AV" : ElencoComuni(9405).Codice = "G990" : ElencoComuni(9405).CAP = ""
        ElencoComuni(9406).Comune = "PRATA" : ElencoComuni(9406).Provincia = "CE" : ElencoComuni(9406).Codice = "G991" : ElencoComuni(9406).CAP = ""
        ' PRATA fills 9405 to 9409 with provinces AV, CE, AQ, SO and UD, which is not alphabetical
        ' by Provincia. The PRATO rows at 9418 to 9423 show ties are not in Codice order either,
        ' since H002 comes before G999. Among rows with equal Comune, no field determines their
        ' order.
        ElencoComuni(9407).Comune = "PRATA" : ElencoComuni(9407).Provincia = "AQ" : ElencoComuni(9407).Codice = "G992" : ElencoComuni(9407).CAP = ""
        ElencoComuni(9408).Comune = "PRATA" : ElencoComuni(9408).Provincia = "SO" : ElencoComuni(9408).Codice = "G993" : ElencoComuni(9408).CAP = ""
        ElencoComuni(9409).Comune = "PRATA" : ElencoComuni(9409).Provincia = "UD" : ElencoComuni(9409).Codice = "G994" : ElencoComuni(9409).CAP = ""
        ElencoComuni(9410).Comune = "PRATA CAMPORTACCIO" : ElencoComuni(9410).Provincia = "SO" : ElencoComuni(9410).Codice = "G993" : ElencoComuni(9410).CAP = "23020"
        ElencoComuni(9411).Comune = "PRATA D'ANSIDONIA" : ElencoComuni(9411).Provincia = "AQ" : ElencoComuni(9411).Codice = "G992" : ElencoComuni(9411).CAP = "67020"
        ' G994 is PRATA in UD at 9409 and PRATA DI PORDENONE in PN here. The province returned for
        ' this code depends entirely on which row a lookup takes.
        ElencoComuni(9412).Comune = "PRATA DI PORDENONE" : ElencoComuni(9412).Provincia = "PN" : ElencoComuni(9412).Codice = "G994" : ElencoComuni(9412).CAP = "33080"
        ElencoComuni(9413).Comune = "PRATA DI PRINCIPATO ULTRA" : ElencoComuni(9413).Provincia = "AV" : ElencoComuni(9413).Codice = "G990" : ElencoComuni(9413).CAP = ""
        ElencoComuni(9414).Comune = "PRATA SANNITA" : ElencoComuni(9414).Provincia = "CE" : ElencoComuni(9414).Codice = "G991" : ElencoComuni(9414).CAP = "81010"
        ElencoComuni(9415).Comune = "PRATELLA" : ElencoComuni(9415).Provincia = "CE" : ElencoComuni(9415).Codice = "G995" : ElencoComuni(9415).CAP = "81010"
        ElencoComuni(9416).Comune = "PRATI * WIESEN" : ElencoComuni(9416).Provincia = "BZ" : ElencoComuni(9416).Codice = "G996" : ElencoComuni(9416).CAP = ""
        ElencoComuni(9417).Comune = "PRATIGLIONE" : ElencoComuni(9417).Provincia = "TO" : ElencoComuni(9417).Codice = "G997" : ElencoComuni(9417).CAP = "10080"
        ElencoComuni(9418).Comune = "PRATO" : ElencoComuni(9418).Provincia = "BS" : ElencoComuni(9418).Codice = "A767" : ElencoComuni(9418).CAP = ""
        ElencoComuni(9419).Comune = "PRATO" : ElencoComuni(9419).Provincia = "CR" : ElencoComuni(9419).Codice = "G998" : ElencoComuni(9419).CAP = ""
        ElencoComuni(9420).Comune = "PRATO" : ElencoComuni(9420).Provincia = "FI" : ElencoComuni(9420).Codice = "G999" : ElencoComuni(9420).CAP = ""
        ElencoComuni(9421).Comune = "PRATO" : ElencoComuni(9421).Provincia = "NO" : ElencoComuni(9421).Codice = "H001" : ElencoComuni(9421).CAP = ""
        ElencoComuni(9422).Comune = "PRATO" : ElencoComuni(9422).Provincia = "UD" : ElencoComuni(9422).Codice = "H002" : ElencoComuni(9422).CAP = ""
        ' This is the only one of the six plain PRATO rows with a CAP (59100), and it is the last
        ' of them. A scan that stops at the first PRATO gets Provincia BS, Codice A767 and an
        ' empty CAP instead.
        ElencoComuni(9423).Comune = "PRATO" : ElencoComuni(9423).Provincia = "PO" : ElencoComuni(9423).Codice = "G999" : ElencoComuni(9423).CAP = "59100"
        ElencoComuni(9424).Comune = "PRATO ALLA DRAVA * WINNEBACH" : ElencoComuni(9424).Provincia = "BZ" : ElencoComuni(9424).Codice = "H003" : ElencoComuni(9424).CAP = ""
        ' H004 is shared by three bilingual spellings in BZ, at 9425, 9428 and 9431, and none of
        ' them has a CAP. Showing one name per Codice means picking one of three differently
        ' written strings.
        ElencoComuni(9425).Comune = "PRATO ALLO STELVIO * PRAD AM STILFSERJOCH" : ElencoComuni(9425).Provincia = "BZ" : ElencoComuni(9425).Codice = "H004" : ElencoComuni(9425).CAP = ""
        ElencoComuni(9426).Comune = "PRATO CARNICO" : ElencoComuni(9426).Provincia = "UD" : ElencoComuni(9426).Codice = "H002" : ElencoComuni(9426).CAP = "33020"
        ElencoComuni(9427).Comune = "PRATO IN TOSCANA" : ElencoComuni(9427).Provincia = "FI" : ElencoComuni(9427).Codice = "G999" : ElencoComuni(9427).CAP = ""
        ElencoComuni(9428).Comune = "PRATO IN VENOSTA * PRAD" : ElencoComuni(9428).Provincia = "BZ" : ElencoComuni(9428).Codice = "H004" : ElencoComuni(9428).CAP = ""
        ElencoComuni(9429).Comune = "PRATO MUZIO" : ElencoComuni(9429).Provincia = "CR" : ElencoComuni(9429).Codice = "G998" : ElencoComuni(9429).CAP = ""
        ElencoComuni(9430).Comune = "PRATO SESIA" : ElencoComuni(9430).Provincia = "NO" : ElencoComuni(9430).Codice = "H001" : ElencoComuni(9430).CAP = "28077"
        ElencoComuni(9431).Comune = "PRATO VENOSTA * PRAD" : ElencoComuni(9431).Provincia = "BZ" : ElencoComuni(9431).Codice = "H004" : ElencoComuni(9431).CAP = ""
        ElencoComuni(9432).Comune = "PRATOLA" : ElencoComuni(9432).Provincia = "AV" : ElencoComuni(9432).Codice = "H006" : ElencoComuni(9432).CAP = ""
        ElencoComuni(9433).Comune = "PRATOLA" : ElencoComuni(9433).Provincia = "AQ" : ElencoComuni(9433).Codice = "H007" : ElencoComuni(9433).CAP = ""
        ElencoComuni(9434).Comune = "PRATOLA PELIGNA" : ElencoComuni(9434).Provincia = "AQ" : ElencoComuni(9434).Codice = "H007" : ElencoComuni(9434).CAP = "67035"
        ElencoComuni(9435).Comune = "PRATOLA SERRA" : ElencoComuni(9435).Provincia = "AV" : ElencoComuni(9435).Codice = "H006" : ElencoComuni(9435).CAP = "83039"
        ElencoComuni(9436).Comune = "PRATOVECCHIO" : ElencoComuni(9436).Provincia = "AR" : ElencoComuni(9436).Codice = "H008" : ElencoComuni(9436).CAP = "52015"
        ElencoComuni(9437).Comune = "PRATOVECCHIO-STIA" : ElencoComuni(9437).Provincia = "AR" : ElencoComuni(9437).Codice = "H009" : ElencoComuni(9437).CAP = ""
        ElencoComuni(9438).Comune = "PRATOVECCHIO-STIA" : ElencoComuni(9438).Provincia = "AR" : ElencoComuni(9438).Codice = "H009" : ElencoComuni(9438).CAP = ""
        ElencoComuni(9439).Comune = "PRAVISDOMINI" : ElencoComuni(9439).Provincia = "PN" : ElencoComuni(9439).Codice = "H010" : ElencoComuni(9439).CAP = "33076"
        ElencoComuni(9440).Comune = "PRAY" : ElencoComuni(9440).Provincia = "VC" : ElencoComuni(9440).Codice = "G974" : ElencoComuni(9440).CAP = ""
        ElencoComuni(9441).Comune = "PRAY" : ElencoComuni(9441).Provincia = "BI" : ElencoComuni(9441).Codice = "G974" : ElencoComuni(9441).CAP = ""
        ElencoComuni(9442).Comune = "PRAZZO" : ElencoComuni(9442).Provincia = "CN" : ElencoComuni(9442).Codice = "H011" : ElencoComuni(9442).CAP = "12028"
        ' PRE' ends with an apostrophe rather than an accented letter, as PORTOBUFFOLE' at 9317
        ' does. A name entered with an accented final vowel will not compare equal to these
        ' strings unless one side is converted first.
        ElencoComuni(9443).Comune = "PRE'" : ElencoComuni(9443).Provincia = "TN" : ElencoComuni(9443).Codice = "H012" : ElencoComuni(9443).CAP = ""
        ElencoComuni(9444).Comune = "PRECACORE" : ElencoComuni(9444).Provincia = "RC" : ElencoComuni(9444).Codice = "H013" : ElencoComuni(9444).CAP = ""
        ' PRECENICCO at 9445 is the last slot this method writes; nothing here touches index 9446
        ' or beyond. Moving this row, or adding one after it, changes the upper bound the array
        ' must already have.
        ElencoComuni(9445).Comune = "PRECENICCO" : ElencoComuni(9445).Provincia = "UD" : ElencoComuni(9445).Codice = "H014" : ElencoComuni(9445).CAP = "33050"

    End Sub

End Module
