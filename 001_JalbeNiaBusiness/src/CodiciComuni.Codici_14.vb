' Fills slots 2813 through 3013 of the ElencoComuni table, 201 records in all, with a municipality
' name, a two-letter province, a four-character code and a postal code, each written as a string
' literal. Codici_14 reads no input: every index and every field value is a constant, so what is
' shown here is exactly what those slots hold after the call. The records follow the alphabetical
' order of the name, from CASTELLANETA to CASTIADAS. Because each index is a literal, keeping that
' order when a name is added means renumbering every later index by hand. Neither the name, the
' code nor the postal code is unique within this range, so a match on any single field can return
' several records.
Option Strict Off
Option Explicit On

Partial Module CodiciComuni
	
	''' <summary>
	''' Being Private, this Sub can only be called from inside the CodiciComuni module. It has no
	''' parameters and no return value and acts only by writing into ElencoComuni, so calling it
	''' twice writes the same values again. ElencoComuni must already be allocated with an upper
	''' bound of at least 3013 before the call. Otherwise Visual Basic raises
	''' IndexOutOfRangeException at the first index past the end, and the records already written
	''' stay in place. Only indices 2813 to 3013 are touched; every other slot keeps whatever it
	''' held before.
	''' </summary>
	Private Sub Codici_14()

    ' Each record is written as the same four assignments in a fixed field order: Comune,
    ' Provincia, Codice, CAP. Every Codice in this Sub is one letter followed by three digits.
    ' Every CAP is either five digits or an empty string.
    ElencoComuni(2813).Comune = "CASTELLANETA"
    ElencoComuni(2813).Provincia = "TA"
    ElencoComuni(2813).Codice = "C136"
    ElencoComuni(2813).CAP = "74011"

    ' Indices 2814 and 2815 receive identical values in all four fields. Any scan over these slots
    ' therefore meets two matching records for CASTELLANIA, AL, C137, 15051, and the two cannot be
    ' told apart by content.
    ElencoComuni(2814).Comune = "CASTELLANIA"
    ElencoComuni(2814).Provincia = "AL"
    ElencoComuni(2814).Codice = "C137"
    ElencoComuni(2814).CAP = "15051"

    ElencoComuni(2815).Comune = "CASTELLANIA"
    ElencoComuni(2815).Provincia = "AL"
    ElencoComuni(2815).Codice = "C137"
    ElencoComuni(2815).CAP = "15051"

    ' CAP is set to a zero-length String here, not left unassigned. In Visual Basic, comparing it
    ' with "" or with Nothing using = both give True, while String.IsNullOrEmpty also returns
    ' True. Code that reads CAP therefore does not need a separate null check for these slots.
    ElencoComuni(2816).Comune = "CASTELLANO"
    ElencoComuni(2816).Provincia = "TN"
    ElencoComuni(2816).Codice = "C138"
    ElencoComuni(2816).CAP = ""

    ElencoComuni(2817).Comune = "CASTELLANZA"
    ElencoComuni(2817).Provincia = "VA"
    ElencoComuni(2817).Codice = "C139"
    ElencoComuni(2817).CAP = "21053"

    ElencoComuni(2818).Comune = "CASTELLAR"
    ElencoComuni(2818).Provincia = "CN"
    ElencoComuni(2818).Codice = "C140"
    ElencoComuni(2818).CAP = "12030"

    ElencoComuni(2819).Comune = "CASTELLAR GUIDOBONO"
    ElencoComuni(2819).Provincia = "AL"
    ElencoComuni(2819).Codice = "C142"
    ElencoComuni(2819).CAP = "15050"

    ElencoComuni(2820).Comune = "CASTELLARANO"
    ElencoComuni(2820).Provincia = "RE"
    ElencoComuni(2820).Codice = "C141"
    ElencoComuni(2820).CAP = "42014"

    ' CASTELLARO appears twice, under IM here and under MN at 2822, with different codes. The name
    ' alone does not pick out one record; name plus Provincia does in this case.
    ElencoComuni(2821).Comune = "CASTELLARO"
    ElencoComuni(2821).Provincia = "IM"
    ElencoComuni(2821).Codice = "C143"
    ElencoComuni(2821).CAP = "18011"

    ElencoComuni(2822).Comune = "CASTELLARO"
    ElencoComuni(2822).Provincia = "MN"
    ' The code C076 at 2822 follows C143 at 2821, so codes are not in ascending order across
    ' indices. Only the names are ordered, and a code cannot be located by comparing it against
    ' its neighbours.
    ElencoComuni(2822).Codice = "C076"
    ElencoComuni(2822).CAP = ""

    ElencoComuni(2823).Comune = "CASTELLARO DE' GIORGI"
    ElencoComuni(2823).Provincia = "PV"
    ElencoComuni(2823).Codice = "C144"
    ElencoComuni(2823).CAP = "27030"

    ' CASTELL'ARQUATO sits after CASTELLARO DE' GIORGI. The order therefore skips the apostrophe,
    ' reading the name as CASTELLARQUATO, where Q comes after O. A plain ordinal comparison would
    ' instead put it before CASTELLANETA, because the apostrophe character sorts below A.
    ElencoComuni(2824).Comune = "CASTELL'ARQUATO"
    ElencoComuni(2824).Provincia = "PC"
    ElencoComuni(2824).Codice = "C145"
    ElencoComuni(2824).CAP = "29014"

    ElencoComuni(2825).Comune = "CASTELLAVAZZO"
    ElencoComuni(2825).Provincia = "BL"
    ElencoComuni(2825).Codice = "C146"
    ElencoComuni(2825).CAP = ""

    ElencoComuni(2826).Comune = "CASTELL'AZZARA"
    ElencoComuni(2826).Provincia = "GR"
    ElencoComuni(2826).Codice = "C147"
    ElencoComuni(2826).CAP = "58034"

    ' C148 is used both here for CASTELLAZZO and at 2829 for CASTELLAZZO BORMIDA, both in AL. A
    ' lookup by code returns both records, and only the second carries a postal code.
    ElencoComuni(2827).Comune = "CASTELLAZZO"
    ElencoComuni(2827).Provincia = "AL"
    ElencoComuni(2827).Codice = "C148"
    ElencoComuni(2827).CAP = ""

    ElencoComuni(2828).Comune = "CASTELLAZZO"
    ElencoComuni(2828).Provincia = "NO"
    ElencoComuni(2828).Codice = "C149"
    ElencoComuni(2828).CAP = ""

    ElencoComuni(2829).Comune = "CASTELLAZZO BORMIDA"
    ElencoComuni(2829).Provincia = "AL"
    ElencoComuni(2829).Codice = "C148"
    ElencoComuni(2829).CAP = "15073"

    ElencoComuni(2830).Comune = "CASTELLAZZO DE' BARZI"
    ElencoComuni(2830).Provincia = "MI"
    ElencoComuni(2830).Codice = "C150"
    ElencoComuni(2830).CAP = ""

    ' C149 likewise links CASTELLAZZO (NO) at 2828 with CASTELLAZZO NOVARESE here. Only the longer
    ' name has a CAP, 28060.
    ElencoComuni(2831).Comune = "CASTELLAZZO NOVARESE"
    ElencoComuni(2831).Provincia = "NO"
    ElencoComuni(2831).Codice = "C149"
    ElencoComuni(2831).CAP = "28060"

    ElencoComuni(2832).Comune = "CASTELLENGO"
    ElencoComuni(2832).Provincia = "VC"
    ElencoComuni(2832).Codice = "C151"
    ElencoComuni(2832).CAP = ""

    ElencoComuni(2833).Comune = "CASTELLEONE"
    ElencoComuni(2833).Provincia = "AN"
    ElencoComuni(2833).Codice = "C152"
    ElencoComuni(2833).CAP = ""

    ElencoComuni(2834).Comune = "CASTELLEONE"
    ElencoComuni(2834).Provincia = "CR"
    ElencoComuni(2834).Codice = "C153"
    ElencoComuni(2834).CAP = "26012"

    ElencoComuni(2835).Comune = "CASTELLEONE DI SUASA"
    ElencoComuni(2835).Provincia = "AN"
    ElencoComuni(2835).Codice = "C152"
    ElencoComuni(2835).CAP = "60010"

    ElencoComuni(2836).Comune = "CASTELLERO"
    ElencoComuni(2836).Provincia = "AT"
    ElencoComuni(2836).Codice = "C154"
    ElencoComuni(2836).CAP = "14013"

    ElencoComuni(2837).Comune = "CASTELLETTO"
    ElencoComuni(2837).Provincia = "PV"
    ElencoComuni(2837).Codice = "C164"
    ElencoComuni(2837).CAP = ""

    ElencoComuni(2838).Comune = "CASTELLETTO"
    ElencoComuni(2838).Provincia = "VR"
    ElencoComuni(2838).Codice = "B154"
    ElencoComuni(2838).CAP = ""

    ' CASTELLETTO CERVO is stored under VC here and under BI at 2840, with the same code C155. A
    ' code can therefore map to records in two different provinces.
    ElencoComuni(2839).Comune = "CASTELLETTO CERVO"
    ElencoComuni(2839).Provincia = "VC"
    ElencoComuni(2839).Codice = "C155"
    ElencoComuni(2839).CAP = ""

    ElencoComuni(2840).Comune = "CASTELLETTO CERVO"
    ElencoComuni(2840).Provincia = "BI"
    ElencoComuni(2840).Codice = "C155"
    ElencoComuni(2840).CAP = "13851"

    ElencoComuni(2841).Comune = "CASTELLETTO D'ERRO"
    ElencoComuni(2841).Provincia = "AL"
    ElencoComuni(2841).Codice = "C156"
    ElencoComuni(2841).CAP = "15010"

    ElencoComuni(2842).Comune = "CASTELLETTO DI BRANDUZZO"
    ElencoComuni(2842).Provincia = "PV"
    ElencoComuni(2842).Codice = "C157"
    ElencoComuni(2842).CAP = "27040"

    ' B154 is shared with CASTELLETTO (VR) at 2838, so a code starting with B can sit among names
    ' whose neighbours mostly use C codes.
    ElencoComuni(2843).Comune = "CASTELLETTO DI BRENZONE"
    ElencoComuni(2843).Provincia = "VR"
    ElencoComuni(2843).Codice = "B154"
    ElencoComuni(2843).CAP = "37010"

    ElencoComuni(2844).Comune = "CASTELLETTO D'ORBA"
    ElencoComuni(2844).Provincia = "AL"
    ElencoComuni(2844).Codice = "C158"
    ElencoComuni(2844).CAP = "15060"

    ElencoComuni(2845).Comune = "CASTELLETTO MENDOSIO"
    ElencoComuni(2845).Provincia = "MI"
    ElencoComuni(2845).Codice = "C159"
    ElencoComuni(2845).CAP = ""

    ElencoComuni(2846).Comune = "CASTELLETTO MERLI"
    ElencoComuni(2846).Provincia = "AL"
    ElencoComuni(2846).Codice = "C160"
    ElencoComuni(2846).CAP = "15020"

    ElencoComuni(2847).Comune = "CASTELLETTO MOLINA"
    ElencoComuni(2847).Provincia = "AT"
    ElencoComuni(2847).Codice = "C161"
    ElencoComuni(2847).CAP = "14040"

    ElencoComuni(2848).Comune = "CASTELLETTO MONFERRATO"
    ElencoComuni(2848).Provincia = "AL"
    ElencoComuni(2848).Codice = "C162"
    ElencoComuni(2848).CAP = "15040"

    ElencoComuni(2849).Comune = "CASTELLETTO MONFORTE"
    ElencoComuni(2849).Provincia = "CN"
    ElencoComuni(2849).Codice = "C163"
    ElencoComuni(2849).CAP = ""

    ElencoComuni(2850).Comune = "CASTELLETTO PO"
    ElencoComuni(2850).Provincia = "PV"
    ElencoComuni(2850).Codice = "C164"
    ElencoComuni(2850).CAP = ""

    ElencoComuni(2851).Comune = "CASTELLETTO SCAZZOSO"
    ElencoComuni(2851).Provincia = "AL"
    ElencoComuni(2851).Codice = "C162"
    ElencoComuni(2851).CAP = ""

    ElencoComuni(2852).Comune = "CASTELLETTO SOPRA TICINO"
    ElencoComuni(2852).Provincia = "NO"
    ElencoComuni(2852).Codice = "C166"
    ElencoComuni(2852).CAP = ""

    ElencoComuni(2853).Comune = "CASTELLETTO STURA"
    ElencoComuni(2853).Provincia = "CN"
    ElencoComuni(2853).Codice = "C165"
    ElencoComuni(2853).CAP = "12040"

    ElencoComuni(2854).Comune = "CASTELLETTO UZZONE"
    ElencoComuni(2854).Provincia = "CN"
    ElencoComuni(2854).Codice = "C167"
    ElencoComuni(2854).CAP = "12070"

    ElencoComuni(2855).Comune = "CASTELLETTO VILLA"
    ElencoComuni(2855).Provincia = "VC"
    ElencoComuni(2855).Codice = "C168"
    ElencoComuni(2855).CAP = ""

    ElencoComuni(2856).Comune = "CASTELLI"
    ElencoComuni(2856).Provincia = "TE"
    ElencoComuni(2856).Codice = "C169"
    ElencoComuni(2856).CAP = "64041"

    ElencoComuni(2857).Comune = "CASTELLI CALEPIO"
    ElencoComuni(2857).Provincia = "BG"
    ElencoComuni(2857).Codice = "C079"
    ElencoComuni(2857).CAP = "24060"

    ' Indices 2858, 2859 and 2860 hold three identical records for CASTELLI CUSIANI, NO, C171,
    ' each with an empty CAP. A count of matches by name returns 3 here, not 1.
    ElencoComuni(2858).Comune = "CASTELLI CUSIANI"
    ElencoComuni(2858).Provincia = "NO"
    ElencoComuni(2858).Codice = "C171"
    ElencoComuni(2858).CAP = ""

    ElencoComuni(2859).Comune = "CASTELLI CUSIANI"
    ElencoComuni(2859).Provincia = "NO"
    ElencoComuni(2859).Codice = "C171"
    ElencoComuni(2859).CAP = ""

    ElencoComuni(2860).Comune = "CASTELLI CUSIANI"
    ElencoComuni(2860).Provincia = "NO"
    ElencoComuni(2860).Codice = "C171"
    ElencoComuni(2860).CAP = ""

    ElencoComuni(2861).Comune = "CASTELLINA IN CHIANTI"
    ElencoComuni(2861).Provincia = "SI"
    ElencoComuni(2861).Codice = "C172"
    ElencoComuni(2861).CAP = "53011"

    ElencoComuni(2862).Comune = "CASTELLINA MARITTIMA"
    ElencoComuni(2862).Provincia = "PI"
    ElencoComuni(2862).Codice = "C174"
    ElencoComuni(2862).CAP = "56040"

    ElencoComuni(2863).Comune = "CASTELLINALDO"
    ElencoComuni(2863).Provincia = "CN"
    ElencoComuni(2863).Codice = "C173"
    ElencoComuni(2863).CAP = "12050"

    ElencoComuni(2864).Comune = "CASTELLINO"
    ElencoComuni(2864).Provincia = "CB"
    ElencoComuni(2864).Codice = "C175"
    ElencoComuni(2864).CAP = ""

    ElencoComuni(2865).Comune = "CASTELLINO"
    ElencoComuni(2865).Provincia = "CN"
    ElencoComuni(2865).Codice = "C176"
    ElencoComuni(2865).CAP = ""

    ElencoComuni(2866).Comune = "CASTELLINO DEL BIFERNO"
    ElencoComuni(2866).Provincia = "CB"
    ElencoComuni(2866).Codice = "C175"
    ElencoComuni(2866).CAP = "86020"

    ElencoComuni(2867).Comune = "CASTELLINO TANARO"
    ElencoComuni(2867).Provincia = "CN"
    ElencoComuni(2867).Codice = "C176"
    ElencoComuni(2867).CAP = "12060"

    ElencoComuni(2868).Comune = "CASTELLIRI"
    ElencoComuni(2868).Provincia = "FR"
    ElencoComuni(2868).Codice = "C177"
    ' The postal code is kept as a string, so its leading zero survives. Converting it to a
    ' number, for example with CInt("03030"), gives 3030 and loses the five-digit width.
    ElencoComuni(2868).CAP = "03030"

    ' Six CASTELLO records follow, at 2869 to 2874. The three under CO (C179, C180, C181) share
    ' both name and province, so only Codice separates them. The two under TN likewise differ only
    ' by code.
    ElencoComuni(2869).Comune = "CASTELLO"
    ElencoComuni(2869).Provincia = "CE"
    ElencoComuni(2869).Codice = "C178"
    ElencoComuni(2869).CAP = ""

    ElencoComuni(2870).Comune = "CASTELLO"
    ElencoComuni(2870).Provincia = "CO"
    ElencoComuni(2870).Codice = "C179"
    ElencoComuni(2870).CAP = ""

    ElencoComuni(2871).Comune = "CASTELLO"
    ElencoComuni(2871).Provincia = "CO"
    ElencoComuni(2871).Codice = "C180"
    ElencoComuni(2871).CAP = ""

    ElencoComuni(2872).Comune = "CASTELLO"
    ElencoComuni(2872).Provincia = "CO"
    ElencoComuni(2872).Codice = "C181"
    ElencoComuni(2872).CAP = ""

    ElencoComuni(2873).Comune = "CASTELLO"
    ElencoComuni(2873).Provincia = "TN"
    ElencoComuni(2873).Codice = "C182"
    ElencoComuni(2873).CAP = ""

    ElencoComuni(2874).Comune = "CASTELLO"
    ElencoComuni(2874).Provincia = "TN"
    ElencoComuni(2874).Codice = "C183"
    ElencoComuni(2874).CAP = ""

    ElencoComuni(2875).Comune = "CASTELLO CABIAGLIO"
    ElencoComuni(2875).Provincia = "VA"
    ElencoComuni(2875).Codice = "B312"
    ElencoComuni(2875).CAP = "21030"

    ElencoComuni(2876).Comune = "CASTELLO D'AGOGNA"
    ElencoComuni(2876).Provincia = "PV"
    ElencoComuni(2876).Codice = "C184"
    ElencoComuni(2876).CAP = "27030"

    ' C178 is now used by three CE names: CASTELLO at 2869, CASTELLO D'ALIFE here and CASTELLO DEL
    ' MATESE at 2879. None of the three has a postal code.
    ElencoComuni(2877).Comune = "CASTELLO D'ALIFE"
    ElencoComuni(2877).Provincia = "CE"
    ElencoComuni(2877).Codice = "C178"
    ElencoComuni(2877).CAP = ""

    ElencoComuni(2878).Comune = "CASTELLO D'ARGILE"
    ElencoComuni(2878).Provincia = "BO"
    ElencoComuni(2878).Codice = "C185"
    ElencoComuni(2878).CAP = "40050"

    ElencoComuni(2879).Comune = "CASTELLO DEL MATESE"
    ElencoComuni(2879).Provincia = "CE"
    ElencoComuni(2879).Codice = "C178"
    ElencoComuni(2879).CAP = ""

    ElencoComuni(2880).Comune = "CASTELLO DELL'ACQUA"
    ElencoComuni(2880).Provincia = "SO"
    ElencoComuni(2880).Codice = "C186"
    ElencoComuni(2880).CAP = "23030"

    ElencoComuni(2881).Comune = "CASTELLO DI ANNONE"
    ElencoComuni(2881).Provincia = "AT"
    ElencoComuni(2881).Codice = "A300"
    ElencoComuni(2881).CAP = "14034"

    ElencoComuni(2882).Comune = "CASTELLO DI BRIANZA"
    ElencoComuni(2882).Provincia = "CO"
    ElencoComuni(2882).Codice = "C187"
    ElencoComuni(2882).CAP = ""

    ElencoComuni(2883).Comune = "CASTELLO DI BRIANZA"
    ElencoComuni(2883).Provincia = "LC"
    ElencoComuni(2883).Codice = "C187"
    ElencoComuni(2883).CAP = "23884"

    ElencoComuni(2884).Comune = "CASTELLO DI CAMPAGNANO"
    ElencoComuni(2884).Provincia = "CE"
    ElencoComuni(2884).Codice = "B494"
    ElencoComuni(2884).CAP = ""

    ElencoComuni(2885).Comune = "CASTELLO DI CISTERNA"
    ElencoComuni(2885).Provincia = "NA"
    ElencoComuni(2885).Codice = "C188"
    ElencoComuni(2885).CAP = "80030"

    ElencoComuni(2886).Comune = "CASTELLO DI FIEMME"
    ElencoComuni(2886).Provincia = "TN"
    ElencoComuni(2886).Codice = "C189"
    ElencoComuni(2886).CAP = "38030"

    ElencoComuni(2887).Comune = "CASTELLO DI GODEGO"
    ElencoComuni(2887).Provincia = "TV"
    ElencoComuni(2887).Codice = "C190"
    ElencoComuni(2887).CAP = "31030"

    ' The name holds two forms joined by " * ". An equality test against either form alone fails;
    ' it matches only with a Contains, StartsWith or split on the asterisk.
    ElencoComuni(2888).Comune = "CASTELLO DI PUSTERIA * EHRENBURG"
    ElencoComuni(2888).Provincia = "BZ"
    ElencoComuni(2888).Codice = "C077"
    ElencoComuni(2888).CAP = ""

    ' CAP 40050 is also used by CASTELLO D'ARGILE at 2878, in the same province BO. A postal code
    ' can therefore lead to more than one record, just as a code can.
    ElencoComuni(2889).Comune = "CASTELLO DI SERRAVALLE"
    ElencoComuni(2889).Provincia = "BO"
    ElencoComuni(2889).Codice = "C191"
    ElencoComuni(2889).CAP = "40050"

    ElencoComuni(2890).Comune = "CASTELLO SOPRA LECCO"
    ElencoComuni(2890).Provincia = "CO"
    ElencoComuni(2890).Codice = "C180"
    ElencoComuni(2890).CAP = ""

    ElencoComuni(2891).Comune = "CASTELLO TESINO"
    ElencoComuni(2891).Provincia = "TN"
    ElencoComuni(2891).Codice = "C194"
    ElencoComuni(2891).CAP = "38053"

    ElencoComuni(2892).Comune = "CASTELLO VALSOLDA"
    ElencoComuni(2892).Provincia = "CO"
    ElencoComuni(2892).Codice = "C179"
    ElencoComuni(2892).CAP = ""

    ' C181 links CASTELLO (CO) at 2872, this record in VA, and CASTELVECCANA (VA) at 2985. That
    ' gives three names across two provinces under one code.
    ElencoComuni(2893).Comune = "CASTELLO VALTRAVAGLIA"
    ElencoComuni(2893).Provincia = "VA"
    ElencoComuni(2893).Codice = "C181"
    ElencoComuni(2893).CAP = ""

    ' This hyphenated name follows CASTELLO VALTRAVAGLIA, so in this ordering the space after
    ' CASTELLO sorts before the hyphen.
    ElencoComuni(2894).Comune = "CASTELLO-MOLINA DI FIEMME"
    ElencoComuni(2894).Provincia = "TN"
    ElencoComuni(2894).Codice = "C189"
    ElencoComuni(2894).CAP = ""

    ElencoComuni(2895).Comune = "CASTELLONE AL VOLTURNO"
    ElencoComuni(2895).Provincia = "CB"
    ElencoComuni(2895).Codice = "C192"
    ElencoComuni(2895).CAP = ""

    ElencoComuni(2896).Comune = "CASTELLONORATO"
    ElencoComuni(2896).Provincia = "LT"
    ElencoComuni(2896).Codice = "C193"
    ElencoComuni(2896).CAP = "04020"

    ElencoComuni(2897).Comune = "CASTELLUCCHIO"
    ElencoComuni(2897).Provincia = "MN"
    ElencoComuni(2897).Codice = "C195"
    ElencoComuni(2897).CAP = "46014"

    ElencoComuni(2898).Comune = "CASTELLUCCIA"
    ElencoComuni(2898).Provincia = "SA"
    ElencoComuni(2898).Codice = "C069"
    ElencoComuni(2898).CAP = ""

    ' C177 here matches CASTELLIRI (FR) at 2868 and CASTELLUCCIO DI SORA at 2905. One code can
    ' thus join records that differ in both name and province.
    ElencoComuni(2899).Comune = "CASTELLUCCIO"
    ElencoComuni(2899).Provincia = "CE"
    ElencoComuni(2899).Codice = "C177"
    ElencoComuni(2899).CAP = ""

    ElencoComuni(2900).Comune = "CASTELLUCCIO"
    ElencoComuni(2900).Provincia = "ME"
    ElencoComuni(2900).Codice = "C094"
    ElencoComuni(2900).CAP = ""

    ElencoComuni(2901).Comune = "CASTELLUCCIO"
    ElencoComuni(2901).Provincia = "PZ"
    ElencoComuni(2901).Codice = "C196"
    ElencoComuni(2901).CAP = ""

    ElencoComuni(2902).Comune = "CASTELLUCCIO"
    ElencoComuni(2902).Provincia = "PZ"
    ElencoComuni(2902).Codice = "C196"
    ElencoComuni(2902).CAP = ""

    ElencoComuni(2903).Comune = "CASTELLUCCIO ACQUABORRANO"
    ElencoComuni(2903).Provincia = "CB"
    ElencoComuni(2903).Codice = "C197"
    ElencoComuni(2903).CAP = ""

    ElencoComuni(2904).Comune = "CASTELLUCCIO DEI SAURI"
    ElencoComuni(2904).Provincia = "FG"
    ElencoComuni(2904).Codice = "C198"
    ElencoComuni(2904).CAP = "71025"

    ElencoComuni(2905).Comune = "CASTELLUCCIO DI SORA"
    ElencoComuni(2905).Provincia = "CE"
    ElencoComuni(2905).Codice = "C177"
    ElencoComuni(2905).CAP = ""

    ElencoComuni(2906).Comune = "CASTELLUCCIO IN VERRINO"
    ElencoComuni(2906).Provincia = "CB"
    ElencoComuni(2906).Codice = "C200"
    ElencoComuni(2906).CAP = ""

    ' CASTELLUCCIO INFERIORE and CASTELLUCCIO SUPERIORE share CAP 85040 but have different codes,
    ' C199 and C201.
    ElencoComuni(2907).Comune = "CASTELLUCCIO INFERIORE"
    ElencoComuni(2907).Provincia = "PZ"
    ElencoComuni(2907).Codice = "C199"
    ElencoComuni(2907).CAP = "85040"

    ElencoComuni(2908).Comune = "CASTELLUCCIO SUPERIORE"
    ElencoComuni(2908).Provincia = "PZ"
    ElencoComuni(2908).Codice = "C201"
    ElencoComuni(2908).CAP = "85040"

    ElencoComuni(2909).Comune = "CASTELLUCCIO VALMAGGIORE"
    ElencoComuni(2909).Provincia = "FG"
    ElencoComuni(2909).Codice = "C202"
    ElencoComuni(2909).CAP = "71020"

    ElencoComuni(2910).Comune = "CASTELL'UMBERTO"
    ElencoComuni(2910).Provincia = "ME"
    ElencoComuni(2910).Codice = "C051"
    ElencoComuni(2910).CAP = "98070"

    ElencoComuni(2911).Comune = "CASTELMAGNO"
    ElencoComuni(2911).Provincia = "CN"
    ElencoComuni(2911).Codice = "C205"
    ElencoComuni(2911).CAP = "12020"

    ElencoComuni(2912).Comune = "CASTELMARTE"
    ElencoComuni(2912).Provincia = "CO"
    ElencoComuni(2912).Codice = "C206"
    ElencoComuni(2912).CAP = "22030"

    ElencoComuni(2913).Comune = "CASTELMASSA"
    ElencoComuni(2913).Provincia = "RO"
    ElencoComuni(2913).Codice = "C207"
    ElencoComuni(2913).CAP = "45035"

    ElencoComuni(2914).Comune = "CASTELMAURO"
    ElencoComuni(2914).Provincia = "CB"
    ElencoComuni(2914).Codice = "C197"
    ElencoComuni(2914).CAP = "86031"

    ElencoComuni(2915).Comune = "CASTELMEZZANO"
    ElencoComuni(2915).Provincia = "PZ"
    ElencoComuni(2915).Codice = "C209"
    ElencoComuni(2915).CAP = "85010"

    ElencoComuni(2916).Comune = "CASTELMOLA"
    ElencoComuni(2916).Provincia = "ME"
    ElencoComuni(2916).Codice = "C210"
    ElencoComuni(2916).CAP = "98030"

    ElencoComuni(2917).Comune = "CASTELNOVATE"
    ElencoComuni(2917).Provincia = "MI"
    ElencoComuni(2917).Codice = "C212"
    ElencoComuni(2917).CAP = ""

    ElencoComuni(2918).Comune = "CASTELNOVETTO"
    ElencoComuni(2918).Provincia = "PV"
    ElencoComuni(2918).Codice = "C213"
    ElencoComuni(2918).CAP = "27030"

    ElencoComuni(2919).Comune = "CASTELNOVO"
    ElencoComuni(2919).Provincia = "CN"
    ElencoComuni(2919).Codice = "C214"
    ElencoComuni(2919).CAP = ""

    ElencoComuni(2920).Comune = "CASTELNOVO"
    ElencoComuni(2920).Provincia = "RO"
    ElencoComuni(2920).Codice = "C215"
    ElencoComuni(2920).CAP = ""

    ' CASTELNOVO (TN) uses C216, the same code as CASTELNUOVO (TN) at 2934. Two spellings of a
    ' name can carry one code, so a name-based search that does not account for both spellings
    ' finds only one of them.
    ElencoComuni(2921).Comune = "CASTELNOVO"
    ElencoComuni(2921).Provincia = "TN"
    ElencoComuni(2921).Codice = "C216"
    ElencoComuni(2921).CAP = ""

    ElencoComuni(2922).Comune = "CASTELNOVO"
    ElencoComuni(2922).Provincia = "UD"
    ElencoComuni(2922).Codice = "C217"
    ElencoComuni(2922).CAP = ""

    ElencoComuni(2923).Comune = "CASTELNOVO BARIANO"
    ElencoComuni(2923).Provincia = "RO"
    ElencoComuni(2923).Codice = "C215"
    ElencoComuni(2923).CAP = "45030"

    ElencoComuni(2924).Comune = "CASTELNOVO DEL FRIULI"
    ElencoComuni(2924).Provincia = "PN"
    ElencoComuni(2924).Codice = "C217"
    ElencoComuni(2924).CAP = "33090"

    ElencoComuni(2925).Comune = "CASTELNOVO DI SOTTO"
    ElencoComuni(2925).Provincia = "RE"
    ElencoComuni(2925).Codice = "C218"
    ElencoComuni(2925).CAP = "42024"

    ElencoComuni(2926).Comune = "CASTELNOVO NE' MONTI"
    ElencoComuni(2926).Provincia = "RE"
    ElencoComuni(2926).Codice = "C219"
    ElencoComuni(2926).CAP = "42035"

    ' Nine CASTELNUOVO records follow, at 2927 to 2935, one per province. Each has an empty CAP,
    ' so Provincia is the field that separates them.
    ElencoComuni(2927).Comune = "CASTELNUOVO"
    ElencoComuni(2927).Provincia = "BS"
    ElencoComuni(2927).Codice = "C208"
    ElencoComuni(2927).CAP = ""

    ElencoComuni(2928).Comune = "CASTELNUOVO"
    ElencoComuni(2928).Provincia = "CH"
    ElencoComuni(2928).Codice = "C114"
    ElencoComuni(2928).CAP = ""

    ElencoComuni(2929).Comune = "CASTELNUOVO"
    ElencoComuni(2929).Provincia = "CO"
    ElencoComuni(2929).Codice = "C220"
    ElencoComuni(2929).CAP = ""

    ElencoComuni(2930).Comune = "CASTELNUOVO"
    ElencoComuni(2930).Provincia = "CR"
    ElencoComuni(2930).Codice = "C221"
    ElencoComuni(2930).CAP = ""

    ElencoComuni(2931).Comune = "CASTELNUOVO"
    ElencoComuni(2931).Provincia = "FG"
    ElencoComuni(2931).Codice = "C222"
    ElencoComuni(2931).CAP = ""

    ElencoComuni(2932).Comune = "CASTELNUOVO"
    ElencoComuni(2932).Provincia = "FR"
    ElencoComuni(2932).Codice = "C223"
    ElencoComuni(2932).CAP = ""

    ElencoComuni(2933).Comune = "CASTELNUOVO"
    ElencoComuni(2933).Provincia = "RI"
    ElencoComuni(2933).Codice = "C224"
    ElencoComuni(2933).CAP = ""

    ElencoComuni(2934).Comune = "CASTELNUOVO"
    ElencoComuni(2934).Provincia = "TN"
    ElencoComuni(2934).Codice = "C216"
    ElencoComuni(2934).CAP = ""

    ElencoComuni(2935).Comune = "CASTELNUOVO"
    ElencoComuni(2935).Provincia = "VR"
    ElencoComuni(2935).Codice = "C225"
    ElencoComuni(2935).CAP = ""

    ElencoComuni(2936).Comune = "CASTELNUOVO BAZENTE"
    ElencoComuni(2936).Provincia = "CO"
    ElencoComuni(2936).Codice = "C220"
    ElencoComuni(2936).CAP = ""

    ElencoComuni(2937).Comune = "CASTELNUOVO BELBO"
    ElencoComuni(2937).Provincia = "AT"
    ElencoComuni(2937).Codice = "C226"
    ElencoComuni(2937).CAP = "14043"

    ElencoComuni(2938).Comune = "CASTELNUOVO BERARDENGA"
    ElencoComuni(2938).Provincia = "SI"
    ElencoComuni(2938).Codice = "C227"
    ElencoComuni(2938).CAP = "53019"

    ElencoComuni(2939).Comune = "CASTELNUOVO BOCCA D'ADDA"
    ElencoComuni(2939).Provincia = "MI"
    ElencoComuni(2939).Codice = "C228"
    ElencoComuni(2939).CAP = ""

    ElencoComuni(2940).Comune = "CASTELNUOVO BOCCA D'ADDA"
    ElencoComuni(2940).Provincia = "LO"
    ElencoComuni(2940).Codice = "C228"
    ElencoComuni(2940).CAP = "26843"

    ElencoComuni(2941).Comune = "CASTELNUOVO BORMIDA"
    ElencoComuni(2941).Provincia = "AL"
    ElencoComuni(2941).Codice = "C229"
    ElencoComuni(2941).CAP = "15017"

    ElencoComuni(2942).Comune = "CASTELNUOVO BOZZENTE"
    ElencoComuni(2942).Provincia = "CO"
    ElencoComuni(2942).Codice = "C220"
    ElencoComuni(2942).CAP = "22070"

    ElencoComuni(2943).Comune = "CASTELNUOVO CALCEA"
    ElencoComuni(2943).Provincia = "AT"
    ElencoComuni(2943).Codice = "C230"
    ElencoComuni(2943).CAP = "14040"

    ElencoComuni(2944).Comune = "CASTELNUOVO CILENTO"
    ElencoComuni(2944).Provincia = "SA"
    ElencoComuni(2944).Codice = "C231"
    ElencoComuni(2944).CAP = "84040"

    ElencoComuni(2945).Comune = "CASTELNUOVO CREMASCO"
    ElencoComuni(2945).Provincia = "CR"
    ElencoComuni(2945).Codice = "C221"
    ElencoComuni(2945).CAP = ""

    ' C232 here, under AL, is also the code of CASTELNUOVO DON BOSCO under AT at 2958. Grouping
    ' records by code therefore does not keep provinces apart.
    ElencoComuni(2946).Comune = "CASTELNUOVO D'ASTI"
    ElencoComuni(2946).Provincia = "AL"
    ElencoComuni(2946).Codice = "C232"
    ElencoComuni(2946).CAP = ""

    ElencoComuni(2947).Comune = "CASTELNUOVO DEL GARDA"
    ElencoComuni(2947).Provincia = "VR"
    ElencoComuni(2947).Codice = "C225"
    ElencoComuni(2947).CAP = "37014"

    ElencoComuni(2948).Comune = "CASTELNUOVO DEL VESCOVO"
    ElencoComuni(2948).Provincia = "CR"
    ElencoComuni(2948).Codice = "C233"
    ElencoComuni(2948).CAP = ""

    ElencoComuni(2949).Comune = "CASTELNUOVO DEL ZAPPA"
    ElencoComuni(2949).Provincia = "CR"
    ElencoComuni(2949).Codice = "C234"
    ElencoComuni(2949).CAP = ""

    ElencoComuni(2950).Comune = "CASTELNUOVO DELLA DAUNIA"
    ElencoComuni(2950).Provincia = "FG"
    ElencoComuni(2950).Codice = "C222"
    ElencoComuni(2950).CAP = "71034"

    ElencoComuni(2951).Comune = "CASTELNUOVO DI CEVA"
    ElencoComuni(2951).Provincia = "CN"
    ElencoComuni(2951).Codice = "C214"
    ElencoComuni(2951).CAP = "12070"

    ElencoComuni(2952).Comune = "CASTELNUOVO DI CONZA"
    ElencoComuni(2952).Provincia = "SA"
    ElencoComuni(2952).Codice = "C235"
    ElencoComuni(2952).CAP = "84020"

    ElencoComuni(2953).Comune = "CASTELNUOVO DI FARFA"
    ElencoComuni(2953).Provincia = "RI"
    ElencoComuni(2953).Codice = "C224"
    ElencoComuni(2953).CAP = "02031"

    ElencoComuni(2954).Comune = "CASTELNUOVO DI GARFAGNANA"
    ElencoComuni(2954).Provincia = "LU"
    ElencoComuni(2954).Codice = "C236"
    ElencoComuni(2954).CAP = "55032"

    ElencoComuni(2955).Comune = "CASTELNUOVO DI PORTO"
    ElencoComuni(2955).Provincia = "RM"
    ElencoComuni(2955).Codice = "C237"
    ElencoComuni(2955).CAP = "00060"

    ElencoComuni(2956).Comune = "CASTELNUOVO DI VERONA"
    ElencoComuni(2956).Provincia = "VR"
    ElencoComuni(2956).Codice = "C225"
    ElencoComuni(2956).CAP = ""

    ' CASTELNUOVO D'ISTRIA follows CASTELNUOVO DI VERONA. With the apostrophe skipped, DISTRIA is
    ' compared with DI VERONA, and the space sorts before S.
    ElencoComuni(2957).Comune = "CASTELNUOVO D'ISTRIA"
    ElencoComuni(2957).Provincia = "FM"
    ElencoComuni(2957).Codice = "C238"
    ElencoComuni(2957).CAP = ""

    ElencoComuni(2958).Comune = "CASTELNUOVO DON BOSCO"
    ElencoComuni(2958).Provincia = "AT"
    ElencoComuni(2958).Codice = "C232"
    ElencoComuni(2958).CAP = "14022"

    ElencoComuni(2959).Comune = "CASTELNUOVO GHERARDI"
    ElencoComuni(2959).Provincia = "CR"
    ElencoComuni(2959).Codice = "C239"
    ElencoComuni(2959).CAP = ""

    ElencoComuni(2960).Comune = "CASTELNUOVO MAGRA"
    ElencoComuni(2960).Provincia = "SP"
    ElencoComuni(2960).Codice = "C240"
    ElencoComuni(2960).CAP = "19030"

    ElencoComuni(2961).Comune = "CASTELNUOVO NIGRA"
    ElencoComuni(2961).Provincia = "TO"
    ElencoComuni(2961).Codice = "C241"
    ElencoComuni(2961).CAP = "10080"

    ElencoComuni(2962).Comune = "CASTELNUOVO PARANO"
    ElencoComuni(2962).Provincia = "FR"
    ElencoComuni(2962).Codice = "C223"
    ElencoComuni(2962).CAP = "03040"

    ElencoComuni(2963).Comune = "CASTELNUOVO RANGONE"
    ElencoComuni(2963).Provincia = "MO"
    ElencoComuni(2963).Codice = "C242"
    ElencoComuni(2963).CAP = "41051"

    ElencoComuni(2964).Comune = "CASTELNUOVO SCRIVIA"
    ElencoComuni(2964).Provincia = "AL"
    ElencoComuni(2964).Codice = "C243"
    ElencoComuni(2964).CAP = "15053"

    ElencoComuni(2965).Comune = "CASTELNUOVO VAL DI CECINA"
    ElencoComuni(2965).Provincia = "PI"
    ElencoComuni(2965).Codice = "C244"
    ElencoComuni(2965).CAP = "56041"

    ElencoComuni(2966).Comune = "CASTELPAGANO"
    ElencoComuni(2966).Provincia = "BN"
    ElencoComuni(2966).Codice = "C245"
    ElencoComuni(2966).CAP = "82024"

    ElencoComuni(2967).Comune = "CASTELPETROSO"
    ElencoComuni(2967).Provincia = "IS"
    ElencoComuni(2967).Codice = "C246"
    ElencoComuni(2967).CAP = "86090"

    ' M225 shows that the leading letter varies across the table; A300, B312, B968 and M288 also
    ' appear in this range. Code that checks only for a C prefix would reject these records.
    ElencoComuni(2968).Comune = "CASTELPIETRA"
    ElencoComuni(2968).Provincia = "TN"
    ElencoComuni(2968).Codice = "M225"
    ElencoComuni(2968).CAP = ""

    ElencoComuni(2969).Comune = "CASTELPIZZUTO"
    ElencoComuni(2969).Provincia = "IS"
    ElencoComuni(2969).Codice = "C247"
    ElencoComuni(2969).CAP = "86090"

    ElencoComuni(2970).Comune = "CASTELPLANIO"
    ElencoComuni(2970).Provincia = "AN"
    ElencoComuni(2970).Codice = "C248"
    ElencoComuni(2970).CAP = "60031"

    ElencoComuni(2971).Comune = "CASTELPONZONE"
    ElencoComuni(2971).Provincia = "CR"
    ElencoComuni(2971).Codice = "C249"
    ElencoComuni(2971).CAP = "26040"

    ElencoComuni(2972).Comune = "CASTELPOTO"
    ElencoComuni(2972).Provincia = "BN"
    ElencoComuni(2972).Codice = "C250"
    ElencoComuni(2972).CAP = "82030"

    ElencoComuni(2973).Comune = "CASTELRAIMONDO"
    ElencoComuni(2973).Provincia = "MC"
    ElencoComuni(2973).Codice = "C251"
    ElencoComuni(2973).CAP = "62022"

    ElencoComuni(2974).Comune = "CASTELROTTO * KASTELRUTH"
    ElencoComuni(2974).Provincia = "BZ"
    ElencoComuni(2974).Codice = "C254"
    ElencoComuni(2974).CAP = ""

    ' CASTELSANTANGELO and CASTELSANTANGELO SUL NERA share C267. Only the longer name has a postal
    ' code, 62039, so a match on the shorter name yields an empty CAP.
    ElencoComuni(2975).Comune = "CASTELSANTANGELO"
    ElencoComuni(2975).Provincia = "MC"
    ElencoComuni(2975).Codice = "C267"
    ElencoComuni(2975).CAP = ""

    ElencoComuni(2976).Comune = "CASTELSANTANGELO SUL NERA"
    ElencoComuni(2976).Provincia = "MC"
    ElencoComuni(2976).Codice = "C267"
    ElencoComuni(2976).CAP = "62039"

    ElencoComuni(2977).Comune = "CASTELSARACENO"
    ElencoComuni(2977).Provincia = "PZ"
    ElencoComuni(2977).Codice = "C271"
    ElencoComuni(2977).CAP = "85031"

    ElencoComuni(2978).Comune = "CASTELSARDO"
    ElencoComuni(2978).Provincia = "SS"
    ElencoComuni(2978).Codice = "C272"
    ElencoComuni(2978).CAP = "07031"

    ElencoComuni(2979).Comune = "CASTELSEPRIO"
    ElencoComuni(2979).Provincia = "VA"
    ElencoComuni(2979).Codice = "C273"
    ElencoComuni(2979).CAP = "21050"

    ElencoComuni(2980).Comune = "CASTELSILANO"
    ElencoComuni(2980).Provincia = "CZ"
    ElencoComuni(2980).Codice = "B968"
    ElencoComuni(2980).CAP = ""

    ElencoComuni(2981).Comune = "CASTELSILANO"
    ElencoComuni(2981).Provincia = "KR"
    ElencoComuni(2981).Codice = "B968"
    ElencoComuni(2981).CAP = "88834"

    ' Indices 2982 and 2983 are identical in all four fields for CASTELSPINA, AL, C274, 15070.
    ElencoComuni(2982).Comune = "CASTELSPINA"
    ElencoComuni(2982).Provincia = "AL"
    ElencoComuni(2982).Codice = "C274"
    ElencoComuni(2982).CAP = "15070"

    ElencoComuni(2983).Comune = "CASTELSPINA"
    ElencoComuni(2983).Provincia = "AL"
    ElencoComuni(2983).Codice = "C274"
    ElencoComuni(2983).CAP = "15070"

    ElencoComuni(2984).Comune = "CASTELTERMINI"
    ElencoComuni(2984).Provincia = "AG"
    ElencoComuni(2984).Codice = "C275"
    ElencoComuni(2984).CAP = "92025"

    ElencoComuni(2985).Comune = "CASTELVECCANA"
    ElencoComuni(2985).Provincia = "VA"
    ElencoComuni(2985).Codice = "C181"
    ElencoComuni(2985).CAP = "21010"

    ElencoComuni(2986).Comune = "CASTELVECCHIO"
    ElencoComuni(2986).Provincia = "GE"
    ElencoComuni(2986).Codice = "C276"
    ElencoComuni(2986).CAP = ""

    ElencoComuni(2987).Comune = "CASTELVECCHIO"
    ElencoComuni(2987).Provincia = "IM"
    ElencoComuni(2987).Codice = "C277"
    ElencoComuni(2987).CAP = ""

    ElencoComuni(2988).Comune = "CASTELVECCHIO"
    ElencoComuni(2988).Provincia = "PG"
    ElencoComuni(2988).Codice = "C098"
    ElencoComuni(2988).CAP = ""

    ElencoComuni(2989).Comune = "CASTELVECCHIO CALVISIO"
    ElencoComuni(2989).Provincia = "AQ"
    ElencoComuni(2989).Codice = "C278"
    ElencoComuni(2989).CAP = "67020"

    ElencoComuni(2990).Comune = "CASTELVECCHIO DI ROCCA BARBENA"
    ElencoComuni(2990).Provincia = "SV"
    ElencoComuni(2990).Codice = "C276"
    ElencoComuni(2990).CAP = "17034"

    ElencoComuni(2991).Comune = "CASTELVECCHIO DI SANTA MARIA MAGGIORE"
    ElencoComuni(2991).Provincia = "IM"
    ElencoComuni(2991).Codice = "C277"
    ElencoComuni(2991).CAP = "18100"

    ElencoComuni(2992).Comune = "CASTELVECCHIO SUBEQUO"
    ElencoComuni(2992).Provincia = "AQ"
    ElencoComuni(2992).Codice = "C279"
    ElencoComuni(2992).CAP = "67024"

    ElencoComuni(2993).Comune = "CASTELVENERE"
    ElencoComuni(2993).Provincia = "BN"
    ElencoComuni(2993).Codice = "C280"
    ElencoComuni(2993).CAP = "82037"

    ElencoComuni(2994).Comune = "CASTELVERDE"
    ElencoComuni(2994).Provincia = "CR"
    ElencoComuni(2994).Codice = "B129"
    ElencoComuni(2994).CAP = "26022"

    ' CASTELVERO under AL appears with two codes, C064 here and C281 at 2996. Name plus province
    ' is therefore not enough to fix a single code. C281 also belongs to CASTELVERO D'ASTI at
    ' 2997.
    ElencoComuni(2995).Comune = "CASTELVERO"
    ElencoComuni(2995).Provincia = "AL"
    ElencoComuni(2995).Codice = "C064"
    ElencoComuni(2995).CAP = ""

    ElencoComuni(2996).Comune = "CASTELVERO"
    ElencoComuni(2996).Provincia = "AL"
    ElencoComuni(2996).Codice = "C281"
    ElencoComuni(2996).CAP = ""

    ElencoComuni(2997).Comune = "CASTELVERO D'ASTI"
    ElencoComuni(2997).Provincia = "AL"
    ElencoComuni(2997).Codice = "C281"
    ElencoComuni(2997).CAP = ""

    ElencoComuni(2998).Comune = "CASTELVERRINO"
    ElencoComuni(2998).Provincia = "IS"
    ElencoComuni(2998).Codice = "C200"
    ElencoComuni(2998).CAP = "86081"

    ElencoComuni(2999).Comune = "CASTELVETERE"
    ElencoComuni(2999).Provincia = "AV"
    ElencoComuni(2999).Codice = "C283"
    ElencoComuni(2999).CAP = ""

    ElencoComuni(3000).Comune = "CASTELVETERE"
    ElencoComuni(3000).Provincia = "BN"
    ElencoComuni(3000).Codice = "C284"
    ElencoComuni(3000).CAP = ""

    ElencoComuni(3001).Comune = "CASTELVETERE"
    ElencoComuni(3001).Provincia = "RC"
    ElencoComuni(3001).Codice = "C285"
    ElencoComuni(3001).CAP = ""

    ' C283 links three AV names: CASTELVETERE at 2999, CASTELVETERE DI CALORE here and
    ' CASTELVETERE SUL CALORE at 3004. Only the last has a postal code, 83040.
    ElencoComuni(3002).Comune = "CASTELVETERE DI CALORE"
    ElencoComuni(3002).Provincia = "AV"
    ElencoComuni(3002).Codice = "C283"
    ElencoComuni(3002).CAP = ""

    ElencoComuni(3003).Comune = "CASTELVETERE IN VAL FORTORE"
    ElencoComuni(3003).Provincia = "BN"
    ElencoComuni(3003).Codice = "C284"
    ElencoComuni(3003).CAP = "82023"

    ElencoComuni(3004).Comune = "CASTELVETERE SUL CALORE"
    ElencoComuni(3004).Provincia = "AV"
    ElencoComuni(3004).Codice = "C283"
    ElencoComuni(3004).CAP = "83040"

    ElencoComuni(3005).Comune = "CASTELVETRANO"
    ElencoComuni(3005).Provincia = "TP"
    ElencoComuni(3005).Codice = "C286"
    ElencoComuni(3005).CAP = "91022"

    ElencoComuni(3006).Comune = "CASTELVETRO"
    ElencoComuni(3006).Provincia = "MO"
    ElencoComuni(3006).Codice = "C287"
    ElencoComuni(3006).CAP = ""

    ' CASTELVETRO appears under MO with C287 and under PC with C288. Each code is reused by a
    ' longer name in the same province, at 3008 and 3009, where the postal code is filled in.
    ElencoComuni(3007).Comune = "CASTELVETRO"
    ElencoComuni(3007).Provincia = "PC"
    ElencoComuni(3007).Codice = "C288"
    ElencoComuni(3007).CAP = ""

    ElencoComuni(3008).Comune = "CASTELVETRO DI MODENA"
    ElencoComuni(3008).Provincia = "MO"
    ElencoComuni(3008).Codice = "C287"
    ElencoComuni(3008).CAP = "41014"

    ElencoComuni(3009).Comune = "CASTELVETRO PIACENTINO"
    ElencoComuni(3009).Provincia = "PC"
    ElencoComuni(3009).Codice = "C288"
    ElencoComuni(3009).CAP = "29010"

    ElencoComuni(3010).Comune = "CASTELVISCONTI"
    ElencoComuni(3010).Provincia = "CR"
    ElencoComuni(3010).Codice = "C290"
    ElencoComuni(3010).CAP = "26010"

    ElencoComuni(3011).Comune = "CASTENASO"
    ElencoComuni(3011).Provincia = "BO"
    ElencoComuni(3011).Codice = "C292"
    ElencoComuni(3011).CAP = "40055"

    ElencoComuni(3012).Comune = "CASTENEDOLO"
    ElencoComuni(3012).Provincia = "BS"
    ElencoComuni(3012).Codice = "C293"
    ElencoComuni(3012).CAP = "25014"

    ' Index 3013 is the highest one written here, which is what sets the minimum upper bound of
    ' ElencoComuni for this Sub. Its CAP, "09040", is another value whose leading zero depends on
    ' being kept as a string.
    ElencoComuni(3013).Comune = "CASTIADAS"
    ElencoComuni(3013).Provincia = "CA"
    ElencoComuni(3013).Codice = "M288"
    ElencoComuni(3013).CAP = "09040"

	End Sub
	
End Module
