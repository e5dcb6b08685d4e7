Partial Module CodiciComuni
    ''' <summary>
    ''' Fills ElencoComuni from index 4622 to 4822 inclusive, 201 rows with no gaps. Each line sets
    ''' all four fields of one element, so no element in this range keeps a value from before, even
    ''' where CAP is empty. The fields are assigned on the element in place. ElencoComuni must
    ''' already exist with room up to index 4822 when this runs, or the first assignment past its
    ''' end throws.
    ''' </summary>
    Private Sub Codici_23()
        ' Codice is the four-character cadastral code (one letter, three digits) that fills the
        ' place-of-birth part of an Italian tax code. CAP is the postal code, kept as text like
        ' the other fields.
        ElencoComuni(4622).Comune = "FAICCHIO" : ElencoComuni(4622).Provincia = "BN" : ElencoComuni(4622).Codice = "D469" : ElencoComuni(4622).CAP = "82030"
        ' Rows run in name order, but each index is a literal number typed on its line. Inserting
        ' a row means renumbering every later line here by hand. The last row would also move past
        ' 4822, the end this method is documented to fill.
        ElencoComuni(4623).Comune = "FALCADE" : ElencoComuni(4623).Provincia = "BL" : ElencoComuni(4623).Codice = "D470" : ElencoComuni(4623).CAP = "32020"
        ' Names of several words keep their single spaces inside the string. An exact comparison
        ' only hits this row if the input is the whole text "FALCIANO DEL MASSICO", not one word
        ' of it.
        ElencoComuni(4624).Comune = "FALCIANO DEL MASSICO" : ElencoComuni(4624).Provincia = "CE" : ElencoComuni(4624).Codice = "D471" : ElencoComuni(4624).CAP = "81030"
        ' An empty CAP means this row has no postal code. Anything reading CAP must treat "" as
        ' absent, not as a value to show or validate. This row's Codice D472 is the same as
        ' FALCONARA MARITTIMA at 4628.
        ElencoComuni(4625).Comune = "FALCONARA" : ElencoComuni(4625).Provincia = "AN" : ElencoComuni(4625).Codice = "D472" : ElencoComuni(4625).CAP = ""
        ' The two FALCONARA rows share the name but differ in province and code, D472 in AN and
        ' D473 in CS. For this name the province alone picks the right code. Both bare rows leave
        ' CAP empty.
        ElencoComuni(4626).Comune = "FALCONARA" : ElencoComuni(4626).Provincia = "CS" : ElencoComuni(4626).Codice = "D473" : ElencoComuni(4626).CAP = ""
        ' FALCONARA (CS) at 4626 and FALCONARA ALBANESE share D473. Whichever of the two a user
        ' picks, the tax code gets the same four characters.
        ElencoComuni(4627).Comune = "FALCONARA ALBANESE" : ElencoComuni(4627).Provincia = "CS" : ElencoComuni(4627).Codice = "D473" : ElencoComuni(4627).CAP = "87030"
        ' Trace a scan from 4622 upward for code D472. It reaches FALCONARA (AN) at 4625 before
        ' this row at 4628. A search that stops at the first code match therefore gets CAP "" and
        ' never sees 60015.
        ElencoComuni(4628).Comune = "FALCONARA MARITTIMA" : ElencoComuni(4628).Provincia = "AN" : ElencoComuni(4628).Codice = "D472" : ElencoComuni(4628).CAP = "60015"
        ' Comune and Provincia carry no lower-case letters anywhere in this range. A
        ' case-sensitive comparison only matches input that has been put in upper case first.
        ElencoComuni(4629).Comune = "FALCONE" : ElencoComuni(4629).Provincia = "ME" : ElencoComuni(4629).Codice = "D474" : ElencoComuni(4629).CAP = "98060"
        ' The CAP "01030" keeps its leading zero only because it is a string. Converting it to
        ' Integer gives 1030, four digits, and formatting it back will not restore the zero unless
        ' padded to five.
        ElencoComuni(4630).Comune = "FALERIA" : ElencoComuni(4630).Provincia = "VT" : ElencoComuni(4630).Codice = "D475" : ElencoComuni(4630).CAP = "01030"
        ' Every non-empty CAP set in this method is exactly five digits, so a five-character
        ' length check holds for each row that has a CAP.
        ElencoComuni(4631).Comune = "FALERNA" : ElencoComuni(4631).Provincia = "CZ" : ElencoComuni(4631).Codice = "D476" : ElencoComuni(4631).CAP = "88042"
        ElencoComuni(4632).Comune = "FALERONE" : ElencoComuni(4632).Provincia = "AP" : ElencoComuni(4632).Codice = "D477" : ElencoComuni(4632).CAP = "63020"
        ElencoComuni(4633).Comune = "FALESINA" : ElencoComuni(4633).Provincia = "TN" : ElencoComuni(4633).Codice = "D478" : ElencoComuni(4633).CAP = "38057"
        ElencoComuni(4634).Comune = "FALLASCOSO" : ElencoComuni(4634).Provincia = "CH" : ElencoComuni(4634).Codice = "D479" : ElencoComuni(4634).CAP = "66010"
        ElencoComuni(4635).Comune = "FALLO" : ElencoComuni(4635).Provincia = "CH" : ElencoComuni(4635).Codice = "D480" : ElencoComuni(4635).CAP = "66040"
        ' A name search that stops at the first hit reaches this NO row at 4636 before the VB row
        ' at 4637. It returns an empty CAP even though the very next row holds 28825.
        ElencoComuni(4636).Comune = "FALMENTA" : ElencoComuni(4636).Provincia = "NO" : ElencoComuni(4636).Codice = "D481" : ElencoComuni(4636).CAP = ""
        ' FALMENTA appears under NO and under VB with the same code D481. The cadastral code does
        ' not depend on the province, so one code can sit under two provinces.
        ElencoComuni(4637).Comune = "FALMENTA" : ElencoComuni(4637).Provincia = "VB" : ElencoComuni(4637).Codice = "D481" : ElencoComuni(4637).CAP = "28825"
        ElencoComuni(4638).Comune = "FALOPPIO" : ElencoComuni(4638).Provincia = "CO" : ElencoComuni(4638).Codice = "D482" : ElencoComuni(4638).CAP = "22020"
        ElencoComuni(4639).Comune = "FALVATERRA" : ElencoComuni(4639).Provincia = "FR" : ElencoComuni(4639).Codice = "D483" : ElencoComuni(4639).CAP = "03020"
        ' " * " joins the Italian and German names inside one Comune string. A search on the
        ' German name alone only finds this row if it looks at the text after " * ", not just the
        ' start of the string.
        ElencoComuni(4640).Comune = "FALZES * PFALZEN" : ElencoComuni(4640).Provincia = "BZ" : ElencoComuni(4640).Codice = "D484" : ElencoComuni(4640).CAP = ""
        ElencoComuni(4641).Comune = "FAMIE" : ElencoComuni(4641).Provincia = "TS" : ElencoComuni(4641).Codice = "D485" : ElencoComuni(4641).CAP = ""
        ElencoComuni(4642).Comune = "FANANO" : ElencoComuni(4642).Provincia = "MO" : ElencoComuni(4642).Codice = "D486" : ElencoComuni(4642).CAP = "41021"
        ElencoComuni(4643).Comune = "FANNA" : ElencoComuni(4643).Provincia = "PN" : ElencoComuni(4643).Codice = "D487" : ElencoComuni(4643).CAP = "33092"
        ' FANO (PU) has no CAP, and no other row in this range uses D488. A postal code for this
        ' place cannot come from this range.
        ElencoComuni(4644).Comune = "FANO" : ElencoComuni(4644).Provincia = "PU" : ElencoComuni(4644).Codice = "D488" : ElencoComuni(4644).CAP = ""
        ElencoComuni(4645).Comune = "FANO ADRIANO" : ElencoComuni(4645).Provincia = "TE" : ElencoComuni(4645).Codice = "D489" : ElencoComuni(4645).CAP = "64044"
        ' D519 is also the code of FAVOGNA DI SOTTO at 4688. The same code can appear under
        ' different spellings at distant indices, so the order of codes does not follow the order
        ' of the array.
        ElencoComuni(4646).Comune = "FAOGNA DI SOTTO * UNTERFENNBERG" : ElencoComuni(4646).Provincia = "BZ" : ElencoComuni(4646).Codice = "D519" : ElencoComuni(4646).CAP = ""
        ' FARA appears four times, and two of those rows are both in BG with different codes, D490
        ' and D491. Name plus province is therefore not enough to choose a row. Only the longer
        ' names (FARA GERA D'ADDA, FARA OLIVANA CON SOLA) tell the two apart.
        ElencoComuni(4647).Comune = "FARA" : ElencoComuni(4647).Provincia = "BG" : ElencoComuni(4647).Codice = "D490" : ElencoComuni(4647).CAP = ""
        ElencoComuni(4648).Comune = "FARA" : ElencoComuni(4648).Provincia = "BG" : ElencoComuni(4648).Codice = "D491" : ElencoComuni(4648).CAP = ""
        ElencoComuni(4649).Comune = "FARA" : ElencoComuni(4649).Provincia = "NO" : ElencoComuni(4649).Codice = "D492" : ElencoComuni(4649).CAP = ""
        ' FARA (RI) pairs with FARA IN SABINA at 4654 on D493. Both leave CAP empty, so neither
        ' row for this code yields a postal code.
        ElencoComuni(4650).Comune = "FARA" : ElencoComuni(4650).Provincia = "RI" : ElencoComuni(4650).Codice = "D493" : ElencoComuni(4650).CAP = ""
        ' The apostrophe sits inside a double-quoted Visual Basic string, so it needs no escaping.
        ' Only a double quote inside the text would have to be doubled.
        ElencoComuni(4651).Comune = "FARA D'ADDA" : ElencoComuni(4651).Provincia = "BG" : ElencoComuni(4651).Codice = "D490" : ElencoComuni(4651).CAP = ""
        ElencoComuni(4652).Comune = "FARA FILIORUM PETRI" : ElencoComuni(4652).Provincia = "CH" : ElencoComuni(4652).Codice = "D494" : ElencoComuni(4652).CAP = "66010"
        ElencoComuni(4653).Comune = "FARA GERA D'ADDA" : ElencoComuni(4653).Provincia = "BG" : ElencoComuni(4653).Codice = "D490" : ElencoComuni(4653).CAP = "24045"
        ElencoComuni(4654).Comune = "FARA IN SABINA" : ElencoComuni(4654).Provincia = "RI" : ElencoComuni(4654).Codice = "D493" : ElencoComuni(4654).CAP = ""
        ' FARA NOVARESE carries the CAP 28073 that the bare FARA (NO) at 4649 lacks. Both hold
        ' D492, so only the longer name gives a postal code.
        ElencoComuni(4655).Comune = "FARA NOVARESE" : ElencoComuni(4655).Provincia = "NO" : ElencoComuni(4655).Codice = "D492" : ElencoComuni(4655).CAP = "28073"
        ' Both rows coded D491, 4648 and this one, leave CAP empty. Telling them apart by the
        ' longer name gives the right code but still no postal code.
        ElencoComuni(4656).Comune = "FARA OLIVANA CON SOLA" : ElencoComuni(4656).Provincia = "BG" : ElencoComuni(4656).Codice = "D491" : ElencoComuni(4656).CAP = ""
        ElencoComuni(4657).Comune = "FARA SAN MARTINO" : ElencoComuni(4657).Provincia = "CH" : ElencoComuni(4657).Codice = "D495" : ElencoComuni(4657).CAP = "66015"
        ElencoComuni(4658).Comune = "FARA VICENTINO" : ElencoComuni(4658).Provincia = "VI" : ElencoComuni(4658).Codice = "D496" : ElencoComuni(4658).CAP = "36030"
        ElencoComuni(4659).Comune = "FARDELLA" : ElencoComuni(4659).Provincia = "PZ" : ElencoComuni(4659).Codice = "D497" : ElencoComuni(4659).CAP = "85032"
        ElencoComuni(4660).Comune = "FARFENGO" : ElencoComuni(4660).Provincia = "BS" : ElencoComuni(4660).Codice = "D498" : ElencoComuni(4660).CAP = ""
        ElencoComuni(4661).Comune = "FARIGLIANO" : ElencoComuni(4661).Provincia = "CN" : ElencoComuni(4661).Codice = "D499" : ElencoComuni(4661).CAP = "12060"
        ElencoComuni(4662).Comune = "FARINATE" : ElencoComuni(4662).Provincia = "CR" : ElencoComuni(4662).Codice = "D500" : ElencoComuni(4662).CAP = ""
        ElencoComuni(4663).Comune = "FARINDOLA" : ElencoComuni(4663).Provincia = "PE" : ElencoComuni(4663).Codice = "D501" : ElencoComuni(4663).CAP = "65010"
        ElencoComuni(4664).Comune = "FARINI" : ElencoComuni(4664).Provincia = "PC" : ElencoComuni(4664).Codice = "D502" : ElencoComuni(4664).CAP = ""
        ' A common shape in this range is a bare name with an empty CAP, followed by a longer name
        ' with the same code and a CAP. FARINI and FARINI D'OLMO on D502 show it, and so do
        ' FAVARO, FELETTO, FINALE and FINO. Not every pair has it, as FIGINO (MI) at 4764 and
        ' FILETTINO GRAZIANI at 4782 show.
        ElencoComuni(4665).Comune = "FARINI D'OLMO" : ElencoComuni(4665).Provincia = "PC" : ElencoComuni(4665).Codice = "D502" : ElencoComuni(4665).CAP = "29023"
        ElencoComuni(4666).Comune = "FARNESE" : ElencoComuni(4666).Provincia = "VT" : ElencoComuni(4666).Codice = "D503" : ElencoComuni(4666).CAP = "01010"
        ' FARRA in GO (D504) is matched by FARRA D'ISONZO at 4671, while FARRA in TV (D505) is
        ' matched by FARRA DI SOLIGO at 4670. The longer names do not come in the same order as
        ' their bare rows.
        ElencoComuni(4667).Comune = "FARRA" : ElencoComuni(4667).Provincia = "GO" : ElencoComuni(4667).Codice = "D504" : ElencoComuni(4667).CAP = ""
        ElencoComuni(4668).Comune = "FARRA" : ElencoComuni(4668).Provincia = "TV" : ElencoComuni(4668).Codice = "D505" : ElencoComuni(4668).CAP = ""
        ' D506 appears only on this row here, and no bare FARRA row in BL exists. This code is
        ' reached only through the full name.
        ElencoComuni(4669).Comune = "FARRA D'ALPAGO" : ElencoComuni(4669).Provincia = "BL" : ElencoComuni(4669).Codice = "D506" : ElencoComuni(4669).CAP = "32016"
        ElencoComuni(4670).Comune = "FARRA DI SOLIGO" : ElencoComuni(4670).Provincia = "TV" : ElencoComuni(4670).Codice = "D505" : ElencoComuni(4670).CAP = "31010"
        ' FARRA D'ISONZO comes after FARRA DI SOLIGO, yet under String.CompareOrdinal the
        ' apostrophe sorts before "I", so "D'I" is less than "DI". The rows are not in strict
        ' ordinal order by Comune. A binary search using an ordinal comparison can step past this
        ' row.
        ElencoComuni(4671).Comune = "FARRA D'ISONZO" : ElencoComuni(4671).Provincia = "GO" : ElencoComuni(4671).Codice = "D504" : ElencoComuni(4671).CAP = "34072"
        ' Provincia holds whatever two-letter text is written on the line, such as PL here and at
        ' 4741. Nothing in this method checks it against a list of provinces.
        ElencoComuni(4672).Comune = "FASANA" : ElencoComuni(4672).Provincia = "PL" : ElencoComuni(4672).Codice = "D507" : ElencoComuni(4672).CAP = ""
        ' B348 under an F name shows that the code's letter does not follow the name's initial.
        ' FIDENZA (B034), FAVRIO (M230), FEGGIANO (D290) and FIUGGI (A310) do the same. A code
        ' therefore cannot be derived from the name and has to come from this table.
        ElencoComuni(4673).Comune = "FASANA POLESINE" : ElencoComuni(4673).Provincia = "RO" : ElencoComuni(4673).Codice = "B348" : ElencoComuni(4673).CAP = ""
        ElencoComuni(4674).Comune = "FASANO" : ElencoComuni(4674).Provincia = "BR" : ElencoComuni(4674).Codice = "D508" : ElencoComuni(4674).CAP = ""
        ElencoComuni(4675).Comune = "FASCIA" : ElencoComuni(4675).Provincia = "GE" : ElencoComuni(4675).Codice = "D509" : ElencoComuni(4675).CAP = "16020"
        ElencoComuni(4676).Comune = "FAUGLIA" : ElencoComuni(4676).Provincia = "PI" : ElencoComuni(4676).Codice = "D510" : ElencoComuni(4676).CAP = "56043"
        ElencoComuni(4677).Comune = "FAULE" : ElencoComuni(4677).Provincia = "CN" : ElencoComuni(4677).Codice = "D511" : ElencoComuni(4677).CAP = "12033"
        ' The two FAVALE rows differ in province and code, D512 in GE and D513 in PZ. Each longer
        ' name below keeps its own province's code.
        ElencoComuni(4678).Comune = "FAVALE" : ElencoComuni(4678).Provincia = "GE" : ElencoComuni(4678).Codice = "D512" : ElencoComuni(4678).CAP = ""
        ElencoComuni(4679).Comune = "FAVALE" : ElencoComuni(4679).Provincia = "PZ" : ElencoComuni(4679).Codice = "D513" : ElencoComuni(4679).CAP = ""
        ElencoComuni(4680).Comune = "FAVALE DI MALVARO" : ElencoComuni(4680).Provincia = "GE" : ElencoComuni(4680).Codice = "D512" : ElencoComuni(4680).CAP = "16040"
        ' FAVALE SAN CATULDO has no CAP, so for D513 neither this row nor FAVALE (PZ) at 4679
        ' gives a postal code. For D512, only FAVALE DI MALVARO at 4680 does.
        ElencoComuni(4681).Comune = "FAVALE SAN CATULDO" : ElencoComuni(4681).Provincia = "PZ" : ElencoComuni(4681).Codice = "D513" : ElencoComuni(4681).CAP = ""
        ElencoComuni(4682).Comune = "FAVARA" : ElencoComuni(4682).Provincia = "AG" : ElencoComuni(4682).Codice = "D514" : ElencoComuni(4682).CAP = "92026"
        ElencoComuni(4683).Comune = "FAVARO" : ElencoComuni(4683).Provincia = "VE" : ElencoComuni(4683).Codice = "D515" : ElencoComuni(4683).CAP = ""
        ElencoComuni(4684).Comune = "FAVARO VENETO" : ElencoComuni(4684).Provincia = "VE" : ElencoComuni(4684).Codice = "D515" : ElencoComuni(4684).CAP = "30030"
        ElencoComuni(4685).Comune = "FAVER" : ElencoComuni(4685).Provincia = "TN" : ElencoComuni(4685).Codice = "D516" : ElencoComuni(4685).CAP = "38030"
        ElencoComuni(4686).Comune = "FAVERZANO" : ElencoComuni(4686).Provincia = "BS" : ElencoComuni(4686).Codice = "D517" : ElencoComuni(4686).CAP = ""
        ElencoComuni(4687).Comune = "FAVIGNANA" : ElencoComuni(4687).Provincia = "TP" : ElencoComuni(4687).Codice = "D518" : ElencoComuni(4687).CAP = "91023"
        ' Unlike 4646, this spelling for D519 has no " * " German part. Code that splits Comune on
        ' " * " must handle rows that yield a single part as well as rows that yield two.
        ElencoComuni(4688).Comune = "FAVOGNA DI SOTTO" : ElencoComuni(4688).Provincia = "BZ" : ElencoComuni(4688).Codice = "D519" : ElencoComuni(4688).CAP = ""
        ElencoComuni(4689).Comune = "FAVRIA" : ElencoComuni(4689).Provincia = "TO" : ElencoComuni(4689).Codice = "D520" : ElencoComuni(4689).CAP = "10083"
        ' This row and 4691 are equal in all four fields, and so are 4734/4735 and 4807/4808. A
        ' lookup that lists every match shows these places twice, while one that stops at the
        ' first match returns the same data either way.
        ElencoComuni(4690).Comune = "FAVRIA-OGLIANICO" : ElencoComuni(4690).Provincia = "TO" : ElencoComuni(4690).Codice = "D521" : ElencoComuni(4690).CAP = ""
        ElencoComuni(4691).Comune = "FAVRIA-OGLIANICO" : ElencoComuni(4691).Provincia = "TO" : ElencoComuni(4691).Codice = "D521" : ElencoComuni(4691).CAP = ""
        ElencoComuni(4692).Comune = "FAVRIO" : ElencoComuni(4692).Provincia = "TN" : ElencoComuni(4692).Codice = "M230" : ElencoComuni(4692).CAP = ""
        ElencoComuni(4693).Comune = "FEGGIANO" : ElencoComuni(4693).Provincia = "CS" : ElencoComuni(4693).Codice = "D290" : ElencoComuni(4693).CAP = ""
        ElencoComuni(4694).Comune = "FEGLINO" : ElencoComuni(4694).Provincia = "SV" : ElencoComuni(4694).Codice = "D522" : ElencoComuni(4694).CAP = ""
        ElencoComuni(4695).Comune = "FEISOGLIO" : ElencoComuni(4695).Provincia = "CN" : ElencoComuni(4695).Codice = "D523" : ElencoComuni(4695).CAP = "12050"
        ElencoComuni(4696).Comune = "FELETTO" : ElencoComuni(4696).Provincia = "TO" : ElencoComuni(4696).Codice = "D524" : ElencoComuni(4696).CAP = "10080"
        ' FELETTO appears in TO with CAP 10080 and in UD without one. The UD code D525 gets its
        ' CAP only from FELETTO UMBERTO at 4698.
        ElencoComuni(4697).Comune = "FELETTO" : ElencoComuni(4697).Provincia = "UD" : ElencoComuni(4697).Codice = "D525" : ElencoComuni(4697).CAP = ""
        ElencoComuni(4698).Comune = "FELETTO UMBERTO" : ElencoComuni(4698).Provincia = "UD" : ElencoComuni(4698).Codice = "D525" : ElencoComuni(4698).CAP = "33010"
        ElencoComuni(4699).Comune = "FELINO" : ElencoComuni(4699).Provincia = "PR" : ElencoComuni(4699).Codice = "D526" : ElencoComuni(4699).CAP = "43035"
        ElencoComuni(4700).Comune = "FELITTO" : ElencoComuni(4700).Provincia = "SA" : ElencoComuni(4700).Codice = "D527" : ElencoComuni(4700).CAP = "84055"
        ElencoComuni(4701).Comune = "FELIZZANO" : ElencoComuni(4701).Provincia = "AL" : ElencoComuni(4701).Codice = "D528" : ElencoComuni(4701).CAP = "15023"
        ElencoComuni(4702).Comune = "FELONICA" : ElencoComuni(4702).Provincia = "MN" : ElencoComuni(4702).Codice = "D529" : ElencoComuni(4702).CAP = "46022"
        ElencoComuni(4703).Comune = "FELTRE" : ElencoComuni(4703).Provincia = "BL" : ElencoComuni(4703).Codice = "D530" : ElencoComuni(4703).CAP = "32032"
        ' An accented final vowel is written as the plain vowel followed by an apostrophe, as in
        ' FENEGRO' and FIAVE'. An exact text comparison only finds these rows if the input uses
        ' the same spelling.
        ElencoComuni(4704).Comune = "FENEGRO'" : ElencoComuni(4704).Provincia = "CO" : ElencoComuni(4704).Codice = "D531" : ElencoComuni(4704).CAP = "22070"
        ElencoComuni(4705).Comune = "FENESTRELLE" : ElencoComuni(4705).Provincia = "TO" : ElencoComuni(4705).Codice = "D532" : ElencoComuni(4705).CAP = "10060"
        ' FENGO, FENIGLI, FENILE and FENILS, four rows in a row, all leave CAP empty, so none of
        ' them yields a postal code.
        ElencoComuni(4706).Comune = "FENGO" : ElencoComuni(4706).Provincia = "CR" : ElencoComuni(4706).Codice = "D533" : ElencoComuni(4706).CAP = ""
        ElencoComuni(4707).Comune = "FENIGLI" : ElencoComuni(4707).Provincia = "PU" : ElencoComuni(4707).Codice = "D534" : ElencoComuni(4707).CAP = ""
        ElencoComuni(4708).Comune = "FENILE" : ElencoComuni(4708).Provincia = "TO" : ElencoComuni(4708).Codice = "D535" : ElencoComuni(4708).CAP = ""
        ' FENILE and FENILS differ by one final letter and hold different codes, D535 and D536. A
        ' prefix match on "FENIL" returns both.
        ElencoComuni(4709).Comune = "FENILS" : ElencoComuni(4709).Provincia = "TO" : ElencoComuni(4709).Codice = "D536" : ElencoComuni(4709).CAP = ""
        ElencoComuni(4710).Comune = "FENIS" : ElencoComuni(4710).Provincia = "AO" : ElencoComuni(4710).Codice = "D537" : ElencoComuni(4710).CAP = "11020"
        ElencoComuni(4711).Comune = "FERENTILLO" : ElencoComuni(4711).Provincia = "TR" : ElencoComuni(4711).Codice = "D538" : ElencoComuni(4711).CAP = "05034"
        ElencoComuni(4712).Comune = "FERENTINO" : ElencoComuni(4712).Provincia = "FR" : ElencoComuni(4712).Codice = "D539" : ElencoComuni(4712).CAP = "03013"
        ElencoComuni(4713).Comune = "FERLA" : ElencoComuni(4713).Provincia = "SR" : ElencoComuni(4713).Codice = "D540" : ElencoComuni(4713).CAP = "96010"
        ElencoComuni(4714).Comune = "FERMIGNANO" : ElencoComuni(4714).Provincia = "PU" : ElencoComuni(4714).Codice = "D541" : ElencoComuni(4714).CAP = ""
        ElencoComuni(4715).Comune = "FERMO" : ElencoComuni(4715).Provincia = "AP" : ElencoComuni(4715).Codice = "D542" : ElencoComuni(4715).CAP = "63023"
        ElencoComuni(4716).Comune = "FERNO" : ElencoComuni(4716).Provincia = "VA" : ElencoComuni(4716).Codice = "D543" : ElencoComuni(4716).CAP = "21010"
        ElencoComuni(4717).Comune = "FEROLETO ANTICO" : ElencoComuni(4717).Provincia = "CZ" : ElencoComuni(4717).Codice = "D544" : ElencoComuni(4717).CAP = "88043"
        ElencoComuni(4718).Comune = "FEROLETO DELLA CHIESA" : ElencoComuni(4718).Provincia = "RC" : ElencoComuni(4718).Codice = "D545" : ElencoComuni(4718).CAP = "89050"
        ' FEROLETO PIANO has its own code D546 and no CAP. A prefix search on "FEROLETO" returns
        ' three rows, 4717 to 4719, spread over CZ and RC.
        ElencoComuni(4719).Comune = "FEROLETO PIANO" : ElencoComuni(4719).Provincia = "CZ" : ElencoComuni(4719).Codice = "D546" : ElencoComuni(4719).CAP = ""
        ElencoComuni(4720).Comune = "FERRANDINA" : ElencoComuni(4720).Provincia = "MT" : ElencoComuni(4720).Codice = "D547" : ElencoComuni(4720).CAP = "75013"
        ' FERRARA (FE) and FERRARA DI MONTE BALDO (VR) share the first word but not province, code
        ' or CAP. A search on the first word alone returns both.
        ElencoComuni(4721).Comune = "FERRARA" : ElencoComuni(4721).Provincia = "FE" : ElencoComuni(4721).Codice = "D548" : ElencoComuni(4721).CAP = "44100"
        ElencoComuni(4722).Comune = "FERRARA DI MONTE BALDO" : ElencoComuni(4722).Provincia = "VR" : ElencoComuni(4722).Codice = "D549" : ElencoComuni(4722).CAP = "37020"
        ElencoComuni(4723).Comune = "FERRAZZANO" : ElencoComuni(4723).Provincia = "CB" : ElencoComuni(4723).Codice = "D550" : ElencoComuni(4723).CAP = "86010"
        ' FERRERA occurs in three provinces with three codes, D551, D552 and D553, and each bare
        ' row has an empty CAP.
        ElencoComuni(4724).Comune = "FERRERA" : ElencoComuni(4724).Provincia = "CO" : ElencoComuni(4724).Codice = "D551" : ElencoComuni(4724).CAP = ""
        ElencoComuni(4725).Comune = "FERRERA" : ElencoComuni(4725).Provincia = "PV" : ElencoComuni(4725).Codice = "D552" : ElencoComuni(4725).CAP = ""
        ElencoComuni(4726).Comune = "FERRERA" : ElencoComuni(4726).Provincia = "TO" : ElencoComuni(4726).Codice = "D553" : ElencoComuni(4726).CAP = ""
        ' FERRERA CENISIO leaves CAP empty like FERRERA (TO) at 4726, so code D553 has no postal
        ' code in this range.
        ElencoComuni(4727).Comune = "FERRERA CENISIO" : ElencoComuni(4727).Provincia = "TO" : ElencoComuni(4727).Codice = "D553" : ElencoComuni(4727).CAP = ""
        ' FERRERA DI VARESE is in VA yet shares D551 with FERRERA (CO) at 4724. Rows with the same
        ' code need not share a province even when their names differ.
        ElencoComuni(4728).Comune = "FERRERA DI VARESE" : ElencoComuni(4728).Provincia = "VA" : ElencoComuni(4728).Codice = "D551" : ElencoComuni(4728).CAP = "21030"
        ElencoComuni(4729).Comune = "FERRERA ERBOGNONE" : ElencoComuni(4729).Provincia = "PV" : ElencoComuni(4729).Codice = "D552" : ElencoComuni(4729).CAP = "27032"
        ElencoComuni(4730).Comune = "FERRERE" : ElencoComuni(4730).Provincia = "AT" : ElencoComuni(4730).Codice = "D554" : ElencoComuni(4730).CAP = ""
        ElencoComuni(4731).Comune = "FERRIERE" : ElencoComuni(4731).Provincia = "PC" : ElencoComuni(4731).Codice = "D555" : ElencoComuni(4731).CAP = "29024"
        ElencoComuni(4732).Comune = "FERRUTA" : ElencoComuni(4732).Provincia = "VC" : ElencoComuni(4732).Codice = "D556" : ElencoComuni(4732).CAP = ""
        ElencoComuni(4733).Comune = "FERRUZZANO" : ElencoComuni(4733).Provincia = "RC" : ElencoComuni(4733).Codice = "D557" : ElencoComuni(4733).CAP = "89030"
        ElencoComuni(4734).Comune = "FERTILIA" : ElencoComuni(4734).Provincia = "CE" : ElencoComuni(4734).Codice = "D558" : ElencoComuni(4734).CAP = ""
        ElencoComuni(4735).Comune = "FERTILIA" : ElencoComuni(4735).Provincia = "CE" : ElencoComuni(4735).Codice = "D558" : ElencoComuni(4735).CAP = ""
        ElencoComuni(4736).Comune = "FIACCONE" : ElencoComuni(4736).Provincia = "AL" : ElencoComuni(4736).Codice = "D559" : ElencoComuni(4736).CAP = ""
        ElencoComuni(4737).Comune = "FIAMIGNANO" : ElencoComuni(4737).Provincia = "RI" : ElencoComuni(4737).Codice = "D560" : ElencoComuni(4737).CAP = "02023"
        ElencoComuni(4738).Comune = "FIANO" : ElencoComuni(4738).Provincia = "RM" : ElencoComuni(4738).Codice = "D561" : ElencoComuni(4738).CAP = ""
        ' D562 appears only on this row in this range. Unlike the bare FIANO in RM at 4738, it
        ' carries its own CAP, 10070.
        ElencoComuni(4739).Comune = "FIANO" : ElencoComuni(4739).Provincia = "TO" : ElencoComuni(4739).Codice = "D562" : ElencoComuni(4739).CAP = "10070"
        ' FIANO ROMANO shares D561 with FIANO (RM) at 4738 and adds CAP 00065. An Integer
        ' conversion would drop both leading zeros and leave 65.
        ElencoComuni(4740).Comune = "FIANO ROMANO" : ElencoComuni(4740).Provincia = "RM" : ElencoComuni(4740).Codice = "D561" : ElencoComuni(4740).CAP = "00065"
        ElencoComuni(4741).Comune = "FIANONA" : ElencoComuni(4741).Provincia = "PL" : ElencoComuni(4741).Codice = "D563" : ElencoComuni(4741).CAP = ""
        ElencoComuni(4742).Comune = "FIASTRA" : ElencoComuni(4742).Provincia = "MC" : ElencoComuni(4742).Codice = "D564" : ElencoComuni(4742).CAP = "62035"
        ElencoComuni(4743).Comune = "FIAVE'" : ElencoComuni(4743).Provincia = "TN" : ElencoComuni(4743).Codice = "D565" : ElencoComuni(4743).CAP = "38075"
        ElencoComuni(4744).Comune = "FICANO" : ElencoComuni(4744).Provincia = "MC" : ElencoComuni(4744).Codice = "D566" : ElencoComuni(4744).CAP = ""
        ElencoComuni(4745).Comune = "FICARAZZI" : ElencoComuni(4745).Provincia = "PA" : ElencoComuni(4745).Codice = "D567" : ElencoComuni(4745).CAP = ""
        ElencoComuni(4746).Comune = "FICAROLO" : ElencoComuni(4746).Provincia = "RO" : ElencoComuni(4746).Codice = "D568" : ElencoComuni(4746).CAP = "45036"
        ElencoComuni(4747).Comune = "FICARRA" : ElencoComuni(4747).Provincia = "ME" : ElencoComuni(4747).Codice = "D569" : ElencoComuni(4747).CAP = "98062"
        ElencoComuni(4748).Comune = "FICULLE" : ElencoComuni(4748).Provincia = "TR" : ElencoComuni(4748).Codice = "D570" : ElencoComuni(4748).CAP = "05016"
        ElencoComuni(4749).Comune = "FIDENZA" : ElencoComuni(4749).Provincia = "PR" : ElencoComuni(4749).Codice = "B034" : ElencoComuni(4749).CAP = "43036"
        ' The apostrophe spelling of the accent and the " * " separator meet in one string here.
        ' Splitting on " * " gives "FIE'" and "VOELS". At 4751 it gives "FIE' ALLO SCILIAR" and
        ' "VOELS AM SCHLERN", and both rows hold D571.
        ElencoComuni(4750).Comune = "FIE' * VOELS" : ElencoComuni(4750).Provincia = "BZ" : ElencoComuni(4750).Codice = "D571" : ElencoComuni(4750).CAP = ""
        ElencoComuni(4751).Comune = "FIE' ALLO SCILIAR * VOELS AM SCHLERN" : ElencoComuni(4751).Provincia = "BZ" : ElencoComuni(4751).Codice = "D571" : ElencoComuni(4751).CAP = ""
        ElencoComuni(4752).Comune = "FIERA DI PRIMIERO" : ElencoComuni(4752).Provincia = "TN" : ElencoComuni(4752).Codice = "D572" : ElencoComuni(4752).CAP = "38054"
        ElencoComuni(4753).Comune = "FIEROZZO" : ElencoComuni(4753).Provincia = "TN" : ElencoComuni(4753).Codice = "D573" : ElencoComuni(4753).CAP = "38050"
        ElencoComuni(4754).Comune = "FIESCO" : ElencoComuni(4754).Provincia = "CR" : ElencoComuni(4754).Codice = "D574" : ElencoComuni(4754).CAP = "26010"
        ElencoComuni(4755).Comune = "FIESOLE" : ElencoComuni(4755).Provincia = "FI" : ElencoComuni(4755).Codice = "D575" : ElencoComuni(4755).CAP = "50014"
        ElencoComuni(4756).Comune = "FIESSE" : ElencoComuni(4756).Provincia = "BS" : ElencoComuni(4756).Codice = "D576" : ElencoComuni(4756).CAP = "25020"
        ElencoComuni(4757).Comune = "FIESSO" : ElencoComuni(4757).Provincia = "RO" : ElencoComuni(4757).Codice = "D577" : ElencoComuni(4757).CAP = ""
        ' FIESSO (RO) is D577 and FIESSO (VE) is D578. The longer names below come in the opposite
        ' order, with D578 at 4759 before D577 at 4760.
        ElencoComuni(4758).Comune = "FIESSO" : ElencoComuni(4758).Provincia = "VE" : ElencoComuni(4758).Codice = "D578" : ElencoComuni(4758).CAP = ""
        ElencoComuni(4759).Comune = "FIESSO D'ARTICO" : ElencoComuni(4759).Provincia = "VE" : ElencoComuni(4759).Codice = "D578" : ElencoComuni(4759).CAP = "30032"
        ElencoComuni(4760).Comune = "FIESSO UMBERTIANO" : ElencoComuni(4760).Provincia = "RO" : ElencoComuni(4760).Codice = "D577" : ElencoComuni(4760).CAP = "45024"
        ' Rows for foreign states carry a Codice starting with Z, and most of them have "*" as
        ' Provincia. The very next row shares Z704 but has "GB", so "*" alone does not pick out
        ' every Z-coded row.
        ElencoComuni(4761).Comune = "FIGI=VITI" : ElencoComuni(4761).Provincia = "*" : ElencoComuni(4761).Codice = "Z704" : ElencoComuni(4761).CAP = ""
        ' The "=" and the parentheses are ordinary characters in Comune. A prefix search on
        ' "FIGI=VITI" finds both 4761 and 4762, and both give Z704, so either choice yields the
        ' same code.
        ElencoComuni(4762).Comune = "FIGI=VITI (ISOLE)" : ElencoComuni(4762).Provincia = "GB" : ElencoComuni(4762).Codice = "Z704" : ElencoComuni(4762).CAP = ""
        ' FIGINO (CO) is D579 and gets its CAP only through FIGINO SERENZA at 4766.
        ElencoComuni(4763).Comune = "FIGINO" : ElencoComuni(4763).Provincia = "CO" : ElencoComuni(4763).Codice = "D579" : ElencoComuni(4763).CAP = ""
        ' FIGINO (MI) has CAP 20153, while FIGINO DI MILANO at 4765, with the same code D580, has
        ' none. Rows sharing a code can differ in CAP, so the CAP has to come from the row
        ' actually chosen, not from any row with the same code.
        ElencoComuni(4764).Comune = "FIGINO" : ElencoComuni(4764).Provincia = "MI" : ElencoComuni(4764).Codice = "D580" : ElencoComuni(4764).CAP = "20153"
        ElencoComuni(4765).Comune = "FIGINO DI MILANO" : ElencoComuni(4765).Provincia = "MI" : ElencoComuni(4765).Codice = "D580" : ElencoComuni(4765).CAP = ""
        ElencoComuni(4766).Comune = "FIGINO SERENZA" : ElencoComuni(4766).Provincia = "CO" : ElencoComuni(4766).Codice = "D579" : ElencoComuni(4766).CAP = "22060"
        ElencoComuni(4767).Comune = "FIGLIARO" : ElencoComuni(4767).Provincia = "CO" : ElencoComuni(4767).Codice = "D581" : ElencoComuni(4767).CAP = ""
        ' FIGLINE in CS is D582 and in FI is D583. FIGLINE VALDARNO (FI) at 4770 comes before
        ' FIGLINE VEGLIATURO (CS) at 4771, so the longer names do not follow the order of the bare
        ' rows.
        ElencoComuni(4768).Comune = "FIGLINE" : ElencoComuni(4768).Provincia = "CS" : ElencoComuni(4768).Codice = "D582" : ElencoComuni(4768).CAP = ""
        ElencoComuni(4769).Comune = "FIGLINE" : ElencoComuni(4769).Provincia = "FI" : ElencoComuni(4769).Codice = "D583" : ElencoComuni(4769).CAP = ""
        ElencoComuni(4770).Comune = "FIGLINE VALDARNO" : ElencoComuni(4770).Provincia = "FI" : ElencoComuni(4770).Codice = "D583" : ElencoComuni(4770).CAP = "50063"
        ElencoComuni(4771).Comune = "FIGLINE VEGLIATURO" : ElencoComuni(4771).Provincia = "CS" : ElencoComuni(4771).Codice = "D582" : ElencoComuni(4771).CAP = "87050"
        ' FIGU and FIGU-GONNOSNO' share a prefix but not a code, D584 against D585. A prefix match
        ' on "FIGU" gives two different codes.
        ElencoComuni(4772).Comune = "FIGU" : ElencoComuni(4772).Provincia = "CA" : ElencoComuni(4772).Codice = "D584" : ElencoComuni(4772).CAP = ""
        ' The hyphen joins two names, and the trailing apostrophe stands for an accented final
        ' vowel. An exact match needs both characters as written.
        ElencoComuni(4773).Comune = "FIGU-GONNOSNO'" : ElencoComuni(4773).Provincia = "CA" : ElencoComuni(4773).Codice = "D585" : ElencoComuni(4773).CAP = ""
        ElencoComuni(4774).Comune = "FILACCIANO" : ElencoComuni(4774).Provincia = "RM" : ElencoComuni(4774).Codice = "D586" : ElencoComuni(4774).CAP = "00060"
        ElencoComuni(4775).Comune = "FILADELFIA" : ElencoComuni(4775).Provincia = "CZ" : ElencoComuni(4775).Codice = "D587" : ElencoComuni(4775).CAP = ""
        ' The same code D587 appears under CZ with no CAP and under VV with 89814. Picking the CZ
        ' row still produces the same tax code characters, but it yields no postal code.
        ElencoComuni(4776).Comune = "FILADELFIA" : ElencoComuni(4776).Provincia = "VV" : ElencoComuni(4776).Codice = "D587" : ElencoComuni(4776).CAP = "89814"
        ElencoComuni(4777).Comune = "FILAGO" : ElencoComuni(4777).Provincia = "BG" : ElencoComuni(4777).Codice = "D588" : ElencoComuni(4777).CAP = "24040"
        ' As with FILADELFIA, the CZ row comes first with no CAP and the VV row next with one. A
        ' first-match search by name returns the CZ row and an empty CAP. FILOGASO at 4788 and
        ' 4789 has the same shape.
        ElencoComuni(4778).Comune = "FILANDARI" : ElencoComuni(4778).Provincia = "CZ" : ElencoComuni(4778).Codice = "D589" : ElencoComuni(4778).CAP = ""
        ElencoComuni(4779).Comune = "FILANDARI" : ElencoComuni(4779).Provincia = "VV" : ElencoComuni(4779).Codice = "D589" : ElencoComuni(4779).CAP = "89851"
        ElencoComuni(4780).Comune = "FILATTIERA" : ElencoComuni(4780).Provincia = "MS" : ElencoComuni(4780).Codice = "D590" : ElencoComuni(4780).CAP = "54023"
        ElencoComuni(4781).Comune = "FILETTINO" : ElencoComuni(4781).Provincia = "FR" : ElencoComuni(4781).Codice = "D591" : ElencoComuni(4781).CAP = "03010"
        ' Here the usual shape is reversed. The bare FILETTINO at 4781 has CAP 03010, and the
        ' longer FILETTINO GRAZIANI, on the same D591, has none.
        ElencoComuni(4782).Comune = "FILETTINO GRAZIANI" : ElencoComuni(4782).Provincia = "FR" : ElencoComuni(4782).Codice = "D591" : ElencoComuni(4782).CAP = ""
        ElencoComuni(4783).Comune = "FILETTO" : ElencoComuni(4783).Provincia = "CH" : ElencoComuni(4783).Codice = "D592" : ElencoComuni(4783).CAP = "66030"
        ElencoComuni(4784).Comune = "FILIANO" : ElencoComuni(4784).Provincia = "PZ" : ElencoComuni(4784).Codice = "D593" : ElencoComuni(4784).CAP = "85020"
        ElencoComuni(4785).Comune = "FILIGHERA" : ElencoComuni(4785).Provincia = "PV" : ElencoComuni(4785).Codice = "D594" : ElencoComuni(4785).CAP = "27010"
        ElencoComuni(4786).Comune = "FILIGNANO" : ElencoComuni(4786).Provincia = "IS" : ElencoComuni(4786).Codice = "D595" : ElencoComuni(4786).CAP = "86074"
        ' FILIPPINE uses "*" as Provincia with a Z code, like FIGI=VITI at 4761. A Provincia of
        ' "*" is not a two-letter abbreviation, so code that shows or filters provinces has to
        ' allow for it.
        ElencoComuni(4787).Comune = "FILIPPINE" : ElencoComuni(4787).Provincia = "*" : ElencoComuni(4787).Codice = "Z216" : ElencoComuni(4787).CAP = ""
        ElencoComuni(4788).Comune = "FILOGASO" : ElencoComuni(4788).Provincia = "CZ" : ElencoComuni(4788).Codice = "D596" : ElencoComuni(4788).CAP = ""
        ElencoComuni(4789).Comune = "FILOGASO" : ElencoComuni(4789).Provincia = "VV" : ElencoComuni(4789).Codice = "D596" : ElencoComuni(4789).CAP = "89843"
        ElencoComuni(4790).Comune = "FILOTTRANO" : ElencoComuni(4790).Provincia = "AN" : ElencoComuni(4790).Codice = "D597" : ElencoComuni(4790).CAP = "60024"
        ' FINALBORGO and FINALE LIGURE at 4794 share CAP 17024 but have different codes, D598 and
        ' D600. A CAP therefore cannot be mapped back to a single cadastral code.
        ElencoComuni(4791).Comune = "FINALBORGO" : ElencoComuni(4791).Provincia = "SV" : ElencoComuni(4791).Codice = "D598" : ElencoComuni(4791).CAP = "17024"
        ' Three rows hold D599: FINALE, FINALE EMILIA and FINALE NELL'EMILIA. Only FINALE EMILIA
        ' at 4793 has a CAP, 41034, so two of the three picks for this code give no postal code.
        ElencoComuni(4792).Comune = "FINALE" : ElencoComuni(4792).Provincia = "MO" : ElencoComuni(4792).Codice = "D599" : ElencoComuni(4792).CAP = ""
        ElencoComuni(4793).Comune = "FINALE EMILIA" : ElencoComuni(4793).Provincia = "MO" : ElencoComuni(4793).Codice = "D599" : ElencoComuni(4793).CAP = "41034"
        ElencoComuni(4794).Comune = "FINALE LIGURE" : ElencoComuni(4794).Provincia = "SV" : ElencoComuni(4794).Codice = "D600" : ElencoComuni(4794).CAP = "17024"
        ElencoComuni(4795).Comune = "FINALE NELL'EMILIA" : ElencoComuni(4795).Provincia = "MO" : ElencoComuni(4795).Codice = "D599" : ElencoComuni(4795).CAP = ""
        ' FINALMARINA (D601) and FINALPIA (D602) are each the only row for their code in this
        ' range, and both leave CAP empty.
        ElencoComuni(4796).Comune = "FINALMARINA" : ElencoComuni(4796).Provincia = "SV" : ElencoComuni(4796).Codice = "D601" : ElencoComuni(4796).CAP = ""
        ElencoComuni(4797).Comune = "FINALPIA" : ElencoComuni(4797).Provincia = "SV" : ElencoComuni(4797).Codice = "D602" : ElencoComuni(4797).CAP = ""
        ElencoComuni(4798).Comune = "FINERO" : ElencoComuni(4798).Provincia = "NO" : ElencoComuni(4798).Codice = "D603" : ElencoComuni(4798).CAP = ""
        ' FINLANDIA is a Z-coded row with "*" as Provincia, placed among Italian places by its
        ' name. Nothing in the array separates foreign rows from communes, so a name search
        ' reaches both alike.
        ElencoComuni(4799).Comune = "FINLANDIA" : ElencoComuni(4799).Provincia = "*" : ElencoComuni(4799).Codice = "Z109" : ElencoComuni(4799).CAP = ""
        ' Both FINO rows pair with a longer name in the same province. BG pairs with FINO DEL
        ' MONTE at 4802 (D604), and CO pairs with FINO MORNASCO at 4803 (D605).
        ElencoComuni(4800).Comune = "FINO" : ElencoComuni(4800).Provincia = "BG" : ElencoComuni(4800).Codice = "D604" : ElencoComuni(4800).CAP = ""
        ElencoComuni(4801).Comune = "FINO" : ElencoComuni(4801).Provincia = "CO" : ElencoComuni(4801).Codice = "D605" : ElencoComuni(4801).CAP = ""
        ElencoComuni(4802).Comune = "FINO DEL MONTE" : ElencoComuni(4802).Provincia = "BG" : ElencoComuni(4802).Codice = "D604" : ElencoComuni(4802).CAP = "24020"
        ElencoComuni(4803).Comune = "FINO MORNASCO" : ElencoComuni(4803).Provincia = "CO" : ElencoComuni(4803).Codice = "D605" : ElencoComuni(4803).CAP = "22073"
        ' FIORANO appears in BG, MO and TO with codes D606, D607 and D608. A search by name alone
        ' returns three rows, while name and province give one row each.
        ElencoComuni(4804).Comune = "FIORANO" : ElencoComuni(4804).Provincia = "BG" : ElencoComuni(4804).Codice = "D606" : ElencoComuni(4804).CAP = ""
        ElencoComuni(4805).Comune = "FIORANO" : ElencoComuni(4805).Provincia = "MO" : ElencoComuni(4805).Codice = "D607" : ElencoComuni(4805).CAP = ""
        ElencoComuni(4806).Comune = "FIORANO" : ElencoComuni(4806).Provincia = "TO" : ElencoComuni(4806).Codice = "D608" : ElencoComuni(4806).CAP = ""
        ElencoComuni(4807).Comune = "FIORANO AL SERIO" : ElencoComuni(4807).Provincia = "BG" : ElencoComuni(4807).Codice = "D606" : ElencoComuni(4807).CAP = "24020"
        ElencoComuni(4808).Comune = "FIORANO AL SERIO" : ElencoComuni(4808).Provincia = "BG" : ElencoComuni(4808).Codice = "D606" : ElencoComuni(4808).CAP = "24020"
        ' FIORANO CANAVESE (TO) comes before FIORANO MODENESE (MO), the reverse of their bare rows
        ' at 4805 (MO) and 4806 (TO).
        ElencoComuni(4809).Comune = "FIORANO CANAVESE" : ElencoComuni(4809).Provincia = "TO" : ElencoComuni(4809).Codice = "D608" : ElencoComuni(4809).CAP = "10010"
        ElencoComuni(4810).Comune = "FIORANO MODENESE" : ElencoComuni(4810).Provincia = "MO" : ElencoComuni(4810).Codice = "D607" : ElencoComuni(4810).CAP = "41042"
        ' FIORDIMONTE has CAP 62035, the same as FIASTRA at 4742. This is another CAP in this
        ' range shared by two codes, D609 and D564.
        ElencoComuni(4811).Comune = "FIORDIMONTE" : ElencoComuni(4811).Provincia = "MC" : ElencoComuni(4811).Codice = "D609" : ElencoComuni(4811).CAP = "62035"
        ' FIORENZUOLA in PU (4812) precedes FIORENZUOLA in PC (4813), so rows with equal names are
        ' not sorted by Provincia either. A search that relies on name-then-province order will
        ' not hold on these rows.
        ElencoComuni(4812).Comune = "FIORENZUOLA" : ElencoComuni(4812).Provincia = "PU" : ElencoComuni(4812).Codice = "D610" : ElencoComuni(4812).CAP = ""
        ElencoComuni(4813).Comune = "FIORENZUOLA" : ElencoComuni(4813).Provincia = "PC" : ElencoComuni(4813).Codice = "D611" : ElencoComuni(4813).CAP = ""
        ElencoComuni(4814).Comune = "FIORENZUOLA D'ARDA" : ElencoComuni(4814).Provincia = "PC" : ElencoComuni(4814).Codice = "D611" : ElencoComuni(4814).CAP = "29017"
        ElencoComuni(4815).Comune = "FIORENZUOLA DI FOCARA" : ElencoComuni(4815).Provincia = "PU" : ElencoComuni(4815).Codice = "D610" : ElencoComuni(4815).CAP = ""
        ' FIRENZE has CAP 50100, while FIRENZUOLA in the same province FI has 50033. The province
        ' does not fix the CAP.
        ElencoComuni(4816).Comune = "FIRENZE" : ElencoComuni(4816).Provincia = "FI" : ElencoComuni(4816).Codice = "D612" : ElencoComuni(4816).CAP = "50100"
        ElencoComuni(4817).Comune = "FIRENZUOLA" : ElencoComuni(4817).Provincia = "FI" : ElencoComuni(4817).Codice = "D613" : ElencoComuni(4817).CAP = "50033"
        ElencoComuni(4818).Comune = "FIRMO" : ElencoComuni(4818).Provincia = "CS" : ElencoComuni(4818).Codice = "D614" : ElencoComuni(4818).CAP = "87010"
        ElencoComuni(4819).Comune = "FISCIANO" : ElencoComuni(4819).Provincia = "SA" : ElencoComuni(4819).Codice = "D615" : ElencoComuni(4819).CAP = "84084"
        ElencoComuni(4820).Comune = "FISTO" : ElencoComuni(4820).Provincia = "TN" : ElencoComuni(4820).Codice = "D616" : ElencoComuni(4820).CAP = ""
        ' C415 joins the F names with codes outside D, listed above at 4673. Across this range the
        ' codes begin with A, B, C, D, M or Z.
        ElencoComuni(4821).Comune = "FITTO DI CECINA" : ElencoComuni(4821).Provincia = "PI" : ElencoComuni(4821).Codice = "C415" : ElencoComuni(4821).CAP = ""
        ' This is the last row the method sets. Any element above 4822 keeps whatever value it
        ' held before this call.
        ElencoComuni(4822).Comune = "FIUGGI" : ElencoComuni(4822).Provincia = "FR" : ElencoComuni(4822).Codice = "A310" : ElencoComuni(4822).CAP = "03014"

    End Sub

End Module
