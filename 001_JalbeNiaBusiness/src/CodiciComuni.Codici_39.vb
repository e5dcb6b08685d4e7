Partial Module CodiciComuni

    ''' <summary>
    ''' Fills slots 7838 through 8038 of DF_CodiceFiscale_Funzioni.ElencoComuni. Each slot is
    ''' written exactly once, in rising order, and gets all four fields: Comune, Provincia, Codice
    ''' and CAP. The array must already reach index 8038 when this runs. If its upper bound falls
    ''' inside this range, every slot before that bound keeps its new values and the first
    ''' out-of-range write throws, so the block is left half filled. Every value is a constant, so a
    ''' second call writes the same values again and leaves the slots as they were. Being Private in
    ''' a Partial Module, it can only be called from code inside CodiciComuni.
    ''' </summary>
    Private Sub Codici_39()

        ' Rows are sorted by Comune in plain character order, with a space or apostrophe sorting
        ' before any letter. That is why "NOCI" comes before "NOCI * NATZ" and "NOCIGLIA",
        ' "NARDO'" comes before "NARDODIPACE", and "NOVA SIRI" comes before "NOVACELLA". Putting a
        ' new name in its sorted place means renumbering every later slot. All names are upper
        ' case with no accented letters, so a case-sensitive comparison against mixed-case input
        ' finds nothing.
        DF_CodiceFiscale_Funzioni.ElencoComuni(7838).Comune = "NANTO"
        ' Every write goes through DF_CodiceFiscale_Funzioni.ElencoComuni, and CodiciComuni
        ' declares none of this data itself, so these rows live only in that array. If the element
        ' type is a Structure, the indexed access is itself a variable, so each field write
        ' changes the stored element in place. If it is a class, any slot still holding Nothing
        ' raises NullReferenceException at its first field write, and the block stops there.
        DF_CodiceFiscale_Funzioni.ElencoComuni(7838).Provincia = "VI"
        ' Codice is a letter followed by three digits, and in this block only the foreign rows use
        ' a "Z" code. The code cannot be worked out from the array position or from neighbouring
        ' rows. NARRO carries E298, NOVA SIRI carries A942 and NOVAFELTRIA carries F137, all among
        ' F9xx codes. NAVE SAN ROCCO (F853) also sits ahead of NAVELLI (F852), because the order
        ' follows the name and not the code.
        DF_CodiceFiscale_Funzioni.ElencoComuni(7838).Codice = "F838"
        ' CAP is a String so that leading zeros survive. Stored as a number, "09070" would become
        ' 9070 and "00060" would become 60. An empty string means no postal code is held for the
        ' row, and every foreign row in this block has an empty CAP. Postal codes are not unique:
        ' 12050 belongs to both NEVIGLIE and NIELLA BELBO, and 16040 to both NE and NEIRONE. A CAP
        ' therefore cannot single out one town.
        DF_CodiceFiscale_Funzioni.ElencoComuni(7838).CAP = "36024"


        DF_CodiceFiscale_Funzioni.ElencoComuni(7839).Comune = "NAPOLI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7839).Provincia = "NA"
        ' The digits of Codice match the slot index only at the start: NANTO at 7838 has F838 and
        ' NAPOLI at 7839 has F839. F840 then fills both 7840 and 7841, so NARCAO at 7842 gets
        ' F841, an offset of 7001 instead of 7000. Repeated codes and foreign rows widen the gap
        ' further, and NURALLAO at 8038 carries F982, an offset of 7056. No fixed offset from the
        ' index gives the code.
        DF_CodiceFiscale_Funzioni.ElencoComuni(7839).Codice = "F839"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7839).CAP = "80100"


        ' NARBOLIA appears twice with the same code, F840: once under CA with no CAP and once
        ' under OR with 09070. Whichever of the two rows a search returns, the cadastral code is
        ' the same; only the province and postal code differ. The same pairing recurs below for
        ' NARDODIPACE (CZ/VV), NEONELI (CA/OR), NETRO (VC/BI), NIBIONNO (CO/LC), NICOTERA (CZ/VV),
        ' NONIO (NO/VB), NORBELLO (CA/OR), NUGHEDU SANTA VITTORIA (CA/OR) and NURACHI (CA/OR).
        DF_CodiceFiscale_Funzioni.ElencoComuni(7840).Comune = "NARBOLIA"
        ' In each of the ten province pairs listed above, the earlier slot has an empty CAP and
        ' the later slot has a postal code. A forward scan that stops at the first name match
        ' therefore returns NARBOLIA with Provincia "CA" and no CAP. To reach 09070, the search
        ' has to match on Provincia "OR" as well as on the name.
        DF_CodiceFiscale_Funzioni.ElencoComuni(7840).Provincia = "CA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7840).Codice = "F840"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7840).CAP = ""


        DF_CodiceFiscale_Funzioni.ElencoComuni(7841).Comune = "NARBOLIA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7841).Provincia = "OR"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7841).Codice = "F840"
        ' NORBELLO (OR) at 7961 and NURACHI (OR) at 8036 carry this same 09070. Within this block
        ' alone, a lookup on that postal code returns three different towns, all under OR.
        DF_CodiceFiscale_Funzioni.ElencoComuni(7841).CAP = "09070"


        DF_CodiceFiscale_Funzioni.ElencoComuni(7842).Comune = "NARCAO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7842).Provincia = "CA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7842).Codice = "F841"
        ' NARCAO has only one row, under CA, and that row has a CAP. An empty CAP therefore goes
        ' with the paired CA rows above, not with Provincia "CA" as such.
        DF_CodiceFiscale_Funzioni.ElencoComuni(7842).CAP = "09010"


        ' The apostrophe sits inside the quoted literal, so Visual Basic keeps it as part of the
        ' name and does not read it as the start of a comment. Names such as NOGARE' and NUGHEDU
        ' SAN NICOLO' only match a search string that includes the apostrophe.
        DF_CodiceFiscale_Funzioni.ElencoComuni(7843).Comune = "NARDO'"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7843).Provincia = "LE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7843).Codice = "F842"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7843).CAP = "73048"


        DF_CodiceFiscale_Funzioni.ElencoComuni(7844).Comune = "NARDODIPACE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7844).Provincia = "CZ"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7844).Codice = "F843"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7844).CAP = ""


        DF_CodiceFiscale_Funzioni.ElencoComuni(7845).Comune = "NARDODIPACE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7845).Provincia = "VV"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7845).Codice = "F843"
        ' NARDODIPACE here and NICOTERA at 7906 both pair a CZ row that has no CAP with a VV row
        ' that has one, 89824 and 89844. A lookup by name with Provincia "CZ" finds the row but
        ' returns an empty postal code. The same name with "VV" returns a value.
        DF_CodiceFiscale_Funzioni.ElencoComuni(7845).CAP = "89824"


        DF_CodiceFiscale_Funzioni.ElencoComuni(7846).Comune = "NARNI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7846).Provincia = "TR"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7846).Codice = "F844"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7846).CAP = "05035"


        DF_CodiceFiscale_Funzioni.ElencoComuni(7847).Comune = "NARO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7847).Provincia = "AG"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7847).Codice = "F845"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7847).CAP = "92028"


        DF_CodiceFiscale_Funzioni.ElencoComuni(7848).Comune = "NARRO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7848).Provincia = "CO"
        ' E298 falls outside the F-series around this row. It is stored exactly as given.
        DF_CodiceFiscale_Funzioni.ElencoComuni(7848).Codice = "E298"
        ' E298 appears in no other slot of this block, so a code lookup for it reaches only slot
        ' 7848. That row also has an empty CAP, so the code leads to a name and province but to no
        ' postal code.
        DF_CodiceFiscale_Funzioni.ElencoComuni(7848).CAP = ""


        DF_CodiceFiscale_Funzioni.ElencoComuni(7849).Comune = "NARZOLE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7849).Provincia = "CN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7849).Codice = "F846"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7849).CAP = "12068"


        DF_CodiceFiscale_Funzioni.ElencoComuni(7850).Comune = "NASINO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7850).Provincia = "SV"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7850).Codice = "F847"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7850).CAP = "17030"


        DF_CodiceFiscale_Funzioni.ElencoComuni(7851).Comune = "NASO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7851).Provincia = "ME"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7851).Codice = "F848"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7851).CAP = "98074"


        ' Comune can hold two names for one place, joined by " * ". An exact comparison against
        ' the whole field fails for either name on its own, so "NATURNO" alone does not equal this
        ' value.
        DF_CodiceFiscale_Funzioni.ElencoComuni(7852).Comune = "NATURNO * NATURNS"
        ' All seven BZ rows in this block use the " * " form, and every " * " name here is a BZ
        ' row: NATURNO, NAZ, NAZ-SCIAVES, NOCI, NOVA LEVANTE, NOVA PONENTE and NOVACELLA. All
        ' seven also have an empty CAP, so none of these places can be found by postal code within
        ' this block.
        DF_CodiceFiscale_Funzioni.ElencoComuni(7852).Provincia = "BZ"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7852).Codice = "F849"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7852).CAP = ""


        ' Foreign states use "*" as Provincia and a code starting with Z. Dependent territories
        ' instead put the governing state's abbreviation in Provincia. Nauru shows both forms:
        ' "NAURU" with "*" and "NAURU (ISOLE)" with "AUS", both with Z713. A code lookup for Z713
        ' therefore finds two rows.
        DF_CodiceFiscale_Funzioni.ElencoComuni(7853).Comune = "NAURU"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7853).Provincia = "*"
        ' Seven rows here use "*": NAURU, NEPAL, NICARAGUA, NIGER, NIGERIA, NORVEGIA and NUOVA
        ' ZELANDA. The other seven Z rows name a state instead. A filter on Provincia = "*"
        ' therefore reaches only half of the 14 foreign rows, while a test on the leading Z of
        ' Codice reaches all of them.
        DF_CodiceFiscale_Funzioni.ElencoComuni(7853).Codice = "Z713"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7853).CAP = ""


        DF_CodiceFiscale_Funzioni.ElencoComuni(7854).Comune = "NAURU (ISOLE)"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7854).Provincia = "AUS"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7854).Codice = "Z713"
        ' "NAURU" is a prefix of "NAURU (ISOLE)", so the shorter string sorts first. An equality
        ' test on "NAURU" matches only slot 7853. A StartsWith test or a Like "NAURU*" pattern
        ' matches both rows, and both return Z713.
        DF_CodiceFiscale_Funzioni.ElencoComuni(7854).CAP = ""


        DF_CodiceFiscale_Funzioni.ElencoComuni(7855).Comune = "NAVA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7855).Provincia = "CO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7855).Codice = "F850"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7855).CAP = ""


        DF_CodiceFiscale_Funzioni.ElencoComuni(7856).Comune = "NAVE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7856).Provincia = "BS"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7856).Codice = "F851"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7856).CAP = "25075"


        DF_CodiceFiscale_Funzioni.ElencoComuni(7857).Comune = "NAVE SAN ROCCO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7857).Provincia = "TN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7857).Codice = "F853"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7857).CAP = "38010"


        DF_CodiceFiscale_Funzioni.ElencoComuni(7858).Comune = "NAVELLI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7858).Provincia = "AQ"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7858).Codice = "F852"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7858).CAP = "67020"


        DF_CodiceFiscale_Funzioni.ElencoComuni(7859).Comune = "NAVONO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7859).Provincia = "BS"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7859).Codice = "F854"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7859).CAP = ""


        DF_CodiceFiscale_Funzioni.ElencoComuni(7860).Comune = "NAZ * NATZ"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7860).Provincia = "BZ"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7860).Codice = "F855"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7860).CAP = ""


        DF_CodiceFiscale_Funzioni.ElencoComuni(7861).Comune = "NAZ-SCIAVES * NATZ-SCHABS"
        ' The hyphen, like the space, has a lower character code than any letter, 45 against 32
        ' for the space. That gives this order: "NAZ * NATZ" (space at the fourth character), then
        ' this row (hyphen at the fourth character), then "NAZZANO" (letter Z). Splitting this
        ' value on " * " yields "NAZ-SCIAVES" and "NATZ-SCHABS", and each part keeps its hyphen.
        DF_CodiceFiscale_Funzioni.ElencoComuni(7861).Provincia = "BZ"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7861).Codice = "F856"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7861).CAP = ""


        DF_CodiceFiscale_Funzioni.ElencoComuni(7862).Comune = "NAZZANO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7862).Provincia = "RM"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7862).Codice = "F857"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7862).CAP = "00060"


        ' Comune lengths in this block run from 2 characters ("NE") to 46 ("NUOVE EBRIDI (ISOLE
        ' CONDOMINIO FRANCO-INGLESE)"). The NORFOLK entry is 43. Any fixed-width display or
        ' storage of the name has to fit that range.
        DF_CodiceFiscale_Funzioni.ElencoComuni(7863).Comune = "NE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7863).Provincia = "GE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7863).Codice = "F858"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7863).CAP = "16040"


        DF_CodiceFiscale_Funzioni.ElencoComuni(7864).Comune = "NEBBIUNO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7864).Provincia = "NO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7864).Codice = "F859"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7864).CAP = "28010"


        DF_CodiceFiscale_Funzioni.ElencoComuni(7865).Comune = "NEGARINE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7865).Provincia = "VR"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7865).Codice = "F860"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7865).CAP = "37020"


        ' Slot 7866 holds the same four values as slot 7865, so a match on either returns F860 and
        ' 37020. The same is true of 7889/7890, 8000/8001, 8013/8014 and 8020/8021. For each of
        ' these pairs, which one a search reaches first makes no difference to the result.
        DF_CodiceFiscale_Funzioni.ElencoComuni(7866).Comune = "NEGARINE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7866).Provincia = "VR"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7866).Codice = "F860"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7866).CAP = "37020"


        DF_CodiceFiscale_Funzioni.ElencoComuni(7867).Comune = "NEGRAR"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7867).Provincia = "VR"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7867).Codice = "F861"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7867).CAP = "37024"


        DF_CodiceFiscale_Funzioni.ElencoComuni(7868).Comune = "NEIRONE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7868).Provincia = "GE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7868).Codice = "F862"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7868).CAP = "16040"


        DF_CodiceFiscale_Funzioni.ElencoComuni(7869).Comune = "NEIVE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7869).Provincia = "CN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7869).Codice = "F863"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7869).CAP = "12052"


        DF_CodiceFiscale_Funzioni.ElencoComuni(7870).Comune = "NEMBRO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7870).Provincia = "BG"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7870).Codice = "F864"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7870).CAP = "24027"


        DF_CodiceFiscale_Funzioni.ElencoComuni(7871).Comune = "NEMI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7871).Provincia = "RM"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7871).Codice = "F865"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7871).CAP = "00040"


        DF_CodiceFiscale_Funzioni.ElencoComuni(7872).Comune = "NEMOLI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7872).Provincia = "PZ"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7872).Codice = "F866"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7872).CAP = "85040"


        DF_CodiceFiscale_Funzioni.ElencoComuni(7873).Comune = "NEONELI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7873).Provincia = "CA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7873).Codice = "F867"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7873).CAP = ""


        DF_CodiceFiscale_Funzioni.ElencoComuni(7874).Comune = "NEONELI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7874).Provincia = "OR"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7874).Codice = "F867"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7874).CAP = "09080"


        DF_CodiceFiscale_Funzioni.ElencoComuni(7875).Comune = "NEPAL"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7875).Provincia = "*"
        ' Z codes do not rise with the slots. NAURU's Z713 at 7853 comes before NEPAL's Z234,
        ' NICARAGUA's Z515 at 7900 and NIGER's Z334 at 7910. The foreign rows are slotted purely
        ' by name among the Italian rows, so their codes give no order to rely on.
        DF_CodiceFiscale_Funzioni.ElencoComuni(7875).Codice = "Z234"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7875).CAP = ""


        DF_CodiceFiscale_Funzioni.ElencoComuni(7876).Comune = "NEPI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7876).Provincia = "VT"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7876).Codice = "F868"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7876).CAP = "01036"


        DF_CodiceFiscale_Funzioni.ElencoComuni(7877).Comune = "NERESINE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7877).Provincia = "PL"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7877).Codice = "F869"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7877).CAP = ""


        DF_CodiceFiscale_Funzioni.ElencoComuni(7878).Comune = "NERETO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7878).Provincia = "TE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7878).Codice = "F870"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7878).CAP = "64015"


        DF_CodiceFiscale_Funzioni.ElencoComuni(7879).Comune = "NEROLA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7879).Provincia = "RM"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7879).Codice = "F871"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7879).CAP = "00017"


        DF_CodiceFiscale_Funzioni.ElencoComuni(7880).Comune = "NERVESA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7880).Provincia = "TV"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7880).Codice = "F872"
        ' NERVESA, with no CAP, and NERVESA DELLA BATTAGLIA, with 31040, share F872 and TV. This
        ' short-name, long-name pattern recurs below for NOCERA, NOGAROLE, NOVARA, NOVENTA and
        ' NOVI. Reading a postal code for such a code and province means skipping the row with the
        ' empty CAP, and for NOVATE under CO even the longer name has none.
        DF_CodiceFiscale_Funzioni.ElencoComuni(7880).CAP = ""


        DF_CodiceFiscale_Funzioni.ElencoComuni(7881).Comune = "NERVESA DELLA BATTAGLIA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7881).Provincia = "TV"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7881).Codice = "F872"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7881).CAP = "31040"


        DF_CodiceFiscale_Funzioni.ElencoComuni(7882).Comune = "NERVI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7882).Provincia = "GE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7882).Codice = "F873"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7882).CAP = "16167"


        DF_CodiceFiscale_Funzioni.ElencoComuni(7883).Comune = "NERVIANO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7883).Provincia = "MI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7883).Codice = "F874"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7883).CAP = "20014"


        DF_CodiceFiscale_Funzioni.ElencoComuni(7884).Comune = "NESE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7884).Provincia = "BG"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7884).Codice = "F875"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7884).CAP = "24022"


        DF_CodiceFiscale_Funzioni.ElencoComuni(7885).Comune = "NESPOLO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7885).Provincia = "RI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7885).Codice = "F876"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7885).CAP = "02020"


        DF_CodiceFiscale_Funzioni.ElencoComuni(7886).Comune = "NESSO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7886).Provincia = "CO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7886).Codice = "F877"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7886).CAP = "22020"


        DF_CodiceFiscale_Funzioni.ElencoComuni(7887).Comune = "NETRO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7887).Provincia = "VC"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7887).Codice = "F878"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7887).CAP = ""


        DF_CodiceFiscale_Funzioni.ElencoComuni(7888).Comune = "NETRO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7888).Provincia = "BI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7888).Codice = "F878"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7888).CAP = "13896"


        DF_CodiceFiscale_Funzioni.ElencoComuni(7889).Comune = "NETTUNIA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7889).Provincia = "RM"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7889).Codice = "F879"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7889).CAP = ""


        DF_CodiceFiscale_Funzioni.ElencoComuni(7890).Comune = "NETTUNIA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7890).Provincia = "RM"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7890).Codice = "F879"
        ' Both NETTUNIA slots have an empty CAP. Unlike the NEGARINE and NUCHIS duplicates,
        ' neither copy yields a postal code, so a name lookup here returns F879 and RM but nothing
        ' for CAP.
        DF_CodiceFiscale_Funzioni.ElencoComuni(7890).CAP = ""


        DF_CodiceFiscale_Funzioni.ElencoComuni(7891).Comune = "NETTUNO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7891).Provincia = "RM"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7891).Codice = "F880"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7891).CAP = "00048"


        DF_CodiceFiscale_Funzioni.ElencoComuni(7892).Comune = "NEVIANO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7892).Provincia = "LE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7892).Codice = "F881"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7892).CAP = "73040"


        DF_CodiceFiscale_Funzioni.ElencoComuni(7893).Comune = "NEVIANO DEGLI ARDUINI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7893).Provincia = "PR"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7893).Codice = "F882"
        ' NEVIANO (LE, F881, 73040) and NEVIANO DEGLI ARDUINI (PR, F882, 43024) share a prefix but
        ' not a code, a province or a postal code. A prefix match on "NEVIANO" returns two
        ' unrelated rows. A shared leading word does not mean a shared code.
        DF_CodiceFiscale_Funzioni.ElencoComuni(7893).CAP = "43024"


        DF_CodiceFiscale_Funzioni.ElencoComuni(7894).Comune = "NEVIGLIE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7894).Provincia = "CN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7894).Codice = "F883"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7894).CAP = "12050"


        DF_CodiceFiscale_Funzioni.ElencoComuni(7895).Comune = "NIARDO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7895).Provincia = "BS"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7895).Codice = "F884"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7895).CAP = "25050"


        DF_CodiceFiscale_Funzioni.ElencoComuni(7896).Comune = "NIBBIANO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7896).Provincia = "PC"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7896).Codice = "F885"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7896).CAP = "29010"


        DF_CodiceFiscale_Funzioni.ElencoComuni(7897).Comune = "NIBBIOLA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7897).Provincia = "NO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7897).Codice = "F886"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7897).CAP = "28070"


        DF_CodiceFiscale_Funzioni.ElencoComuni(7898).Comune = "NIBIONNO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7898).Provincia = "CO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7898).Codice = "F887"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7898).CAP = ""


        DF_CodiceFiscale_Funzioni.ElencoComuni(7899).Comune = "NIBIONNO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7899).Provincia = "LC"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7899).Codice = "F887"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7899).CAP = "23895"


        DF_CodiceFiscale_Funzioni.ElencoComuni(7900).Comune = "NICARAGUA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7900).Provincia = "*"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7900).Codice = "Z515"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7900).CAP = ""


        DF_CodiceFiscale_Funzioni.ElencoComuni(7901).Comune = "NICASTRO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7901).Provincia = "CZ"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7901).Codice = "F888"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7901).CAP = ""


        DF_CodiceFiscale_Funzioni.ElencoComuni(7902).Comune = "NICHELINO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7902).Provincia = "TO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7902).Codice = "F889"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7902).CAP = "10042"


        DF_CodiceFiscale_Funzioni.ElencoComuni(7903).Comune = "NICOLOSI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7903).Provincia = "CT"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7903).Codice = "F890"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7903).CAP = "95030"


        DF_CodiceFiscale_Funzioni.ElencoComuni(7904).Comune = "NICORVO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7904).Provincia = "PV"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7904).Codice = "F891"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7904).CAP = "27020"


        DF_CodiceFiscale_Funzioni.ElencoComuni(7905).Comune = "NICOSIA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7905).Provincia = "EN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7905).Codice = "F892"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7905).CAP = "94014"


        DF_CodiceFiscale_Funzioni.ElencoComuni(7906).Comune = "NICOTERA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7906).Provincia = "CZ"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7906).Codice = "F893"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7906).CAP = ""


        DF_CodiceFiscale_Funzioni.ElencoComuni(7907).Comune = "NICOTERA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7907).Provincia = "VV"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7907).Codice = "F893"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7907).CAP = "89844"


        DF_CodiceFiscale_Funzioni.ElencoComuni(7908).Comune = "NIELLA BELBO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7908).Provincia = "CN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7908).Codice = "F894"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7908).CAP = "12050"


        DF_CodiceFiscale_Funzioni.ElencoComuni(7909).Comune = "NIELLA TANARO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7909).Provincia = "CN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7909).Codice = "F895"
        ' 12060 appears again at NOVELLO (slot 7999), while NIELLA BELBO, one slot earlier, has
        ' 12050. Neighbouring names with a common first word do not imply a common CAP, and
        ' identical CAPs can sit far apart in the array.
        DF_CodiceFiscale_Funzioni.ElencoComuni(7909).CAP = "12060"


        DF_CodiceFiscale_Funzioni.ElencoComuni(7910).Comune = "NIGER"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7910).Provincia = "*"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7910).Codice = "Z334"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7910).CAP = ""


        DF_CodiceFiscale_Funzioni.ElencoComuni(7911).Comune = "NIGERIA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7911).Provincia = "*"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7911).Codice = "Z335"
        ' NIGER sorts before NIGERIA because it is a prefix of it. An equality test on "NIGER"
        ' finds only slot 7910 (Z334), but a Like "NIGER*" pattern or a StartsWith test also finds
        ' NIGERIA at 7911 (Z335).
        DF_CodiceFiscale_Funzioni.ElencoComuni(7911).CAP = ""


        DF_CodiceFiscale_Funzioni.ElencoComuni(7912).Comune = "NIGOLINE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7912).Provincia = "BS"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7912).Codice = "F896"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7912).CAP = "25040"


        DF_CodiceFiscale_Funzioni.ElencoComuni(7913).Comune = "NIGOLINE-BONOMELLI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7913).Provincia = "BS"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7913).Codice = "F896"
        ' The CAP pattern reverses here. The short name NIGOLINE carries 25040, while the
        ' hyphenated NIGOLINE-BONOMELLI, with the same F896 and BS, has no CAP. Which row of a
        ' shared code holds the postal code cannot be inferred from the length of the name.
        DF_CodiceFiscale_Funzioni.ElencoComuni(7913).CAP = ""


        DF_CodiceFiscale_Funzioni.ElencoComuni(7914).Comune = "NIGUARDA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7914).Provincia = "MI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7914).Codice = "F897"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7914).CAP = "20162"


        DF_CodiceFiscale_Funzioni.ElencoComuni(7915).Comune = "NIMIS"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7915).Provincia = "UD"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7915).Codice = "F898"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7915).CAP = "33045"


        DF_CodiceFiscale_Funzioni.ElencoComuni(7916).Comune = "NISCEMI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7916).Provincia = "CL"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7916).Codice = "F899"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7916).CAP = "93015"


        DF_CodiceFiscale_Funzioni.ElencoComuni(7917).Comune = "NISSORIA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7917).Provincia = "EN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7917).Codice = "F900"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7917).CAP = "94010"


        ' "=" joins alternative names inside a single Comune value, as in "NIUE=SAVAGE (ISOLE)"
        ' and "NORMANNE (ISOLE)=ISOLE DEL CANALE". A comparison against the whole string with only
        ' one of the names does not match.
        DF_CodiceFiscale_Funzioni.ElencoComuni(7918).Comune = "NIUE=SAVAGE (ISOLE)"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7918).Provincia = "NZ"
        ' "NZ" has two letters, the same shape as an Italian Provincia, and "GB" at slot 7967 does
        ' too. A length test on Provincia therefore cannot mark these rows as foreign. Within this
        ' block, the leading Z of Codice, here Z714, is what sets them apart.
        DF_CodiceFiscale_Funzioni.ElencoComuni(7918).Codice = "Z714"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7918).CAP = ""


        DF_CodiceFiscale_Funzioni.ElencoComuni(7919).Comune = "NIZZA DI SICILIA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7919).Provincia = "ME"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7919).Codice = "F901"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7919).CAP = "98026"


        DF_CodiceFiscale_Funzioni.ElencoComuni(7920).Comune = "NIZZA MONFERRATO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7920).Provincia = "AT"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7920).Codice = "F902"
        ' "NIZZA DI SICILIA" precedes "NIZZA MONFERRATO" because, after the shared "NIZZA ", D
        ' sorts before M. Both precede "NIZZOLINA" because at the fifth character A sorts before
        ' O.
        DF_CodiceFiscale_Funzioni.ElencoComuni(7920).CAP = "14049"


        DF_CodiceFiscale_Funzioni.ElencoComuni(7921).Comune = "NIZZOLINA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7921).Provincia = "VA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7921).Codice = "F903"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7921).CAP = ""


        DF_CodiceFiscale_Funzioni.ElencoComuni(7922).Comune = "NOALE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7922).Provincia = "VE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7922).Codice = "F904"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7922).CAP = "30033"


        DF_CodiceFiscale_Funzioni.ElencoComuni(7923).Comune = "NOARNA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7923).Provincia = "TN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7923).Codice = "F905"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7923).CAP = ""


        DF_CodiceFiscale_Funzioni.ElencoComuni(7924).Comune = "NOASCA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7924).Provincia = "TO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7924).Codice = "F906"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7924).CAP = "10080"


        DF_CodiceFiscale_Funzioni.ElencoComuni(7925).Comune = "NOCARA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7925).Provincia = "CS"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7925).Codice = "F907"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7925).CAP = "87070"


        DF_CodiceFiscale_Funzioni.ElencoComuni(7926).Comune = "NOCCIANO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7926).Provincia = "PE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7926).Codice = "F908"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7926).CAP = "65010"


        DF_CodiceFiscale_Funzioni.ElencoComuni(7927).Comune = "NOCCO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7927).Provincia = "NO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7927).Codice = "F909"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7927).CAP = ""


        ' The same name can map to different codes, so the name alone does not fix the code; the
        ' province decides. NOCERA gives F910 under CZ and F911 under PG. The same holds for
        ' NOVARA (ME F951, NO F952), NOVATE (CO F954, MI F955, SO F956), NOVENTA (PD F962, VE
        ' F963), NOVI (AL F965, MO F966, SA F967), NOGAROLE (VR F921, VI F922) and NUGHEDU (CA
        ' F974, SS F975).
        DF_CodiceFiscale_Funzioni.ElencoComuni(7928).Comune = "NOCERA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7928).Provincia = "CZ"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7928).Codice = "F910"
        ' Both plain NOCERA rows have an empty CAP. Their postal codes sit on NOCERA TERINESE (CZ,
        ' F910, 88047) and NOCERA UMBRA (PG, F911, 06025), which reuse the same codes. A lookup on
        ' F910 with CZ therefore finds two rows, and only the second has a postal code.
        DF_CodiceFiscale_Funzioni.ElencoComuni(7928).CAP = ""


        DF_CodiceFiscale_Funzioni.ElencoComuni(7929).Comune = "NOCERA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7929).Provincia = "PG"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7929).Codice = "F911"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7929).CAP = ""


        DF_CodiceFiscale_Funzioni.ElencoComuni(7930).Comune = "NOCERA INFERIORE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7930).Provincia = "SA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7930).Codice = "F912"
        ' NOCERA INFERIORE and NOCERA SUPERIORE are separate SA rows with their own codes, F912
        ' and F913, and their own CAPs, 84014 and 84015. Neither shares a code with plain NOCERA,
        ' which exists here only under CZ and PG.
        DF_CodiceFiscale_Funzioni.ElencoComuni(7930).CAP = "84014"


        DF_CodiceFiscale_Funzioni.ElencoComuni(7931).Comune = "NOCERA SUPERIORE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7931).Provincia = "SA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7931).Codice = "F913"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7931).CAP = "84015"


        DF_CodiceFiscale_Funzioni.ElencoComuni(7932).Comune = "NOCERA TERINESE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7932).Provincia = "CZ"
        ' NOCERA TERINESE at 7932 holds F910 right after F913 at 7931, and "NOCI * NATZ" at 7936
        ' holds F855 right after F915. A binary search on Codice over these slots would miss rows.
        ' Comune is the only field kept in order, and ordinal character comparison reproduces that
        ' order.
        DF_CodiceFiscale_Funzioni.ElencoComuni(7932).Codice = "F910"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7932).CAP = "88047"


        DF_CodiceFiscale_Funzioni.ElencoComuni(7933).Comune = "NOCERA UMBRA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7933).Provincia = "PG"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7933).Codice = "F911"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7933).CAP = "06025"


        DF_CodiceFiscale_Funzioni.ElencoComuni(7934).Comune = "NOCETO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7934).Provincia = "PR"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7934).Codice = "F914"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7934).CAP = "43015"


        DF_CodiceFiscale_Funzioni.ElencoComuni(7935).Comune = "NOCI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7935).Provincia = "BA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7935).Codice = "F915"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7935).CAP = "70015"


        ' "NOCI * NATZ" reuses F855 from "NAZ * NATZ" at slot 7860, so one code can belong to
        ' several names. Other shared codes: F934 (NORBELLO, NORGHIDDO), F917 (NOEPOLI, NOIA),
        ' F923 (NOICATTARO, NOJA), F944 (NOVA, NOVA MILANESE) and F872 (NERVESA, NERVESA DELLA
        ' BATTAGLIA). F965 is shared by three names: NOVI, NOVI LIGURE and NOVI PIEMONTE. Reading
        ' a name back from a code can therefore hit several rows, and which one comes first
        ' depends only on the order of the search.
        DF_CodiceFiscale_Funzioni.ElencoComuni(7936).Comune = "NOCI * NATZ"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7936).Provincia = "BZ"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7936).Codice = "F855"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7936).CAP = ""


        DF_CodiceFiscale_Funzioni.ElencoComuni(7937).Comune = "NOCIGLIA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7937).Provincia = "LE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7937).Codice = "F916"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7937).CAP = "73020"


        DF_CodiceFiscale_Funzioni.ElencoComuni(7938).Comune = "NOEPOLI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7938).Provincia = "PZ"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7938).Codice = "F917"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7938).CAP = "85035"


        DF_CodiceFiscale_Funzioni.ElencoComuni(7939).Comune = "NOGARA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7939).Provincia = "VR"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7939).Codice = "F918"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7939).CAP = "37054"


        DF_CodiceFiscale_Funzioni.ElencoComuni(7940).Comune = "NOGARE'"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7940).Provincia = "TN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7940).Codice = "F919"
        ' "NOGARE'" sorts before "NOGAREDO" because the apostrophe at the seventh character has a
        ' lower code than D. This TN row has no CAP, while NOGAREDO, also TN, has 38060, so a
        ' near-identical spelling leads to a different row.
        DF_CodiceFiscale_Funzioni.ElencoComuni(7940).CAP = ""


        DF_CodiceFiscale_Funzioni.ElencoComuni(7941).Comune = "NOGAREDO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7941).Provincia = "TN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7941).Codice = "F920"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7941).CAP = "38060"


        DF_CodiceFiscale_Funzioni.ElencoComuni(7942).Comune = "NOGAROLE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7942).Provincia = "VR"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7942).Codice = "F921"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7942).CAP = ""


        DF_CodiceFiscale_Funzioni.ElencoComuni(7943).Comune = "NOGAROLE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7943).Provincia = "VI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7943).Codice = "F922"
        ' Rows that share a name are not always ordered by Provincia. NOGAROLE lists VR at 7942
        ' before VI at 7943, and NETRO lists VC before BI, while NONIO and NOVI follow
        ' alphabetical province order. A search that assumes a secondary sort on Provincia would
        ' skip rows.
        DF_CodiceFiscale_Funzioni.ElencoComuni(7943).CAP = ""


        DF_CodiceFiscale_Funzioni.ElencoComuni(7944).Comune = "NOGAROLE ROCCA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7944).Provincia = "VR"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7944).Codice = "F921"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7944).CAP = "37060"


        DF_CodiceFiscale_Funzioni.ElencoComuni(7945).Comune = "NOGAROLE VICENTINO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7945).Provincia = "VI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7945).Codice = "F922"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7945).CAP = "36070"


        DF_CodiceFiscale_Funzioni.ElencoComuni(7946).Comune = "NOIA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7946).Provincia = "PZ"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7946).Codice = "F917"
        ' NOIA shares F917 and PZ with NOEPOLI, but the two sit eight slots apart, at 7946 and
        ' 7938, with other codes between them. Rows that carry one code need not be adjacent. Only
        ' NOEPOLI has a CAP, 85035.
        DF_CodiceFiscale_Funzioni.ElencoComuni(7946).CAP = ""


        DF_CodiceFiscale_Funzioni.ElencoComuni(7947).Comune = "NOICATTARO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7947).Provincia = "BA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7947).Codice = "F923"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7947).CAP = "70016"


        DF_CodiceFiscale_Funzioni.ElencoComuni(7948).Comune = "NOJA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7948).Provincia = "BA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7948).Codice = "F923"
        ' NOJA sorts after NOICATTARO because J follows I. The two rows share F923 and BA, and
        ' only NOICATTARO has a CAP, 70016. A first match on F923 in slot order therefore returns
        ' the row that has the postal code.
        DF_CodiceFiscale_Funzioni.ElencoComuni(7948).CAP = ""


        DF_CodiceFiscale_Funzioni.ElencoComuni(7949).Comune = "NOLA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7949).Provincia = "NA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7949).Codice = "F924"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7949).CAP = "80035"


        DF_CodiceFiscale_Funzioni.ElencoComuni(7950).Comune = "NOLE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7950).Provincia = "TO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7950).Codice = "F925"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7950).CAP = "10076"


        DF_CodiceFiscale_Funzioni.ElencoComuni(7951).Comune = "NOLI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7951).Provincia = "SV"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7951).Codice = "F926"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7951).CAP = "17026"


        DF_CodiceFiscale_Funzioni.ElencoComuni(7952).Comune = "NOMAGLIO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7952).Provincia = "TO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7952).Codice = "F927"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7952).CAP = "10010"


        DF_CodiceFiscale_Funzioni.ElencoComuni(7953).Comune = "NOMESINO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7953).Provincia = "TN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7953).Codice = "F928"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7953).CAP = ""


        DF_CodiceFiscale_Funzioni.ElencoComuni(7954).Comune = "NOMI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7954).Provincia = "TN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7954).Codice = "F929"
        ' NOMI and NOGAREDO (slot 7941) both carry 38060 under TN. A lookup on that CAP returns
        ' both, with codes F929 and F920.
        DF_CodiceFiscale_Funzioni.ElencoComuni(7954).CAP = "38060"


        DF_CodiceFiscale_Funzioni.ElencoComuni(7955).Comune = "NONANTOLA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7955).Provincia = "MO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7955).Codice = "F930"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7955).CAP = "41015"


        DF_CodiceFiscale_Funzioni.ElencoComuni(7956).Comune = "NONE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7956).Provincia = "TO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7956).Codice = "F931"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7956).CAP = "10060"


        DF_CodiceFiscale_Funzioni.ElencoComuni(7957).Comune = "NONIO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7957).Provincia = "NO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7957).Codice = "F932"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7957).CAP = ""


        DF_CodiceFiscale_Funzioni.ElencoComuni(7958).Comune = "NONIO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7958).Provincia = "VB"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7958).Codice = "F932"
        ' Under NO, this block also has NEBBIUNO, NIBBIOLA, NOCCO and NOVARA. A filter on
        ' Provincia "NO" returns the CAP-less NONIO row from 7957 and not this VB row, which holds
        ' 28891.
        DF_CodiceFiscale_Funzioni.ElencoComuni(7958).CAP = "28891"


        DF_CodiceFiscale_Funzioni.ElencoComuni(7959).Comune = "NORAGUGUME"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7959).Provincia = "NU"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7959).Codice = "F933"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7959).CAP = "08010"


        DF_CodiceFiscale_Funzioni.ElencoComuni(7960).Comune = "NORBELLO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7960).Provincia = "CA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7960).Codice = "F934"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7960).CAP = ""


        DF_CodiceFiscale_Funzioni.ElencoComuni(7961).Comune = "NORBELLO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7961).Provincia = "OR"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7961).Codice = "F934"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7961).CAP = "09070"


        DF_CodiceFiscale_Funzioni.ElencoComuni(7962).Comune = "NORCIA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7962).Provincia = "PG"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7962).Codice = "F935"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7962).CAP = "06046"


        DF_CodiceFiscale_Funzioni.ElencoComuni(7963).Comune = "NORFOLK (ISOLE E ISOLE DEL MAR DEI CORALLI)"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7963).Provincia = "AUS"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7963).Codice = "Z715"
        ' AUS is the Provincia of three rows here: NAURU (ISOLE), this one and NUOVA GUINEA. A
        ' filter on a three-letter Provincia reaches only foreign rows, never Italian ones, in
        ' this block.
        DF_CodiceFiscale_Funzioni.ElencoComuni(7963).CAP = ""


        DF_CodiceFiscale_Funzioni.ElencoComuni(7964).Comune = "NORGHIDDO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7964).Provincia = "CA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7964).Codice = "F934"
        ' NORGHIDDO shares F934 and CA with the first NORBELLO row, three slots earlier, past
        ' NORCIA and NORFOLK. A lookup on F934 with CA returns two different names, and neither
        ' has a CAP. Only NORBELLO under OR gives 09070.
        DF_CodiceFiscale_Funzioni.ElencoComuni(7964).CAP = ""


        DF_CodiceFiscale_Funzioni.ElencoComuni(7965).Comune = "NORIGLIO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7965).Provincia = "TN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7965).Codice = "F936"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7965).CAP = ""


        DF_CodiceFiscale_Funzioni.ElencoComuni(7966).Comune = "NORMA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7966).Provincia = "LT"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7966).Codice = "F937"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7966).CAP = "04010"


        DF_CodiceFiscale_Funzioni.ElencoComuni(7967).Comune = "NORMANNE (ISOLE)=ISOLE DEL CANALE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7967).Provincia = "GB"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7967).Codice = "Z124"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7967).CAP = ""


        DF_CodiceFiscale_Funzioni.ElencoComuni(7968).Comune = "NORVEGIA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7968).Provincia = "*"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7968).Codice = "Z125"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7968).CAP = ""


        DF_CodiceFiscale_Funzioni.ElencoComuni(7969).Comune = "NOSADELLO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7969).Provincia = "CR"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7969).Codice = "F938"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7969).CAP = ""


        DF_CodiceFiscale_Funzioni.ElencoComuni(7970).Comune = "NOSATE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7970).Provincia = "MI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7970).Codice = "F939"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7970).CAP = "20020"


        DF_CodiceFiscale_Funzioni.ElencoComuni(7971).Comune = "NOSEDO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7971).Provincia = "MI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7971).Codice = "F940"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7971).CAP = ""


        DF_CodiceFiscale_Funzioni.ElencoComuni(7972).Comune = "NOSSA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7972).Provincia = "BG"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7972).Codice = "F941"
        ' NOSADELLO, NOSEDO and NOSSA are single rows whose codes, F938, F940 and F941, appear
        ' nowhere else, and each has an empty CAP. An empty CAP is therefore not limited to
        ' duplicated names or paired provinces.
        DF_CodiceFiscale_Funzioni.ElencoComuni(7972).CAP = ""


        DF_CodiceFiscale_Funzioni.ElencoComuni(7973).Comune = "NOTARESCO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7973).Provincia = "TE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7973).Codice = "F942"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7973).CAP = "64024"


        DF_CodiceFiscale_Funzioni.ElencoComuni(7974).Comune = "NOTO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7974).Provincia = "SR"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7974).Codice = "F943"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7974).CAP = "96017"


        DF_CodiceFiscale_Funzioni.ElencoComuni(7975).Comune = "NOVA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7975).Provincia = "MI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7975).Codice = "F944"
        ' NOVA and NOVA MILANESE share F944 and MI, yet NOVA LEVANTE * WELSCHNOFEN (F949, BZ) sits
        ' between them at 7976, because after the common "NOVA " L sorts before M. Rows with one
        ' code and province need not be neighbours, even when their names begin alike.
        DF_CodiceFiscale_Funzioni.ElencoComuni(7975).CAP = ""


        DF_CodiceFiscale_Funzioni.ElencoComuni(7976).Comune = "NOVA LEVANTE * WELSCHNOFEN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7976).Provincia = "BZ"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7976).Codice = "F949"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7976).CAP = ""


        DF_CodiceFiscale_Funzioni.ElencoComuni(7977).Comune = "NOVA MILANESE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7977).Provincia = "MI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7977).Codice = "F944"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7977).CAP = "20054"


        DF_CodiceFiscale_Funzioni.ElencoComuni(7978).Comune = "NOVA PONENTE * DEUTSCHNOFEN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7978).Provincia = "BZ"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7978).Codice = "F950"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7978).CAP = ""


        DF_CodiceFiscale_Funzioni.ElencoComuni(7979).Comune = "NOVA SIRI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7979).Provincia = "MT"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7979).Codice = "A942"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7979).CAP = "75020"


        DF_CodiceFiscale_Funzioni.ElencoComuni(7980).Comune = "NOVACELLA * NEUSTIFT"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7980).Provincia = "BZ"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7980).Codice = "F945"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7980).CAP = ""


        DF_CodiceFiscale_Funzioni.ElencoComuni(7981).Comune = "NOVAFELTRIA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7981).Provincia = "PU"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7981).Codice = "F137"
        ' NOVAFELTRIA and NOVILARA at 8016 are the only PU rows in this block, and both have an
        ' empty CAP. A postal code lookup never reaches a PU row here.
        DF_CodiceFiscale_Funzioni.ElencoComuni(7981).CAP = ""


        DF_CodiceFiscale_Funzioni.ElencoComuni(7982).Comune = "NOVALE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7982).Provincia = "VI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7982).Codice = "F946"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7982).CAP = "36078"


        DF_CodiceFiscale_Funzioni.ElencoComuni(7983).Comune = "NOVALEDO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7983).Provincia = "TN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7983).Codice = "F947"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7983).CAP = "38050"


        DF_CodiceFiscale_Funzioni.ElencoComuni(7984).Comune = "NOVALESA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7984).Provincia = "TO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7984).Codice = "F948"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7984).CAP = "10050"


        DF_CodiceFiscale_Funzioni.ElencoComuni(7985).Comune = "NOVARA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7985).Provincia = "ME"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7985).Codice = "F951"
        ' NOVARA differs from NOCERA in one respect. Its NO row carries 28100 directly, while the
        ' ME row is empty and its CAP, 98058, sits on NOVARA DI SICILIA, which reuses F951. The
        ' two plain NOVARA rows have different codes, so the name alone gives two answers.
        DF_CodiceFiscale_Funzioni.ElencoComuni(7985).CAP = ""


        DF_CodiceFiscale_Funzioni.ElencoComuni(7986).Comune = "NOVARA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7986).Provincia = "NO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7986).Codice = "F952"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7986).CAP = "28100"


        DF_CodiceFiscale_Funzioni.ElencoComuni(7987).Comune = "NOVARA DI SICILIA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7987).Provincia = "ME"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7987).Codice = "F951"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7987).CAP = "98058"


        DF_CodiceFiscale_Funzioni.ElencoComuni(7988).Comune = "NOVAREGLIA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7988).Provincia = "AO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7988).Codice = "F953"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7988).CAP = ""


        DF_CodiceFiscale_Funzioni.ElencoComuni(7989).Comune = "NOVATE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7989).Provincia = "CO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7989).Codice = "F954"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7989).CAP = ""


        DF_CodiceFiscale_Funzioni.ElencoComuni(7990).Comune = "NOVATE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7990).Provincia = "MI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7990).Codice = "F955"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7990).CAP = ""


        DF_CodiceFiscale_Funzioni.ElencoComuni(7991).Comune = "NOVATE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7991).Provincia = "SO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7991).Codice = "F956"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7991).CAP = ""


        DF_CodiceFiscale_Funzioni.ElencoComuni(7992).Comune = "NOVATE BRIANZA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7992).Provincia = "CO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7992).Codice = "F954"
        ' NOVATE has three plain rows, under CO, MI and SO, with three codes. F955 and F956
        ' reappear with a CAP on NOVATE MILANESE and NOVATE MEZZOLA. F954 reappears here under CO
        ' with an empty CAP again, so no row with F954 in this block has a postal code.
        DF_CodiceFiscale_Funzioni.ElencoComuni(7992).CAP = ""


        DF_CodiceFiscale_Funzioni.ElencoComuni(7993).Comune = "NOVATE MEZZOLA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7993).Provincia = "SO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7993).Codice = "F956"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7993).CAP = "23025"


        DF_CodiceFiscale_Funzioni.ElencoComuni(7994).Comune = "NOVATE MILANESE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7994).Provincia = "MI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7994).Codice = "F955"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7994).CAP = "20026"


        DF_CodiceFiscale_Funzioni.ElencoComuni(7995).Comune = "NOVE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7995).Provincia = "VI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7995).Codice = "F957"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7995).CAP = "36055"


        DF_CodiceFiscale_Funzioni.ElencoComuni(7996).Comune = "NOVEDRATE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7996).Provincia = "CO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7996).Codice = "F958"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7996).CAP = "22060"


        DF_CodiceFiscale_Funzioni.ElencoComuni(7997).Comune = "NOVEGRO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7997).Provincia = "MI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7997).Codice = "F959"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7997).CAP = ""


        DF_CodiceFiscale_Funzioni.ElencoComuni(7998).Comune = "NOVELLARA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7998).Provincia = "RE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7998).Codice = "F960"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7998).CAP = "42017"


        DF_CodiceFiscale_Funzioni.ElencoComuni(7999).Comune = "NOVELLO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7999).Provincia = "CN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7999).Codice = "F961"
        DF_CodiceFiscale_Funzioni.ElencoComuni(7999).CAP = "12060"


        DF_CodiceFiscale_Funzioni.ElencoComuni(8000).Comune = "NOVELLO MONCHIERO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(8000).Provincia = "CN"
        ' F339 lies far from the F96x codes around it. Both NOVELLO MONCHIERO slots hold it with
        ' CN and no CAP, while plain NOVELLO at 7999 has F961 and 12060. Here the longer name does
        ' not reuse the short name's code, unlike NOVENTA or NOVI.
        DF_CodiceFiscale_Funzioni.ElencoComuni(8000).Codice = "F339"
        DF_CodiceFiscale_Funzioni.ElencoComuni(8000).CAP = ""


        DF_CodiceFiscale_Funzioni.ElencoComuni(8001).Comune = "NOVELLO MONCHIERO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(8001).Provincia = "CN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(8001).Codice = "F339"
        DF_CodiceFiscale_Funzioni.ElencoComuni(8001).CAP = ""


        DF_CodiceFiscale_Funzioni.ElencoComuni(8002).Comune = "NOVENTA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(8002).Provincia = "PD"
        DF_CodiceFiscale_Funzioni.ElencoComuni(8002).Codice = "F962"
        DF_CodiceFiscale_Funzioni.ElencoComuni(8002).CAP = ""


        DF_CodiceFiscale_Funzioni.ElencoComuni(8003).Comune = "NOVENTA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(8003).Provincia = "VE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(8003).Codice = "F963"
        DF_CodiceFiscale_Funzioni.ElencoComuni(8003).CAP = ""


        DF_CodiceFiscale_Funzioni.ElencoComuni(8004).Comune = "NOVENTA DI PIAVE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(8004).Provincia = "VE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(8004).Codice = "F963"
        DF_CodiceFiscale_Funzioni.ElencoComuni(8004).CAP = "30020"


        DF_CodiceFiscale_Funzioni.ElencoComuni(8005).Comune = "NOVENTA PADOVANA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(8005).Provincia = "PD"
        DF_CodiceFiscale_Funzioni.ElencoComuni(8005).Codice = "F962"
        ' NOVENTA DI PIAVE (VE) precedes NOVENTA PADOVANA (PD) because D sorts before P. The
        ' long-name rows therefore come in the opposite province order to the plain rows, which
        ' are PD at 8002 and VE at 8003. Each long name reuses its province's code, F963 and F962,
        ' and adds the CAP the plain row lacks.
        DF_CodiceFiscale_Funzioni.ElencoComuni(8005).CAP = "35027"


        DF_CodiceFiscale_Funzioni.ElencoComuni(8006).Comune = "NOVENTA VICENTINA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(8006).Provincia = "VI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(8006).Codice = "F964"
        ' NOVENTA VICENTINA has no plain NOVENTA partner under VI, and F964 appears only in this
        ' slot. A lookup by code or by name plus province returns just this row, with 36025.
        DF_CodiceFiscale_Funzioni.ElencoComuni(8006).CAP = "36025"


        DF_CodiceFiscale_Funzioni.ElencoComuni(8007).Comune = "NOVI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(8007).Provincia = "AL"
        DF_CodiceFiscale_Funzioni.ElencoComuni(8007).Codice = "F965"
        ' The three plain NOVI rows come in province order AL, MO, SA, and all have an empty CAP.
        ' Their longer forms follow the word after "NOVI": DI MODENA (MO), LIGURE (AL), PIEMONTE
        ' (AL), VELIA (SA). Each code, F965, F966 and F967, therefore turns up again several slots
        ' further on.
        DF_CodiceFiscale_Funzioni.ElencoComuni(8007).CAP = ""


        DF_CodiceFiscale_Funzioni.ElencoComuni(8008).Comune = "NOVI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(8008).Provincia = "MO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(8008).Codice = "F966"
        DF_CodiceFiscale_Funzioni.ElencoComuni(8008).CAP = ""


        DF_CodiceFiscale_Funzioni.ElencoComuni(8009).Comune = "NOVI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(8009).Provincia = "SA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(8009).Codice = "F967"
        DF_CodiceFiscale_Funzioni.ElencoComuni(8009).CAP = ""


        DF_CodiceFiscale_Funzioni.ElencoComuni(8010).Comune = "NOVI DI MODENA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(8010).Provincia = "MO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(8010).Codice = "F966"
        DF_CodiceFiscale_Funzioni.ElencoComuni(8010).CAP = "41016"


        DF_CodiceFiscale_Funzioni.ElencoComuni(8011).Comune = "NOVI LIGURE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(8011).Provincia = "AL"
        DF_CodiceFiscale_Funzioni.ElencoComuni(8011).Codice = "F965"
        DF_CodiceFiscale_Funzioni.ElencoComuni(8011).CAP = "15067"


        DF_CodiceFiscale_Funzioni.ElencoComuni(8012).Comune = "NOVI PIEMONTE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(8012).Provincia = "AL"
        DF_CodiceFiscale_Funzioni.ElencoComuni(8012).Codice = "F965"
        ' NOVI PIEMONTE repeats F965 and AL with no CAP. Of the three F965 rows, only NOVI LIGURE
        ' gives 15067. A first match on F965 in slot order lands on plain NOVI at 8007 and returns
        ' an empty postal code.
        DF_CodiceFiscale_Funzioni.ElencoComuni(8012).CAP = ""


        DF_CodiceFiscale_Funzioni.ElencoComuni(8013).Comune = "NOVI VELIA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(8013).Provincia = "SA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(8013).Codice = "F967"
        DF_CodiceFiscale_Funzioni.ElencoComuni(8013).CAP = "84060"


        DF_CodiceFiscale_Funzioni.ElencoComuni(8014).Comune = "NOVI VELIA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(8014).Provincia = "SA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(8014).Codice = "F967"
        DF_CodiceFiscale_Funzioni.ElencoComuni(8014).CAP = "84060"


        DF_CodiceFiscale_Funzioni.ElencoComuni(8015).Comune = "NOVIGLIO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(8015).Provincia = "MI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(8015).Codice = "F968"
        DF_CodiceFiscale_Funzioni.ElencoComuni(8015).CAP = "20082"


        DF_CodiceFiscale_Funzioni.ElencoComuni(8016).Comune = "NOVILARA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(8016).Provincia = "PU"
        DF_CodiceFiscale_Funzioni.ElencoComuni(8016).Codice = "F969"
        DF_CodiceFiscale_Funzioni.ElencoComuni(8016).CAP = ""


        DF_CodiceFiscale_Funzioni.ElencoComuni(8017).Comune = "NOVOLI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(8017).Provincia = "LE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(8017).Codice = "F970"
        DF_CodiceFiscale_Funzioni.ElencoComuni(8017).CAP = "73051"


        DF_CodiceFiscale_Funzioni.ElencoComuni(8018).Comune = "NOZZA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(8018).Provincia = "BS"
        DF_CodiceFiscale_Funzioni.ElencoComuni(8018).Codice = "F971"
        DF_CodiceFiscale_Funzioni.ElencoComuni(8018).CAP = "25078"


        DF_CodiceFiscale_Funzioni.ElencoComuni(8019).Comune = "NUCETTO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(8019).Provincia = "CN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(8019).Codice = "F972"
        DF_CodiceFiscale_Funzioni.ElencoComuni(8019).CAP = "12070"


        DF_CodiceFiscale_Funzioni.ElencoComuni(8020).Comune = "NUCHIS"
        DF_CodiceFiscale_Funzioni.ElencoComuni(8020).Provincia = "SS"
        DF_CodiceFiscale_Funzioni.ElencoComuni(8020).Codice = "F973"
        DF_CodiceFiscale_Funzioni.ElencoComuni(8020).CAP = "07020"


        DF_CodiceFiscale_Funzioni.ElencoComuni(8021).Comune = "NUCHIS"
        DF_CodiceFiscale_Funzioni.ElencoComuni(8021).Provincia = "SS"
        DF_CodiceFiscale_Funzioni.ElencoComuni(8021).Codice = "F973"
        DF_CodiceFiscale_Funzioni.ElencoComuni(8021).CAP = "07020"


        DF_CodiceFiscale_Funzioni.ElencoComuni(8022).Comune = "NUGHEDU"
        DF_CodiceFiscale_Funzioni.ElencoComuni(8022).Provincia = "CA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(8022).Codice = "F974"
        DF_CodiceFiscale_Funzioni.ElencoComuni(8022).CAP = ""


        DF_CodiceFiscale_Funzioni.ElencoComuni(8023).Comune = "NUGHEDU"
        DF_CodiceFiscale_Funzioni.ElencoComuni(8023).Provincia = "SS"
        DF_CodiceFiscale_Funzioni.ElencoComuni(8023).Codice = "F975"
        ' NUGHEDU under SS takes F975, which appears again at NUGHEDU SAN NICOLO' with an empty
        ' CAP. Neither SS row with that code carries a postal code.
        DF_CodiceFiscale_Funzioni.ElencoComuni(8023).CAP = ""


        DF_CodiceFiscale_Funzioni.ElencoComuni(8024).Comune = "NUGHEDU SAN NICOLO'"
        ' "NUGHEDU SAN NICOLO'" precedes "NUGHEDU SANTA VITTORIA" because, after the shared
        ' "NUGHEDU SAN", the space sorts below T. Plain "NUGHEDU" comes before both because it is
        ' their prefix.
        DF_CodiceFiscale_Funzioni.ElencoComuni(8024).Provincia = "SS"
        DF_CodiceFiscale_Funzioni.ElencoComuni(8024).Codice = "F975"
        DF_CodiceFiscale_Funzioni.ElencoComuni(8024).CAP = ""


        DF_CodiceFiscale_Funzioni.ElencoComuni(8025).Comune = "NUGHEDU SANTA VITTORIA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(8025).Provincia = "CA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(8025).Codice = "F974"
        DF_CodiceFiscale_Funzioni.ElencoComuni(8025).CAP = ""


        DF_CodiceFiscale_Funzioni.ElencoComuni(8026).Comune = "NUGHEDU SANTA VITTORIA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(8026).Provincia = "OR"
        DF_CodiceFiscale_Funzioni.ElencoComuni(8026).Codice = "F974"
        ' F974 appears under two provinces: CA, for plain NUGHEDU and the first NUGHEDU SANTA
        ' VITTORIA row, and OR, for this row. A lookup on F974 with CA finds two rows and no CAP.
        ' Only the OR row gives 09080, the same CAP as NEONELI under OR.
        DF_CodiceFiscale_Funzioni.ElencoComuni(8026).CAP = "09080"


        DF_CodiceFiscale_Funzioni.ElencoComuni(8027).Comune = "NULE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(8027).Provincia = "SS"
        DF_CodiceFiscale_Funzioni.ElencoComuni(8027).Codice = "F976"
        DF_CodiceFiscale_Funzioni.ElencoComuni(8027).CAP = "07010"


        DF_CodiceFiscale_Funzioni.ElencoComuni(8028).Comune = "NULVI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(8028).Provincia = "SS"
        DF_CodiceFiscale_Funzioni.ElencoComuni(8028).Codice = "F977"
        DF_CodiceFiscale_Funzioni.ElencoComuni(8028).CAP = "07032"


        DF_CodiceFiscale_Funzioni.ElencoComuni(8029).Comune = "NUMANA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(8029).Provincia = "AN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(8029).Codice = "F978"
        DF_CodiceFiscale_Funzioni.ElencoComuni(8029).CAP = "60026"


        DF_CodiceFiscale_Funzioni.ElencoComuni(8030).Comune = "NUORO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(8030).Provincia = "NU"
        DF_CodiceFiscale_Funzioni.ElencoComuni(8030).Codice = "F979"
        DF_CodiceFiscale_Funzioni.ElencoComuni(8030).CAP = "08100"


        DF_CodiceFiscale_Funzioni.ElencoComuni(8031).Comune = "NUOVA CALEDONIA (ISOLE E DIPENDENZE)"
        ' Provincia "F" is a single character, unlike the two-letter Italian provinces.
        DF_CodiceFiscale_Funzioni.ElencoComuni(8031).Provincia = "F"
        DF_CodiceFiscale_Funzioni.ElencoComuni(8031).Codice = "Z716"
        DF_CodiceFiscale_Funzioni.ElencoComuni(8031).CAP = ""


        DF_CodiceFiscale_Funzioni.ElencoComuni(8032).Comune = "NUOVA GUINEA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(8032).Provincia = "AUS"
        DF_CodiceFiscale_Funzioni.ElencoComuni(8032).Codice = "Z718"
        DF_CodiceFiscale_Funzioni.ElencoComuni(8032).CAP = ""


        DF_CodiceFiscale_Funzioni.ElencoComuni(8033).Comune = "NUOVA ZELANDA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(8033).Provincia = "*"
        DF_CodiceFiscale_Funzioni.ElencoComuni(8033).Codice = "Z719"
        DF_CodiceFiscale_Funzioni.ElencoComuni(8033).CAP = ""


        DF_CodiceFiscale_Funzioni.ElencoComuni(8034).Comune = "NUOVE EBRIDI (ISOLE CONDOMINIO FRANCO-INGLESE)"
        ' Provincia is not always two letters. In this block it holds "*", "F", "NZ", "GB", "AUS"
        ' and "GB-F", so its width runs from 1 to 4 characters. Any code that pads, trims or fixes
        ' the width of this field meets all of these.
        DF_CodiceFiscale_Funzioni.ElencoComuni(8034).Provincia = "GB-F"
        ' The last four foreign rows hold Z716, Z718, Z719 and Z717, in the name order NUOVA
        ' CALEDONIA, NUOVA GUINEA, NUOVA ZELANDA, NUOVE EBRIDI. Z717 therefore comes last, after
        ' the higher Z719, because "NUOVE" sorts after every "NUOVA " name.
        DF_CodiceFiscale_Funzioni.ElencoComuni(8034).Codice = "Z717"
        DF_CodiceFiscale_Funzioni.ElencoComuni(8034).CAP = ""


        DF_CodiceFiscale_Funzioni.ElencoComuni(8035).Comune = "NURACHI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(8035).Provincia = "CA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(8035).Codice = "F980"
        DF_CodiceFiscale_Funzioni.ElencoComuni(8035).CAP = ""


        DF_CodiceFiscale_Funzioni.ElencoComuni(8036).Comune = "NURACHI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(8036).Provincia = "OR"
        DF_CodiceFiscale_Funzioni.ElencoComuni(8036).Codice = "F980"
        DF_CodiceFiscale_Funzioni.ElencoComuni(8036).CAP = "09070"


        DF_CodiceFiscale_Funzioni.ElencoComuni(8037).Comune = "NURAGUS"
        DF_CodiceFiscale_Funzioni.ElencoComuni(8037).Provincia = "NU"
        DF_CodiceFiscale_Funzioni.ElencoComuni(8037).Codice = "F981"
        ' NURAGUS and NURALLAO, both NU, share 08030, and they are the last two rows this routine
        ' writes. A CAP lookup on 08030 returns both, with codes F981 and F982.
        DF_CodiceFiscale_Funzioni.ElencoComuni(8037).CAP = "08030"


        DF_CodiceFiscale_Funzioni.ElencoComuni(8038).Comune = "NURALLAO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(8038).Provincia = "NU"
        DF_CodiceFiscale_Funzioni.ElencoComuni(8038).Codice = "F982"
        ' Slot 8038 is the last one written here. No slot from 8039 on is touched by this routine.
        DF_CodiceFiscale_Funzioni.ElencoComuni(8038).CAP = "08030"


    End Sub

End Module
