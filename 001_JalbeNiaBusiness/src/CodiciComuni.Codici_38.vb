Partial Module CodiciComuni

    ''' <summary>
    ''' Fills slots 7637 through 7837 of ElencoComuni, four assignments per row, with rows in
    ''' alphabetical order by name. The array must already have an upper bound of at least 7837.
    ''' Otherwise the first index past that bound throws IndexOutOfRangeException and every row
    ''' after it stays unset. Each row writes all four fields, so running this twice leaves the same
    ''' values. Indices in this block run with no gaps. A row inserted in the middle would overwrite
    ''' its neighbour unless every later index in the block moves up by one. Neither Codice nor CAP
    ''' is unique here, and even name plus province repeats, so no single field works as a key.
    ''' </summary>
    Private Sub Codici_38()
        ' CAP is kept as a string so leading zeros survive. "02034" converted to a number becomes
        ' 2034 and no longer has five digits, and a comparison against the stored text then fails.
        DF_CodiceFiscale_Funzioni.ElencoComuni(7637).Comune = "MONTOPOLI DI SABINA"
        ' Each row is written by four assignments to the same element, one per field, and none of
        ' them reads another field, so their order within a row has no effect. What matters is
        ' that all four run for every index, because a field left unassigned keeps whatever it
        ' held before this method ran. The block spans 201 rows, 7837 minus 7637 plus 1, which
        ' makes 804 assignments in all.
        DF_CodiceFiscale_Funzioni.ElencoComuni(7637).Provincia = "RI"
        ' Every Codice written in this block is four characters, one uppercase letter followed by
        ' three digits. That holds for the Z rows too, so a length or pattern check on Codice
        ' accepts all 201 rows here. F687 at this index and F686 on the next row already show that
        ' the digits do not rise with the index.
        DF_CodiceFiscale_Funzioni.ElencoComuni(7637).Codice = "F687"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7637).CAP = "02034"

        DF_CodiceFiscale_Funzioni.ElencoComuni(7638).Comune = "MONTOPOLI IN VAL D'ARNO"
        ' Provincia is two uppercase letters on every row here except the MOZAMBICO and NAMIBIA
        ' rows that carry "P" or "*". A check that requires two letters keeps every municipality
        ' row and only some of the country rows. NAMIBIA=AFRICA DEL SUD OVEST with "ZA" and
        ' MONTSERRAT with "GB" still pass it.
        DF_CodiceFiscale_Funzioni.ElencoComuni(7638).Provincia = "PI"
        ' MONTOPOLI DI SABINA and MONTOPOLI IN VAL D'ARNO first differ at their eleventh
        ' character, D against I, so the D row comes first. Their codes run the other way, F687
        ' then F686. The step from one index to the next therefore says nothing about the step
        ' between codes, even on the first two rows.
        DF_CodiceFiscale_Funzioni.ElencoComuni(7638).Codice = "F686"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7638).CAP = "56020"

        DF_CodiceFiscale_Funzioni.ElencoComuni(7639).Comune = "MONTORFANO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7639).Provincia = "CO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7639).Codice = "F688"
        ' MONTORFANO sorts before the MONTORIO rows because their seventh characters are F and I.
        ' Every pair of neighbouring names in this block is in non-descending order by plain
        ' character code. That includes names with spaces, apostrophes, hyphens and the "*" and
        ' "=" separators, and equal names sit next to each other. A row added here keeps the
        ' sequence only if it goes where an ordinal comparison of Comune puts it.
        DF_CodiceFiscale_Funzioni.ElencoComuni(7639).CAP = "22030"

        ' Three rows named MONTORIO follow. Only province (CB, TE, VR) and code tell them apart.
        ' Each has an empty CAP and shares its code with a longer name further down: F689 with
        ' MONTORIO NEI FRENTANI, F690 with MONTORIO AL VOMANO, F691 with MONTORIO VERONESE. A
        ' search by code that walks the array upward from a lower index reaches the short name
        ' first and gets an empty CAP. The row carrying the postal code is the full name.
        DF_CodiceFiscale_Funzioni.ElencoComuni(7640).Comune = "MONTORIO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7640).Provincia = "CB"
        ' The three MONTORIO rows appear in province order CB, TE, VR, but ties in this block are
        ' not always ordered that way. MOSSO SANTA MARIA, MOTTALCIATA and MUZZANO list VC before
        ' BI, MULAZZANO lists MI before LO, and MOZAMBICO lists "P" before "*". A binary search on
        ' Comune alone can land on any row of a tie, and has to step both ways to collect all of
        ' them.
        DF_CodiceFiscale_Funzioni.ElencoComuni(7640).Codice = "F689"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7640).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(7641).Comune = "MONTORIO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7641).Provincia = "TE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7641).Codice = "F690"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7641).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(7642).Comune = "MONTORIO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7642).Provincia = "VR"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7642).Codice = "F691"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7642).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(7643).Comune = "MONTORIO AL VOMANO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7643).Provincia = "TE"
        ' The full names do not repeat the order of the short MONTORIO rows. Those go CB, TE, VR
        ' at 7640 to 7642, but their longer partners sit at 7643 (TE, F690), 7644 (CB, F689) and
        ' 7646 (VR, F691), ordered by the words after MONTORIO. Pairing the first short row with
        ' the first long row matches 7640 (F689) with 7643 (F690), which are different codes.
        DF_CodiceFiscale_Funzioni.ElencoComuni(7643).Codice = "F690"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7643).CAP = "64046"

        DF_CodiceFiscale_Funzioni.ElencoComuni(7644).Comune = "MONTORIO NEI FRENTANI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7644).Provincia = "CB"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7644).Codice = "F689"
        ' In this block 00010, 15010, 21020, 24050, 27040, 34070 and 86040 each occur on more than
        ' one row, and 24050 occurs on three. For every one of them, all rows that share the CAP
        ' also share Provincia, so adding the province to a postal-code search never narrows these
        ' to a single row. Here 86040 (CB) returns this row and MORRONE DEL SANNIO (CB) at 7725.
        DF_CodiceFiscale_Funzioni.ElencoComuni(7644).CAP = "86040"

        ' "00010" is also the CAP of MORICONE at 7695, so looking up a place from a postal code
        ' can return more than one row.
        DF_CodiceFiscale_Funzioni.ElencoComuni(7645).Comune = "MONTORIO ROMANO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7645).Provincia = "RM"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7645).Codice = "F692"
        ' MONTORIO ROMANO comes between MONTORIO NEI FRENTANI and MONTORIO VERONESE because R
        ' sorts between N and V. Because of that, MONTORIO (VR) at 7642 and MONTORIO VERONESE at
        ' 7646 are four rows apart. A scan that expects a code's second occurrence on the next row
        ' reaches MONTORIO AL VOMANO at 7643, which has F690, not F691.
        DF_CodiceFiscale_Funzioni.ElencoComuni(7645).CAP = "00010"

        DF_CodiceFiscale_Funzioni.ElencoComuni(7646).Comune = "MONTORIO VERONESE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7646).Provincia = "VR"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7646).Codice = "F691"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7646).CAP = "37033"

        DF_CodiceFiscale_Funzioni.ElencoComuni(7647).Comune = "MONTORO INFERIORE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7647).Provincia = "AV"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7647).Codice = "F693"
        ' MONTORO INFERIORE and MONTORO SUPERIORE are both AV, with consecutive codes F693 and
        ' F694 and CAPs 83025 and 83026. They are separate entries with their own codes. A search
        ' that matches only the first word MONTORO returns both rows and cannot tell which one the
        ' caller meant.
        DF_CodiceFiscale_Funzioni.ElencoComuni(7647).CAP = "83025"

        DF_CodiceFiscale_Funzioni.ElencoComuni(7648).Comune = "MONTORO SUPERIORE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7648).Provincia = "AV"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7648).Codice = "F694"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7648).CAP = "83026"

        DF_CodiceFiscale_Funzioni.ElencoComuni(7649).Comune = "MONTORSO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7649).Provincia = "BN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7649).Codice = "F695"
        ' MONTORSO has F695 and an empty CAP, while MONTORSO VICENTINO on the next row has F696
        ' and a different province. A shared first word is not a shared code. Matching by code
        ' does not connect these two rows the way it connects each MONTORIO row to its longer
        ' name.
        DF_CodiceFiscale_Funzioni.ElencoComuni(7649).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(7650).Comune = "MONTORSO VICENTINO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7650).Provincia = "VI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7650).Codice = "F696"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7650).CAP = "36050"

        DF_CodiceFiscale_Funzioni.ElencoComuni(7651).Comune = "MONTOTTONE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7651).Provincia = "AP"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7651).Codice = "F697"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7651).CAP = "63020"

        DF_CodiceFiscale_Funzioni.ElencoComuni(7652).Comune = "MONTRESTA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7652).Provincia = "NU"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7652).Codice = "F698"
        ' MONTRESTA is another CAP with a leading zero. Twelve rows in this block have a CAP that
        ' starts with 0, from "02034" at 7637 to "09010" at 7815, so the loss of leading zeros
        ' under numeric conversion would touch many rows, not one.
        DF_CodiceFiscale_Funzioni.ElencoComuni(7652).CAP = "08010"

        DF_CodiceFiscale_Funzioni.ElencoComuni(7653).Comune = "MONTRIGIASCO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7653).Provincia = "NO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7653).Codice = "F699"
        ' MONTRIGIASCO here and MONTRONE on the next row have an empty CAP, and no other row in
        ' this block uses F699 or F700. An empty CAP is therefore not always backed by a longer
        ' name elsewhere carrying the postal code, and for these two codes no row in the block
        ' provides one.
        DF_CodiceFiscale_Funzioni.ElencoComuni(7653).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(7654).Comune = "MONTRONE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7654).Provincia = "BA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7654).Codice = "F700"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7654).CAP = ""

        ' First country in this block. Its Codice starts with Z, as do MOZAMBICO and NAMIBIA
        ' below, while every other row here uses a different first letter. Its Provincia is two
        ' letters, just like the Italian rows, so the Z prefix of Codice separates countries from
        ' municipalities and the province does not.
        DF_CodiceFiscale_Funzioni.ElencoComuni(7655).Comune = "MONTSERRAT"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7655).Provincia = "GB"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7655).Codice = "Z531"
        ' All five rows with a Z code have an empty CAP: MONTSERRAT, the two MOZAMBICO rows and
        ' the two NAMIBIA rows. So do many municipality rows. An empty CAP therefore never marks a
        ' row as a country, and only the code makes that distinction.
        DF_CodiceFiscale_Funzioni.ElencoComuni(7655).CAP = ""

        ' The trailing apostrophe is part of the stored name, and a VB string literal needs no
        ' escaping for it. A search has to spell the name with the same apostrophe to match it
        ' exactly.
        DF_CodiceFiscale_Funzioni.ElencoComuni(7656).Comune = "MONTU' BECCARIA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7656).Provincia = "PV"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7656).Codice = "F701"
        ' MONTU' BECCARIA and MORNICO LOSANA at 7707 are both PV with "27040". Under the rule in
        ' the comment above MONTORIO NEI FRENTANI, a search by this postal code and province
        ' returns two names.
        DF_CodiceFiscale_Funzioni.ElencoComuni(7656).CAP = "27040"

        ' Rows 7657, 7658 and 7659 are identical in all four fields. A lookup that stops at the
        ' first hit returns the same values whichever of the three it reaches. A search that
        ' collects every match gets three copies, and a check that treats exactly one match as
        ' unambiguous sees three here.
        DF_CodiceFiscale_Funzioni.ElencoComuni(7657).Comune = "MONTU' BERCHIELLI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7657).Provincia = "PV"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7657).Codice = "F702"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7657).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(7658).Comune = "MONTU' BERCHIELLI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7658).Provincia = "PV"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7658).Codice = "F702"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7658).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(7659).Comune = "MONTU' BERCHIELLI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7659).Provincia = "PV"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7659).Codice = "F702"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7659).CAP = ""

        ' Codice B613 breaks the run of F codes around it. Codes are not sorted in step with
        ' names, so this array cannot be searched by code with a binary search. Only a linear scan
        ' finds every match.
        DF_CodiceFiscale_Funzioni.ElencoComuni(7660).Comune = "MONTU' DEI GABBI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7660).Provincia = "PV"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7660).Codice = "B613"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7660).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(7661).Comune = "MONVALLE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7661).Provincia = "VA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7661).Codice = "F703"
        ' MONVALLE and MORNAGO at 7702 share "21020" and Provincia VA. A postal-code search for
        ' 21020 in VA has two answers, and they are 41 indices apart, so the matches are not
        ' neighbours either.
        DF_CodiceFiscale_Funzioni.ElencoComuni(7661).CAP = "21020"

        DF_CodiceFiscale_Funzioni.ElencoComuni(7662).Comune = "MONZA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7662).Provincia = "MI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7662).Codice = "F704"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7662).CAP = "20052"

        DF_CodiceFiscale_Funzioni.ElencoComuni(7663).Comune = "MONZAMBANO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7663).Provincia = "MN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7663).Codice = "F705"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7663).CAP = "46040"

        DF_CodiceFiscale_Funzioni.ElencoComuni(7664).Comune = "MONZUNO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7664).Provincia = "BO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7664).Codice = "F706"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7664).CAP = "40036"

        ' Same pattern as MONTORIO: MORANO (AL) shares F707 with MORANO SUL PO, and MORANO (CS)
        ' shares F708 with MORANO CALABRO. MORANO SUL PO also has an empty CAP, so neither F707
        ' row supplies a postal code.
        DF_CodiceFiscale_Funzioni.ElencoComuni(7665).Comune = "MORANO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7665).Provincia = "AL"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7665).Codice = "F707"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7665).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(7666).Comune = "MORANO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7666).Provincia = "CS"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7666).Codice = "F708"
        ' The short MORANO rows go AL then CS, while their full names go the other way: MORANO
        ' CALABRO (CS) at 7667 comes before MORANO SUL PO (AL) at 7668. As with MONTORIO, the
        ' position of a short name does not predict where its longer partner sits.
        DF_CodiceFiscale_Funzioni.ElencoComuni(7666).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(7667).Comune = "MORANO CALABRO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7667).Provincia = "CS"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7667).Codice = "F708"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7667).CAP = "87016"

        DF_CodiceFiscale_Funzioni.ElencoComuni(7668).Comune = "MORANO SUL PO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7668).Provincia = "AL"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7668).Codice = "F707"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7668).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(7669).Comune = "MORANSENGO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7669).Provincia = "AT"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7669).Codice = "F709"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7669).CAP = "14023"

        DF_CodiceFiscale_Funzioni.ElencoComuni(7670).Comune = "MORARO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7670).Provincia = "GO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7670).Codice = "F710"
        ' MORARO (GO) shares "34070" with MOSSA (GO) at 7748. Whichever of the two a first-match
        ' postal-code search meets first depends only on where it starts, since their fields
        ' otherwise have nothing in common.
        DF_CodiceFiscale_Funzioni.ElencoComuni(7670).CAP = "34070"

        DF_CodiceFiscale_Funzioni.ElencoComuni(7671).Comune = "MORAZZONE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7671).Provincia = "VA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7671).Codice = "F711"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7671).CAP = "21040"

        DF_CodiceFiscale_Funzioni.ElencoComuni(7672).Comune = "MORBEGNO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7672).Provincia = "SO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7672).Codice = "F712"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7672).CAP = "23017"

        DF_CodiceFiscale_Funzioni.ElencoComuni(7673).Comune = "MORBELLO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7673).Provincia = "AL"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7673).Codice = "F713"
        ' MORBELLO (AL) and MORSASCO (AL) at 7728 share "15010". Together with the other pairs
        ' named above MONTORIO NEI FRENTANI, this means a lookup from postal code to place has to
        ' return a list even after filtering by province.
        DF_CodiceFiscale_Funzioni.ElencoComuni(7673).CAP = "15010"

        DF_CodiceFiscale_Funzioni.ElencoComuni(7674).Comune = "MORCA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7674).Provincia = "VC"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7674).Codice = "F714"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7674).CAP = "13019"

        ' F715 appears on three rows: MORCIANO (FC), MORCIANO DI ROMAGNA (FC) and MORCIANO DI
        ' ROMAGNA (RN). Only the RN row has a CAP. F716 is shared by MORCIANO (LE) and MORCIANO DI
        ' LEUCA.
        DF_CodiceFiscale_Funzioni.ElencoComuni(7675).Comune = "MORCIANO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7675).Provincia = "FC"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7675).Codice = "F715"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7675).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(7676).Comune = "MORCIANO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7676).Provincia = "LE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7676).Codice = "F716"
        ' A search by the name MORCIANO returns two rows with two different codes. FC gives F715,
        ' which it shares with both MORCIANO DI ROMAGNA rows at 7678 and 7679. LE gives F716,
        ' which it shares with MORCIANO DI LEUCA on the next row. Only the province tells the
        ' caller which code applies.
        DF_CodiceFiscale_Funzioni.ElencoComuni(7676).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(7677).Comune = "MORCIANO DI LEUCA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7677).Provincia = "LE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7677).Codice = "F716"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7677).CAP = "73040"

        ' This row and the next have the same name and code and differ only in province. A lookup
        ' by name, or by name and code, returns both. Only the province picks one, and only the RN
        ' row has a postal code.
        DF_CodiceFiscale_Funzioni.ElencoComuni(7678).Comune = "MORCIANO DI ROMAGNA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7678).Provincia = "FC"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7678).Codice = "F715"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7678).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(7679).Comune = "MORCIANO DI ROMAGNA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7679).Provincia = "RN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7679).Codice = "F715"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7679).CAP = "47833"

        DF_CodiceFiscale_Funzioni.ElencoComuni(7680).Comune = "MORCONE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7680).Provincia = "BN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7680).Codice = "F717"
        ' MORCONE has F717, one step after the F716 used at 7676 and 7677, so the codes resume
        ' their run right after the MORCIANO group even though four of the five rows in that group
        ' repeat a code.
        DF_CodiceFiscale_Funzioni.ElencoComuni(7680).CAP = "82026"

        DF_CodiceFiscale_Funzioni.ElencoComuni(7681).Comune = "MORDANO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7681).Provincia = "BO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7681).Codice = "F718"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7681).CAP = "40027"

        DF_CodiceFiscale_Funzioni.ElencoComuni(7682).Comune = "MOREGNANO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7682).Provincia = "AP"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7682).Codice = "F719"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7682).CAP = "63027"

        ' "24050" is also the CAP of MORNICO AL SERIO and MOZZANICA, so a postal code maps to
        ' several places.
        DF_CodiceFiscale_Funzioni.ElencoComuni(7683).Comune = "MORENGO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7683).Provincia = "BG"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7683).Codice = "F720"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7683).CAP = "24050"

        DF_CodiceFiscale_Funzioni.ElencoComuni(7684).Comune = "MORES"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7684).Provincia = "SS"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7684).Codice = "F721"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7684).CAP = "07013"

        DF_CodiceFiscale_Funzioni.ElencoComuni(7685).Comune = "MORESCO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7685).Provincia = "AP"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7685).Codice = "F722"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7685).CAP = "63026"

        DF_CodiceFiscale_Funzioni.ElencoComuni(7686).Comune = "MORETTA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7686).Provincia = "CN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7686).Codice = "F723"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7686).CAP = "12033"

        DF_CodiceFiscale_Funzioni.ElencoComuni(7687).Comune = "MORFASSO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7687).Provincia = "PC"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7687).Codice = "F724"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7687).CAP = "29020"

        DF_CodiceFiscale_Funzioni.ElencoComuni(7688).Comune = "MORGANO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7688).Provincia = "TV"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7688).Codice = "F725"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7688).CAP = "31050"

        DF_CodiceFiscale_Funzioni.ElencoComuni(7689).Comune = "MORGEX"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7689).Provincia = "AO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7689).Codice = "F726"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7689).CAP = "11017"

        ' MORGONGIORI appears under CA and OR with the same code F727. Only the OR row has a CAP,
        ' so filling the postal code from name and code depends on which row is found first.
        DF_CodiceFiscale_Funzioni.ElencoComuni(7690).Comune = "MORGONGIORI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7690).Provincia = "CA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7690).Codice = "F727"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7690).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(7691).Comune = "MORGONGIORI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7691).Provincia = "OR"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7691).Codice = "F727"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7691).CAP = "09090"

        DF_CodiceFiscale_Funzioni.ElencoComuni(7692).Comune = "MORI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7692).Provincia = "TN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7692).Codice = "F728"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7692).CAP = "38065"

        DF_CodiceFiscale_Funzioni.ElencoComuni(7693).Comune = "MORIAGO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7693).Provincia = "TV"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7693).Codice = "F729"
        ' MORIAGO and MORIAGO DELLA BATTAGLIA share F729 and sit on consecutive rows. A scan by
        ' code that starts below 7693 meets the empty CAP here first and "31010" on the next row.
        ' Unlike the MONTORIO group, no other row lies between the two.
        DF_CodiceFiscale_Funzioni.ElencoComuni(7693).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(7694).Comune = "MORIAGO DELLA BATTAGLIA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7694).Provincia = "TV"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7694).Codice = "F729"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7694).CAP = "31010"

        DF_CodiceFiscale_Funzioni.ElencoComuni(7695).Comune = "MORICONE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7695).Provincia = "RM"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7695).Codice = "F730"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7695).CAP = "00010"

        DF_CodiceFiscale_Funzioni.ElencoComuni(7696).Comune = "MORIGERATI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7696).Provincia = "SA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7696).Codice = "F731"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7696).CAP = "84030"

        DF_CodiceFiscale_Funzioni.ElencoComuni(7697).Comune = "MORIMONDO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7697).Provincia = "MI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7697).Codice = "D033"
        ' MORIMONDO has D033 in the middle of a run of F codes. A scan that walks through the F
        ' codes and stops at the first code with another letter stops here, with MORINO (F732) and
        ' all later F rows still ahead.
        DF_CodiceFiscale_Funzioni.ElencoComuni(7697).CAP = "20081"

        DF_CodiceFiscale_Funzioni.ElencoComuni(7698).Comune = "MORINO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7698).Provincia = "AQ"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7698).Codice = "F732"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7698).CAP = "67050"

        DF_CodiceFiscale_Funzioni.ElencoComuni(7699).Comune = "MORIONDO TORINESE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7699).Provincia = "TO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7699).Codice = "F733"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7699).CAP = "10020"

        DF_CodiceFiscale_Funzioni.ElencoComuni(7700).Comune = "MORLUPO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7700).Provincia = "RM"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7700).Codice = "F734"
        ' MORLUPO's "00067" and MORICONE's "00010" show how CAP text compares. Every non-empty CAP
        ' in this block has exactly five digits, so comparing two as strings gives the same order
        ' as comparing them as numbers, with "00010" before "00067". An empty CAP sorts before
        ' every one of them.
        DF_CodiceFiscale_Funzioni.ElencoComuni(7700).CAP = "00067"

        DF_CodiceFiscale_Funzioni.ElencoComuni(7701).Comune = "MORMANNO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7701).Provincia = "CS"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7701).Codice = "F735"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7701).CAP = "87026"

        DF_CodiceFiscale_Funzioni.ElencoComuni(7702).Comune = "MORNAGO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7702).Provincia = "VA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7702).Codice = "F736"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7702).CAP = "21020"

        DF_CodiceFiscale_Funzioni.ElencoComuni(7703).Comune = "MORNESE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7703).Provincia = "AL"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7703).Codice = "F737"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7703).CAP = "15075"

        DF_CodiceFiscale_Funzioni.ElencoComuni(7704).Comune = "MORNICO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7704).Provincia = "BG"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7704).Codice = "F738"
        ' MORNICO appears in BG and PV with consecutive codes F738 and F739. Each code goes on to
        ' a longer name two rows down: MORNICO AL SERIO (BG, F738) at 7706 and MORNICO LOSANA (PV,
        ' F739) at 7707. Here the full names keep the same province order as the short ones,
        ' unlike MONTORIO.
        DF_CodiceFiscale_Funzioni.ElencoComuni(7704).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(7705).Comune = "MORNICO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7705).Provincia = "PV"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7705).Codice = "F739"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7705).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(7706).Comune = "MORNICO AL SERIO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7706).Provincia = "BG"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7706).Codice = "F738"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7706).CAP = "24050"

        DF_CodiceFiscale_Funzioni.ElencoComuni(7707).Comune = "MORNICO LOSANA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7707).Provincia = "PV"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7707).Codice = "F739"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7707).CAP = "27040"

        DF_CodiceFiscale_Funzioni.ElencoComuni(7708).Comune = "MOROLO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7708).Provincia = "FR"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7708).Codice = "F740"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7708).CAP = "03017"

        DF_CodiceFiscale_Funzioni.ElencoComuni(7709).Comune = "MORONDO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7709).Provincia = "VC"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7709).Codice = "F741"
        ' MORONDO (VC) has F741, an empty CAP and no other row with that code. MOROSOLO follows
        ' with the two identical F742 rows, so the next code after F741 occurs twice before F743
        ' at 7712.
        DF_CodiceFiscale_Funzioni.ElencoComuni(7709).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(7710).Comune = "MOROSOLO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7710).Provincia = "VA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7710).Codice = "F742"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7710).CAP = ""

        ' Rows 7710 and 7711 are identical in every field. A count of matches for MOROSOLO is two
        ' even though both carry the same data.
        DF_CodiceFiscale_Funzioni.ElencoComuni(7711).Comune = "MOROSOLO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7711).Provincia = "VA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7711).Codice = "F742"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7711).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(7712).Comune = "MOROZZO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7712).Provincia = "CN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7712).Codice = "F743"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7712).CAP = "12040"

        ' MORRA (AV) shares F744 with MORRA DE SANCTIS and MORRA IRPINO, three rows in all, and
        ' only MORRA DE SANCTIS has a CAP. MORRA (CN) two rows down has a different code, E430.
        ' The same name does not imply the same code.
        DF_CodiceFiscale_Funzioni.ElencoComuni(7713).Comune = "MORRA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7713).Provincia = "AV"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7713).Codice = "F744"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7713).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(7714).Comune = "MORRA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7714).Provincia = "CN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7714).Codice = "E430"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7714).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(7715).Comune = "MORRA DE SANCTIS"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7715).Provincia = "AV"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7715).Codice = "F744"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7715).CAP = "83040"

        DF_CodiceFiscale_Funzioni.ElencoComuni(7716).Comune = "MORRA IRPINO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7716).Provincia = "AV"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7716).Codice = "F744"
        ' MORRA IRPINO is the third F744 row and, like MORRA (AV), has no CAP. Scanning upward for
        ' F744 gives 7713 (empty), 7715 ("83040") and 7716 (empty). A search that keeps the first
        ' hit and one that keeps the last hit both return an empty CAP, and only the middle row
        ' holds the postal code.
        DF_CodiceFiscale_Funzioni.ElencoComuni(7716).CAP = ""

        ' Three MORRO rows (AN, RI, TE) each share a code with a longer name: F745 with MORRO
        ' D'ALBA, F746 with MORRO REATINO, F747 with MORRO D'ORO. The pairs are interleaved rather
        ' than adjacent. MORRO (TE) at 7719 and MORRO D'ORO at 7721 have 7720 between them.
        DF_CodiceFiscale_Funzioni.ElencoComuni(7717).Comune = "MORRO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7717).Provincia = "AN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7717).Codice = "F745"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7717).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(7718).Comune = "MORRO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7718).Provincia = "RI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7718).Codice = "F746"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7718).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(7719).Comune = "MORRO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7719).Provincia = "TE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7719).Codice = "F747"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7719).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(7720).Comune = "MORRO D'ALBA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7720).Provincia = "AN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7720).Codice = "F745"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7720).CAP = "60030"

        DF_CodiceFiscale_Funzioni.ElencoComuni(7721).Comune = "MORRO D'ORO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7721).Provincia = "TE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7721).Codice = "F747"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7721).CAP = "64020"

        DF_CodiceFiscale_Funzioni.ElencoComuni(7722).Comune = "MORRO REATINO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7722).Provincia = "RI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7722).Codice = "F746"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7722).CAP = "02010"

        DF_CodiceFiscale_Funzioni.ElencoComuni(7723).Comune = "MORRONE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7723).Provincia = "CB"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7723).Codice = "F748"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7723).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(7724).Comune = "MORRONE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7724).Provincia = "CE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7724).Codice = "C211"
        ' The name MORRONE carries two unrelated codes. CB has F748, which it shares with MORRONE
        ' DEL SANNIO two rows down. CE has C211, which no other row in this block uses. A lookup
        ' by the name alone gets two codes, and the province decides which one the caller
        ' receives.
        DF_CodiceFiscale_Funzioni.ElencoComuni(7724).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(7725).Comune = "MORRONE DEL SANNIO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7725).Provincia = "CB"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7725).Codice = "F748"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7725).CAP = "86040"

        DF_CodiceFiscale_Funzioni.ElencoComuni(7726).Comune = "MORROVALLE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7726).Provincia = "MC"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7726).Codice = "F749"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7726).CAP = "62010"

        DF_CodiceFiscale_Funzioni.ElencoComuni(7727).Comune = "MORSANO AL TAGLIAMENTO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7727).Provincia = "PN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7727).Codice = "F750"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7727).CAP = "33075"

        DF_CodiceFiscale_Funzioni.ElencoComuni(7728).Comune = "MORSASCO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7728).Provincia = "AL"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7728).Codice = "F751"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7728).CAP = "15010"

        DF_CodiceFiscale_Funzioni.ElencoComuni(7729).Comune = "MORSENCHIO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7729).Provincia = "MI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7729).Codice = "F752"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7729).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(7730).Comune = "MORTANO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7730).Provincia = "FC"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7730).Codice = "F753"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7730).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(7731).Comune = "MORTARA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7731).Provincia = "PV"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7731).Codice = "F754"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7731).CAP = "27036"

        DF_CodiceFiscale_Funzioni.ElencoComuni(7732).Comune = "MORTASO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7732).Provincia = "TN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7732).Codice = "F755"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7732).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(7733).Comune = "MORTEGLIANO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7733).Provincia = "UD"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7733).Codice = "F756"
        ' MORTEGLIANO is the last row before the first name with the " * " two-form layout. Both
        ' its neighbours, 7732 and 7734, are single-code rows, so nothing nearby is tied to it by
        ' code.
        DF_CodiceFiscale_Funzioni.ElencoComuni(7733).CAP = "33050"

        ' The name holds two forms joined by " * ", here with both forms identical. An exact
        ' comparison against one form alone misses this row. A search has to split on " * " or
        ' test containment. "*" also appears on its own as the Provincia of some country rows, so
        ' the character has two uses in this table.
        DF_CodiceFiscale_Funzioni.ElencoComuni(7734).Comune = "MORTER * MORTER"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7734).Provincia = "BZ"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7734).Codice = "F757"
        ' MORTER comes before MORTERONE because, after the shared "MORTER", the space of " * " has
        ' a lower character code than O. A prefix search for MORTER therefore returns this row and
        ' both MORTERONE rows, which have different codes.
        DF_CodiceFiscale_Funzioni.ElencoComuni(7734).CAP = ""

        ' MORTERONE appears under CO and LC with the same code F758, and only the LC row has a
        ' CAP.
        DF_CodiceFiscale_Funzioni.ElencoComuni(7735).Comune = "MORTERONE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7735).Provincia = "CO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7735).Codice = "F758"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7735).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(7736).Comune = "MORTERONE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7736).Provincia = "LC"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7736).Codice = "F758"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7736).CAP = "23811"

        DF_CodiceFiscale_Funzioni.ElencoComuni(7737).Comune = "MORTIZZA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7737).Provincia = "PC"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7737).Codice = "F759"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7737).CAP = "29010"

        DF_CodiceFiscale_Funzioni.ElencoComuni(7738).Comune = "MORUZZO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7738).Provincia = "UD"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7738).Codice = "F760"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7738).CAP = "33030"

        DF_CodiceFiscale_Funzioni.ElencoComuni(7739).Comune = "MOSCAZZANO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7739).Provincia = "CR"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7739).Codice = "F761"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7739).CAP = "26010"

        DF_CodiceFiscale_Funzioni.ElencoComuni(7740).Comune = "MOSCHIANO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7740).Provincia = "AV"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7740).Codice = "F762"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7740).CAP = "83020"

        DF_CodiceFiscale_Funzioni.ElencoComuni(7741).Comune = "MOSCHIENA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7741).Provincia = "FM"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7741).Codice = "F763"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7741).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(7742).Comune = "MOSCIANO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7742).Provincia = "AN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7742).Codice = "F381"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7742).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(7743).Comune = "MOSCIANO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7743).Provincia = "TE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7743).Codice = "F764"
        ' MOSCIANO has F381 in AN, far from the F7 codes around it, and F764 in TE, which it
        ' shares with MOSCIANO SANT'ANGELO two rows down. Two rows with one name can carry
        ' unrelated codes, so a search by name has to read Codice from the matched row instead of
        ' assuming one code per name.
        DF_CodiceFiscale_Funzioni.ElencoComuni(7743).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(7744).Comune = "MOSCIANO SANT'ANGELO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7744).Provincia = "TE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7744).Codice = "F764"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7744).CAP = "64023"

        DF_CodiceFiscale_Funzioni.ElencoComuni(7745).Comune = "MOSCUFO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7745).Provincia = "PE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7745).Codice = "F765"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7745).CAP = "65010"

        ' MOSO and MOSO IN PASSIRIA share F766 and both have empty CAP, so no row for this code
        ' supplies a postal code. Both names use the " * " two-form layout.
        DF_CodiceFiscale_Funzioni.ElencoComuni(7746).Comune = "MOSO * MOOS"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7746).Provincia = "BZ"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7746).Codice = "F766"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7746).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(7747).Comune = "MOSO IN PASSIRIA * MOOS IN PASSEIER"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7747).Provincia = "BZ"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7747).Codice = "F766"
        ' MOSO and MOSO IN PASSIRIA share F766 and both have empty CAP, so a code search stops at
        ' MOSO whether it takes the first or the last hit, and either way no postal code comes
        ' back.
        DF_CodiceFiscale_Funzioni.ElencoComuni(7747).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(7748).Comune = "MOSSA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7748).Provincia = "GO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7748).Codice = "F767"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7748).CAP = "34070"

        DF_CodiceFiscale_Funzioni.ElencoComuni(7749).Comune = "MOSSANO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7749).Provincia = "VI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7749).Codice = "F768"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7749).CAP = "36024"

        ' MOSSO (BI) has code M304, while MOSSO SANTA MARIA below has F769. A prefix search on
        ' "MOSSO" returns rows with different codes.
        DF_CodiceFiscale_Funzioni.ElencoComuni(7750).Comune = "MOSSO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7750).Provincia = "BI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7750).Codice = "M304"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7750).CAP = ""

        ' MOSSO SANTA MARIA appears under VC and BI with the same code F769, and only the BI row
        ' has a CAP. MOTTALCIATA, MULAZZANO and MUZZANO follow the same two-province pattern
        ' below.
        DF_CodiceFiscale_Funzioni.ElencoComuni(7751).Comune = "MOSSO SANTA MARIA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7751).Provincia = "VC"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7751).Codice = "F769"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7751).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(7752).Comune = "MOSSO SANTA MARIA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7752).Provincia = "BI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7752).Codice = "F769"
        ' Where two rows in this block share both name and code and only one has a CAP, the row
        ' without it always comes first. MORCIANO DI ROMAGNA, MORGONGIORI, MORTERONE, MOSSO SANTA
        ' MARIA, MOTTALCIATA, MULAZZANO and MUZZANO all follow this. A first-match search on name
        ' and code gets the empty CAP in each of these cases, and only continuing the scan reaches
        ' the postal code.
        DF_CodiceFiscale_Funzioni.ElencoComuni(7752).CAP = "13822"

        ' MOTTA shares F770 with MOTTA DI LIVENZA at 7758, five rows further on. Other MOTTA names
        ' sit between them, so the alias and its full name are not neighbours.
        DF_CodiceFiscale_Funzioni.ElencoComuni(7753).Comune = "MOTTA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7753).Provincia = "TV"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7753).Codice = "F770"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7753).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(7754).Comune = "MOTTA BALUFFI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7754).Provincia = "CR"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7754).Codice = "F771"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7754).CAP = "26045"

        DF_CodiceFiscale_Funzioni.ElencoComuni(7755).Comune = "MOTTA CAMASTRA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7755).Provincia = "ME"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7755).Codice = "F772"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7755).CAP = "98030"

        DF_CodiceFiscale_Funzioni.ElencoComuni(7756).Comune = "MOTTA D'AFFERMO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7756).Provincia = "ME"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7756).Codice = "F773"
        ' MOTTA D'AFFERMO sorts before MOTTA DE' CONTI because, after the common "MOTTA D", the
        ' apostrophe has a lower character code than E. The two apostrophes sit at different
        ' places in the two names, so a search typed with the apostrophe moved or removed matches
        ' neither row exactly.
        DF_CodiceFiscale_Funzioni.ElencoComuni(7756).CAP = "98070"

        DF_CodiceFiscale_Funzioni.ElencoComuni(7757).Comune = "MOTTA DE' CONTI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7757).Provincia = "VC"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7757).Codice = "F774"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7757).CAP = "13010"

        DF_CodiceFiscale_Funzioni.ElencoComuni(7758).Comune = "MOTTA DI LIVENZA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7758).Provincia = "TV"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7758).Codice = "F770"
        ' Between MOTTA at 7753 and this row, the rows carry F771 to F774, each used once. F770
        ' therefore occurs only at 7753 and 7758 in this block, and a scan by code passes four
        ' unrelated rows between the empty CAP and "31045".
        DF_CodiceFiscale_Funzioni.ElencoComuni(7758).CAP = "31045"

        DF_CodiceFiscale_Funzioni.ElencoComuni(7759).Comune = "MOTTA MONTECORVINO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7759).Provincia = "FG"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7759).Codice = "F777"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7759).CAP = "71030"

        DF_CodiceFiscale_Funzioni.ElencoComuni(7760).Comune = "MOTTA SAN DAMIANO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7760).Provincia = "PV"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7760).Codice = "F778"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7760).CAP = "27010"

        DF_CodiceFiscale_Funzioni.ElencoComuni(7761).Comune = "MOTTA SAN GIOVANNI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7761).Provincia = "RC"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7761).Codice = "F779"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7761).CAP = "89065"

        DF_CodiceFiscale_Funzioni.ElencoComuni(7762).Comune = "MOTTA SANTA LUCIA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7762).Provincia = "CZ"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7762).Codice = "F780"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7762).CAP = "88040"

        DF_CodiceFiscale_Funzioni.ElencoComuni(7763).Comune = "MOTTA SANT'ANASTASIA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7763).Provincia = "CT"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7763).Codice = "F781"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7763).CAP = "95040"

        DF_CodiceFiscale_Funzioni.ElencoComuni(7764).Comune = "MOTTA VIGANA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7764).Provincia = "MI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7764).Codice = "F782"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7764).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(7765).Comune = "MOTTA VISCONTI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7765).Provincia = "MI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7765).Codice = "F783"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7765).CAP = "20086"

        ' MOTTAFOLLONE (F775) and MOTTALCIATA (F776) come after MOTTA VISCONTI (F783) in name
        ' order. Codes here do not rise with the index.
        DF_CodiceFiscale_Funzioni.ElencoComuni(7766).Comune = "MOTTAFOLLONE"
        ' MOTTA VISCONTI at 7765 comes before MOTTAFOLLONE because, after the shared "MOTTA", the
        ' space has a lower character code than F. The same rule puts MU before MUCCIA and MURO
        ' LUCANO before MUROS.
        DF_CodiceFiscale_Funzioni.ElencoComuni(7766).Provincia = "CS"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7766).Codice = "F775"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7766).CAP = "87010"

        DF_CodiceFiscale_Funzioni.ElencoComuni(7767).Comune = "MOTTALCIATA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7767).Provincia = "VC"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7767).Codice = "F776"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7767).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(7768).Comune = "MOTTALCIATA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7768).Provincia = "BI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7768).Codice = "F776"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7768).CAP = "13874"

        DF_CodiceFiscale_Funzioni.ElencoComuni(7769).Comune = "MOTTEGGIANA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7769).Provincia = "MN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7769).Codice = "B012"
        ' MOTTEGGIANA has B012. Besides F and Z, eight rows in this block have a code starting
        ' with another letter: B613, D033, E430, C211, M304, B012, A357 and A500. The first letter
        ' of Codice does not mark out any range of indices.
        DF_CodiceFiscale_Funzioni.ElencoComuni(7769).CAP = "46020"

        DF_CodiceFiscale_Funzioni.ElencoComuni(7770).Comune = "MOTTOLA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7770).Provincia = "TA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7770).Codice = "F784"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7770).CAP = "74017"

        ' MOZAMBICO appears twice with code Z333, once with Provincia "P" and once with "*". A
        ' check that every province has two letters rejects both rows. A lookup by name alone
        ' returns both.
        DF_CodiceFiscale_Funzioni.ElencoComuni(7771).Comune = "MOZAMBICO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7771).Provincia = "P"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7771).Codice = "Z333"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7771).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(7772).Comune = "MOZAMBICO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7772).Provincia = "*"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7772).Codice = "Z333"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7772).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(7773).Comune = "MOZZAGROGNA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7773).Provincia = "CH"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7773).Codice = "F785"
        ' MOZZAGROGNA follows the second MOZAMBICO row. The name order moves from the Z333 country
        ' rows back to F785 without a break, so country and municipality rows are mixed by name
        ' and not kept in a separate range.
        DF_CodiceFiscale_Funzioni.ElencoComuni(7773).CAP = "66030"

        DF_CodiceFiscale_Funzioni.ElencoComuni(7774).Comune = "MOZZANICA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7774).Provincia = "BG"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7774).Codice = "F786"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7774).CAP = "24050"

        DF_CodiceFiscale_Funzioni.ElencoComuni(7775).Comune = "MOZZANO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7775).Provincia = "AP"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7775).Codice = "F787"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7775).CAP = "63040"

        DF_CodiceFiscale_Funzioni.ElencoComuni(7776).Comune = "MOZZATE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7776).Provincia = "CO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7776).Codice = "F788"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7776).CAP = "22076"

        DF_CodiceFiscale_Funzioni.ElencoComuni(7777).Comune = "MOZZECANE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7777).Provincia = "VR"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7777).Codice = "F789"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7777).CAP = "37060"

        DF_CodiceFiscale_Funzioni.ElencoComuni(7778).Comune = "MOZZIO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7778).Provincia = "NO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7778).Codice = "F790"
        ' MOZZIO (NO) has an empty CAP and no other row with F790, the same case as MONTRIGIASCO
        ' and MONTRONE. No row in this block supplies its postal code.
        DF_CodiceFiscale_Funzioni.ElencoComuni(7778).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(7779).Comune = "MOZZO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7779).Provincia = "BG"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7779).Codice = "F791"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7779).CAP = "24030"

        ' The name is only two letters. A prefix search for "MU" matches this row and every MU
        ' name after it up to 7830, so search by prefix needs more input before it narrows the
        ' list.
        DF_CodiceFiscale_Funzioni.ElencoComuni(7780).Comune = "MU"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7780).Provincia = "BS"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7780).Codice = "F792"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7780).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(7781).Comune = "MUCCIA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7781).Provincia = "MC"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7781).Codice = "F793"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7781).CAP = "62034"

        DF_CodiceFiscale_Funzioni.ElencoComuni(7782).Comune = "MUCENO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7782).Provincia = "VA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7782).Codice = "F794"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7782).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(7783).Comune = "MUGGIA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7783).Provincia = "TS"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7783).Codice = "F795"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7783).CAP = "34015"

        DF_CodiceFiscale_Funzioni.ElencoComuni(7784).Comune = "MUGGIANO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7784).Provincia = "MI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7784).Codice = "F796"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7784).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(7785).Comune = "MUGGIO'"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7785).Provincia = "MI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7785).Codice = "F797"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7785).CAP = "20053"

        DF_CodiceFiscale_Funzioni.ElencoComuni(7786).Comune = "MUGNANO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7786).Provincia = "AV"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7786).Codice = "F798"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7786).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(7787).Comune = "MUGNANO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7787).Provincia = "NA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7787).Codice = "F799"
        ' MUGNANO has F798 in AV and F799 in NA, and the full names MUGNANO DEL CARDINALE and
        ' MUGNANO DI NAPOLI follow at 7788 and 7789 in the same order. Each short row is exactly
        ' two indices before its partner, and only the partners carry a CAP.
        DF_CodiceFiscale_Funzioni.ElencoComuni(7787).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(7788).Comune = "MUGNANO DEL CARDINALE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7788).Provincia = "AV"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7788).Codice = "F798"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7788).CAP = "83027"

        DF_CodiceFiscale_Funzioni.ElencoComuni(7789).Comune = "MUGNANO DI NAPOLI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7789).Provincia = "NA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7789).Codice = "F799"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7789).CAP = "80018"

        DF_CodiceFiscale_Funzioni.ElencoComuni(7790).Comune = "MULARGIA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7790).Provincia = "CA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7790).Codice = "F800"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7790).CAP = ""

        ' MULAZZANO appears under MI and LO with code F801, and only the LO row has a CAP.
        DF_CodiceFiscale_Funzioni.ElencoComuni(7791).Comune = "MULAZZANO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7791).Provincia = "MI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7791).Codice = "F801"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7791).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(7792).Comune = "MULAZZANO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7792).Provincia = "LO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7792).Codice = "F801"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7792).CAP = "26837"

        DF_CodiceFiscale_Funzioni.ElencoComuni(7793).Comune = "MULAZZO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7793).Provincia = "MS"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7793).Codice = "F802"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7793).CAP = "54026"

        DF_CodiceFiscale_Funzioni.ElencoComuni(7794).Comune = "MULES * MAULS"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7794).Provincia = "BZ"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7794).Codice = "F803"
        ' The separator is " * " with a space on each side. Splitting this name on "*" alone gives
        ' "MULES " and " MAULS", and those extra spaces make an exact comparison with MULES or
        ' MAULS fail unless they are trimmed.
        DF_CodiceFiscale_Funzioni.ElencoComuni(7794).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(7795).Comune = "MULO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7795).Provincia = "MN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7795).Codice = "F804"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7795).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(7796).Comune = "MULTEDO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7796).Provincia = "GE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7796).Codice = "F805"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7796).CAP = "16155"

        DF_CodiceFiscale_Funzioni.ElencoComuni(7797).Comune = "MURA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7797).Provincia = "BS"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7797).Codice = "F806"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7797).CAP = "25070"

        DF_CodiceFiscale_Funzioni.ElencoComuni(7798).Comune = "MURANO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7798).Provincia = "VE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7798).Codice = "F807"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7798).CAP = "30141"

        DF_CodiceFiscale_Funzioni.ElencoComuni(7799).Comune = "MURAVERA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7799).Provincia = "CA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7799).Codice = "F808"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7799).CAP = "09043"

        DF_CodiceFiscale_Funzioni.ElencoComuni(7800).Comune = "MURAZZANO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7800).Provincia = "CN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7800).Codice = "F809"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7800).CAP = "12060"

        DF_CodiceFiscale_Funzioni.ElencoComuni(7801).Comune = "MURE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7801).Provincia = "VI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7801).Codice = "F810"
        ' MURE (VI) has an empty CAP and F810. The next row, MURELLO (CN), has F811 and "12030",
        ' so the shared prefix links neither code nor province.
        DF_CodiceFiscale_Funzioni.ElencoComuni(7801).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(7802).Comune = "MURELLO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7802).Provincia = "CN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7802).Codice = "F811"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7802).CAP = "12030"

        DF_CodiceFiscale_Funzioni.ElencoComuni(7803).Comune = "MURIAGLIO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7803).Provincia = "AO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7803).Codice = "F812"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7803).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(7804).Comune = "MURIALDO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7804).Provincia = "SV"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7804).Codice = "F813"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7804).CAP = "17013"

        DF_CodiceFiscale_Funzioni.ElencoComuni(7805).Comune = "MURISENGO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7805).Provincia = "AL"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7805).Codice = "F814"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7805).CAP = "15020"

        DF_CodiceFiscale_Funzioni.ElencoComuni(7806).Comune = "MURLO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7806).Provincia = "SI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7806).Codice = "F815"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7806).CAP = "53016"

        ' MURO (LE) and MURO (PZ) each share a code with MURO LECCESE (F816) and MURO LUCANO
        ' (F817). As with the other short aliases, only the full names carry a CAP.
        DF_CodiceFiscale_Funzioni.ElencoComuni(7807).Comune = "MURO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7807).Provincia = "LE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7807).Codice = "F816"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7807).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(7808).Comune = "MURO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7808).Provincia = "PZ"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7808).Codice = "F817"
        ' MURO (LE) and MURO (PZ) are followed by MURO LECCESE and MURO LUCANO in the same
        ' province order. As with MUGNANO, each short row is two indices before the full name with
        ' its code.
        DF_CodiceFiscale_Funzioni.ElencoComuni(7808).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(7809).Comune = "MURO LECCESE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7809).Provincia = "LE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7809).Codice = "F816"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7809).CAP = "73036"

        DF_CodiceFiscale_Funzioni.ElencoComuni(7810).Comune = "MURO LUCANO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7810).Provincia = "PZ"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7810).Codice = "F817"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7810).CAP = "85054"

        DF_CodiceFiscale_Funzioni.ElencoComuni(7811).Comune = "MUROS"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7811).Provincia = "SS"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7811).Codice = "F818"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7811).CAP = "07030"

        DF_CodiceFiscale_Funzioni.ElencoComuni(7812).Comune = "MUSADINO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7812).Provincia = "VA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7812).Codice = "F819"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7812).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(7813).Comune = "MUSCOLINE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7813).Provincia = "BS"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7813).Codice = "F820"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7813).CAP = "25080"

        ' The hyphen is part of the stored name, as in NAGO-TORBOLE below. A search that replaces
        ' hyphens with spaces will not match these rows.
        DF_CodiceFiscale_Funzioni.ElencoComuni(7814).Comune = "MUSCOLO-STRASSOLDO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7814).Provincia = "UD"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7814).Codice = "F821"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7814).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(7815).Comune = "MUSEI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7815).Provincia = "CA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7815).Codice = "F822"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7815).CAP = "09010"

        DF_CodiceFiscale_Funzioni.ElencoComuni(7816).Comune = "MUSELLARO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7816).Provincia = "PE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7816).Codice = "F823"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7816).CAP = "65020"

        DF_CodiceFiscale_Funzioni.ElencoComuni(7817).Comune = "MUSIANO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7817).Provincia = "BO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7817).Codice = "F824"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7817).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(7818).Comune = "MUSIGNANO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7818).Provincia = "VA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7818).Codice = "F825"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7818).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(7819).Comune = "MUSILE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7819).Provincia = "VE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7819).Codice = "F826"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7819).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(7820).Comune = "MUSILE DI PIAVE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7820).Provincia = "VE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7820).Codice = "F826"
        ' MUSILE and MUSILE DI PIAVE share F826 on consecutive rows. A first-match search by code
        ' gets the empty CAP at 7819, and only the next row carries "30024".
        DF_CodiceFiscale_Funzioni.ElencoComuni(7820).CAP = "30024"

        DF_CodiceFiscale_Funzioni.ElencoComuni(7821).Comune = "MUSOCCO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7821).Provincia = "MI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7821).Codice = "F827"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7821).CAP = "20151"

        DF_CodiceFiscale_Funzioni.ElencoComuni(7822).Comune = "MUSSO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7822).Provincia = "CO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7822).Codice = "F828"
        ' A prefix search for MUSSO returns MUSSO, MUSSOLENTE, MUSSOLINIA and MUSSOMELI, with
        ' codes F828, F829, A357 and F830. Matching the start of a name can gather rows whose
        ' codes share nothing.
        DF_CodiceFiscale_Funzioni.ElencoComuni(7822).CAP = "22010"

        DF_CodiceFiscale_Funzioni.ElencoComuni(7823).Comune = "MUSSOLENTE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7823).Provincia = "VI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7823).Codice = "F829"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7823).CAP = "36065"

        DF_CodiceFiscale_Funzioni.ElencoComuni(7824).Comune = "MUSSOLINIA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7824).Provincia = "CA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7824).Codice = "A357"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7824).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(7825).Comune = "MUSSOMELI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7825).Provincia = "CL"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7825).Codice = "F830"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7825).CAP = "93014"

        DF_CodiceFiscale_Funzioni.ElencoComuni(7826).Comune = "MUTIGNANO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7826).Provincia = "TE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7826).Codice = "F831"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7826).CAP = "64038"

        DF_CodiceFiscale_Funzioni.ElencoComuni(7827).Comune = "MUZZANA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7827).Provincia = "UD"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7827).Codice = "F832"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7827).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(7828).Comune = "MUZZANA DEL TURGNANO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7828).Provincia = "UD"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7828).Codice = "F832"
        ' MUZZANA and MUZZANA DEL TURGNANO repeat the adjacent pattern with F832. The empty CAP
        ' comes first, and "33055" is on the next row.
        DF_CodiceFiscale_Funzioni.ElencoComuni(7828).CAP = "33055"

        ' MUZZANO appears under VC and BI with code F833, and only the BI row has a CAP.
        DF_CodiceFiscale_Funzioni.ElencoComuni(7829).Comune = "MUZZANO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7829).Provincia = "VC"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7829).Codice = "F833"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7829).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(7830).Comune = "MUZZANO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7830).Provincia = "BI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7830).Codice = "F833"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7830).CAP = "13895"

        DF_CodiceFiscale_Funzioni.ElencoComuni(7831).Comune = "NABRESINA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7831).Provincia = "TS"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7831).Codice = "A500"
        ' NABRESINA is the first name starting with N. The range 7637 to 7837 begins partway
        ' through names starting MON and ends partway through names starting NA, so it follows
        ' fixed indices, not initial letters.
        DF_CodiceFiscale_Funzioni.ElencoComuni(7831).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(7832).Comune = "NACLA SAN MAURIZIO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7832).Provincia = "TS"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7832).Codice = "F834"
        ' NABRESINA and NACLA SAN MAURIZIO are both TS but have unrelated codes, A500 and F834,
        ' and both have empty CAP. The province tells the two rows apart no better than the name
        ' does.
        DF_CodiceFiscale_Funzioni.ElencoComuni(7832).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(7833).Comune = "NAGO-TORBOLE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7833).Provincia = "TN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7833).Codice = "F835"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7833).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(7834).Comune = "NALLES * NALS"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7834).Provincia = "BZ"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7834).Codice = "F836"
        ' Every name in this block that uses the " * " layout (MORTER, MOSO, MOSO IN PASSIRIA,
        ' MULES and NALLES) has Provincia BZ and an empty CAP. None of these rows can supply a
        ' postal code.
        DF_CodiceFiscale_Funzioni.ElencoComuni(7834).CAP = ""

        ' NAMIBIA is stored twice with code Z300. This row has Provincia "*", and the next has
        ' "ZA" and a longer name. Only this row matches an exact search for "NAMIBIA". A lookup by
        ' code returns both.
        DF_CodiceFiscale_Funzioni.ElencoComuni(7835).Comune = "NAMIBIA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7835).Provincia = "*"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7835).Codice = "Z300"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7835).CAP = ""

        ' The "=" joins two names for one entry inside a single Comune string. Only a containment
        ' search for either part finds it.
        DF_CodiceFiscale_Funzioni.ElencoComuni(7836).Comune = "NAMIBIA=AFRICA DEL SUD OVEST"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7836).Provincia = "ZA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7836).Codice = "Z300"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7836).CAP = ""

        ' Index 7837 is the highest slot written here, so it sets the minimum upper bound
        ' ElencoComuni must have before this runs.
        DF_CodiceFiscale_Funzioni.ElencoComuni(7837).Comune = "NANNO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7837).Provincia = "TN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7837).Codice = "F837"
        ' NANNO is the only name starting with N in this block that has a CAP. The six N rows
        ' before it, including both NAMIBIA rows, all have it empty.
        DF_CodiceFiscale_Funzioni.ElencoComuni(7837).CAP = "38010"

    End Sub

End Module
