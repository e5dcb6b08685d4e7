' Loads a fixed block of place records into the shared ElencoComuni array, one record per slot
' from index 6431 to 6631. Each record is four strings: Comune (the name), Provincia, Codice and
' CAP. Everything is plain assignment with no branching, so the data itself carries all the rules.
' Several things are not unique in this data: names, codes and postal codes all repeat, and some
' rows are exact copies. Postal codes are often left as empty strings. Because the module is
' Partial, this part joins the other CodiciComuni parts into one module at compile time.
Partial Module CodiciComuni

    ''' <summary>
    ''' Writes 201 consecutive slots, 6431 through 6631 inclusive, with four string assignments
    ''' each. Because it is Private, only code inside the CodiciComuni module can call it.
    ''' ElencoComuni must already be allocated with an upper bound of at least 6631 before the call;
    ''' otherwise the first out-of-range write throws IndexOutOfRangeException, and the slots
    ''' already written stay filled. If the element type is a class, each slot must already hold an
    ''' instance. Calling the method twice gives the same result, because every field is overwritten
    ''' with the same literal.
    ''' </summary>
    Private Sub Codici_32()
        ' Each record is written field by field. The four assignments do not depend on each other,
        ' so their order inside a block does not matter. Changing an index number, however, moves
        ' the record, and a clash silently overwrites another row, because the last assignment to
        ' a slot wins.
        ElencoComuni(6431).Comune = "MAGLIONE"
        ElencoComuni(6431).Provincia = "TO"
        ElencoComuni(6431).Codice = "E817"
        ' CAP is kept as text, not as a number, so the digits are stored exactly as written. Code
        ' that compares or prints a CAP should treat it as a string of five characters.
        ElencoComuni(6431).CAP = "10030"

        ElencoComuni(6432).Comune = "MAGNACAVALLO"
        ElencoComuni(6432).Provincia = "MN"
        ElencoComuni(6432).Codice = "E818"
        ElencoComuni(6432).CAP = "46020"

        ElencoComuni(6433).Comune = "MAGNAGO"
        ElencoComuni(6433).Provincia = "MI"
        ElencoComuni(6433).Codice = "E819"
        ElencoComuni(6433).CAP = "20020"

        ' MAGNANO appears three times (UD, VC, BI), so a lookup on Comune alone is ambiguous. A
        ' caller needs Provincia as well to pick one row, for example MAGNANO plus BI gives slot
        ' 6436 with code E821 and CAP 13887.
        ElencoComuni(6434).Comune = "MAGNANO"
        ElencoComuni(6434).Provincia = "UD"
        ElencoComuni(6434).Codice = "E820"
        ' An empty CAP is stored for many rows, including most rows without a companion row that
        ' has a postal code. Consumers must accept "" here rather than assume five digits. A check
        ' such as Len(CAP) = 5 fails for this row.
        ElencoComuni(6434).CAP = ""

        ElencoComuni(6435).Comune = "MAGNANO"
        ElencoComuni(6435).Provincia = "VC"
        ElencoComuni(6435).Codice = "E821"
        ElencoComuni(6435).CAP = ""

        ElencoComuni(6436).Comune = "MAGNANO"
        ElencoComuni(6436).Provincia = "BI"
        ' This row shares Codice E821 with the VC row at 6435. A search by Codice that stops at
        ' the first match returns 6435, whose CAP is empty, if it scans upward from low indexes.
        ' Only a scan that keeps going, or one that also checks Provincia, reaches the BI row with
        ' 13887.
        ElencoComuni(6436).Codice = "E821"
        ElencoComuni(6436).CAP = "13887"

        ElencoComuni(6437).Comune = "MAGNANO IN RIVIERA"
        ElencoComuni(6437).Provincia = "UD"
        ' E820 also belongs to the plain MAGNANO UD row at 6434, so one code maps to two different
        ' names here. Codice is not a unique key for this array, and code that builds a dictionary
        ' keyed on Codice will hit duplicate keys.
        ElencoComuni(6437).Codice = "E820"
        ElencoComuni(6437).CAP = "33010"

        ElencoComuni(6438).Comune = "MAGNO SOPRA INZINO"
        ElencoComuni(6438).Provincia = "BS"
        ElencoComuni(6438).Codice = "E823"
        ElencoComuni(6438).CAP = ""

        ElencoComuni(6439).Comune = "MAGNONE"
        ElencoComuni(6439).Provincia = "GE"
        ElencoComuni(6439).Codice = "E822"
        ElencoComuni(6439).CAP = ""

        ElencoComuni(6440).Comune = "MAGOGNINO"
        ElencoComuni(6440).Provincia = "NO"
        ElencoComuni(6440).Codice = "E824"
        ElencoComuni(6440).CAP = ""

        ElencoComuni(6441).Comune = "MAGOMADAS"
        ElencoComuni(6441).Provincia = "NU"
        ElencoComuni(6441).Codice = "E825"
        ' The leading zero in "08010" survives only because CAP is a string. Converting it with
        ' CInt or Integer.Parse yields 8010, and formatting that number back without padding gives
        ' a four-character value that no longer matches the stored text.
        ElencoComuni(6441).CAP = "08010"

        ElencoComuni(6442).Comune = "MAGRAS"
        ElencoComuni(6442).Provincia = "TN"
        ElencoComuni(6442).Codice = "E826"
        ElencoComuni(6442).CAP = ""

        ElencoComuni(6443).Comune = "MAGRE"
        ElencoComuni(6443).Provincia = "VI"
        ElencoComuni(6443).Codice = "E828"
        ElencoComuni(6443).CAP = ""

        ' Some names hold two forms joined by " * ", and some use a trailing apostrophe in place
        ' of an accented letter. An exact-match lookup must reproduce both the apostrophe and the
        ' spaced asterisk, e.g. "MAGRE' * MARGREID", or the row is not found.
        ElencoComuni(6444).Comune = "MAGRE' * MARGREID"
        ElencoComuni(6444).Provincia = "TN"
        ElencoComuni(6444).Codice = "E827"
        ElencoComuni(6444).CAP = ""

        ElencoComuni(6445).Comune = "MAGRE' ALL'ADIGE * MARGREID"
        ElencoComuni(6445).Provincia = "BZ"
        ElencoComuni(6445).Codice = "E829"
        ElencoComuni(6445).CAP = ""

        ElencoComuni(6446).Comune = "MAGRE' SULLA STRADA DEL VINO * MARGREID AN DER WEINSTRASSE"
        ElencoComuni(6446).Provincia = "BZ"
        ElencoComuni(6446).Codice = "E829"
        ElencoComuni(6446).CAP = ""

        ' The rows are not in strict ordinal order by name. "MAGRE VICENTINO" comes after the
        ' "MAGRE'" rows, yet a space (code 32) sorts before an apostrophe (code 39). A binary
        ' search over this range using ordinal comparison can therefore miss rows.
        ElencoComuni(6447).Comune = "MAGRE VICENTINO"
        ElencoComuni(6447).Provincia = "VI"
        ElencoComuni(6447).Codice = "E828"
        ElencoComuni(6447).CAP = ""

        ElencoComuni(6448).Comune = "MAGREGLIO"
        ElencoComuni(6448).Provincia = "CO"
        ElencoComuni(6448).Codice = "E830"
        ElencoComuni(6448).CAP = "22030"

        ' "MAIA ALTA * OBERMAIS" and "MAIA BASSA * UNTERMAIS" have different codes, E831 and E832.
        ' A match on the first word alone, "MAIA", cannot tell them apart.
        ElencoComuni(6449).Comune = "MAIA ALTA * OBERMAIS"
        ElencoComuni(6449).Provincia = "BZ"
        ElencoComuni(6449).Codice = "E831"
        ElencoComuni(6449).CAP = ""

        ElencoComuni(6450).Comune = "MAIA BASSA * UNTERMAIS"
        ElencoComuni(6450).Provincia = "BZ"
        ElencoComuni(6450).Codice = "E832"
        ElencoComuni(6450).CAP = ""

        ElencoComuni(6451).Comune = "MAIDA"
        ElencoComuni(6451).Provincia = "CZ"
        ElencoComuni(6451).Codice = "E834"
        ElencoComuni(6451).CAP = "88025"

        ' "MAIERA'" ends with an apostrophe, so trimming or stripping punctuation before comparing
        ' turns it into "MAIERA", which no row holds.
        ElencoComuni(6452).Comune = "MAIERA'"
        ElencoComuni(6452).Provincia = "CS"
        ElencoComuni(6452).Codice = "E835"
        ElencoComuni(6452).CAP = "87020"

        ElencoComuni(6453).Comune = "MAIERATO"
        ElencoComuni(6453).Provincia = "CZ"
        ElencoComuni(6453).Codice = "E836"
        ElencoComuni(6453).CAP = ""

        ' This is one of several pairs where the same name and Codice appear first with an empty
        ' CAP and then, under another Provincia, with a postal code. Examples are E836 (CZ, then
        ' VV 89843), E840, E852, E853, E858 and E947. A first-match search by Codice returns the
        ' blank-CAP row, e.g. E836 gives slot 6453 with CAP "".
        ElencoComuni(6454).Comune = "MAIERATO"
        ElencoComuni(6454).Provincia = "VV"
        ElencoComuni(6454).Codice = "E836"
        ElencoComuni(6454).CAP = "89843"

        ElencoComuni(6455).Comune = "MAIOLATI"
        ElencoComuni(6455).Provincia = "AN"
        ElencoComuni(6455).Codice = "E837"
        ElencoComuni(6455).CAP = ""

        ' MAIOLATI and MAIOLATI SPONTINI share E837 and Provincia AN, and only the longer name has
        ' a CAP. Reverse lookup from code E837 to a name returns whichever of the two the search
        ' reaches first.
        ElencoComuni(6456).Comune = "MAIOLATI SPONTINI"
        ElencoComuni(6456).Provincia = "AN"
        ElencoComuni(6456).Codice = "E837"
        ElencoComuni(6456).CAP = "60030"

        ElencoComuni(6457).Comune = "MAIOLO"
        ElencoComuni(6457).Provincia = "PU"
        ElencoComuni(6457).Codice = "E838"
        ElencoComuni(6457).CAP = ""

        ElencoComuni(6458).Comune = "MAIORI"
        ElencoComuni(6458).Provincia = "SA"
        ElencoComuni(6458).Codice = "E839"
        ElencoComuni(6458).CAP = "84010"

        ElencoComuni(6459).Comune = "MAIRAGO"
        ElencoComuni(6459).Provincia = "MI"
        ElencoComuni(6459).Codice = "E840"
        ElencoComuni(6459).CAP = ""

        ElencoComuni(6460).Comune = "MAIRAGO"
        ElencoComuni(6460).Provincia = "LO"
        ElencoComuni(6460).Codice = "E840"
        ElencoComuni(6460).CAP = "26825"

        ElencoComuni(6461).Comune = "MAIRANO"
        ElencoComuni(6461).Provincia = "BS"
        ElencoComuni(6461).Codice = "E841"
        ElencoComuni(6461).CAP = "25030"

        ElencoComuni(6462).Comune = "MAISSANA"
        ElencoComuni(6462).Provincia = "SP"
        ElencoComuni(6462).Codice = "E842"
        ElencoComuni(6462).CAP = "19010"

        ElencoComuni(6463).Comune = "MAJANO"
        ElencoComuni(6463).Provincia = "UD"
        ElencoComuni(6463).Codice = "E833"
        ElencoComuni(6463).CAP = "33030"

        ElencoComuni(6464).Comune = "MALA"
        ElencoComuni(6464).Provincia = "TN"
        ' Codice values are not in sequence with the names. M237 sits among E8xx codes, as do
        ' B632, D210, D588 and M283 further on. Any search by Codice over this array must scan
        ' rather than assume sorted codes.
        ElencoComuni(6464).Codice = "M237"
        ElencoComuni(6464).CAP = ""

        ElencoComuni(6465).Comune = "MALAGNINO"
        ElencoComuni(6465).Provincia = "CR"
        ElencoComuni(6465).Codice = "E843"
        ElencoComuni(6465).CAP = "26030"

        ElencoComuni(6466).Comune = "MALALBERGO"
        ElencoComuni(6466).Provincia = "BO"
        ElencoComuni(6466).Codice = "E844"
        ElencoComuni(6466).CAP = "40051"

        ElencoComuni(6467).Comune = "MALAMOCCO"
        ElencoComuni(6467).Provincia = "VE"
        ElencoComuni(6467).Codice = "E845"
        ElencoComuni(6467).CAP = "30126"

        ' Rows with Provincia "*" carry codes starting with Z and an empty CAP; here that means
        ' MALAWI, MALAYSIA (two of its three rows), MALDIVE, MALI, MALTA and MAROCCO. A filter on
        ' Provincia = "*" selects these rows.
        ElencoComuni(6468).Comune = "MALAWI"
        ElencoComuni(6468).Provincia = "*"
        ElencoComuni(6468).Codice = "Z328"
        ElencoComuni(6468).CAP = ""

        ElencoComuni(6469).Comune = "MALAYSIA"
        ElencoComuni(6469).Provincia = "*"
        ElencoComuni(6469).Codice = "Z247"
        ElencoComuni(6469).CAP = ""

        ' MALAYSIA appears three times, with two distinct codes: Z247 at 6469 and Z230 at 6470 and
        ' 6471. A lookup by name alone returns Z247 if it stops at the lowest index.
        ElencoComuni(6470).Comune = "MALAYSIA"
        ElencoComuni(6470).Provincia = "*"
        ElencoComuni(6470).Codice = "Z230"
        ElencoComuni(6470).CAP = ""

        ElencoComuni(6471).Comune = "MALAYSIA"
        ' This MALAYSIA row has an empty Provincia instead of "*". A filter on Provincia = "*"
        ' skips it, while a check for a non-empty Provincia treats it differently from every other
        ' row in this block.
        ElencoComuni(6471).Provincia = ""
        ElencoComuni(6471).Codice = "Z230"
        ElencoComuni(6471).CAP = ""

        ElencoComuni(6472).Comune = "MALBORGHETTO"
        ElencoComuni(6472).Provincia = "UD"
        ElencoComuni(6472).Codice = "E846"
        ElencoComuni(6472).CAP = "33010"

        ElencoComuni(6473).Comune = "MALBORGHETTO-VALBRUNA"
        ElencoComuni(6473).Provincia = "UD"
        ElencoComuni(6473).Codice = "E847"
        ElencoComuni(6473).CAP = ""

        ElencoComuni(6474).Comune = "MALCESINE"
        ElencoComuni(6474).Provincia = "VR"
        ElencoComuni(6474).Codice = "E848"
        ElencoComuni(6474).CAP = "37018"

        ElencoComuni(6475).Comune = "MALCHINA"
        ElencoComuni(6475).Provincia = "TS"
        ElencoComuni(6475).Codice = "E849"
        ElencoComuni(6475).CAP = ""

        ElencoComuni(6476).Comune = "MALDIVE"
        ElencoComuni(6476).Provincia = "*"
        ElencoComuni(6476).Codice = "Z232"
        ElencoComuni(6476).CAP = ""

        ElencoComuni(6477).Comune = "MALE'"
        ElencoComuni(6477).Provincia = "TN"
        ElencoComuni(6477).Codice = "E850"
        ElencoComuni(6477).CAP = "38027"

        ElencoComuni(6478).Comune = "MALEGNO"
        ElencoComuni(6478).Provincia = "BS"
        ElencoComuni(6478).Codice = "E851"
        ElencoComuni(6478).CAP = "25053"

        ' MALEO shows the pattern again: MI with no CAP, then LO with 26847, both E852. A caller
        ' that picks the row by Codice and needs a postal code must prefer the row whose CAP is
        ' non-empty.
        ElencoComuni(6479).Comune = "MALEO"
        ElencoComuni(6479).Provincia = "MI"
        ElencoComuni(6479).Codice = "E852"
        ElencoComuni(6479).CAP = ""

        ElencoComuni(6480).Comune = "MALEO"
        ElencoComuni(6480).Provincia = "LO"
        ElencoComuni(6480).Codice = "E852"
        ElencoComuni(6480).CAP = "26847"

        ElencoComuni(6481).Comune = "MALESCO"
        ElencoComuni(6481).Provincia = "NO"
        ElencoComuni(6481).Codice = "E853"
        ElencoComuni(6481).CAP = ""

        ElencoComuni(6482).Comune = "MALESCO"
        ElencoComuni(6482).Provincia = "VB"
        ElencoComuni(6482).Codice = "E853"
        ElencoComuni(6482).CAP = "28854"

        ElencoComuni(6483).Comune = "MALETTO"
        ElencoComuni(6483).Provincia = "CT"
        ElencoComuni(6483).Codice = "E854"
        ElencoComuni(6483).CAP = "95035"

        ElencoComuni(6484).Comune = "MALFA"
        ElencoComuni(6484).Provincia = "ME"
        ElencoComuni(6484).Codice = "E855"
        ElencoComuni(6484).CAP = "98050"

        ElencoComuni(6485).Comune = "MALGESSO"
        ElencoComuni(6485).Provincia = "VA"
        ElencoComuni(6485).Codice = "E856"
        ElencoComuni(6485).CAP = "21020"

        ElencoComuni(6486).Comune = "MALGOLO"
        ElencoComuni(6486).Provincia = "TN"
        ElencoComuni(6486).Codice = "E857"
        ElencoComuni(6486).CAP = "38010"

        ElencoComuni(6487).Comune = "MALGRATE"
        ElencoComuni(6487).Provincia = "CO"
        ElencoComuni(6487).Codice = "E858"
        ElencoComuni(6487).CAP = ""

        ElencoComuni(6488).Comune = "MALGRATE"
        ElencoComuni(6488).Provincia = "LC"
        ElencoComuni(6488).Codice = "E858"
        ElencoComuni(6488).CAP = "23864"

        ElencoComuni(6489).Comune = "MALI"
        ElencoComuni(6489).Provincia = "*"
        ElencoComuni(6489).Codice = "Z329"
        ElencoComuni(6489).CAP = ""

        ElencoComuni(6490).Comune = "MALITO"
        ElencoComuni(6490).Provincia = "CS"
        ElencoComuni(6490).Codice = "E859"
        ElencoComuni(6490).CAP = "87030"

        ElencoComuni(6491).Comune = "MALLARE"
        ElencoComuni(6491).Provincia = "SV"
        ElencoComuni(6491).Codice = "E860"
        ElencoComuni(6491).CAP = "17045"

        ' MALLES * MALS (E861) and MALLES VENOSTA * MALS (E862) share the same text after " * ".
        ' Splitting on " * " and matching the second part, "MALS", returns two rows with different
        ' codes.
        ElencoComuni(6492).Comune = "MALLES * MALS"
        ElencoComuni(6492).Provincia = "BZ"
        ElencoComuni(6492).Codice = "E861"
        ElencoComuni(6492).CAP = ""

        ElencoComuni(6493).Comune = "MALLES VENOSTA * MALS"
        ElencoComuni(6493).Provincia = "BZ"
        ElencoComuni(6493).Codice = "E862"
        ElencoComuni(6493).CAP = ""

        ElencoComuni(6494).Comune = "MALNATE"
        ElencoComuni(6494).Provincia = "VA"
        ElencoComuni(6494).Codice = "E863"
        ElencoComuni(6494).CAP = "21046"

        ElencoComuni(6495).Comune = "MALO"
        ElencoComuni(6495).Provincia = "VI"
        ElencoComuni(6495).Codice = "E864"
        ElencoComuni(6495).CAP = "36034"

        ElencoComuni(6496).Comune = "MALONNO"
        ElencoComuni(6496).Provincia = "BS"
        ElencoComuni(6496).Codice = "E865"
        ElencoComuni(6496).CAP = "25040"

        ElencoComuni(6497).Comune = "MALOSCO"
        ElencoComuni(6497).Provincia = "TN"
        ElencoComuni(6497).Codice = "E866"
        ElencoComuni(6497).CAP = "38013"

        ElencoComuni(6498).Comune = "MALPOTREMO"
        ElencoComuni(6498).Provincia = "CN"
        ElencoComuni(6498).Codice = "E867"
        ElencoComuni(6498).CAP = ""

        ElencoComuni(6499).Comune = "MALTA"
        ElencoComuni(6499).Provincia = "*"
        ElencoComuni(6499).Codice = "Z121"
        ElencoComuni(6499).CAP = ""

        ElencoComuni(6500).Comune = "MALTIGNANO"
        ElencoComuni(6500).Provincia = "AP"
        ElencoComuni(6500).Codice = "E868"
        ElencoComuni(6500).CAP = "63040"

        ElencoComuni(6501).Comune = "MALVAGNA"
        ElencoComuni(6501).Provincia = "ME"
        ElencoComuni(6501).Codice = "E869"
        ElencoComuni(6501).CAP = "98030"

        ElencoComuni(6502).Comune = "MALVICINO"
        ElencoComuni(6502).Provincia = "AL"
        ElencoComuni(6502).Codice = "E870"
        ElencoComuni(6502).CAP = "15015"

        ' This name contains "=" and parentheses, and Provincia is "GB", a two-letter value like
        ' the Italian abbreviations. A length check on Provincia does not separate these rows from
        ' the rest, but its Z609 code does.
        ElencoComuni(6503).Comune = "MALVINE=FALKLAND (ISOLE)"
        ElencoComuni(6503).Provincia = "GB"
        ElencoComuni(6503).Codice = "Z609"
        ElencoComuni(6503).CAP = ""

        ElencoComuni(6504).Comune = "MALVINO"
        ElencoComuni(6504).Provincia = "AL"
        ElencoComuni(6504).Codice = "E871"
        ElencoComuni(6504).CAP = ""

        ElencoComuni(6505).Comune = "MALVITO"
        ElencoComuni(6505).Provincia = "CS"
        ElencoComuni(6505).Codice = "E872"
        ElencoComuni(6505).CAP = "87010"

        ElencoComuni(6506).Comune = "MAMMOLA"
        ElencoComuni(6506).Provincia = "RC"
        ElencoComuni(6506).Codice = "E873"
        ElencoComuni(6506).CAP = "89045"

        ElencoComuni(6507).Comune = "MAMOIADA"
        ElencoComuni(6507).Provincia = "NU"
        ElencoComuni(6507).Codice = "E874"
        ElencoComuni(6507).CAP = "08024"

        ' Provincia "GB" also appears here with code Z122. Name matching must keep the
        ' parentheses, because the stored name is "MAN (ISOLA)", not "MAN".
        ElencoComuni(6508).Comune = "MAN (ISOLA)"
        ElencoComuni(6508).Provincia = "GB"
        ElencoComuni(6508).Codice = "Z122"
        ElencoComuni(6508).CAP = ""

        ElencoComuni(6509).Comune = "MANCIANO"
        ElencoComuni(6509).Provincia = "GR"
        ElencoComuni(6509).Codice = "E875"
        ElencoComuni(6509).CAP = "58014"

        ElencoComuni(6510).Comune = "MANDANICI"
        ElencoComuni(6510).Provincia = "ME"
        ElencoComuni(6510).Codice = "E876"
        ElencoComuni(6510).CAP = "98020"

        ElencoComuni(6511).Comune = "MANDAS"
        ElencoComuni(6511).Provincia = "CA"
        ElencoComuni(6511).Codice = "E877"
        ElencoComuni(6511).CAP = "09040"

        ElencoComuni(6512).Comune = "MANDATORICCIO"
        ElencoComuni(6512).Provincia = "CS"
        ElencoComuni(6512).Codice = "E878"
        ElencoComuni(6512).CAP = "87060"

        ElencoComuni(6513).Comune = "MANDELA"
        ElencoComuni(6513).Provincia = "RM"
        ' MANDELA has code B632, far outside the surrounding E87x range. A worked case: a search
        ' for B632 that assumes codes grow with the index would give up before reaching slot 6513.
        ElencoComuni(6513).Codice = "B632"
        ElencoComuni(6513).CAP = "00020"

        ElencoComuni(6514).Comune = "MANDELLO"
        ElencoComuni(6514).Provincia = "CO"
        ElencoComuni(6514).Codice = "E879"
        ElencoComuni(6514).CAP = ""

        ' MANDELLO NO has E880, not the E879 of MANDELLO CO just above. The same name under two
        ' provinces can carry different codes, so a name-to-code lookup must include Provincia.
        ElencoComuni(6515).Comune = "MANDELLO"
        ElencoComuni(6515).Provincia = "NO"
        ElencoComuni(6515).Codice = "E880"
        ElencoComuni(6515).CAP = ""

        ElencoComuni(6516).Comune = "MANDELLO DEL LARIO"
        ElencoComuni(6516).Provincia = "CO"
        ElencoComuni(6516).Codice = "E879"
        ElencoComuni(6516).CAP = ""

        ElencoComuni(6517).Comune = "MANDELLO DEL LARIO"
        ElencoComuni(6517).Provincia = "LC"
        ' MANDELLO DEL LARIO appears under CO and under LC with the same code E879, also shared by
        ' plain MANDELLO CO at 6514. E879 therefore maps to three rows, and only the LC row has a
        ' CAP (23826).
        ElencoComuni(6517).Codice = "E879"
        ElencoComuni(6517).CAP = "23826"

        ElencoComuni(6518).Comune = "MANDELLO VITTA"
        ElencoComuni(6518).Provincia = "NO"
        ElencoComuni(6518).Codice = "E880"
        ElencoComuni(6518).CAP = "28060"

        ElencoComuni(6519).Comune = "MANDRINO"
        ElencoComuni(6519).Provincia = "PV"
        ElencoComuni(6519).Codice = "E881"
        ElencoComuni(6519).CAP = ""

        ElencoComuni(6520).Comune = "MANDURIA"
        ElencoComuni(6520).Provincia = "TA"
        ElencoComuni(6520).Codice = "E882"
        ElencoComuni(6520).CAP = "74024"

        ' MANERBA and MANERBA DEL GARDA share E883 in BS. Only the longer name has a CAP, so the
        ' record returned for code E883 depends on which of the two a search meets first.
        ElencoComuni(6521).Comune = "MANERBA"
        ElencoComuni(6521).Provincia = "BS"
        ElencoComuni(6521).Codice = "E883"
        ElencoComuni(6521).CAP = ""

        ElencoComuni(6522).Comune = "MANERBA DEL GARDA"
        ElencoComuni(6522).Provincia = "BS"
        ElencoComuni(6522).Codice = "E883"
        ElencoComuni(6522).CAP = "25080"

        ElencoComuni(6523).Comune = "MANERBIO"
        ElencoComuni(6523).Provincia = "BS"
        ElencoComuni(6523).Codice = "E884"
        ElencoComuni(6523).CAP = "25025"

        ElencoComuni(6524).Comune = "MANFREDONIA"
        ElencoComuni(6524).Provincia = "FG"
        ElencoComuni(6524).Codice = "E885"
        ElencoComuni(6524).CAP = "71043"

        ElencoComuni(6525).Comune = "MANGIALUPO"
        ElencoComuni(6525).Provincia = "PV"
        ElencoComuni(6525).Codice = "E886"
        ElencoComuni(6525).CAP = ""

        ElencoComuni(6526).Comune = "MANGO"
        ElencoComuni(6526).Provincia = "CN"
        ElencoComuni(6526).Codice = "E887"
        ElencoComuni(6526).CAP = "12056"

        ElencoComuni(6527).Comune = "MANGONE"
        ElencoComuni(6527).Provincia = "CS"
        ElencoComuni(6527).Codice = "E888"
        ElencoComuni(6527).CAP = "87050"

        ElencoComuni(6528).Comune = "MANIACE"
        ElencoComuni(6528).Provincia = "CT"
        ElencoComuni(6528).Codice = "M283"
        ElencoComuni(6528).CAP = ""

        ElencoComuni(6529).Comune = "MANIAGO"
        ElencoComuni(6529).Provincia = "PN"
        ElencoComuni(6529).Codice = "E889"
        ElencoComuni(6529).CAP = "33085"

        ElencoComuni(6530).Comune = "MANIGLIA"
        ElencoComuni(6530).Provincia = "TO"
        ElencoComuni(6530).Codice = "E890"
        ElencoComuni(6530).CAP = ""

        ElencoComuni(6531).Comune = "MANOCALZATI"
        ElencoComuni(6531).Provincia = "AV"
        ElencoComuni(6531).Codice = "E891"
        ElencoComuni(6531).CAP = "83030"

        ElencoComuni(6532).Comune = "MANOPPELLO"
        ElencoComuni(6532).Provincia = "PE"
        ElencoComuni(6532).Codice = "E892"
        ElencoComuni(6532).CAP = "65024"

        ElencoComuni(6533).Comune = "MANSUE'"
        ElencoComuni(6533).Provincia = "TV"
        ElencoComuni(6533).Codice = "E893"
        ElencoComuni(6533).CAP = "31040"

        ElencoComuni(6534).Comune = "MANTA"
        ElencoComuni(6534).Provincia = "CN"
        ElencoComuni(6534).Codice = "E894"
        ElencoComuni(6534).CAP = "12030"

        ElencoComuni(6535).Comune = "MANTANA * MONTAL"
        ElencoComuni(6535).Provincia = "BZ"
        ElencoComuni(6535).Codice = "E895"
        ElencoComuni(6535).CAP = ""

        ElencoComuni(6536).Comune = "MANTELLO"
        ElencoComuni(6536).Provincia = "SO"
        ElencoComuni(6536).Codice = "E896"
        ElencoComuni(6536).CAP = "23016"

        ElencoComuni(6537).Comune = "MANTOVA"
        ElencoComuni(6537).Provincia = "MN"
        ElencoComuni(6537).Codice = "E897"
        ElencoComuni(6537).CAP = "46100"

        ElencoComuni(6538).Comune = "MANZANO"
        ElencoComuni(6538).Provincia = "TN"
        ElencoComuni(6538).Codice = "E898"
        ElencoComuni(6538).CAP = "38060"

        ElencoComuni(6539).Comune = "MANZANO"
        ElencoComuni(6539).Provincia = "UD"
        ElencoComuni(6539).Codice = "E899"
        ElencoComuni(6539).CAP = "33044"

        ElencoComuni(6540).Comune = "MANZIANA"
        ElencoComuni(6540).Provincia = "RM"
        ElencoComuni(6540).Codice = "E900"
        ElencoComuni(6540).CAP = "00066"

        ElencoComuni(6541).Comune = "MAPELLO"
        ElencoComuni(6541).Provincia = "BG"
        ElencoComuni(6541).Codice = "E901"
        ElencoComuni(6541).CAP = "24030"

        ElencoComuni(6542).Comune = "MARA"
        ElencoComuni(6542).Provincia = "SS"
        ElencoComuni(6542).Codice = "E902"
        ElencoComuni(6542).CAP = "07010"

        ElencoComuni(6543).Comune = "MARACALAGONIS"
        ElencoComuni(6543).Provincia = "CA"
        ElencoComuni(6543).Codice = "E903"
        ElencoComuni(6543).CAP = "09040"

        ElencoComuni(6544).Comune = "MARANELLO"
        ElencoComuni(6544).Provincia = "MO"
        ElencoComuni(6544).Codice = "E904"
        ElencoComuni(6544).CAP = "41053"

        ' MARANO appears nine times, once per Provincia (AP, MO, NA, NO, RM, TN, UD, VR, VI), each
        ' with its own code and an empty CAP. For example, MARANO plus VR gives E911, the same
        ' code as MARANO DI VALPOLICELLA at 6555, whose CAP is 37020.
        ElencoComuni(6545).Comune = "MARANO"
        ElencoComuni(6545).Provincia = "AP"
        ElencoComuni(6545).Codice = "D210"
        ElencoComuni(6545).CAP = ""

        ElencoComuni(6546).Comune = "MARANO"
        ElencoComuni(6546).Provincia = "MO"
        ElencoComuni(6546).Codice = "E905"
        ElencoComuni(6546).CAP = ""

        ElencoComuni(6547).Comune = "MARANO"
        ElencoComuni(6547).Provincia = "NA"
        ElencoComuni(6547).Codice = "E906"
        ElencoComuni(6547).CAP = ""

        ElencoComuni(6548).Comune = "MARANO"
        ElencoComuni(6548).Provincia = "NO"
        ElencoComuni(6548).Codice = "E907"
        ElencoComuni(6548).CAP = ""

        ElencoComuni(6549).Comune = "MARANO"
        ElencoComuni(6549).Provincia = "RM"
        ElencoComuni(6549).Codice = "E908"
        ElencoComuni(6549).CAP = ""

        ElencoComuni(6550).Comune = "MARANO"
        ElencoComuni(6550).Provincia = "TN"
        ElencoComuni(6550).Codice = "E909"
        ElencoComuni(6550).CAP = ""

        ElencoComuni(6551).Comune = "MARANO"
        ElencoComuni(6551).Provincia = "UD"
        ElencoComuni(6551).Codice = "E910"
        ElencoComuni(6551).CAP = ""

        ElencoComuni(6552).Comune = "MARANO"
        ElencoComuni(6552).Provincia = "VR"
        ElencoComuni(6552).Codice = "E911"
        ElencoComuni(6552).CAP = ""

        ElencoComuni(6553).Comune = "MARANO"
        ElencoComuni(6553).Provincia = "VI"
        ElencoComuni(6553).Codice = "E912"
        ElencoComuni(6553).CAP = ""

        ' MARANO DI NAPOLI reuses E906 from the plain MARANO NA row at 6547. Most of the longer
        ' MARANO names below likewise repeat a code from that group, e.g. E905 (MO), E907 (NO),
        ' E908 (RM) and E912 (VI).
        ElencoComuni(6554).Comune = "MARANO DI NAPOLI"
        ElencoComuni(6554).Provincia = "NA"
        ElencoComuni(6554).Codice = "E906"
        ElencoComuni(6554).CAP = "80016"

        ElencoComuni(6555).Comune = "MARANO DI VALPOLICELLA"
        ElencoComuni(6555).Provincia = "VR"
        ElencoComuni(6555).Codice = "E911"
        ElencoComuni(6555).CAP = "37020"

        ElencoComuni(6556).Comune = "MARANO EQUO"
        ElencoComuni(6556).Provincia = "RM"
        ElencoComuni(6556).Codice = "E908"
        ElencoComuni(6556).CAP = "00020"

        ' MARANO LACUNARE and MARANO LAGUNARE differ by one letter and share E910 with the plain
        ' MARANO UD row. That gives three rows for one code, and only LAGUNARE has a CAP (33050).
        ElencoComuni(6557).Comune = "MARANO LACUNARE"
        ElencoComuni(6557).Provincia = "UD"
        ElencoComuni(6557).Codice = "E910"
        ElencoComuni(6557).CAP = ""

        ElencoComuni(6558).Comune = "MARANO LAGUNARE"
        ElencoComuni(6558).Provincia = "UD"
        ElencoComuni(6558).Codice = "E910"
        ElencoComuni(6558).CAP = "33050"

        ElencoComuni(6559).Comune = "MARANO MARCHESATO"
        ElencoComuni(6559).Provincia = "CS"
        ElencoComuni(6559).Codice = "E914"
        ElencoComuni(6559).CAP = "87040"

        ElencoComuni(6560).Comune = "MARANO PRINCIPATO"
        ElencoComuni(6560).Provincia = "CS"
        ElencoComuni(6560).Codice = "E915"
        ' MARANO MARCHESATO and MARANO PRINCIPATO both have CAP 87040 but different codes, E914
        ' and E915. CAP is therefore not a unique key either: a lookup from CAP 87040 alone finds
        ' at least two rows here.
        ElencoComuni(6560).CAP = "87040"

        ElencoComuni(6561).Comune = "MARANO SUL PANARO"
        ElencoComuni(6561).Provincia = "MO"
        ElencoComuni(6561).Codice = "E905"
        ElencoComuni(6561).CAP = "41054"

        ElencoComuni(6562).Comune = "MARANO TICINO"
        ElencoComuni(6562).Provincia = "NO"
        ElencoComuni(6562).Codice = "E907"
        ElencoComuni(6562).CAP = "28040"

        ElencoComuni(6563).Comune = "MARANO VICENTINO"
        ElencoComuni(6563).Provincia = "VI"
        ElencoComuni(6563).Codice = "E912"
        ElencoComuni(6563).CAP = "36035"

        ElencoComuni(6564).Comune = "MARANOLA"
        ElencoComuni(6564).Provincia = "LT"
        ElencoComuni(6564).Codice = "E913"
        ElencoComuni(6564).CAP = "04020"

        ' Both MARANZA rows are E916 with empty CAP and differ only in the part before " * ". A
        ' match on the text after the separator, "MERANSEN", returns both.
        ElencoComuni(6565).Comune = "MARANZA * MERANSEN"
        ElencoComuni(6565).Provincia = "BZ"
        ElencoComuni(6565).Codice = "E916"
        ElencoComuni(6565).CAP = ""

        ElencoComuni(6566).Comune = "MARANZA IN PUSTERIA * MERANSEN"
        ElencoComuni(6566).Provincia = "BZ"
        ElencoComuni(6566).Codice = "E916"
        ElencoComuni(6566).CAP = ""

        ElencoComuni(6567).Comune = "MARANZANA"
        ElencoComuni(6567).Provincia = "AT"
        ElencoComuni(6567).Codice = "E917"
        ElencoComuni(6567).CAP = "14040"

        ElencoComuni(6568).Comune = "MARASSI"
        ElencoComuni(6568).Provincia = "GE"
        ElencoComuni(6568).Codice = "E918"
        ElencoComuni(6568).CAP = ""

        ElencoComuni(6569).Comune = "MARATEA"
        ElencoComuni(6569).Provincia = "PZ"
        ElencoComuni(6569).Codice = "E919"
        ElencoComuni(6569).CAP = "85046"

        ElencoComuni(6570).Comune = "MARCALLO"
        ElencoComuni(6570).Provincia = "MI"
        ElencoComuni(6570).Codice = "E920"
        ElencoComuni(6570).CAP = ""

        ' MARCALLO (E920) and MARCALLO CON CASONE (E921) have different codes although one name
        ' begins with the other. A prefix search on "MARCALLO" returns both rows.
        ElencoComuni(6571).Comune = "MARCALLO CON CASONE"
        ElencoComuni(6571).Provincia = "MI"
        ElencoComuni(6571).Codice = "E921"
        ElencoComuni(6571).CAP = "20010"

        ElencoComuni(6572).Comune = "MARCARIA"
        ElencoComuni(6572).Provincia = "MN"
        ElencoComuni(6572).Codice = "E922"
        ElencoComuni(6572).CAP = "46010"

        ElencoComuni(6573).Comune = "MARCEDUSA"
        ElencoComuni(6573).Provincia = "CZ"
        ElencoComuni(6573).Codice = "E923"
        ElencoComuni(6573).CAP = "88050"

        ElencoComuni(6574).Comune = "MARCELLINA"
        ElencoComuni(6574).Provincia = "RM"
        ElencoComuni(6574).Codice = "E924"
        ElencoComuni(6574).CAP = "00010"

        ElencoComuni(6575).Comune = "MARCELLINARA"
        ElencoComuni(6575).Provincia = "CZ"
        ElencoComuni(6575).Codice = "E925"
        ElencoComuni(6575).CAP = "88044"

        ElencoComuni(6576).Comune = "MARCELLISE"
        ElencoComuni(6576).Provincia = "VR"
        ElencoComuni(6576).Codice = "E926"
        ElencoComuni(6576).CAP = "37036"

        ElencoComuni(6577).Comune = "MARCETELLI"
        ElencoComuni(6577).Provincia = "RI"
        ElencoComuni(6577).Codice = "E927"
        ElencoComuni(6577).CAP = "02020"

        ElencoComuni(6578).Comune = "MARCHENO"
        ElencoComuni(6578).Provincia = "BS"
        ElencoComuni(6578).Codice = "E928"
        ElencoComuni(6578).CAP = "25060"

        ElencoComuni(6579).Comune = "MARCHIROLO"
        ElencoComuni(6579).Provincia = "VA"
        ElencoComuni(6579).Codice = "E929"
        ElencoComuni(6579).CAP = "21030"

        ElencoComuni(6580).Comune = "MARCIANA"
        ElencoComuni(6580).Provincia = "LI"
        ElencoComuni(6580).Codice = "E930"
        ElencoComuni(6580).CAP = "57030"

        ElencoComuni(6581).Comune = "MARCIANA MARINA"
        ElencoComuni(6581).Provincia = "LI"
        ElencoComuni(6581).Codice = "E931"
        ElencoComuni(6581).CAP = "57033"

        ElencoComuni(6582).Comune = "MARCIANISE"
        ElencoComuni(6582).Provincia = "CE"
        ElencoComuni(6582).Codice = "E932"
        ElencoComuni(6582).CAP = "81025"

        ElencoComuni(6583).Comune = "MARCIANO DELLA CHIANA"
        ElencoComuni(6583).Provincia = "AR"
        ElencoComuni(6583).Codice = "E933"
        ElencoComuni(6583).CAP = "52047"

        ElencoComuni(6584).Comune = "MARCIGNAGO"
        ElencoComuni(6584).Provincia = "PV"
        ElencoComuni(6584).Codice = "E934"
        ElencoComuni(6584).CAP = "27020"

        ElencoComuni(6585).Comune = "MARCO"
        ElencoComuni(6585).Provincia = "TN"
        ElencoComuni(6585).Codice = "E935"
        ElencoComuni(6585).CAP = "38060"

        ElencoComuni(6586).Comune = "MARCON"
        ElencoComuni(6586).Provincia = "VE"
        ElencoComuni(6586).Codice = "E936"
        ElencoComuni(6586).CAP = "30020"

        ElencoComuni(6587).Comune = "MARCORENGO"
        ElencoComuni(6587).Provincia = "TO"
        ElencoComuni(6587).Codice = "E937"
        ElencoComuni(6587).CAP = "10020"

        ' Provincia here is "USA", three characters long, so Provincia is not always two letters
        ' or "*". Code that sizes or validates Provincia by length must allow at least this value.
        ElencoComuni(6588).Comune = "MARCUS (ISOLE)"
        ElencoComuni(6588).Provincia = "USA"
        ElencoComuni(6588).Codice = "Z709"
        ElencoComuni(6588).CAP = ""

        ElencoComuni(6589).Comune = "MAREBBE * ENNEBERG"
        ElencoComuni(6589).Provincia = "BZ"
        ElencoComuni(6589).Codice = "E938"
        ElencoComuni(6589).CAP = ""

        ElencoComuni(6590).Comune = "MARENE"
        ElencoComuni(6590).Provincia = "CN"
        ElencoComuni(6590).Codice = "E939"
        ElencoComuni(6590).CAP = "12030"

        ElencoComuni(6591).Comune = "MARENO"
        ElencoComuni(6591).Provincia = "TV"
        ElencoComuni(6591).Codice = "E940"
        ElencoComuni(6591).CAP = ""

        ElencoComuni(6592).Comune = "MARENO DI PIAVE"
        ElencoComuni(6592).Provincia = "TV"
        ElencoComuni(6592).Codice = "E940"
        ElencoComuni(6592).CAP = "31010"

        ElencoComuni(6593).Comune = "MARENTINO"
        ElencoComuni(6593).Provincia = "TO"
        ElencoComuni(6593).Codice = "E941"
        ElencoComuni(6593).CAP = "10020"

        ' Provincia "PL" appears only on this row in the block, with an empty CAP. Matching on
        ' Provincia must accept it like any other string.
        ElencoComuni(6594).Comune = "MARESEGO"
        ElencoComuni(6594).Provincia = "PL"
        ElencoComuni(6594).Codice = "E942"
        ElencoComuni(6594).CAP = ""

        ElencoComuni(6595).Comune = "MARETA * MAREIT"
        ElencoComuni(6595).Provincia = "BZ"
        ElencoComuni(6595).Codice = "E943"
        ElencoComuni(6595).CAP = ""

        ElencoComuni(6596).Comune = "MARETTO"
        ElencoComuni(6596).Provincia = "AT"
        ElencoComuni(6596).Codice = "E944"
        ElencoComuni(6596).CAP = "14018"

        ElencoComuni(6597).Comune = "MARGARITA"
        ElencoComuni(6597).Provincia = "CN"
        ElencoComuni(6597).Codice = "E945"
        ElencoComuni(6597).CAP = "12040"

        ElencoComuni(6598).Comune = "MARGHERITA DI SAVOIA"
        ElencoComuni(6598).Provincia = "FG"
        ElencoComuni(6598).Codice = "E946"
        ElencoComuni(6598).CAP = "71044"

        ElencoComuni(6599).Comune = "MARGNO"
        ElencoComuni(6599).Provincia = "CO"
        ElencoComuni(6599).Codice = "E947"
        ElencoComuni(6599).CAP = ""

        ' MARGNO LC carries CAP 23832 and repeats E947 from the CO row at 6599. A first-match
        ' search by code returns 6599 with CAP "".
        ElencoComuni(6600).Comune = "MARGNO"
        ElencoComuni(6600).Provincia = "LC"
        ElencoComuni(6600).Codice = "E947"
        ElencoComuni(6600).CAP = "23832"

        ElencoComuni(6601).Comune = "MARGONE"
        ElencoComuni(6601).Provincia = "TN"
        ElencoComuni(6601).Codice = "E948"
        ElencoComuni(6601).CAP = "38070"

        ElencoComuni(6602).Comune = "MARIANA"
        ElencoComuni(6602).Provincia = "MN"
        ElencoComuni(6602).Codice = "E949"
        ElencoComuni(6602).CAP = ""

        ElencoComuni(6603).Comune = "MARIANA MANTOVANA"
        ElencoComuni(6603).Provincia = "MN"
        ElencoComuni(6603).Codice = "E949"
        ElencoComuni(6603).CAP = "46010"

        ' MARIANNE (ISOLE) is the second "USA" row here, with code Z710 and no CAP. Like the GB
        ' rows, it is recognised by its Z code rather than by Provincia = "*".
        ElencoComuni(6604).Comune = "MARIANNE (ISOLE)"
        ElencoComuni(6604).Provincia = "USA"
        ElencoComuni(6604).Codice = "Z710"
        ElencoComuni(6604).CAP = ""

        ElencoComuni(6605).Comune = "MARIANO"
        ElencoComuni(6605).Provincia = "BG"
        ElencoComuni(6605).Codice = "E950"
        ElencoComuni(6605).CAP = ""

        ElencoComuni(6606).Comune = "MARIANO"
        ElencoComuni(6606).Provincia = "CO"
        ElencoComuni(6606).Codice = "E951"
        ElencoComuni(6606).CAP = ""

        ' MARIANO appears under BG, CO and GO with codes E950, E951 and E952. Each code reappears
        ' on a longer MARIANO name just below, but only the CO and GO longer names carry a CAP.
        ' MARIANO AL BREMBO at 6608 has none.
        ElencoComuni(6607).Comune = "MARIANO"
        ElencoComuni(6607).Provincia = "GO"
        ElencoComuni(6607).Codice = "E952"
        ElencoComuni(6607).CAP = ""

        ElencoComuni(6608).Comune = "MARIANO AL BREMBO"
        ElencoComuni(6608).Provincia = "BG"
        ElencoComuni(6608).Codice = "E950"
        ElencoComuni(6608).CAP = ""

        ElencoComuni(6609).Comune = "MARIANO COMENSE"
        ElencoComuni(6609).Provincia = "CO"
        ElencoComuni(6609).Codice = "E951"
        ElencoComuni(6609).CAP = "22066"

        ElencoComuni(6610).Comune = "MARIANO DEL FRIULI"
        ElencoComuni(6610).Provincia = "GO"
        ElencoComuni(6610).Codice = "E952"
        ElencoComuni(6610).CAP = "34070"

        ElencoComuni(6611).Comune = "MARIANOPOLI"
        ElencoComuni(6611).Provincia = "CL"
        ElencoComuni(6611).Codice = "E953"
        ElencoComuni(6611).CAP = "93010"

        ElencoComuni(6612).Comune = "MARIGLIANELLA"
        ElencoComuni(6612).Provincia = "NA"
        ElencoComuni(6612).Codice = "E954"
        ElencoComuni(6612).CAP = "80030"

        ElencoComuni(6613).Comune = "MARIGLIANO"
        ElencoComuni(6613).Provincia = "NA"
        ElencoComuni(6613).Codice = "E955"
        ElencoComuni(6613).CAP = "80034"

        ' MARINA DI GIOIOSA IONICA has an empty CAP and no companion row with a postal code in
        ' this block. A lookup needing a CAP for E956 finds nothing to fall back on here.
        ElencoComuni(6614).Comune = "MARINA DI GIOIOSA IONICA"
        ElencoComuni(6614).Provincia = "RC"
        ElencoComuni(6614).Codice = "E956"
        ElencoComuni(6614).CAP = ""

        ElencoComuni(6615).Comune = "MARINEO"
        ElencoComuni(6615).Provincia = "PA"
        ElencoComuni(6615).Codice = "E957"
        ElencoComuni(6615).CAP = "90035"

        ElencoComuni(6616).Comune = "MARINO"
        ElencoComuni(6616).Provincia = "RM"
        ElencoComuni(6616).Codice = "E958"
        ElencoComuni(6616).CAP = "00047"

        ElencoComuni(6617).Comune = "MARLENGO * MARLING"
        ElencoComuni(6617).Provincia = "BZ"
        ElencoComuni(6617).Codice = "E959"
        ElencoComuni(6617).CAP = ""

        ' This row is an exact copy of slot 6617 in all four fields. A listing built from the
        ' array shows MARLENGO * MARLING twice unless duplicates are removed, and a count by name
        ' returns 2.
        ElencoComuni(6618).Comune = "MARLENGO * MARLING"
        ElencoComuni(6618).Provincia = "BZ"
        ElencoComuni(6618).Codice = "E959"
        ElencoComuni(6618).CAP = ""

        ElencoComuni(6619).Comune = "MARLIANA"
        ElencoComuni(6619).Provincia = "PT"
        ElencoComuni(6619).Codice = "E960"
        ElencoComuni(6619).CAP = "51010"

        ElencoComuni(6620).Comune = "MARMENTINO"
        ElencoComuni(6620).Provincia = "BS"
        ElencoComuni(6620).Codice = "E961"
        ElencoComuni(6620).CAP = "25060"

        ElencoComuni(6621).Comune = "MARMIROLO"
        ElencoComuni(6621).Provincia = "MN"
        ElencoComuni(6621).Codice = "E962"
        ElencoComuni(6621).CAP = "46045"

        ElencoComuni(6622).Comune = "MARMORA"
        ElencoComuni(6622).Provincia = "CN"
        ElencoComuni(6622).Codice = "E963"
        ElencoComuni(6622).CAP = "12020"

        ElencoComuni(6623).Comune = "MARMORITO"
        ElencoComuni(6623).Provincia = "AT"
        ElencoComuni(6623).Codice = "E964"
        ElencoComuni(6623).CAP = "14020"

        ' This row is also identical to the one before it (6623), including CAP 14020. Unlike the
        ' MARLENGO pair, both copies carry a postal code, so deduplication cannot rely on an empty
        ' CAP to choose which row to drop.
        ElencoComuni(6624).Comune = "MARMORITO"
        ElencoComuni(6624).Provincia = "AT"
        ElencoComuni(6624).Codice = "E964"
        ElencoComuni(6624).CAP = "14020"

        ElencoComuni(6625).Comune = "MARNATE"
        ElencoComuni(6625).Provincia = "VA"
        ElencoComuni(6625).Codice = "E965"
        ElencoComuni(6625).CAP = "21050"

        ' MARNE has code D588, again outside the E9xx run around it, and an empty CAP. It is
        ' another case where code order does not follow slot order.
        ElencoComuni(6626).Comune = "MARNE"
        ElencoComuni(6626).Provincia = "BG"
        ElencoComuni(6626).Codice = "D588"
        ElencoComuni(6626).CAP = ""

        ElencoComuni(6627).Comune = "MARO CASTELLO"
        ElencoComuni(6627).Provincia = "IM"
        ElencoComuni(6627).Codice = "E966"
        ElencoComuni(6627).CAP = ""

        ' MAROCCO is the last "*" row in this block: code Z330 and no CAP, like the other foreign
        ' entries above.
        ElencoComuni(6628).Comune = "MAROCCO"
        ElencoComuni(6628).Provincia = "*"
        ElencoComuni(6628).Codice = "Z330"
        ElencoComuni(6628).CAP = ""

        ElencoComuni(6629).Comune = "MARONE"
        ElencoComuni(6629).Provincia = "BS"
        ElencoComuni(6629).Codice = "E967"
        ElencoComuni(6629).CAP = "25054"

        ElencoComuni(6630).Comune = "MAROPATI"
        ElencoComuni(6630).Provincia = "RC"
        ElencoComuni(6630).Codice = "E968"
        ElencoComuni(6630).CAP = "89020"

        ' Slot 6631 is the highest index this method writes, so ElencoComuni must have an upper
        ' bound of at least 6631 before it runs. MARORE is stored with code E969 and an empty CAP.
        ElencoComuni(6631).Comune = "MARORE"
        ElencoComuni(6631).Provincia = "PR"
        ElencoComuni(6631).Codice = "E969"
        ElencoComuni(6631).CAP = ""
    End Sub

End Module
