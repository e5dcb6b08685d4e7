''' <summary>
''' Codici_48 writes 201 consecutive entries of the ElencoComuni array, indexes 9647 through 9847.
''' Each entry gets a place name in Comune, a two-letter province or "*" in Provincia, a
''' letter-plus-three-digit string in Codice and a postal code string, sometimes empty, in CAP. The
''' method is Private, so only code inside CodiciComuni can run it. The array must already reach
''' index 9847, or the first write past its end throws IndexOutOfRangeException. Nothing is read or
''' computed, so a second call stores the same values again; rows follow plain character order of
''' the name from RAIANO to RIPI, and no single field among Comune, Codice and CAP is unique.
''' </summary>
Friend Module CodiciComuni
    ''' <summary>
    ''' Each of the 201 indexes gets exactly four assignments, 804 in all, with no branches or
    ''' checks between them. If one write throws, the entries before it stay written and those after
    ''' it are skipped, because nothing is undone. If the element type of ElencoComuni is a class
    ''' rather than a structure, every index used here must already hold an instance, or the first
    ''' field write raises NullReferenceException.
    ''' </summary>
    Private Sub Codici_48()
        ' Index 9647 is the lowest this method touches, giving 9847 - 9647 + 1 = 201 entries.
        ' Because every entry sets all four fields, none keeps a value from before the call, and
        ' any later write to the same index would replace these values.
        ElencoComuni(9647).Comune = "RAIANO"
        ElencoComuni(9647).Provincia = "CE"
        ElencoComuni(9647).Codice = "H165"
        ' Many rows in this block store "" in CAP rather than Nothing, so a reader of CAP gets a
        ' zero-length String; a test such as String.IsNullOrEmpty or a length check picks these
        ' rows out, while a test for Nothing alone does not.
        ElencoComuni(9647).CAP = ""

        ' RAIANO appears under CE with H165 and under AQ with H166, so a match on Comune alone
        ' yields two rows here; only comparing Provincia as well picks the one with CAP 67027.
        ElencoComuni(9648).Comune = "RAIANO"
        ElencoComuni(9648).Provincia = "AQ"
        ElencoComuni(9648).Codice = "H166"
        ElencoComuni(9648).CAP = "67027"

        ' Names built as two forms joined by " * ", like this one, all have Provincia BZ and an
        ' empty CAP in this block. An exact comparison must include the whole string with the
        ' spaced asterisk, and matching either form alone requires splitting at " * " first.
        ElencoComuni(9649).Comune = "RAISSA * REISCHACH"
        ElencoComuni(9649).Provincia = "BZ"
        ElencoComuni(9649).Codice = "H167"
        ElencoComuni(9649).CAP = ""

        ElencoComuni(9650).Comune = "RAMACCA"
        ElencoComuni(9650).Provincia = "CT"
        ElencoComuni(9650).Codice = "H168"
        ElencoComuni(9650).CAP = "95040"

        ' Codes do not follow name order or a single letter: RAMISETO carries G654 between H168
        ' and H169, and RANGO below carries M242, so a search by Codice cannot rely on codes
        ' rising with the index.
        ElencoComuni(9651).Comune = "RAMISETO"
        ElencoComuni(9651).Provincia = "RE"
        ElencoComuni(9651).Codice = "G654"
        ElencoComuni(9651).CAP = "42030"

        ElencoComuni(9652).Comune = "RAMO DI PALO"
        ElencoComuni(9652).Provincia = "RO"
        ElencoComuni(9652).Codice = "H169"
        ElencoComuni(9652).CAP = ""

        ElencoComuni(9653).Comune = "RAMPONIO"
        ElencoComuni(9653).Provincia = "CO"
        ElencoComuni(9653).Codice = "H170"
        ElencoComuni(9653).CAP = ""

        ' RAMPONIO and RAMPONIO VERNA in CO have different codes, H170 and H171, so a longer name
        ' does not always share the code of the shorter one; RAPOLANO below shows the opposite
        ' case.
        ElencoComuni(9654).Comune = "RAMPONIO VERNA"
        ElencoComuni(9654).Provincia = "CO"
        ElencoComuni(9654).Codice = "H171"
        ElencoComuni(9654).CAP = "22020"

        ElencoComuni(9655).Comune = "RANCIO"
        ElencoComuni(9655).Provincia = "CO"
        ElencoComuni(9655).Codice = "H172"
        ElencoComuni(9655).CAP = ""

        ' Indexes 9655 and 9656 hold the same Comune and Provincia, RANCIO in CO, and differ only
        ' in Codice, H172 versus H173. Looking up H173 then returns 9656 in CO and also 9658,
        ' RANCIO VALCUVIA in VA, so one code here covers rows in two provinces.
        ElencoComuni(9656).Comune = "RANCIO"
        ElencoComuni(9656).Provincia = "CO"
        ElencoComuni(9656).Codice = "H173"
        ElencoComuni(9656).CAP = ""

        ElencoComuni(9657).Comune = "RANCIO DI LECCO"
        ElencoComuni(9657).Provincia = "CO"
        ElencoComuni(9657).Codice = "H172"
        ElencoComuni(9657).CAP = ""

        ElencoComuni(9658).Comune = "RANCIO VALCUVIA"
        ElencoComuni(9658).Provincia = "VA"
        ElencoComuni(9658).Codice = "H173"
        ElencoComuni(9658).CAP = "21030"

        ElencoComuni(9659).Comune = "RANCO"
        ElencoComuni(9659).Provincia = "VA"
        ElencoComuni(9659).Codice = "H174"
        ElencoComuni(9659).CAP = "21020"

        ElencoComuni(9660).Comune = "RANDAZZO"
        ElencoComuni(9660).Provincia = "CT"
        ElencoComuni(9660).Codice = "H175"
        ElencoComuni(9660).CAP = "95036"

        ElencoComuni(9661).Comune = "RANGO"
        ElencoComuni(9661).Provincia = "TN"
        ElencoComuni(9661).Codice = "M242"
        ElencoComuni(9661).CAP = ""

        ElencoComuni(9662).Comune = "RANICA"
        ElencoComuni(9662).Provincia = "BG"
        ElencoComuni(9662).Codice = "H176"
        ElencoComuni(9662).CAP = "24020"

        ElencoComuni(9663).Comune = "RANZANICO"
        ElencoComuni(9663).Provincia = "BG"
        ElencoComuni(9663).Codice = "H177"
        ElencoComuni(9663).CAP = "24060"

        ' Ordering is by plain character code: RANZI PIETRA comes before RANZIANO because a space
        ' sorts ahead of A, and RIPA TEATINA precedes RIPABERARDA later for the same reason.
        ElencoComuni(9664).Comune = "RANZI PIETRA"
        ElencoComuni(9664).Provincia = "SV"
        ElencoComuni(9664).Codice = "H179"
        ElencoComuni(9664).CAP = ""

        ElencoComuni(9665).Comune = "RANZIANO"
        ElencoComuni(9665).Provincia = "GO"
        ElencoComuni(9665).Codice = "H178"
        ElencoComuni(9665).CAP = ""

        ElencoComuni(9666).Comune = "RANZO"
        ElencoComuni(9666).Provincia = "IM"
        ElencoComuni(9666).Codice = "H180"
        ElencoComuni(9666).CAP = "18020"

        ' RANZO occurs in IM and TN with different codes, H180 and H181, and different CAPs, 18020
        ' and 38070, so here both rows of a repeated name carry a CAP.
        ElencoComuni(9667).Comune = "RANZO"
        ElencoComuni(9667).Provincia = "TN"
        ElencoComuni(9667).Codice = "H181"
        ElencoComuni(9667).CAP = "38070"

        ElencoComuni(9668).Comune = "RAPAGNANO"
        ElencoComuni(9668).Provincia = "AP"
        ElencoComuni(9668).Codice = "H182"
        ElencoComuni(9668).CAP = "63025"

        ElencoComuni(9669).Comune = "RAPALLO"
        ElencoComuni(9669).Provincia = "GE"
        ElencoComuni(9669).Codice = "H183"
        ElencoComuni(9669).CAP = "16035"

        ElencoComuni(9670).Comune = "RAPINO"
        ElencoComuni(9670).Provincia = "CH"
        ElencoComuni(9670).Codice = "H184"
        ElencoComuni(9670).CAP = "66010"

        ElencoComuni(9671).Comune = "RAPOLANO"
        ElencoComuni(9671).Provincia = "SI"
        ElencoComuni(9671).Codice = "H185"
        ElencoComuni(9671).CAP = ""

        ' RAPOLANO and RAPOLANO TERME share H185, and only the longer name has a CAP, 53040.
        ' RECOARO, REANA, RIESE and RIOLO follow the same pattern, so a scan by Codice that stops
        ' at the lowest matching index returns the row with an empty CAP.
        ElencoComuni(9672).Comune = "RAPOLANO TERME"
        ElencoComuni(9672).Provincia = "SI"
        ElencoComuni(9672).Codice = "H185"
        ElencoComuni(9672).CAP = "53040"

        ElencoComuni(9673).Comune = "RAPOLLA"
        ElencoComuni(9673).Provincia = "PZ"
        ElencoComuni(9673).Codice = "H186"
        ElencoComuni(9673).CAP = "85027"

        ElencoComuni(9674).Comune = "RAPONE"
        ElencoComuni(9674).Provincia = "PZ"
        ElencoComuni(9674).Codice = "H187"
        ElencoComuni(9674).CAP = "85020"

        ElencoComuni(9675).Comune = "RASSA"
        ElencoComuni(9675).Provincia = "VC"
        ElencoComuni(9675).Codice = "H188"
        ElencoComuni(9675).CAP = "13020"

        ' The RASUN rows use four codes across five indexes, H190, H191, M307 twice and H189, so
        ' the shared first word says nothing about the code.
        ElencoComuni(9676).Comune = "RASUN DI SOPRA * OBERRASEN"
        ElencoComuni(9676).Provincia = "BZ"
        ElencoComuni(9676).Codice = "H190"
        ElencoComuni(9676).CAP = ""

        ElencoComuni(9677).Comune = "RASUN DI SOTTO * NIEDERRASEN"
        ElencoComuni(9677).Provincia = "BZ"
        ElencoComuni(9677).Codice = "H191"
        ElencoComuni(9677).CAP = ""

        ' Indexes 9678 and 9679 are identical in all four fields, as are the two REA rows, the two
        ' RENATE VEDUGGIO rows, three RHEMES rows and two RIPALTA NUOVA rows; counting matches
        ' therefore overstates distinct entries, and which twin a lookup returns makes no
        ' difference to the values it gets.
        ElencoComuni(9678).Comune = "RASUN VALDAORA * RASEN OLANG"
        ElencoComuni(9678).Provincia = "BZ"
        ElencoComuni(9678).Codice = "M307"
        ElencoComuni(9678).CAP = ""

        ElencoComuni(9679).Comune = "RASUN VALDAORA * RASEN OLANG"
        ElencoComuni(9679).Provincia = "BZ"
        ElencoComuni(9679).Codice = "M307"
        ElencoComuni(9679).CAP = ""

        ' The hyphen sorts after the space, so RASUN-ANTERSELVA follows both RASUN VALDAORA rows
        ' rather than coming before them.
        ElencoComuni(9680).Comune = "RASUN-ANTERSELVA * RASEN-ANTHOLZ"
        ElencoComuni(9680).Provincia = "BZ"
        ElencoComuni(9680).Codice = "H189"
        ElencoComuni(9680).CAP = ""

        ElencoComuni(9681).Comune = "RASURA"
        ElencoComuni(9681).Provincia = "SO"
        ElencoComuni(9681).Codice = "H192"
        ElencoComuni(9681).CAP = "23010"

        ' RATECEVO IN MONTE has Provincia FM and an empty CAP; province strings are stored as
        ' given and nothing here checks them against any list.
        ElencoComuni(9682).Comune = "RATECEVO IN MONTE"
        ElencoComuni(9682).Provincia = "FM"
        ElencoComuni(9682).Codice = "H193"
        ElencoComuni(9682).CAP = ""

        ElencoComuni(9683).Comune = "RAVANUSA"
        ElencoComuni(9683).Provincia = "AG"
        ElencoComuni(9683).Codice = "H194"
        ElencoComuni(9683).CAP = "92029"

        ElencoComuni(9684).Comune = "RAVARINO"
        ElencoComuni(9684).Provincia = "MO"
        ElencoComuni(9684).Codice = "H195"
        ElencoComuni(9684).CAP = "41017"

        ElencoComuni(9685).Comune = "RAVASCLETTO"
        ElencoComuni(9685).Provincia = "UD"
        ElencoComuni(9685).Codice = "H196"
        ElencoComuni(9685).CAP = "33020"

        ElencoComuni(9686).Comune = "RAVELLINO"
        ElencoComuni(9686).Provincia = "CO"
        ElencoComuni(9686).Codice = "H197"
        ElencoComuni(9686).CAP = ""

        ElencoComuni(9687).Comune = "RAVELLO"
        ElencoComuni(9687).Provincia = "SA"
        ElencoComuni(9687).Codice = "H198"
        ElencoComuni(9687).CAP = "84010"

        ElencoComuni(9688).Comune = "RAVENNA"
        ElencoComuni(9688).Provincia = "RA"
        ElencoComuni(9688).Codice = "H199"
        ElencoComuni(9688).CAP = "48100"

        ElencoComuni(9689).Comune = "RAVEO"
        ElencoComuni(9689).Provincia = "UD"
        ElencoComuni(9689).Codice = "H200"
        ElencoComuni(9689).CAP = "33029"

        ElencoComuni(9690).Comune = "RAVINA"
        ElencoComuni(9690).Provincia = "TN"
        ElencoComuni(9690).Codice = "H201"
        ElencoComuni(9690).CAP = "38040"

        ElencoComuni(9691).Comune = "RAVISCANINA"
        ElencoComuni(9691).Provincia = "CE"
        ElencoComuni(9691).Codice = "H202"
        ElencoComuni(9691).CAP = "81017"

        ' RE is the shortest name in the block and uses H203 under both NO and VB; filtering by
        ' Codice H203 gives 9692 and 9693, and only Provincia VB leads to the row with CAP 28856.
        ElencoComuni(9692).Comune = "RE"
        ElencoComuni(9692).Provincia = "NO"
        ElencoComuni(9692).Codice = "H203"
        ElencoComuni(9692).CAP = ""

        ElencoComuni(9693).Comune = "RE"
        ElencoComuni(9693).Provincia = "VB"
        ElencoComuni(9693).Codice = "H203"
        ElencoComuni(9693).CAP = "28856"

        ElencoComuni(9694).Comune = "REA"
        ElencoComuni(9694).Provincia = "PV"
        ElencoComuni(9694).Codice = "H204"
        ElencoComuni(9694).CAP = "27040"

        ' Both REA duplicates carry CAP 27040, so repeated rows are not limited to those with an
        ' empty CAP.
        ElencoComuni(9695).Comune = "REA"
        ElencoComuni(9695).Provincia = "PV"
        ElencoComuni(9695).Codice = "H204"
        ElencoComuni(9695).CAP = "27040"

        ElencoComuni(9696).Comune = "REALMONTE"
        ElencoComuni(9696).Provincia = "AG"
        ElencoComuni(9696).Codice = "H205"
        ElencoComuni(9696).CAP = "92010"

        ElencoComuni(9697).Comune = "REANA"
        ElencoComuni(9697).Provincia = "UD"
        ElencoComuni(9697).Codice = "H206"
        ElencoComuni(9697).CAP = ""

        ElencoComuni(9698).Comune = "REANA DEL ROIALE"
        ElencoComuni(9698).Provincia = "UD"
        ElencoComuni(9698).Codice = "H206"
        ElencoComuni(9698).CAP = "33010"

        ElencoComuni(9699).Comune = "REANO"
        ElencoComuni(9699).Provincia = "TO"
        ElencoComuni(9699).Codice = "H207"
        ElencoComuni(9699).CAP = "10090"

        ElencoComuni(9700).Comune = "REBBIO"
        ElencoComuni(9700).Provincia = "CO"
        ElencoComuni(9700).Codice = "H208"
        ElencoComuni(9700).CAP = "22100"

        ElencoComuni(9701).Comune = "REBECCU"
        ElencoComuni(9701).Provincia = "SS"
        ElencoComuni(9701).Codice = "H209"
        ' CAP stays a String so leading zeros survive: "07012" turned into an Integer with CInt
        ' becomes 7012, four digits, and formatting it back would need padding to five.
        ElencoComuni(9701).CAP = "07012"

        ElencoComuni(9702).Comune = "RECALE"
        ElencoComuni(9702).Provincia = "CE"
        ElencoComuni(9702).Codice = "H210"
        ElencoComuni(9702).CAP = "81020"

        ElencoComuni(9703).Comune = "RECANATI"
        ElencoComuni(9703).Provincia = "MC"
        ElencoComuni(9703).Codice = "H211"
        ElencoComuni(9703).CAP = "62019"

        ElencoComuni(9704).Comune = "RECCO"
        ElencoComuni(9704).Provincia = "GE"
        ElencoComuni(9704).Codice = "H212"
        ElencoComuni(9704).CAP = "16036"

        ElencoComuni(9705).Comune = "RECETTO"
        ElencoComuni(9705).Provincia = "NO"
        ElencoComuni(9705).Codice = "H213"
        ElencoComuni(9705).CAP = "28060"

        ElencoComuni(9706).Comune = "RECOARO"
        ElencoComuni(9706).Provincia = "VI"
        ElencoComuni(9706).Codice = "H214"
        ElencoComuni(9706).CAP = ""

        ElencoComuni(9707).Comune = "RECOARO TERME"
        ElencoComuni(9707).Provincia = "VI"
        ElencoComuni(9707).Codice = "H214"
        ElencoComuni(9707).CAP = "36076"

        ElencoComuni(9708).Comune = "RECORFANO"
        ElencoComuni(9708).Provincia = "CR"
        ElencoComuni(9708).Codice = "H215"
        ElencoComuni(9708).CAP = ""

        ElencoComuni(9709).Comune = "REDAVALLE"
        ElencoComuni(9709).Provincia = "PV"
        ElencoComuni(9709).Codice = "H216"
        ElencoComuni(9709).CAP = "27050"

        ElencoComuni(9710).Comune = "REDONA"
        ElencoComuni(9710).Provincia = "BG"
        ElencoComuni(9710).Codice = "H217"
        ElencoComuni(9710).CAP = "24124"

        ElencoComuni(9711).Comune = "REDONDESCO"
        ElencoComuni(9711).Provincia = "MN"
        ElencoComuni(9711).Codice = "H218"
        ElencoComuni(9711).CAP = "46010"

        ElencoComuni(9712).Comune = "REFRANCORE"
        ElencoComuni(9712).Provincia = "AT"
        ElencoComuni(9712).Codice = "H219"
        ElencoComuni(9712).CAP = "14030"

        ElencoComuni(9713).Comune = "REFRONTOLO"
        ElencoComuni(9713).Provincia = "TV"
        ElencoComuni(9713).Codice = "H220"
        ElencoComuni(9713).CAP = "31020"

        ElencoComuni(9714).Comune = "REGALBUTO"
        ElencoComuni(9714).Provincia = "EN"
        ElencoComuni(9714).Codice = "H221"
        ElencoComuni(9714).CAP = "94017"

        ElencoComuni(9715).Comune = "REGGELLO"
        ElencoComuni(9715).Provincia = "FI"
        ElencoComuni(9715).Codice = "H222"
        ElencoComuni(9715).CAP = "50066"

        ' REGGIO and REGGIO NELL'EMILIA share H223 in RE, but REGGIO DI CALABRIA, RC with H224,
        ' sits between them by name, so rows with the same code need not be adjacent.
        ElencoComuni(9716).Comune = "REGGIO"
        ElencoComuni(9716).Provincia = "RE"
        ElencoComuni(9716).Codice = "H223"
        ElencoComuni(9716).CAP = ""

        ElencoComuni(9717).Comune = "REGGIO DI CALABRIA"
        ElencoComuni(9717).Provincia = "RC"
        ElencoComuni(9717).Codice = "H224"
        ElencoComuni(9717).CAP = ""

        ElencoComuni(9718).Comune = "REGGIO NELL'EMILIA"
        ElencoComuni(9718).Provincia = "RE"
        ElencoComuni(9718).Codice = "H223"
        ElencoComuni(9718).CAP = ""

        ElencoComuni(9719).Comune = "REGGIOLO"
        ElencoComuni(9719).Provincia = "RE"
        ElencoComuni(9719).Codice = "H225"
        ElencoComuni(9719).CAP = "42046"

        ElencoComuni(9720).Comune = "REGINA FITTAREZZA"
        ElencoComuni(9720).Provincia = "MI"
        ElencoComuni(9720).Codice = "H226"
        ElencoComuni(9720).CAP = ""

        ElencoComuni(9721).Comune = "REINO"
        ElencoComuni(9721).Provincia = "BN"
        ElencoComuni(9721).Codice = "H227"
        ElencoComuni(9721).CAP = "82020"

        ElencoComuni(9722).Comune = "REITANO"
        ElencoComuni(9722).Provincia = "ME"
        ElencoComuni(9722).Codice = "H228"
        ElencoComuni(9722).CAP = "98070"

        ElencoComuni(9723).Comune = "REMANZACCO"
        ElencoComuni(9723).Provincia = "UD"
        ElencoComuni(9723).Codice = "H229"
        ElencoComuni(9723).CAP = "33047"

        ElencoComuni(9724).Comune = "REMEDELLO"
        ElencoComuni(9724).Provincia = "BS"
        ElencoComuni(9724).Codice = "H230"
        ElencoComuni(9724).CAP = "25010"

        ElencoComuni(9725).Comune = "REMEDELLO SOPRA"
        ElencoComuni(9725).Provincia = "BS"
        ElencoComuni(9725).Codice = "H231"
        ElencoComuni(9725).CAP = ""

        ' CAP is no key either: 25010 appears with H230 for REMEDELLO and H232 for REMEDELLO
        ' SOTTO, while REMEDELLO SOPRA between them, H231, has an empty CAP.
        ElencoComuni(9726).Comune = "REMEDELLO SOTTO"
        ElencoComuni(9726).Provincia = "BS"
        ElencoComuni(9726).Codice = "H232"
        ElencoComuni(9726).CAP = "25010"

        ElencoComuni(9727).Comune = "RENATE"
        ElencoComuni(9727).Provincia = "MI"
        ElencoComuni(9727).Codice = "H233"
        ElencoComuni(9727).CAP = "20055"

        ElencoComuni(9728).Comune = "RENATE VEDUGGIO"
        ElencoComuni(9728).Provincia = "MI"
        ElencoComuni(9728).Codice = "H234"
        ElencoComuni(9728).CAP = ""

        ElencoComuni(9729).Comune = "RENATE VEDUGGIO"
        ElencoComuni(9729).Provincia = "MI"
        ElencoComuni(9729).Codice = "H234"
        ElencoComuni(9729).CAP = ""

        ElencoComuni(9730).Comune = "RENDE"
        ElencoComuni(9730).Provincia = "CS"
        ElencoComuni(9730).Codice = "H235"
        ElencoComuni(9730).CAP = "87036"

        ElencoComuni(9731).Comune = "RENON * RITTEN"
        ElencoComuni(9731).Provincia = "BZ"
        ElencoComuni(9731).Codice = "H236"
        ElencoComuni(9731).CAP = ""

        ElencoComuni(9732).Comune = "REPNO"
        ElencoComuni(9732).Provincia = "TS"
        ElencoComuni(9732).Codice = "H237"
        ElencoComuni(9732).CAP = ""

        ' Exactly three rows here, 9733, 9734 and 9766, store "*" as Provincia instead of two
        ' letters, and each has a Z code and an empty CAP; a check that Provincia is two letters
        ' long fails only on them. The "=" inside this name is part of the stored text and must be
        ' kept in any exact comparison.
        ElencoComuni(9733).Comune = "REPUBBLICA DELLA CINA NAZIONALE=TAIWAN"
        ElencoComuni(9733).Provincia = "*"
        ElencoComuni(9733).Codice = "Z217"
        ElencoComuni(9733).CAP = ""

        ElencoComuni(9734).Comune = "REPUBBLICA DI POLONIA"
        ElencoComuni(9734).Provincia = "*"
        ElencoComuni(9734).Codice = "Z127"
        ElencoComuni(9734).CAP = ""

        ElencoComuni(9735).Comune = "RESANA"
        ElencoComuni(9735).Provincia = "TV"
        ElencoComuni(9735).Codice = "H238"
        ElencoComuni(9735).CAP = "31023"

        ElencoComuni(9736).Comune = "RESCALDA"
        ElencoComuni(9736).Provincia = "MI"
        ElencoComuni(9736).Codice = "H239"
        ElencoComuni(9736).CAP = "20020"

        ElencoComuni(9737).Comune = "RESCALDINA"
        ElencoComuni(9737).Provincia = "MI"
        ElencoComuni(9737).Codice = "H240"
        ElencoComuni(9737).CAP = "20027"

        ElencoComuni(9738).Comune = "RESIA"
        ElencoComuni(9738).Provincia = "UD"
        ElencoComuni(9738).Codice = "H242"
        ElencoComuni(9738).CAP = "33010"

        ' RESIA * RESCHEN and RESIA ALL'ADIGE * RESCHEN share H241 and the same second form, while
        ' plain RESIA just above is a different row in UD with H242 and a CAP. The asterisk entry
        ' sorts before ALL'ADIGE because * comes ahead of A in character order.
        ElencoComuni(9739).Comune = "RESIA * RESCHEN"
        ElencoComuni(9739).Provincia = "BZ"
        ElencoComuni(9739).Codice = "H241"
        ElencoComuni(9739).CAP = ""

        ElencoComuni(9740).Comune = "RESIA ALL'ADIGE * RESCHEN"
        ElencoComuni(9740).Provincia = "BZ"
        ElencoComuni(9740).Codice = "H241"
        ElencoComuni(9740).CAP = ""

        ElencoComuni(9741).Comune = "RESINA"
        ElencoComuni(9741).Provincia = "NA"
        ElencoComuni(9741).Codice = "H243"
        ElencoComuni(9741).CAP = ""

        ElencoComuni(9742).Comune = "RESIUTTA"
        ElencoComuni(9742).Provincia = "UD"
        ElencoComuni(9742).Codice = "H244"
        ElencoComuni(9742).CAP = "33010"

        ElencoComuni(9743).Comune = "RESUTTANO"
        ElencoComuni(9743).Provincia = "CL"
        ElencoComuni(9743).Codice = "H245"
        ElencoComuni(9743).CAP = "93010"

        ElencoComuni(9744).Comune = "RETORBIDO"
        ElencoComuni(9744).Provincia = "PV"
        ElencoComuni(9744).Codice = "H246"
        ElencoComuni(9744).CAP = "27050"

        ElencoComuni(9745).Comune = "REVELLO"
        ElencoComuni(9745).Provincia = "CN"
        ElencoComuni(9745).Codice = "H247"
        ElencoComuni(9745).CAP = "12036"

        ElencoComuni(9746).Comune = "REVERE"
        ElencoComuni(9746).Provincia = "MN"
        ElencoComuni(9746).Codice = "H248"
        ElencoComuni(9746).CAP = "46036"

        ElencoComuni(9747).Comune = "REVIGLIASCO"
        ElencoComuni(9747).Provincia = "AL"
        ElencoComuni(9747).Codice = "H250"
        ElencoComuni(9747).CAP = ""

        ElencoComuni(9748).Comune = "REVIGLIASCO"
        ElencoComuni(9748).Provincia = "TO"
        ElencoComuni(9748).Codice = "H251"
        ElencoComuni(9748).CAP = ""

        ' H250 joins REVIGLIASCO under AL with REVIGLIASCO D'ASTI under AT, and only the AT row
        ' has a CAP, 14010; the TO pair below repeats this with H251 and 10020 within one
        ' province.
        ElencoComuni(9749).Comune = "REVIGLIASCO D'ASTI"
        ElencoComuni(9749).Provincia = "AT"
        ElencoComuni(9749).Codice = "H250"
        ElencoComuni(9749).CAP = "14010"

        ElencoComuni(9750).Comune = "REVIGLIASCO TORINESE"
        ElencoComuni(9750).Provincia = "TO"
        ElencoComuni(9750).Codice = "H251"
        ElencoComuni(9750).CAP = "10020"

        ElencoComuni(9751).Comune = "REVINE"
        ElencoComuni(9751).Provincia = "TV"
        ElencoComuni(9751).Codice = "H252"
        ElencoComuni(9751).CAP = ""

        ElencoComuni(9752).Comune = "REVINE LAGO"
        ElencoComuni(9752).Provincia = "TV"
        ElencoComuni(9752).Codice = "H253"
        ElencoComuni(9752).CAP = "31020"

        ' REVO' ends with an apostrophe that is part of the name, as does RICCO' further down;
        ' removing or altering it before comparing would stop these rows from matching.
        ElencoComuni(9753).Comune = "REVO'"
        ElencoComuni(9753).Provincia = "TN"
        ElencoComuni(9753).Codice = "H254"
        ElencoComuni(9753).CAP = "38028"

        ElencoComuni(9754).Comune = "REZZAGO"
        ElencoComuni(9754).Provincia = "CO"
        ElencoComuni(9754).Codice = "H255"
        ElencoComuni(9754).CAP = "22030"

        ElencoComuni(9755).Comune = "REZZATO"
        ElencoComuni(9755).Provincia = "BS"
        ElencoComuni(9755).Codice = "H256"
        ElencoComuni(9755).CAP = "25086"

        ElencoComuni(9756).Comune = "REZZO"
        ElencoComuni(9756).Provincia = "IM"
        ElencoComuni(9756).Codice = "H257"
        ElencoComuni(9756).CAP = "18026"

        ElencoComuni(9757).Comune = "REZZO CAVARGNA"
        ElencoComuni(9757).Provincia = "CO"
        ElencoComuni(9757).Codice = "H259"
        ElencoComuni(9757).CAP = ""

        ElencoComuni(9758).Comune = "REZZOAGLIO"
        ElencoComuni(9758).Provincia = "GE"
        ElencoComuni(9758).Codice = "H258"
        ElencoComuni(9758).CAP = "16048"

        ElencoComuni(9759).Comune = "REZZONICO"
        ElencoComuni(9759).Provincia = "CO"
        ElencoComuni(9759).Codice = "H260"
        ElencoComuni(9759).CAP = "22010"

        ' RHEMES, AO, H261 and an empty CAP repeat at 9760, 9761 and 9762; a forward search that
        ' stops at the first match ends at 9760, while one that lists matches shows the name three
        ' times.
        ElencoComuni(9760).Comune = "RHEMES"
        ElencoComuni(9760).Provincia = "AO"
        ElencoComuni(9760).Codice = "H261"
        ElencoComuni(9760).CAP = ""

        ElencoComuni(9761).Comune = "RHEMES"
        ElencoComuni(9761).Provincia = "AO"
        ElencoComuni(9761).Codice = "H261"
        ElencoComuni(9761).CAP = ""

        ElencoComuni(9762).Comune = "RHEMES"
        ElencoComuni(9762).Provincia = "AO"
        ElencoComuni(9762).Codice = "H261"
        ElencoComuni(9762).CAP = ""

        ' The hyphenated RHEMES names have their own codes, H262 and H263, so a prefix search for
        ' RHEMES returns five rows carrying three distinct codes.
        ElencoComuni(9763).Comune = "RHEMES-NOTRE-DAME"
        ElencoComuni(9763).Provincia = "AO"
        ElencoComuni(9763).Codice = "H262"
        ElencoComuni(9763).CAP = ""

        ElencoComuni(9764).Comune = "RHEMES-SAINT-GEORGES"
        ElencoComuni(9764).Provincia = "AO"
        ElencoComuni(9764).Codice = "H263"
        ElencoComuni(9764).CAP = ""

        ElencoComuni(9765).Comune = "RHO"
        ElencoComuni(9765).Provincia = "MI"
        ElencoComuni(9765).Codice = "H264"
        ElencoComuni(9765).CAP = "20017"

        ' RHODESIA sits in name order among the towns rather than in a separate group, so rows
        ' with Provincia "*" can be found only by that field or their Z code, not by an index
        ' range.
        ElencoComuni(9766).Comune = "RHODESIA"
        ElencoComuni(9766).Provincia = "*"
        ElencoComuni(9766).Codice = "Z337"
        ElencoComuni(9766).CAP = ""

        ElencoComuni(9767).Comune = "RIACE"
        ElencoComuni(9767).Provincia = "RC"
        ElencoComuni(9767).Codice = "H265"
        ElencoComuni(9767).CAP = "89040"

        ElencoComuni(9768).Comune = "RIALTO"
        ElencoComuni(9768).Provincia = "SV"
        ElencoComuni(9768).Codice = "H266"
        ElencoComuni(9768).CAP = "17020"

        ElencoComuni(9769).Comune = "RIANO"
        ElencoComuni(9769).Provincia = "RM"
        ElencoComuni(9769).Codice = "H267"
        ' With two leading zeros, "00060" as an Integer would be 60, losing three of five
        ' characters; RIGNANO FLAMINIO below, "00068", and RIOFREDDO, "00020", are in the same
        ' position.
        ElencoComuni(9769).CAP = "00060"

        ElencoComuni(9770).Comune = "RIARDO"
        ElencoComuni(9770).Provincia = "CE"
        ElencoComuni(9770).Codice = "H268"
        ElencoComuni(9770).CAP = "81053"

        ElencoComuni(9771).Comune = "RIBERA"
        ElencoComuni(9771).Provincia = "AG"
        ElencoComuni(9771).Codice = "H269"
        ElencoComuni(9771).CAP = "92016"

        ElencoComuni(9772).Comune = "RIBORDONE"
        ElencoComuni(9772).Provincia = "TO"
        ElencoComuni(9772).Codice = "H270"
        ElencoComuni(9772).CAP = "10080"

        ElencoComuni(9773).Comune = "RICADI"
        ElencoComuni(9773).Provincia = "CZ"
        ElencoComuni(9773).Codice = "H271"
        ElencoComuni(9773).CAP = ""

        ElencoComuni(9774).Comune = "RICADI"
        ElencoComuni(9774).Provincia = "VV"
        ElencoComuni(9774).Codice = "H271"
        ElencoComuni(9774).CAP = "89866"

        ElencoComuni(9775).Comune = "RICALDONE"
        ElencoComuni(9775).Provincia = "AL"
        ElencoComuni(9775).Codice = "H272"
        ElencoComuni(9775).CAP = "15010"

        ElencoComuni(9776).Comune = "RICCIA"
        ElencoComuni(9776).Provincia = "CB"
        ElencoComuni(9776).Codice = "H273"
        ElencoComuni(9776).CAP = "86016"

        ElencoComuni(9777).Comune = "RICCIONE"
        ElencoComuni(9777).Provincia = "FC"
        ElencoComuni(9777).Codice = "H274"
        ElencoComuni(9777).CAP = ""

        ' RICCIONE, like RICADI above and RIMINI below, has two rows sharing one code under two
        ' provinces, and only the second, RN here, has a CAP; the Provincia chosen decides whether
        ' a CAP comes back.
        ElencoComuni(9778).Comune = "RICCIONE"
        ElencoComuni(9778).Provincia = "RN"
        ElencoComuni(9778).Codice = "H274"
        ElencoComuni(9778).CAP = "47838"

        ElencoComuni(9779).Comune = "RICCO'"
        ElencoComuni(9779).Provincia = "GE"
        ElencoComuni(9779).Codice = "H275"
        ElencoComuni(9779).CAP = ""

        ' Both H275 rows, under GE and SP, have an empty CAP, so a lookup by this code yields no
        ' CAP whichever of the two it returns.
        ElencoComuni(9780).Comune = "RICCO' DEL GOLFO DI SPEZIA"
        ElencoComuni(9780).Provincia = "SP"
        ElencoComuni(9780).Codice = "H275"
        ElencoComuni(9780).CAP = ""

        ElencoComuni(9781).Comune = "RICENGO"
        ElencoComuni(9781).Provincia = "CR"
        ElencoComuni(9781).Codice = "H276"
        ElencoComuni(9781).CAP = "26010"

        ElencoComuni(9782).Comune = "RICIGLIANO"
        ElencoComuni(9782).Provincia = "SA"
        ElencoComuni(9782).Codice = "H277"
        ElencoComuni(9782).CAP = "84020"

        ElencoComuni(9783).Comune = "RICLARETTO"
        ElencoComuni(9783).Provincia = "TO"
        ElencoComuni(9783).Codice = "H278"
        ElencoComuni(9783).CAP = "10060"

        ElencoComuni(9784).Comune = "RIDANNA * RIDNAUN"
        ElencoComuni(9784).Provincia = "BZ"
        ElencoComuni(9784).Codice = "H279"
        ElencoComuni(9784).CAP = ""

        ElencoComuni(9785).Comune = "RIESE"
        ElencoComuni(9785).Provincia = "TV"
        ElencoComuni(9785).Codice = "H280"
        ElencoComuni(9785).CAP = ""

        ElencoComuni(9786).Comune = "RIESE PIO X"
        ElencoComuni(9786).Provincia = "TV"
        ElencoComuni(9786).Codice = "H280"
        ElencoComuni(9786).CAP = "31039"

        ElencoComuni(9787).Comune = "RIESI"
        ElencoComuni(9787).Provincia = "CL"
        ElencoComuni(9787).Codice = "H281"
        ElencoComuni(9787).CAP = "93016"

        ElencoComuni(9788).Comune = "RIETI"
        ElencoComuni(9788).Provincia = "RI"
        ElencoComuni(9788).Codice = "H282"
        ElencoComuni(9788).CAP = "02100"

        ElencoComuni(9789).Comune = "RIFEMBERGO"
        ElencoComuni(9789).Provincia = "GO"
        ElencoComuni(9789).Codice = "H283"
        ElencoComuni(9789).CAP = ""

        ElencoComuni(9790).Comune = "RIFIANO * RIFFIAN"
        ElencoComuni(9790).Provincia = "BZ"
        ElencoComuni(9790).Codice = "H284"
        ElencoComuni(9790).CAP = ""

        ElencoComuni(9791).Comune = "RIFREDDO"
        ElencoComuni(9791).Provincia = "CN"
        ElencoComuni(9791).Codice = "H285"
        ElencoComuni(9791).CAP = ""

        ' The three bare RIGNANO rows differ only in Provincia and Codice, H286, H287 and H288.
        ' Each code returns below with a longer name and a CAP; for example RIGNANO with FG gives
        ' 9793 and H287, and H287 then also finds 9796 with CAP 71010.
        ElencoComuni(9792).Comune = "RIGNANO"
        ElencoComuni(9792).Provincia = "FI"
        ElencoComuni(9792).Codice = "H286"
        ElencoComuni(9792).CAP = ""

        ElencoComuni(9793).Comune = "RIGNANO"
        ElencoComuni(9793).Provincia = "FG"
        ElencoComuni(9793).Codice = "H287"
        ElencoComuni(9793).CAP = ""

        ElencoComuni(9794).Comune = "RIGNANO"
        ElencoComuni(9794).Provincia = "RM"
        ElencoComuni(9794).Codice = "H288"
        ElencoComuni(9794).CAP = ""

        ElencoComuni(9795).Comune = "RIGNANO FLAMINIO"
        ElencoComuni(9795).Provincia = "RM"
        ElencoComuni(9795).Codice = "H288"
        ElencoComuni(9795).CAP = "00068"

        ElencoComuni(9796).Comune = "RIGNANO GARGANICO"
        ElencoComuni(9796).Provincia = "FG"
        ElencoComuni(9796).Codice = "H287"
        ElencoComuni(9796).CAP = "71010"

        ElencoComuni(9797).Comune = "RIGNANO SULL'ARNO"
        ElencoComuni(9797).Provincia = "FI"
        ElencoComuni(9797).Codice = "H286"
        ElencoComuni(9797).CAP = "50067"

        ElencoComuni(9798).Comune = "RIGOLATO"
        ElencoComuni(9798).Provincia = "UD"
        ElencoComuni(9798).Codice = "H289"
        ElencoComuni(9798).CAP = "33020"

        ElencoComuni(9799).Comune = "RIGOSA"
        ElencoComuni(9799).Provincia = "BG"
        ElencoComuni(9799).Codice = "H290"
        ElencoComuni(9799).CAP = ""

        ElencoComuni(9800).Comune = "RIMA SAN GIUSEPPE"
        ElencoComuni(9800).Provincia = "VC"
        ElencoComuni(9800).Codice = "H291"
        ElencoComuni(9800).CAP = "13026"

        ' RIMASCO shares CAP 13026 with RIMA SAN GIUSEPPE under a different code, H292 against
        ' H291, so matching by CAP returns both.
        ElencoComuni(9801).Comune = "RIMASCO"
        ElencoComuni(9801).Provincia = "VC"
        ElencoComuni(9801).Codice = "H292"
        ElencoComuni(9801).CAP = "13026"

        ElencoComuni(9802).Comune = "RIMELLA"
        ElencoComuni(9802).Provincia = "VC"
        ElencoComuni(9802).Codice = "H293"
        ElencoComuni(9802).CAP = "13020"

        ElencoComuni(9803).Comune = "RIMINI"
        ElencoComuni(9803).Provincia = "FC"
        ElencoComuni(9803).Codice = "H294"
        ElencoComuni(9803).CAP = ""

        ElencoComuni(9804).Comune = "RIMINI"
        ElencoComuni(9804).Provincia = "RN"
        ElencoComuni(9804).Codice = "H294"
        ElencoComuni(9804).CAP = "47900"

        ElencoComuni(9805).Comune = "RINA * WELSCHELLEN"
        ElencoComuni(9805).Provincia = "BZ"
        ElencoComuni(9805).Codice = "H295"
        ElencoComuni(9805).CAP = ""

        ElencoComuni(9806).Comune = "RINCO"
        ElencoComuni(9806).Provincia = "AL"
        ElencoComuni(9806).Codice = "H296"
        ElencoComuni(9806).CAP = ""

        ' RINNA * WELSCHELLEN shares H295 and its second form with RINA * WELSCHELLEN two indexes
        ' earlier, with RINCO in AL between them by name order.
        ElencoComuni(9807).Comune = "RINNA * WELSCHELLEN"
        ElencoComuni(9807).Provincia = "BZ"
        ElencoComuni(9807).Codice = "H295"
        ElencoComuni(9807).CAP = ""

        ElencoComuni(9808).Comune = "RIO"
        ElencoComuni(9808).Provincia = "LI"
        ElencoComuni(9808).Codice = "H297"
        ElencoComuni(9808).CAP = ""

        ' RIO appears in LI with H297 and in RE with H298; each code comes back with a longer name
        ' below, RIO NELL'ELBA for H297 and RIO SALICETO for H298, and only those longer rows
        ' carry a CAP.
        ElencoComuni(9809).Comune = "RIO"
        ElencoComuni(9809).Provincia = "RE"
        ElencoComuni(9809).Codice = "H298"
        ElencoComuni(9809).CAP = ""

        ElencoComuni(9810).Comune = "RIO DI PUSTERIA * MUEHLBACH"
        ElencoComuni(9810).Provincia = "BZ"
        ElencoComuni(9810).Codice = "H299"
        ElencoComuni(9810).CAP = ""

        ElencoComuni(9811).Comune = "RIO MARINA"
        ElencoComuni(9811).Provincia = "LI"
        ElencoComuni(9811).Codice = "H305"
        ElencoComuni(9811).CAP = "57038"

        ' Unlike the WELSCHELLEN pair, the two MUEHLBACH rows share the second form but not the
        ' code, H299 and H306, so the text after " * " cannot stand in for Codice.
        ElencoComuni(9812).Comune = "RIO MOLINO * MUEHLBACH"
        ElencoComuni(9812).Provincia = "BZ"
        ElencoComuni(9812).Codice = "H306"
        ElencoComuni(9812).CAP = ""

        ElencoComuni(9813).Comune = "RIO NELL'ELBA"
        ElencoComuni(9813).Provincia = "LI"
        ElencoComuni(9813).Codice = "H297"
        ElencoComuni(9813).CAP = "57039"

        ElencoComuni(9814).Comune = "RIO SALICETO"
        ElencoComuni(9814).Provincia = "RE"
        ElencoComuni(9814).Codice = "H298"
        ElencoComuni(9814).CAP = "42010"

        ElencoComuni(9815).Comune = "RIOFREDDO"
        ElencoComuni(9815).Provincia = "RM"
        ElencoComuni(9815).Codice = "H300"
        ElencoComuni(9815).CAP = "00020"

        ElencoComuni(9816).Comune = "RIOLA"
        ElencoComuni(9816).Provincia = "CA"
        ElencoComuni(9816).Codice = "H301"
        ElencoComuni(9816).CAP = ""

        ElencoComuni(9817).Comune = "RIOLA SARDO"
        ElencoComuni(9817).Provincia = "CA"
        ElencoComuni(9817).Codice = "H301"
        ElencoComuni(9817).CAP = ""

        ' Three rows carry H301: RIOLA and RIOLA SARDO under CA, both with an empty CAP, and RIOLA
        ' SARDO under OR with 09070. An exact match on RIOLA SARDO still returns two rows,
        ' separated only by Provincia.
        ElencoComuni(9818).Comune = "RIOLA SARDO"
        ElencoComuni(9818).Provincia = "OR"
        ElencoComuni(9818).Codice = "H301"
        ElencoComuni(9818).CAP = "09070"

        ' RIOLO, RIOLO DEI BAGNI and RIOLO TERME all carry H302 in RA, and only the third has a
        ' CAP, 48025; a scan by code meets two empty CAPs before reaching it.
        ElencoComuni(9819).Comune = "RIOLO"
        ElencoComuni(9819).Provincia = "RA"
        ElencoComuni(9819).Codice = "H302"
        ElencoComuni(9819).CAP = ""

        ElencoComuni(9820).Comune = "RIOLO DEI BAGNI"
        ElencoComuni(9820).Provincia = "RA"
        ElencoComuni(9820).Codice = "H302"
        ElencoComuni(9820).CAP = ""

        ElencoComuni(9821).Comune = "RIOLO TERME"
        ElencoComuni(9821).Provincia = "RA"
        ElencoComuni(9821).Codice = "H302"
        ElencoComuni(9821).CAP = "48025"

        ElencoComuni(9822).Comune = "RIOLUNATO"
        ElencoComuni(9822).Provincia = "MO"
        ElencoComuni(9822).Codice = "H303"
        ElencoComuni(9822).CAP = "41020"

        ElencoComuni(9823).Comune = "RIOMAGGIORE"
        ElencoComuni(9823).Provincia = "SP"
        ElencoComuni(9823).Codice = "H304"
        ElencoComuni(9823).CAP = "19017"

        ElencoComuni(9824).Comune = "RIONERO"
        ElencoComuni(9824).Provincia = "PZ"
        ElencoComuni(9824).Codice = "H307"
        ElencoComuni(9824).CAP = ""

        ElencoComuni(9825).Comune = "RIONERO"
        ElencoComuni(9825).Provincia = "CB"
        ElencoComuni(9825).Codice = "H308"
        ElencoComuni(9825).CAP = ""

        ' RIONERO IN VOLTURE and RIONERO IN VULTURE differ by one letter and share H307 with the
        ' bare PZ row above; of these three H307 rows only 9827 has a CAP, 85028.
        ElencoComuni(9826).Comune = "RIONERO IN VOLTURE"
        ElencoComuni(9826).Provincia = "PZ"
        ElencoComuni(9826).Codice = "H307"
        ElencoComuni(9826).CAP = ""

        ElencoComuni(9827).Comune = "RIONERO IN VULTURE"
        ElencoComuni(9827).Provincia = "PZ"
        ElencoComuni(9827).Codice = "H307"
        ElencoComuni(9827).CAP = "85028"

        ' H308 links the bare RIONERO under CB with RIONERO SANNITICO under IS, another code whose
        ' rows lie in two provinces.
        ElencoComuni(9828).Comune = "RIONERO SANNITICO"
        ElencoComuni(9828).Provincia = "IS"
        ElencoComuni(9828).Codice = "H308"
        ElencoComuni(9828).CAP = "86087"

        ElencoComuni(9829).Comune = "RIOZZO"
        ElencoComuni(9829).Provincia = "MI"
        ElencoComuni(9829).Codice = "H309"
        ElencoComuni(9829).CAP = ""

        ElencoComuni(9830).Comune = "RIPA TEATINA"
        ElencoComuni(9830).Provincia = "CH"
        ElencoComuni(9830).Codice = "H320"
        ElencoComuni(9830).CAP = "66010"

        ElencoComuni(9831).Comune = "RIPABERARDA"
        ElencoComuni(9831).Provincia = "AP"
        ElencoComuni(9831).Codice = "H310"
        ElencoComuni(9831).CAP = "63030"

        ElencoComuni(9832).Comune = "RIPABOTTONI"
        ElencoComuni(9832).Provincia = "CB"
        ElencoComuni(9832).Codice = "H311"
        ElencoComuni(9832).CAP = "86040"

        ElencoComuni(9833).Comune = "RIPACANDIDA"
        ElencoComuni(9833).Provincia = "PZ"
        ElencoComuni(9833).Codice = "H312"
        ElencoComuni(9833).CAP = "85020"

        ElencoComuni(9834).Comune = "RIPALDA"
        ElencoComuni(9834).Provincia = "CB"
        ElencoComuni(9834).Codice = "E799"
        ElencoComuni(9834).CAP = ""

        ElencoComuni(9835).Comune = "RIPALIMOSANI"
        ElencoComuni(9835).Provincia = "CB"
        ElencoComuni(9835).Codice = "H313"
        ElencoComuni(9835).CAP = "86025"

        ' RIPALTA ARPINA, CREMASCA and GUERINA run with H314, H315 and H316 but one CAP, 26010;
        ' filtering this block by 26010 returns these three plus RICENGO at 9781.
        ElencoComuni(9836).Comune = "RIPALTA ARPINA"
        ElencoComuni(9836).Provincia = "CR"
        ElencoComuni(9836).Codice = "H314"
        ElencoComuni(9836).CAP = "26010"

        ElencoComuni(9837).Comune = "RIPALTA CREMASCA"
        ElencoComuni(9837).Provincia = "CR"
        ElencoComuni(9837).Codice = "H315"
        ElencoComuni(9837).CAP = "26010"

        ElencoComuni(9838).Comune = "RIPALTA GUERINA"
        ElencoComuni(9838).Provincia = "CR"
        ElencoComuni(9838).Codice = "H316"
        ElencoComuni(9838).CAP = "26010"

        ElencoComuni(9839).Comune = "RIPALTA NUOVA"
        ElencoComuni(9839).Provincia = "CR"
        ElencoComuni(9839).Codice = "H317"
        ElencoComuni(9839).CAP = ""

        ElencoComuni(9840).Comune = "RIPALTA NUOVA"
        ElencoComuni(9840).Provincia = "CR"
        ElencoComuni(9840).Codice = "H317"
        ElencoComuni(9840).CAP = ""

        ' RIPALTA SUL TRIGNO reuses E799 from RIPALDA at 9834, both in CB with an empty CAP, while
        ' the RIPALTA rows around it have H codes; a prefix search for RIPALTA therefore mixes
        ' codes from two letter groups.
        ElencoComuni(9841).Comune = "RIPALTA SUL TRIGNO"
        ElencoComuni(9841).Provincia = "CB"
        ElencoComuni(9841).Codice = "E799"
        ElencoComuni(9841).CAP = ""

        ElencoComuni(9842).Comune = "RIPALTA VECCHIA"
        ElencoComuni(9842).Provincia = "CR"
        ElencoComuni(9842).Codice = "H318"
        ElencoComuni(9842).CAP = ""

        ElencoComuni(9843).Comune = "RIPARBELLA"
        ElencoComuni(9843).Provincia = "PI"
        ElencoComuni(9843).Codice = "H319"
        ElencoComuni(9843).CAP = "56046"

        ElencoComuni(9844).Comune = "RIPATRANSONE"
        ElencoComuni(9844).Provincia = "AP"
        ElencoComuni(9844).Codice = "H321"
        ElencoComuni(9844).CAP = "63038"

        ' RIPE in AN and RIPE SAN GINESIO in MC have different provinces and codes, H322 and H323,
        ' so names sharing a first word are separate entries unless the code matches.
        ElencoComuni(9845).Comune = "RIPE"
        ElencoComuni(9845).Provincia = "AN"
        ElencoComuni(9845).Codice = "H322"
        ElencoComuni(9845).CAP = "60010"

        ElencoComuni(9846).Comune = "RIPE SAN GINESIO"
        ElencoComuni(9846).Provincia = "MC"
        ElencoComuni(9846).Codice = "H323"
        ElencoComuni(9846).CAP = "62020"

        ' RIPI at 9847 is the highest index written here; indexes above it are not touched by this
        ' method and keep whatever they held, and its CAP "03027" keeps the leading zero like the
        ' others.
        ElencoComuni(9847).Comune = "RIPI"
        ElencoComuni(9847).Provincia = "FR"
        ElencoComuni(9847).Codice = "H324"
        ElencoComuni(9847).CAP = "03027"

    End Sub
End Module
