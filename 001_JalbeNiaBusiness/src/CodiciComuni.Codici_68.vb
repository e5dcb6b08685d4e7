Option Strict Off
Option Explicit On 

Partial Module CodiciComuni

    ''' <summary>
    ''' Fills table positions 13667 through 13867, 201 entries in all (13867 - 13667 + 1), each
    ''' index written once and none skipped. ElencoComuni must already reach index 13867 before this
    ''' runs, or the first assignment past its upper bound throws IndexOutOfRangeException. Every
    ''' row sets all four fields, so no entry in this range keeps a value from before the call.
    ''' </summary>
    Private Sub Codici_68()
        ' Rows follow name order with apostrophes disregarded. Each Codice is one letter followed
        ' by three digits, and each Provincia is two capital letters. These formats hold for every
        ' row in this block.
        DF_CodiceFiscale_Funzioni.ElencoComuni(13667).Comune = "VILLA PIZZONE"
        ' The four fields of a row are set by four separate statements, and each one indexes the
        ' array again. An out-of-range index therefore fails on the Comune line of the first row
        ' past the bound. Every row before that point stays fully written and no later row is
        ' touched. A caller that catches the exception is left with the range filled only partway
        ' up from 13667, and nothing in this method marks where the filling stopped.
        DF_CodiceFiscale_Funzioni.ElencoComuni(13667).Provincia = "MI"
        ' Every value written is a constant and nothing is read back, so the result depends
        ' neither on what the array held before nor on the order of the four field writes within a
        ' row. Running the method again writes the same values over themselves. If another routine
        ' writes any index between 13667 and 13867, the call that runs last decides the contents
        ' of that row.
        DF_CodiceFiscale_Funzioni.ElencoComuni(13667).Codice = "L996"
        ' CAP is an empty string on many rows. Code that reads it for address filling has to treat
        ' an empty CAP as a normal case and not assume five digits are present.
        DF_CodiceFiscale_Funzioni.ElencoComuni(13667).CAP = ""


        ' Codice values do not rise along the index. F804 sits between L996 at 13667 and L997 at
        ' 13669, and H913, H934 and I118 come right after M018. Rows are ordered by Comune alone,
        ' so a search by Codice has to scan the whole range. A binary search keyed on Codice would
        ' skip rows here.
        DF_CodiceFiscale_Funzioni.ElencoComuni(13668).Comune = "VILLA POMA"
        ' MN here, with MI on both sides, shows that neighbouring rows need not share a province.
        ' A case-sensitive or ordinal comparison against Provincia needs input in capitals,
        ' because "mn" does not equal "MN".
        DF_CodiceFiscale_Funzioni.ElencoComuni(13668).Provincia = "MN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13668).Codice = "F804"
        ' Every non-empty CAP in this block is exactly five digits, so a length test over the
        ' range yields only 0 or 5. This value, 46020, and the one on VILLIMPENTA at 13826, 46039,
        ' are both under MN, so a single province maps to several CAP values.
        DF_CodiceFiscale_Funzioni.ElencoComuni(13668).CAP = "46020"


        ' Every Comune in this block is stored in capitals. An ordinal or case-sensitive
        ' comparison with "Villa Pompeiana" does not match, so input has to be converted to upper
        ' case, or compared with case ignored, before it can find this row.
        DF_CodiceFiscale_Funzioni.ElencoComuni(13669).Comune = "VILLA POMPEIANA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13669).Provincia = "MI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13669).Codice = "L997"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13669).CAP = ""


        ' Within MI, some rows carry a CAP and others do not. VILLA PIZZONE and VILLA POMPEIANA
        ' are empty, while this row has 20050. Whether a CAP is present belongs to each row and
        ' not to its province, so code has to test CAP on the row it actually found.
        DF_CodiceFiscale_Funzioni.ElencoComuni(13670).Comune = "VILLA RAVERIO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13670).Provincia = "MI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13670).Codice = "M001"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13670).CAP = "20050"


        ' TN rows mix the two cases as well. VILLA RENDENA (38080) and VILLAZZANO (38050) have a
        ' CAP, while VILLAMONTAGNA, VILLE DEL MONTE and VION have an empty one.
        DF_CodiceFiscale_Funzioni.ElencoComuni(13671).Comune = "VILLA RENDENA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13671).Provincia = "TN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13671).Codice = "M006"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13671).CAP = "38080"


        ' M010 here, M012 on VILLA ROSSA at 13673 and M011 on VILLAROSA at 13803 show that codes
        ' close in value can sit far apart in the table. A code gives no clue to a row's index.
        DF_CodiceFiscale_Funzioni.ElencoComuni(13672).Comune = "VILLA ROMANO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13672).Provincia = "CO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13672).Codice = "M010"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13672).CAP = ""


        DF_CodiceFiscale_Funzioni.ElencoComuni(13673).Comune = "VILLA ROSSA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13673).Provincia = "MI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13673).Codice = "M012"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13673).CAP = ""


        ' The code M017 also appears on VILLASANTA further down, in the same province. The Codice
        ' alone therefore does not pick out one name here.
        DF_CodiceFiscale_Funzioni.ElencoComuni(13674).Comune = "VILLA SAN FIORANO"
        ' Both M017 rows are under MI, so Codice and Provincia together still match two rows. A
        ' scan from low to high index reaches this row, with its empty CAP, before VILLASANTA at
        ' 13805, which holds 20058.
        DF_CodiceFiscale_Funzioni.ElencoComuni(13674).Provincia = "MI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13674).Codice = "M017"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13674).CAP = ""


        ' VILLA SAN GIOVANNI is a prefix of VILLA SAN GIOVANNI IN TUSCIA at the next index. A
        ' StartsWith search for the shorter name returns both rows, RC with M018 and VT with H913.
        ' Only a comparison of the whole string, or a check on Provincia, narrows the result to
        ' this row.
        DF_CodiceFiscale_Funzioni.ElencoComuni(13675).Comune = "VILLA SAN GIOVANNI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13675).Provincia = "RC"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13675).Codice = "M018"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13675).CAP = "89018"


        DF_CodiceFiscale_Funzioni.ElencoComuni(13676).Comune = "VILLA SAN GIOVANNI IN TUSCIA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13676).Provincia = "VT"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13676).Codice = "H913"
        ' CAP is kept as a string so the leading zero survives. Converting "01010" to an Integer
        ' gives 1010, which no longer has five digits and no longer matches the text form.
        DF_CodiceFiscale_Funzioni.ElencoComuni(13676).CAP = "01010"


        DF_CodiceFiscale_Funzioni.ElencoComuni(13677).Comune = "VILLA SAN GIUSEPPE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13677).Provincia = "RC"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13677).Codice = "H934"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13677).CAP = "89050"


        ' VILLA SAN PIETRO here and VILLE SAN PIETRO at 13819 differ in a single letter and sit
        ' 141 rows apart, because name order puts every VILLA before VILLE. A match that tolerates
        ' one wrong character treats them as the same name, yet their provinces (CA, IM) and codes
        ' (I118, M039) differ.
        DF_CodiceFiscale_Funzioni.ElencoComuni(13678).Comune = "VILLA SAN PIETRO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13678).Provincia = "CA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13678).Codice = "I118"
        ' 09010 is also the CAP of VILLAMASSARGIA, VILLAPERUCCIO, VILLARIOS and VILLASPECIOSA, all
        ' under CA in this block. A reverse lookup from CAP to Comune returns five rows for this
        ' value and cannot choose among them, not even with Provincia added.
        DF_CodiceFiscale_Funzioni.ElencoComuni(13678).CAP = "09010"


        DF_CodiceFiscale_Funzioni.ElencoComuni(13679).Comune = "VILLA SAN SECONDO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13679).Provincia = "AT"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13679).Codice = "M019"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13679).CAP = "14020"


        ' Some names hold two forms of the same name joined by " * ". A comparison against the
        ' whole Comune string only matches if it includes both parts and the separator exactly as
        ' written.
        DF_CodiceFiscale_Funzioni.ElencoComuni(13680).Comune = "VILLA SANTA CATERINA * AUFHOFEN"
        ' Every row in this block whose Comune contains " * " is under BZ and has an empty CAP:
        ' this one, VILLABASSA * NIEDERDORF, VILLANDRO * VILLANDERS and VIPITENO * STERZING.
        ' Splitting on " * " gives two parts, here VILLA SANTA CATERINA and AUFHOFEN. An exact
        ' search for either part alone finds no row in this block.
        DF_CodiceFiscale_Funzioni.ElencoComuni(13680).Provincia = "BZ"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13680).Codice = "M020"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13680).CAP = ""


        ' VILLA SANTA LUCIA is a prefix of VILLA SANTA LUCIA DEGLI ABRUZZI at 13682, but the two
        ' differ in code (L905, M021) and province (FR, AQ). A prefix search returns both, and
        ' only the full name or Provincia tells them apart.
        DF_CodiceFiscale_Funzioni.ElencoComuni(13681).Comune = "VILLA SANTA LUCIA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13681).Provincia = "FR"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13681).Codice = "L905"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13681).CAP = "03030"


        DF_CodiceFiscale_Funzioni.ElencoComuni(13682).Comune = "VILLA SANTA LUCIA DEGLI ABRUZZI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13682).Provincia = "AQ"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13682).Codice = "M021"
        ' 67020 is also the CAP of VILLA SANT'ANGELO two rows down. Both rows are AQ, with codes
        ' M021 and M023. Because several rows in one province often share a CAP, even CAP and
        ' Provincia together do not identify a single row.
        DF_CodiceFiscale_Funzioni.ElencoComuni(13682).CAP = "67020"


        ' VILLA SANTA MARIA sorts before VILLA SANT'ANGELO because, once the apostrophe is
        ' dropped, the sixth character of SANTA MARIA is a space and that of SANTANGELO is N, and
        ' a space sorts below any letter. Nothing in the code enforces this order, so a row
        ' inserted here has to be placed by the same rule by hand.
        DF_CodiceFiscale_Funzioni.ElencoComuni(13683).Comune = "VILLA SANTA MARIA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13683).Provincia = "CH"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13683).Codice = "M022"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13683).CAP = "66047"


        ' The apostrophe sits inside the string literal, so it is part of the name and does not
        ' start a comment. Text matched against this entry must use the same character.
        DF_CodiceFiscale_Funzioni.ElencoComuni(13684).Comune = "VILLA SANT'ANGELO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13684).Provincia = "AQ"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13684).Codice = "M023"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13684).CAP = "67020"


        ' With the apostrophe dropped, the three names here read SANTANGELO, SANTANSELMO and
        ' SANTANTONIO. They agree up to the sixth letter and are ordered by the seventh: G, then
        ' S, then T.
        DF_CodiceFiscale_Funzioni.ElencoComuni(13685).Comune = "VILLA SANT'ANSELMO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13685).Provincia = "AO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13685).Codice = "C592"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13685).CAP = ""


        DF_CodiceFiscale_Funzioni.ElencoComuni(13686).Comune = "VILLA SANT'ANTONIO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13686).Provincia = "OR"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13686).Codice = "I298"
        ' 09080 is also the CAP of VILLAURBANA under OR at 13812. The two OR rows share this CAP,
        ' while their codes, I298 and M030, differ.
        DF_CodiceFiscale_Funzioni.ElencoComuni(13686).CAP = "09080"


        ' All three UD rows in this block, VILLA SANTINA, VILLA VICENTINA and VISCO, carry a CAP
        ' (33029, 33059, 33040). Each has its own code, so for UD a Codice lookup within this
        ' range lands on a single row.
        DF_CodiceFiscale_Funzioni.ElencoComuni(13687).Comune = "VILLA SANTINA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13687).Provincia = "UD"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13687).Codice = "L909"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13687).CAP = "33029"


        DF_CodiceFiscale_Funzioni.ElencoComuni(13688).Comune = "VILLA SANTO STEFANO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13688).Provincia = "FR"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13688).Codice = "I364"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13688).CAP = "03020"


        ' Both TS rows here, this one and VILLABASSA at 13698, have an empty CAP. VILLABASSA under
        ' TS has L914, while VILLABASSA * NIEDERDORF under BZ has L915. A match on the first part
        ' of a starred name can therefore land on a row in a different province with a different
        ' code.
        DF_CodiceFiscale_Funzioni.ElencoComuni(13689).Comune = "VILLA SLAVINA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13689).Provincia = "TS"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13689).Codice = "M024"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13689).CAP = ""


        ' All four IM rows in this block have an empty CAP: VILLA TALLA, VILLA VIANI, VILLE SAN
        ' PIETRO and VILLE SAN SEBASTIANO. A CAP lookup for any IM entry here yields an empty
        ' string.
        DF_CodiceFiscale_Funzioni.ElencoComuni(13690).Comune = "VILLA TALLA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13690).Provincia = "IM"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13690).Codice = "M029"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13690).CAP = ""


        ' The same name and the same code appear under two provinces, CA here and OR in the next
        ' row. Only the OR row has a CAP, so a lookup by name or code that stops at the first hit
        ' returns the row with the empty CAP.
        DF_CodiceFiscale_Funzioni.ElencoComuni(13691).Comune = "VILLA VERDE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13691).Provincia = "CA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13691).Codice = "A609"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13691).CAP = ""


        DF_CodiceFiscale_Funzioni.ElencoComuni(13692).Comune = "VILLA VERDE"
        ' A lookup keyed on Comune and Provincia together does separate 13691 from 13692, because
        ' only the province differs. Codice is the same, A609, so it adds nothing.
        DF_CodiceFiscale_Funzioni.ElencoComuni(13692).Provincia = "OR"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13692).Codice = "A609"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13692).CAP = "09090"


        DF_CodiceFiscale_Funzioni.ElencoComuni(13693).Comune = "VILLA VERGANO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13693).Provincia = "CO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13693).Codice = "L760"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13693).CAP = ""


        DF_CodiceFiscale_Funzioni.ElencoComuni(13694).Comune = "VILLA VIANI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13694).Provincia = "IM"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13694).Codice = "M033"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13694).CAP = ""


        DF_CodiceFiscale_Funzioni.ElencoComuni(13695).Comune = "VILLA VICENTINA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13695).Provincia = "UD"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13695).Codice = "M034"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13695).CAP = "33059"


        ' Rows 13696 and 13697 hold the same four values. A search that stops at the first hit
        ' returns 13696. One that collects every hit returns two identical rows, so counting or
        ' grouping by name sees VILLA VOLTURNO twice. Removing repeats needs all four fields
        ' compared, because other repeated names differ in Provincia or Codice.
        DF_CodiceFiscale_Funzioni.ElencoComuni(13696).Comune = "VILLA VOLTURNO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13696).Provincia = "CE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13696).Codice = "M035"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13696).CAP = ""


        DF_CodiceFiscale_Funzioni.ElencoComuni(13697).Comune = "VILLA VOLTURNO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13697).Provincia = "CE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13697).Codice = "M035"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13697).CAP = ""


        ' VILLA VOLTURNO precedes VILLABASSA because the sixth character is a space in one and B
        ' in the other. The same rule places every two-word VILLA name, 13667 to 13697, ahead of
        ' the one-word names that start here.
        DF_CodiceFiscale_Funzioni.ElencoComuni(13698).Comune = "VILLABASSA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13698).Provincia = "TS"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13698).Codice = "L914"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13698).CAP = ""


        DF_CodiceFiscale_Funzioni.ElencoComuni(13699).Comune = "VILLABASSA * NIEDERDORF"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13699).Provincia = "BZ"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13699).Codice = "L915"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13699).CAP = ""


        DF_CodiceFiscale_Funzioni.ElencoComuni(13700).Comune = "VILLABATE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13700).Provincia = "PA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13700).Codice = "L916"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13700).CAP = "90039"


        DF_CodiceFiscale_Funzioni.ElencoComuni(13701).Comune = "VILLABELLA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13701).Provincia = "AL"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13701).Codice = "E503"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13701).CAP = "15036"


        DF_CodiceFiscale_Funzioni.ElencoComuni(13702).Comune = "VILLABONA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13702).Provincia = "RO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13702).Codice = "L918"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13702).CAP = ""


        DF_CodiceFiscale_Funzioni.ElencoComuni(13703).Comune = "VILLACHIARA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13703).Provincia = "BS"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13703).Codice = "L923"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13703).CAP = "25030"


        DF_CodiceFiscale_Funzioni.ElencoComuni(13704).Comune = "VILLACIDRO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13704).Provincia = "CA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13704).Codice = "L924"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13704).CAP = "09039"


        DF_CodiceFiscale_Funzioni.ElencoComuni(13705).Comune = "VILLADEATI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13705).Provincia = "AL"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13705).Codice = "L931"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13705).CAP = "15020"


        DF_CodiceFiscale_Funzioni.ElencoComuni(13706).Comune = "VILLADOSE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13706).Provincia = "RO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13706).Codice = "L939"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13706).CAP = "45010"


        ' VILLADOSSOLA is listed under NO and under VB with the same code L906. Only the VB row
        ' carries a CAP.
        DF_CodiceFiscale_Funzioni.ElencoComuni(13707).Comune = "VILLADOSSOLA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13707).Provincia = "NO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13707).Codice = "L906"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13707).CAP = ""


        DF_CodiceFiscale_Funzioni.ElencoComuni(13708).Comune = "VILLADOSSOLA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13708).Provincia = "VB"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13708).Codice = "L906"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13708).CAP = "28844"


        DF_CodiceFiscale_Funzioni.ElencoComuni(13709).Comune = "VILLAFALLETTO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13709).Provincia = "CN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13709).Codice = "L942"
        ' 12020 appears again on VILLAR SAN COSTANZO at 13792, also under CN, with code M015
        ' against L942 here. The CAP and province match while the code does not.
        DF_CodiceFiscale_Funzioni.ElencoComuni(13709).CAP = "12020"


        ' Six rows named VILLAFRANCA follow, each in a different province. The name alone is
        ' ambiguous here, and Provincia is needed to tell them apart.
        DF_CodiceFiscale_Funzioni.ElencoComuni(13710).Comune = "VILLAFRANCA"
        ' L944 appears again at 13722 on VILLAFRANCA SICULA, also under AG, and only that row has
        ' a CAP, 92020. A first-hit scan by code therefore stops here with an empty CAP, twelve
        ' positions before the row that has one.
        DF_CodiceFiscale_Funzioni.ElencoComuni(13710).Provincia = "AG"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13710).Codice = "L944"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13710).CAP = ""


        DF_CodiceFiscale_Funzioni.ElencoComuni(13711).Comune = "VILLAFRANCA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13711).Provincia = "AL"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13711).Codice = "L945"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13711).CAP = ""


        DF_CodiceFiscale_Funzioni.ElencoComuni(13712).Comune = "VILLAFRANCA"
        ' L946 follows the same pattern. VILLAFRANCA here and VILLAFRANCA IN LUNIGIANA at 13718
        ' are both MS, so Codice and Provincia together match two rows, and the CAP 54028 sits
        ' only on 13718.
        DF_CodiceFiscale_Funzioni.ElencoComuni(13712).Provincia = "MS"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13712).Codice = "L946"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13712).CAP = ""


        DF_CodiceFiscale_Funzioni.ElencoComuni(13713).Comune = "VILLAFRANCA"
        ' For L947 under PD the pair is this row and VILLAFRANCA PADOVANA at 13719. Again the
        ' later, longer name carries the CAP, 35010.
        DF_CodiceFiscale_Funzioni.ElencoComuni(13713).Provincia = "PD"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13713).Codice = "L947"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13713).CAP = ""


        DF_CodiceFiscale_Funzioni.ElencoComuni(13714).Comune = "VILLAFRANCA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13714).Provincia = "TO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13714).Codice = "L948"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13714).CAP = ""


        DF_CodiceFiscale_Funzioni.ElencoComuni(13715).Comune = "VILLAFRANCA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13715).Provincia = "VR"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13715).Codice = "L949"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13715).CAP = ""


        ' Codes are shared between a plain name and a longer name. L945 is used by VILLAFRANCA
        ' (AL) and by VILLAFRANCA D'ASTI (AT), so even the pair of Codice and Provincia does not
        ' always point back to one row.
        DF_CodiceFiscale_Funzioni.ElencoComuni(13716).Comune = "VILLAFRANCA D'ASTI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13716).Provincia = "AT"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13716).Codice = "L945"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13716).CAP = "14018"


        ' L949 appears on VILLAFRANCA (VR) as well as here. The row with the longer name is the
        ' one that has a CAP.
        DF_CodiceFiscale_Funzioni.ElencoComuni(13717).Comune = "VILLAFRANCA DI VERONA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13717).Provincia = "VR"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13717).Codice = "L949"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13717).CAP = "37069"


        DF_CodiceFiscale_Funzioni.ElencoComuni(13718).Comune = "VILLAFRANCA IN LUNIGIANA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13718).Provincia = "MS"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13718).Codice = "L946"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13718).CAP = "54028"


        DF_CodiceFiscale_Funzioni.ElencoComuni(13719).Comune = "VILLAFRANCA PADOVANA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13719).Provincia = "PD"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13719).Codice = "L947"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13719).CAP = "35010"


        ' L948 is used by three rows: 13714 VILLAFRANCA, 13720 VILLAFRANCA PIEMONTE and 13721
        ' VILLAFRANCA SABAUDA, all in TO. A search by Codice must expect several matches. Of the
        ' three, only index 13720 has a CAP.
        DF_CodiceFiscale_Funzioni.ElencoComuni(13720).Comune = "VILLAFRANCA PIEMONTE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13720).Provincia = "TO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13720).Codice = "L948"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13720).CAP = "10068"


        DF_CodiceFiscale_Funzioni.ElencoComuni(13721).Comune = "VILLAFRANCA SABAUDA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13721).Provincia = "TO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13721).Codice = "L948"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13721).CAP = ""


        DF_CodiceFiscale_Funzioni.ElencoComuni(13722).Comune = "VILLAFRANCA SICULA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13722).Provincia = "AG"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13722).Codice = "L944"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13722).CAP = "92020"


        ' Within 13667 to 13867, L950 appears only on this row, so unlike L944 through L949 a
        ' search by this code returns a single row in this range.
        DF_CodiceFiscale_Funzioni.ElencoComuni(13723).Comune = "VILLAFRANCA TIRRENA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13723).Provincia = "ME"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13723).Codice = "L950"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13723).CAP = "98049"


        DF_CodiceFiscale_Funzioni.ElencoComuni(13724).Comune = "VILLAFRATI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13724).Provincia = "PA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13724).Codice = "L951"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13724).CAP = "90030"


        DF_CodiceFiscale_Funzioni.ElencoComuni(13725).Comune = "VILLAGA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13725).Provincia = "VI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13725).Codice = "L952"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13725).CAP = "36021"


        DF_CodiceFiscale_Funzioni.ElencoComuni(13726).Comune = "VILLAGRANDE STRISAILI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13726).Provincia = "NU"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13726).Codice = "L953"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13726).CAP = "08049"


        DF_CodiceFiscale_Funzioni.ElencoComuni(13727).Comune = "VILLAGRECA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13727).Provincia = "CA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13727).Codice = "L954"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13727).CAP = "09024"


        DF_CodiceFiscale_Funzioni.ElencoComuni(13728).Comune = "VILLALAGO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13728).Provincia = "AQ"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13728).Codice = "L958"
        ' 67030 is shared with VILLETTA BARREA at 13823, also AQ, with code M041 against L958
        ' here.
        DF_CodiceFiscale_Funzioni.ElencoComuni(13728).CAP = "67030"


        DF_CodiceFiscale_Funzioni.ElencoComuni(13729).Comune = "VILLALBA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13729).Provincia = "CL"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13729).Codice = "L959"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13729).CAP = "93010"


        ' This row is placed as if the apostrophe were absent, between VILLALBA and VILLALFONSINA.
        ' An ordinal sort would move it ahead of every VILLA row, because the apostrophe has a
        ' lower character value than "A".
        DF_CodiceFiscale_Funzioni.ElencoComuni(13730).Comune = "VILL'ALBESE"
        ' A prefix search for VILLA misses this row, because its fifth character is an apostrophe
        ' and not A. A search for VILL finds it along with every VILLA and VILLE row. Dropping
        ' apostrophes before comparing turns the name into VILLALBESE, which does start with
        ' VILLA.
        DF_CodiceFiscale_Funzioni.ElencoComuni(13730).Provincia = "CO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13730).Codice = "L960"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13730).CAP = ""


        DF_CodiceFiscale_Funzioni.ElencoComuni(13731).Comune = "VILLALFONSINA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13731).Provincia = "CH"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13731).Codice = "L961"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13731).CAP = "66020"


        DF_CodiceFiscale_Funzioni.ElencoComuni(13732).Comune = "VILLALUNGA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13732).Provincia = "PV"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13732).Codice = "L962"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13732).CAP = ""


        DF_CodiceFiscale_Funzioni.ElencoComuni(13733).Comune = "VILLALVERNIA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13733).Provincia = "AL"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13733).Codice = "L963"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13733).CAP = "15050"


        ' VILLAMAGNA (CH, L964) and VILLAMAINA at the next-but-one index (AV, L965) have the same
        ' length and differ only in the eighth letter, G against I. A match that accepts one
        ' substituted character takes them for the same name.
        DF_CodiceFiscale_Funzioni.ElencoComuni(13734).Comune = "VILLAMAGNA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13734).Provincia = "CH"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13734).Codice = "L964"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13734).CAP = "66010"


        DF_CodiceFiscale_Funzioni.ElencoComuni(13735).Comune = "VILLAMAINA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13735).Provincia = "AV"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13735).Codice = "L965"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13735).CAP = "83050"


        DF_CodiceFiscale_Funzioni.ElencoComuni(13736).Comune = "VILLAMAR"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13736).Provincia = "CA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13736).Codice = "L966"
        ' 09020 is also the CAP of VILLANOVAFORRU and VILLANOVAFRANCA, all three under CA with
        ' codes L966, L986 and L987. A CAP search for this value returns three rows.
        DF_CodiceFiscale_Funzioni.ElencoComuni(13736).CAP = "09020"


        DF_CodiceFiscale_Funzioni.ElencoComuni(13737).Comune = "VILLAMARZANA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13737).Provincia = "RO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13737).Codice = "L967"
        ' 45030 appears again on VILLANOVA MARCHESANA at 13763. Both are RO, with codes L967 and
        ' L988.
        DF_CodiceFiscale_Funzioni.ElencoComuni(13737).CAP = "45030"


        DF_CodiceFiscale_Funzioni.ElencoComuni(13738).Comune = "VILLAMASSARGIA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13738).Provincia = "CA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13738).Codice = "L968"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13738).CAP = "09010"


        DF_CodiceFiscale_Funzioni.ElencoComuni(13739).Comune = "VILLAMIROGLIO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13739).Provincia = "AL"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13739).Codice = "L970"
        ' 15020 is shared with VILLADEATI at 13705. Both are AL, with codes L970 and L931.
        DF_CodiceFiscale_Funzioni.ElencoComuni(13739).CAP = "15020"


        DF_CodiceFiscale_Funzioni.ElencoComuni(13740).Comune = "VILLAMONTAGNA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13740).Provincia = "TN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13740).Codice = "M251"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13740).CAP = ""


        DF_CodiceFiscale_Funzioni.ElencoComuni(13741).Comune = "VILLANDRO * VILLANDERS"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13741).Provincia = "BZ"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13741).Codice = "L971"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13741).CAP = ""


        ' Eight rows named VILLANOVA follow, each in a different province and each with its own
        ' code. None of them has a CAP. Several of these codes come back later on longer names,
        ' for example L972 on VILLANOVA MONFERRATO, which does carry one.
        DF_CodiceFiscale_Funzioni.ElencoComuni(13742).Comune = "VILLANOVA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13742).Provincia = "AL"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13742).Codice = "L972"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13742).CAP = ""


        ' L973 reappears on VILLANOVA DEL BATTISTA at 13757, also AV, and only that row has a CAP,
        ' 83030. A scan by code reaches this empty row first.
        DF_CodiceFiscale_Funzioni.ElencoComuni(13743).Comune = "VILLANOVA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13743).Provincia = "AV"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13743).Codice = "L973"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13743).CAP = ""


        ' L974 reappears on VILLANOVA MONDOVI' at 13765, also CN, which carries 12089. Here too
        ' the plain name comes first and has no CAP.
        DF_CodiceFiscale_Funzioni.ElencoComuni(13744).Comune = "VILLANOVA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13744).Provincia = "CN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13744).Codice = "L974"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13744).CAP = ""


        ' L975 reappears on VILLANOVA D'ALBENGA at 13754, but under SV, not GE. Unlike most
        ' repeated codes in this group, Codice plus Provincia does separate the two rows.
        DF_CodiceFiscale_Funzioni.ElencoComuni(13745).Comune = "VILLANOVA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13745).Provincia = "GE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13745).Codice = "L975"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13745).CAP = ""


        ' L976 is shared with VILLANOVA VIMERCATE at 13772, both MI, and neither has a CAP. For
        ' this code no row in the block can supply one.
        DF_CodiceFiscale_Funzioni.ElencoComuni(13746).Comune = "VILLANOVA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13746).Provincia = "MI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13746).Codice = "L976"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13746).CAP = ""


        DF_CodiceFiscale_Funzioni.ElencoComuni(13747).Comune = "VILLANOVA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13747).Provincia = "NO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13747).Codice = "L978"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13747).CAP = ""


        ' L979 is shared with VILLANOVA DI CAMPOSAMPIERO at 13761, both PD, and both CAPs are
        ' empty.
        DF_CodiceFiscale_Funzioni.ElencoComuni(13748).Comune = "VILLANOVA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13748).Provincia = "PD"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13748).Codice = "L979"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13748).CAP = ""


        ' L980 is shared with VILLANOVA SULL'ARDA at 13769, both PC. Only that later row has a
        ' CAP, 29010.
        DF_CodiceFiscale_Funzioni.ElencoComuni(13749).Comune = "VILLANOVA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13749).Provincia = "PC"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13749).Codice = "L980"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13749).CAP = ""


        DF_CodiceFiscale_Funzioni.ElencoComuni(13750).Comune = "VILLANOVA BALTEA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13750).Provincia = "AO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13750).Codice = "L981"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13750).CAP = ""


        ' VILLANOVA BIELLESE appears under VC and under BI with the same code L978. L978 is also
        ' on the plain VILLANOVA row under NO.
        DF_CodiceFiscale_Funzioni.ElencoComuni(13751).Comune = "VILLANOVA BIELLESE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13751).Provincia = "VC"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13751).Codice = "L978"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13751).CAP = ""


        DF_CodiceFiscale_Funzioni.ElencoComuni(13752).Comune = "VILLANOVA BIELLESE"
        ' Scanning for L978 in index order meets 13747 (NO), 13751 (VC) and then this row under
        ' BI, which is the only one of the three with a CAP, 13877.
        DF_CodiceFiscale_Funzioni.ElencoComuni(13752).Provincia = "BI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13752).Codice = "L978"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13752).CAP = "13877"


        ' L982 is shared with VILLANOVA MATHI at 13764, both TO. Here the earlier row has the CAP,
        ' 10070, and the later one is empty, the reverse of L972 or L980. No single rule about
        ' which duplicate holds the CAP covers the whole block.
        DF_CodiceFiscale_Funzioni.ElencoComuni(13753).Comune = "VILLANOVA CANAVESE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13753).Provincia = "TO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13753).Codice = "L982"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13753).CAP = "10070"


        ' With apostrophes dropped, the next names read DALBENGA, DARDENGHI and DASTI, followed by
        ' DEL BATTISTA. A as the second letter sorts before E, so every D' row comes ahead of the
        ' DEL rows.
        DF_CodiceFiscale_Funzioni.ElencoComuni(13754).Comune = "VILLANOVA D'ALBENGA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13754).Provincia = "SV"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13754).Codice = "L975"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13754).CAP = "17038"


        DF_CodiceFiscale_Funzioni.ElencoComuni(13755).Comune = "VILLANOVA D'ARDENGHI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13755).Provincia = "PV"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13755).Codice = "L983"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13755).CAP = "27030"


        DF_CodiceFiscale_Funzioni.ElencoComuni(13756).Comune = "VILLANOVA D'ASTI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13756).Provincia = "AT"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13756).Codice = "L984"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13756).CAP = "14019"


        DF_CodiceFiscale_Funzioni.ElencoComuni(13757).Comune = "VILLANOVA DEL BATTISTA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13757).Provincia = "AV"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13757).Codice = "L973"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13757).CAP = "83030"


        DF_CodiceFiscale_Funzioni.ElencoComuni(13758).Comune = "VILLANOVA DEL GHEBBO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13758).Provincia = "RO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13758).Codice = "L985"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13758).CAP = "45020"


        DF_CodiceFiscale_Funzioni.ElencoComuni(13759).Comune = "VILLANOVA DEL SILLARO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13759).Provincia = "MI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13759).Codice = "L977"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13759).CAP = ""


        ' VILLANOVA DEL SILLARO is listed under MI and under LO with code L977. L977 also appears
        ' on VILLANUOVA (MI), so one code covers two different spellings.
        DF_CodiceFiscale_Funzioni.ElencoComuni(13760).Comune = "VILLANOVA DEL SILLARO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13760).Provincia = "LO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13760).Codice = "L977"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13760).CAP = ""


        DF_CodiceFiscale_Funzioni.ElencoComuni(13761).Comune = "VILLANOVA DI CAMPOSAMPIERO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13761).Provincia = "PD"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13761).Codice = "L979"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13761).CAP = ""


        ' For L972 a scan in index order meets 13742 VILLANOVA, then this row, and only then 13766
        ' VILLANOVA MONFERRATO. Only the third has a CAP, 15030, so a first-hit lookup returns a
        ' row with an empty CAP two matches before it.
        DF_CodiceFiscale_Funzioni.ElencoComuni(13762).Comune = "VILLANOVA DI CASALE MONFERRATO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13762).Provincia = "AL"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13762).Codice = "L972"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13762).CAP = ""


        DF_CodiceFiscale_Funzioni.ElencoComuni(13763).Comune = "VILLANOVA MARCHESANA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13763).Provincia = "RO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13763).Codice = "L988"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13763).CAP = "45030"


        DF_CodiceFiscale_Funzioni.ElencoComuni(13764).Comune = "VILLANOVA MATHI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13764).Provincia = "TO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13764).Codice = "L982"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13764).CAP = ""


        ' The name ends in an apostrophe. It is stored as written, and text compared with it must
        ' end the same way.
        DF_CodiceFiscale_Funzioni.ElencoComuni(13765).Comune = "VILLANOVA MONDOVI'"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13765).Provincia = "CN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13765).Codice = "L974"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13765).CAP = "12089"


        DF_CodiceFiscale_Funzioni.ElencoComuni(13766).Comune = "VILLANOVA MONFERRATO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13766).Provincia = "AL"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13766).Codice = "L972"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13766).CAP = "15030"


        DF_CodiceFiscale_Funzioni.ElencoComuni(13767).Comune = "VILLANOVA MONTELEONE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13767).Provincia = "SS"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13767).Codice = "L989"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13767).CAP = "07019"


        DF_CodiceFiscale_Funzioni.ElencoComuni(13768).Comune = "VILLANOVA SOLARO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13768).Provincia = "CN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13768).Codice = "L990"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13768).CAP = "12030"


        DF_CodiceFiscale_Funzioni.ElencoComuni(13769).Comune = "VILLANOVA SULL'ARDA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13769).Provincia = "PC"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13769).Codice = "L980"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13769).CAP = "29010"


        ' Three names in this block are listed under both CA and OR with one code: VILLA VERDE,
        ' this one and VILLAURBANA. In each pair the CA row comes first with an empty CAP and the
        ' OR row follows with one (09090, 09084, 09080).
        DF_CodiceFiscale_Funzioni.ElencoComuni(13770).Comune = "VILLANOVA TRUSCHEDU"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13770).Provincia = "CA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13770).Codice = "L991"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13770).CAP = ""


        DF_CodiceFiscale_Funzioni.ElencoComuni(13771).Comune = "VILLANOVA TRUSCHEDU"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13771).Provincia = "OR"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13771).Codice = "L991"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13771).CAP = "09084"


        DF_CodiceFiscale_Funzioni.ElencoComuni(13772).Comune = "VILLANOVA VIMERCATE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13772).Provincia = "MI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13772).Codice = "L976"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13772).CAP = ""


        ' Every VILLANOVA name followed by a space comes before VILLANOVAFORRU, because their
        ' tenth character is a space and here it is F.
        DF_CodiceFiscale_Funzioni.ElencoComuni(13773).Comune = "VILLANOVAFORRU"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13773).Provincia = "CA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13773).Codice = "L986"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13773).CAP = "09020"


        DF_CodiceFiscale_Funzioni.ElencoComuni(13774).Comune = "VILLANOVAFRANCA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13774).Provincia = "CA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13774).Codice = "L987"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13774).CAP = "09020"


        DF_CodiceFiscale_Funzioni.ElencoComuni(13775).Comune = "VILLANOVATULO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13775).Provincia = "NU"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13775).Codice = "L992"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13775).CAP = "08030"


        DF_CodiceFiscale_Funzioni.ElencoComuni(13776).Comune = "VILLANOVAVETTA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13776).Provincia = "CN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13776).Codice = "L993"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13776).CAP = ""


        ' VILLANTERIO falls between VILLANOVAVETTA and VILLANUOVA because the seventh letters are
        ' O, T and U.
        DF_CodiceFiscale_Funzioni.ElencoComuni(13777).Comune = "VILLANTERIO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13777).Provincia = "PV"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13777).Codice = "L994"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13777).CAP = "27019"


        ' L984 appears on three rows: VILLANOVA D'ASTI, VILLANUOVA (AL) and VILLANUOVA D'ASTI.
        ' Only VILLANOVA D'ASTI has a CAP.
        DF_CodiceFiscale_Funzioni.ElencoComuni(13778).Comune = "VILLANUOVA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13778).Provincia = "AL"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13778).Codice = "L984"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13778).CAP = ""


        ' L995 is shared with VILLANUOVA SUL CLISI at 13782, both BS, and only that row carries a
        ' CAP, 25089.
        DF_CodiceFiscale_Funzioni.ElencoComuni(13779).Comune = "VILLANUOVA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13779).Provincia = "BS"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13779).Codice = "L995"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13779).CAP = ""


        ' Scanning for L977 in index order gives three rows, 13759 (MI), 13760 (LO) and this one
        ' (MI), and none of them has a CAP.
        DF_CodiceFiscale_Funzioni.ElencoComuni(13780).Comune = "VILLANUOVA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13780).Provincia = "MI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13780).Codice = "L977"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13780).CAP = ""


        DF_CodiceFiscale_Funzioni.ElencoComuni(13781).Comune = "VILLANUOVA D'ASTI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13781).Provincia = "AT"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13781).Codice = "L984"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13781).CAP = ""


        DF_CodiceFiscale_Funzioni.ElencoComuni(13782).Comune = "VILLANUOVA SUL CLISI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13782).Provincia = "BS"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13782).Codice = "L995"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13782).CAP = "25089"


        DF_CodiceFiscale_Funzioni.ElencoComuni(13783).Comune = "VILLAPERUCCIO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13783).Provincia = "CA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13783).Codice = "M278"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13783).CAP = "09010"


        DF_CodiceFiscale_Funzioni.ElencoComuni(13784).Comune = "VILLAPIANA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13784).Provincia = "CS"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13784).Codice = "B903"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13784).CAP = "87076"


        DF_CodiceFiscale_Funzioni.ElencoComuni(13785).Comune = "VILLAPICCIOTTI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13785).Provincia = "LE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13785).Codice = "A185"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13785).CAP = ""


        DF_CodiceFiscale_Funzioni.ElencoComuni(13786).Comune = "VILLAPUTZU"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13786).Provincia = "CA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13786).Codice = "L998"
        ' 09040 is shared with VILLASALTO at 13804, both under CA, with codes L998 and M016.
        DF_CodiceFiscale_Funzioni.ElencoComuni(13786).CAP = "09040"


        ' VILLAR ALMESE and VILLAR DORA share code L999 in the same province. The CAP is only on
        ' VILLAR DORA.
        DF_CodiceFiscale_Funzioni.ElencoComuni(13787).Comune = "VILLAR ALMESE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13787).Provincia = "TO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13787).Codice = "L999"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13787).CAP = ""


        DF_CodiceFiscale_Funzioni.ElencoComuni(13788).Comune = "VILLAR DORA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13788).Provincia = "TO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13788).Codice = "L999"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13788).CAP = "10040"


        DF_CodiceFiscale_Funzioni.ElencoComuni(13789).Comune = "VILLAR FOCCHIARDO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13789).Provincia = "TO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13789).Codice = "M007"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13789).CAP = "10050"


        DF_CodiceFiscale_Funzioni.ElencoComuni(13790).Comune = "VILLAR PELLICE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13790).Provincia = "TO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13790).Codice = "M013"
        ' 10060 is also the CAP of VIRLE PIEMONTE at 13854. Both are TO, with codes M013 and M069.
        DF_CodiceFiscale_Funzioni.ElencoComuni(13790).CAP = "10060"


        DF_CodiceFiscale_Funzioni.ElencoComuni(13791).Comune = "VILLAR PEROSA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13791).Provincia = "TO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13791).Codice = "M014"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13791).CAP = "10069"


        DF_CodiceFiscale_Funzioni.ElencoComuni(13792).Comune = "VILLAR SAN COSTANZO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13792).Provincia = "CN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13792).Codice = "M015"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13792).CAP = "12020"


        ' VILLARBASSE follows the six VILLAR names with a space, 13787 to 13792, because the
        ' seventh character is a space in those and B here.
        DF_CodiceFiscale_Funzioni.ElencoComuni(13793).Comune = "VILLARBASSE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13793).Provincia = "TO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13793).Codice = "M002"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13793).CAP = "10090"


        DF_CodiceFiscale_Funzioni.ElencoComuni(13794).Comune = "VILLARBOIT"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13794).Provincia = "VC"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13794).Codice = "M003"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13794).CAP = "13030"


        ' VILLAREGGIA (TO, M004) and VILLAREGGIO at the next index (PV, M005) differ only in the
        ' last letter. A prefix search for VILLAREGGI returns both.
        DF_CodiceFiscale_Funzioni.ElencoComuni(13795).Comune = "VILLAREGGIA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13795).Provincia = "TO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13795).Codice = "M004"
        ' 10030 is shared with VISCHE at 13857, also TO, with code M071.
        DF_CodiceFiscale_Funzioni.ElencoComuni(13795).CAP = "10030"


        DF_CodiceFiscale_Funzioni.ElencoComuni(13796).Comune = "VILLAREGGIO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13796).Provincia = "PV"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13796).Codice = "M005"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13796).CAP = ""


        DF_CodiceFiscale_Funzioni.ElencoComuni(13797).Comune = "VILLARICCA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13797).Provincia = "NA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13797).Codice = "G309"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13797).CAP = "80010"


        DF_CodiceFiscale_Funzioni.ElencoComuni(13798).Comune = "VILLARIELLI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13798).Provincia = "CH"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13798).Codice = "G760"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13798).CAP = ""


        DF_CodiceFiscale_Funzioni.ElencoComuni(13799).Comune = "VILLARIOS"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13799).Provincia = "CA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13799).Codice = "E022"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13799).CAP = "09010"


        ' E022 is also the code of VILLARIOS just above. Of the two rows, the one without a CAP
        ' has the longer name.
        DF_CodiceFiscale_Funzioni.ElencoComuni(13800).Comune = "VILLARIOS MASAINAS"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13800).Provincia = "CA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13800).Codice = "E022"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13800).CAP = ""


        DF_CodiceFiscale_Funzioni.ElencoComuni(13801).Comune = "VILLAROCCA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13801).Provincia = "CR"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13801).Codice = "M008"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13801).CAP = ""


        DF_CodiceFiscale_Funzioni.ElencoComuni(13802).Comune = "VILLAROMAGNANO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13802).Provincia = "AL"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13802).Codice = "M009"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13802).CAP = "15050"


        ' VILLAROSA here and VILLA ROSSA at 13673 are close in spelling but 130 rows apart.
        ' Removing the space from VILLA ROSSA gives VILLAROSSA, which is still one letter longer
        ' than this name, so a space-free exact match keeps them separate.
        DF_CodiceFiscale_Funzioni.ElencoComuni(13803).Comune = "VILLAROSA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13803).Provincia = "EN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13803).Codice = "M011"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13803).CAP = ""


        DF_CodiceFiscale_Funzioni.ElencoComuni(13804).Comune = "VILLASALTO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13804).Provincia = "CA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13804).Codice = "M016"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13804).CAP = "09040"


        ' If spaces are removed before a prefix search for VILLASANTA, the search matches this row
        ' plus VILLA SANTA CATERINA * AUFHOFEN, both VILLA SANTA LUCIA rows and VILLA SANTA MARIA,
        ' five rows in all. If apostrophes are dropped too, the three VILLA SANT' rows also match,
        ' making eight.
        DF_CodiceFiscale_Funzioni.ElencoComuni(13805).Comune = "VILLASANTA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13805).Provincia = "MI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13805).Codice = "M017"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13805).CAP = "20058"


        DF_CodiceFiscale_Funzioni.ElencoComuni(13806).Comune = "VILLASIMIUS"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13806).Provincia = "CA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13806).Codice = "B738"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13806).CAP = "09049"


        DF_CodiceFiscale_Funzioni.ElencoComuni(13807).Comune = "VILLASOR"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13807).Provincia = "CA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13807).Codice = "M025"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13807).CAP = "09034"


        DF_CodiceFiscale_Funzioni.ElencoComuni(13808).Comune = "VILLASPECIOSA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13808).Provincia = "CA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13808).Codice = "M026"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13808).CAP = "09010"


        DF_CodiceFiscale_Funzioni.ElencoComuni(13809).Comune = "VILLASTELLONE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13809).Provincia = "TO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13809).Codice = "M027"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13809).CAP = "10029"


        DF_CodiceFiscale_Funzioni.ElencoComuni(13810).Comune = "VILLATA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13810).Provincia = "VC"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13810).Codice = "M028"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13810).CAP = "13010"


        ' VILLAURBANA appears under CA and under OR with code M030. Only the OR row has a CAP.
        DF_CodiceFiscale_Funzioni.ElencoComuni(13811).Comune = "VILLAURBANA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13811).Provincia = "CA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13811).Codice = "M030"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13811).CAP = ""


        DF_CodiceFiscale_Funzioni.ElencoComuni(13812).Comune = "VILLAURBANA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13812).Provincia = "OR"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13812).Codice = "M030"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13812).CAP = "09080"


        DF_CodiceFiscale_Funzioni.ElencoComuni(13813).Comune = "VILLAVALLELONGA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13813).Provincia = "AQ"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13813).Codice = "M031"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13813).CAP = "67050"


        DF_CodiceFiscale_Funzioni.ElencoComuni(13814).Comune = "VILLAVERLA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13814).Provincia = "VI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13814).Codice = "M032"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13814).CAP = "36030"


        DF_CodiceFiscale_Funzioni.ElencoComuni(13815).Comune = "VILLAVESCO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13815).Provincia = "MI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13815).Codice = "F260"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13815).CAP = "20080"


        ' VILLAZZANO is the last name in the block that starts with VILLA. A prefix search for
        ' VILLA therefore covers 13667 to 13816, which is 150 rows, and matches 149 of them, all
        ' except VILL'ALBESE at 13730.
        DF_CodiceFiscale_Funzioni.ElencoComuni(13816).Comune = "VILLAZZANO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13816).Provincia = "TN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13816).Codice = "M036"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13816).CAP = "38050"


        DF_CodiceFiscale_Funzioni.ElencoComuni(13817).Comune = "VILLE DEL MONTE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13817).Provincia = "TN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13817).Codice = "M037"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13817).CAP = ""


        DF_CodiceFiscale_Funzioni.ElencoComuni(13818).Comune = "VILLE MONTEVECCHIO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13818).Provincia = "GO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13818).Codice = "M038"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13818).CAP = ""


        DF_CodiceFiscale_Funzioni.ElencoComuni(13819).Comune = "VILLE SAN PIETRO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13819).Provincia = "IM"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13819).Codice = "M039"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13819).CAP = ""


        DF_CodiceFiscale_Funzioni.ElencoComuni(13820).Comune = "VILLE SAN SEBASTIANO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13820).Provincia = "IM"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13820).Codice = "M040"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13820).CAP = ""


        ' L981 is also the code of VILLANOVA BALTEA. Both rows are in AO, and only this row has a
        ' CAP.
        DF_CodiceFiscale_Funzioni.ElencoComuni(13821).Comune = "VILLENEUVE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13821).Provincia = "AO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13821).Codice = "L981"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13821).CAP = "11018"


        ' Of the three GO rows here, only VILLESSE has a CAP, 34070. VILLE MONTEVECCHIO and
        ' VIPACCO are empty.
        DF_CodiceFiscale_Funzioni.ElencoComuni(13822).Comune = "VILLESSE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13822).Provincia = "GO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13822).Codice = "M043"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13822).CAP = "34070"


        DF_CodiceFiscale_Funzioni.ElencoComuni(13823).Comune = "VILLETTA BARREA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13823).Provincia = "AQ"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13823).Codice = "M041"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13823).CAP = "67030"


        DF_CodiceFiscale_Funzioni.ElencoComuni(13824).Comune = "VILLETTE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13824).Provincia = "NO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13824).Codice = "M042"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13824).CAP = ""


        ' VILLETTE is listed under NO and under VB with code M042. Only the VB row carries a CAP.
        DF_CodiceFiscale_Funzioni.ElencoComuni(13825).Comune = "VILLETTE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13825).Provincia = "VB"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13825).Codice = "M042"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13825).CAP = "28856"


        DF_CodiceFiscale_Funzioni.ElencoComuni(13826).Comune = "VILLIMPENTA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13826).Provincia = "MN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13826).Codice = "M044"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13826).CAP = "46039"


        ' VILLONGO is a prefix of VILLONGO SAN FILASTRO and VILLONGO SANT'ALESSANDRO. Their codes
        ' differ (M045, M046, M047), so here Codice does tell the short name from the longer ones.
        DF_CodiceFiscale_Funzioni.ElencoComuni(13827).Comune = "VILLONGO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13827).Provincia = "BG"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13827).Codice = "M045"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13827).CAP = "24060"


        DF_CodiceFiscale_Funzioni.ElencoComuni(13828).Comune = "VILLONGO SAN FILASTRO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13828).Provincia = "BG"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13828).Codice = "M046"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13828).CAP = ""


        DF_CodiceFiscale_Funzioni.ElencoComuni(13829).Comune = "VILLONGO SANT'ALESSANDRO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13829).Provincia = "BG"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13829).Codice = "M047"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13829).CAP = ""


        ' 13829 and 13830 match in all four fields, like the VILLA VOLTURNO pair. Both have an
        ' empty CAP, so even collecting every M047 match yields no CAP.
        DF_CodiceFiscale_Funzioni.ElencoComuni(13830).Comune = "VILLONGO SANT'ALESSANDRO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13830).Provincia = "BG"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13830).Codice = "M047"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13830).CAP = ""


        DF_CodiceFiscale_Funzioni.ElencoComuni(13831).Comune = "VILLORBA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13831).Provincia = "TV"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13831).Codice = "M048"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13831).CAP = "31020"


        ' Unlike the VILLAFRANCA and VILLANOVA groups, VILMINORE (M049) and VILMINORE DI SCALVE
        ' (M050) have different codes, and only the longer name has a CAP, 24020.
        DF_CodiceFiscale_Funzioni.ElencoComuni(13832).Comune = "VILMINORE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13832).Provincia = "BG"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13832).Codice = "M049"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13832).CAP = ""


        DF_CodiceFiscale_Funzioni.ElencoComuni(13833).Comune = "VILMINORE DI SCALVE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13833).Provincia = "BG"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13833).Codice = "M050"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13833).CAP = "24020"


        DF_CodiceFiscale_Funzioni.ElencoComuni(13834).Comune = "VIMANONE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13834).Provincia = "PV"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13834).Codice = "M051"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13834).CAP = ""


        ' A Contains search for VIMERCATE matches this row and VILLANOVA VIMERCATE at 13772. Both
        ' are MI, but their codes (M052, L976) and CAPs (20059, empty) differ.
        DF_CodiceFiscale_Funzioni.ElencoComuni(13835).Comune = "VIMERCATE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13835).Provincia = "MI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13835).Codice = "M052"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13835).CAP = "20059"


        DF_CodiceFiscale_Funzioni.ElencoComuni(13836).Comune = "VIMODRONE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13836).Provincia = "MI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13836).Codice = "M053"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13836).CAP = "20090"


        DF_CodiceFiscale_Funzioni.ElencoComuni(13837).Comune = "VIMOGNO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13837).Provincia = "CO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13837).Codice = "M054"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13837).CAP = ""


        DF_CodiceFiscale_Funzioni.ElencoComuni(13838).Comune = "VINADIO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13838).Provincia = "CN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13838).Codice = "M055"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13838).CAP = "12010"


        DF_CodiceFiscale_Funzioni.ElencoComuni(13839).Comune = "VINAGO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13839).Provincia = "MI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13839).Codice = "M056"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13839).CAP = ""


        DF_CodiceFiscale_Funzioni.ElencoComuni(13840).Comune = "VINCHIATURO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13840).Provincia = "CB"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13840).Codice = "M057"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13840).CAP = "86019"


        DF_CodiceFiscale_Funzioni.ElencoComuni(13841).Comune = "VINCHIO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13841).Provincia = "AT"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13841).Codice = "M058"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13841).CAP = "14040"


        DF_CodiceFiscale_Funzioni.ElencoComuni(13842).Comune = "VINCI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13842).Provincia = "FI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13842).Codice = "M059"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13842).CAP = "50059"


        DF_CodiceFiscale_Funzioni.ElencoComuni(13843).Comune = "VINOVO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13843).Provincia = "TO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13843).Codice = "M060"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13843).CAP = "10048"


        DF_CodiceFiscale_Funzioni.ElencoComuni(13844).Comune = "VINTEBBIO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13844).Provincia = "VC"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13844).Codice = "M061"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13844).CAP = "13037"


        DF_CodiceFiscale_Funzioni.ElencoComuni(13845).Comune = "VINZAGLIO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13845).Provincia = "NO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13845).Codice = "M062"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13845).CAP = "28060"


        DF_CodiceFiscale_Funzioni.ElencoComuni(13846).Comune = "VIOLA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13846).Provincia = "CN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13846).Codice = "M063"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13846).CAP = "12070"


        ' VION is a prefix of VIONE at the next index. A StartsWith search for VION returns both
        ' rows, TN with M064 and BS with M065, and only an exact comparison picks this one.
        DF_CodiceFiscale_Funzioni.ElencoComuni(13847).Comune = "VION"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13847).Provincia = "TN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13847).Codice = "M064"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13847).CAP = ""


        DF_CodiceFiscale_Funzioni.ElencoComuni(13848).Comune = "VIONE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13848).Provincia = "BS"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13848).Codice = "M065"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13848).CAP = "25050"


        DF_CodiceFiscale_Funzioni.ElencoComuni(13849).Comune = "VIPACCO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13849).Provincia = "GO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13849).Codice = "M066"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13849).CAP = ""


        DF_CodiceFiscale_Funzioni.ElencoComuni(13850).Comune = "VIPITENO * STERZING"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13850).Provincia = "BZ"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13850).Codice = "M067"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13850).CAP = ""


        DF_CodiceFiscale_Funzioni.ElencoComuni(13851).Comune = "VIRGILIO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13851).Provincia = "MN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13851).Codice = "H123"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13851).CAP = "46030"


        ' Two rows share the name VIRLE but have different codes and provinces: M068 under BS and
        ' M069 under TO. Each code is reused by a longer name below, VIRLE TRE PONTI and VIRLE
        ' PIEMONTE.
        DF_CodiceFiscale_Funzioni.ElencoComuni(13852).Comune = "VIRLE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13852).Provincia = "BS"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13852).Codice = "M068"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13852).CAP = ""


        DF_CodiceFiscale_Funzioni.ElencoComuni(13853).Comune = "VIRLE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13853).Provincia = "TO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13853).Codice = "M069"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13853).CAP = ""


        DF_CodiceFiscale_Funzioni.ElencoComuni(13854).Comune = "VIRLE PIEMONTE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13854).Provincia = "TO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13854).Codice = "M069"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13854).CAP = "10060"


        DF_CodiceFiscale_Funzioni.ElencoComuni(13855).Comune = "VIRLE TRE PONTI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13855).Provincia = "BS"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13855).Codice = "M068"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13855).CAP = ""


        DF_CodiceFiscale_Funzioni.ElencoComuni(13856).Comune = "VISANO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13856).Provincia = "BS"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13856).Codice = "M070"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13856).CAP = "25010"


        DF_CodiceFiscale_Funzioni.ElencoComuni(13857).Comune = "VISCHE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13857).Provincia = "TO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13857).Codice = "M071"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13857).CAP = "10030"


        DF_CodiceFiscale_Funzioni.ElencoComuni(13858).Comune = "VISCIANO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13858).Provincia = "NA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13858).Codice = "M072"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13858).CAP = "80030"


        DF_CodiceFiscale_Funzioni.ElencoComuni(13859).Comune = "VISCO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13859).Provincia = "UD"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13859).Codice = "M073"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13859).CAP = "33040"


        ' PL rows have no CAP. Any check that requires a non-empty CAP for a province abbreviation
        ' will reject these entries.
        DF_CodiceFiscale_Funzioni.ElencoComuni(13860).Comune = "VISIGNANO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13860).Provincia = "PL"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13860).Codice = "M074"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13860).CAP = ""


        DF_CodiceFiscale_Funzioni.ElencoComuni(13861).Comune = "VISINADA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13861).Provincia = "PL"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13861).Codice = "M075"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13861).CAP = ""


        DF_CodiceFiscale_Funzioni.ElencoComuni(13862).Comune = "VISINO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13862).Provincia = "CO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13862).Codice = "M076"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13862).CAP = ""


        DF_CodiceFiscale_Funzioni.ElencoComuni(13863).Comune = "VISONE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13863).Provincia = "AL"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13863).Codice = "M077"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13863).CAP = "15010"


        ' 13863 and 13864 repeat all four values with the CAP included. Unlike the other identical
        ' pairs in this block, either hit yields 15010.
        DF_CodiceFiscale_Funzioni.ElencoComuni(13864).Comune = "VISONE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13864).Provincia = "AL"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13864).Codice = "M077"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13864).CAP = "15010"


        DF_CodiceFiscale_Funzioni.ElencoComuni(13865).Comune = "VISSO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13865).Provincia = "MC"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13865).Codice = "M078"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13865).CAP = "62039"


        DF_CodiceFiscale_Funzioni.ElencoComuni(13866).Comune = "VISTARINO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13866).Provincia = "PV"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13866).Codice = "M079"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13866).CAP = "27010"


        ' This is the highest index this method writes. An entry added after it needs index 13868,
        ' which the array must be large enough to hold.
        DF_CodiceFiscale_Funzioni.ElencoComuni(13867).Comune = "VISTRORIO"
        ' VISTRORIO sorts after VISTARINO because the fifth letters are A and R. As the last name
        ' in this block it closes the range in name order as well as by index.
        DF_CodiceFiscale_Funzioni.ElencoComuni(13867).Provincia = "TO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13867).Codice = "M080"
        DF_CodiceFiscale_Funzioni.ElencoComuni(13867).CAP = "10080"

    End Sub
End Module
