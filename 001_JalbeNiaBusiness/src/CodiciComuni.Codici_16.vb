Option Strict Off
Option Explicit On
Partial Module CodiciComuni

    ''' <summary>
    ''' Fills indices 3215 through 3415 of ElencoComuni, 201 rows, setting Comune, Provincia, Codice
    ''' and CAP for each. Every value is a constant, so running the method again rewrites the same
    ''' data and changes nothing. Because it is Private, only code inside CodiciComuni can call it,
    ''' including the module's other partial parts. Every index used here must lie within the bounds
    ''' of ElencoComuni.
    ''' </summary>
    Private Sub Codici_16()
        ' Each row takes four assignments on the same index, and the element is complete only
        ' after its CAP line runs. Indices are literal, with no loop or counter, and nothing here
        ' reads ElencoComuni back. If an index lay outside the array, the assignment would raise
        ' IndexOutOfRangeException and end the method there. Rows written before it would keep
        ' their new values, and every later row would keep whatever it held before. Any other code
        ' that writes one of these indices replaces these values, or is replaced by them,
        ' depending on which runs last.
        DF_CodiceFiscale_Funzioni.ElencoComuni(3215).Comune = "CELENZA SUL FRIGNO"

        ' Provincia is a two-letter code on Italian rows. Foreign-state rows hold "*" instead.
        DF_CodiceFiscale_Funzioni.ElencoComuni(3215).Provincia = "CH"
        ' Codice is four characters, a letter and three digits, and it is the value a tax code
        ' carries in characters 12 to 15. Changing it changes every tax code computed for this
        ' place. It is not unique: 3215 and 3216 both hold C428, and only the second has a CAP. A
        ' lookup that wants a postal code from a code has to pass over rows whose CAP is empty.
        DF_CodiceFiscale_Funzioni.ElencoComuni(3215).Codice = "C428"
        ' CAP is empty on many rows in this block. Code that formats, shows or validates a CAP has
        ' to accept "".
        DF_CodiceFiscale_Funzioni.ElencoComuni(3215).CAP = ""
        ' Rows 3215 and 3216 agree in Provincia and Codice, and their names differ in a single
        ' letter, FRIGNO against TRIGNO. Only an exact comparison of Comune tells them apart. The
        ' characters a tax code takes from Codice are the same for either row.
        DF_CodiceFiscale_Funzioni.ElencoComuni(3216).Comune = "CELENZA SUL TRIGNO"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3216).Provincia = "CH"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3216).Codice = "C428"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3216).CAP = "66050"
        ' Consecutive rows change province freely, CH then FG then CS then VA, because the block
        ' follows the names and not the provinces. Listing the places of one province means
        ' testing Provincia on every row in the range rather than reading a stretch of
        ' neighbouring indices.
        DF_CodiceFiscale_Funzioni.ElencoComuni(3217).Comune = "CELENZA VALFORTORE"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3217).Provincia = "FG"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3217).Codice = "C429"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3217).CAP = "71035"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3218).Comune = "CELICO"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3218).Provincia = "CS"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3218).Codice = "C430"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3218).CAP = "87053"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3219).Comune = "CELINA"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3219).Provincia = "VA"
        ' Within this block C431 appears on this row alone, and its CAP is empty. A lookup from
        ' code to postal code that skips empty CAP values therefore finds nothing for C431 here.
        ' The caller has to handle a not-found result and cannot assume every code has a CAP.
        ' C433, C434, C441, C490, C504, C530 and C535 are in the same state further down, since
        ' every row holding one of those codes has an empty CAP.
        DF_CodiceFiscale_Funzioni.ElencoComuni(3219).Codice = "C431"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3219).CAP = ""
        DF_CodiceFiscale_Funzioni.ElencoComuni(3220).Comune = "CELLA"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3220).Provincia = "AL"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3220).Codice = "C432"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3220).CAP = ""
        ' Comune alone does not identify a row. "CELLA" appears under AL, CR and PV with codes
        ' C432, C433 and C434, and "CELLE" appears under five provinces. A match by name needs the
        ' province as well.
        DF_CodiceFiscale_Funzioni.ElencoComuni(3221).Comune = "CELLA"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3221).Provincia = "CR"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3221).Codice = "C433"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3221).CAP = ""
        DF_CodiceFiscale_Funzioni.ElencoComuni(3222).Comune = "CELLA"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3222).Provincia = "PV"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3222).Codice = "C434"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3222).CAP = ""
        DF_CodiceFiscale_Funzioni.ElencoComuni(3223).Comune = "CELLA DATI"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3223).Provincia = "CR"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3223).Codice = "C435"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3223).CAP = "26040"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3224).Comune = "CELLA DI BOBBIO"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3224).Provincia = "PV"
        ' C434 is on three rows: CELLA at 3222, and CELLA DI BOBBIO at 3224 and 3225. All three
        ' are under PV and all have an empty CAP. A code-to-CAP lookup that skips empty rows comes
        ' back with nothing for C434, and a code-to-name lookup has two different names to choose
        ' from.
        DF_CodiceFiscale_Funzioni.ElencoComuni(3224).Codice = "C434"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3224).CAP = ""
        ' Rows 3224 and 3225 are the same in all four fields. Any count of matching rows counts
        ' this place twice. Loading the rows into a Dictionary keyed on Comune and Provincia with
        ' Add throws ArgumentException at 3225, because the key already exists, while loading
        ' through the indexer keeps one entry and overwrites it with identical values. CENATE
        ' D'ARGON, CENTRISOLA, CERANOVA and CERNUSCO LOMBARDONE under CO repeat in the same way.
        DF_CodiceFiscale_Funzioni.ElencoComuni(3225).Comune = "CELLA DI BOBBIO"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3225).Provincia = "PV"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3225).Codice = "C434"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3225).CAP = ""
        ' Rows run in ascending ordinal order of Comune, where a space or an apostrophe sorts
        ' before any letter. That is why "CELLA DI BOBBIO" and "CELLA MONTE" come before
        ' "CELLAMARE". Rows sharing a name are not kept in province order: 3354 (VC) comes before
        ' 3355 (BI). A new row keeps the name order only if it goes at its sorted place, and that
        ' means renumbering every row after it.
        DF_CodiceFiscale_Funzioni.ElencoComuni(3226).Comune = "CELLA MONTE"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3226).Provincia = "AL"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3226).Codice = "C432"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3226).CAP = "15034"
        ' A prefix test such as StartsWith("CELLA") matches every row from 3220 through 3230,
        ' eleven rows. CELLAMARE, CELLARA, CELLARENGO and CELLATICA begin with the same five
        ' letters as CELLA, CELLA DATI, CELLA DI BOBBIO and CELLA MONTE. A search for the place
        ' named CELLA has to compare the whole field, or require a space or the end of the text
        ' right after the prefix.
        DF_CodiceFiscale_Funzioni.ElencoComuni(3227).Comune = "CELLAMARE"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3227).Provincia = "BA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3227).Codice = "C436"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3227).CAP = "70010"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3228).Comune = "CELLARA"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3228).Provincia = "CS"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3228).Codice = "C437"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3228).CAP = "87050"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3229).Comune = "CELLARENGO"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3229).Provincia = "AT"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3229).Codice = "C438"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3229).CAP = "14010"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3230).Comune = "CELLATICA"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3230).Provincia = "BS"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3230).Codice = "C439"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3230).CAP = "25060"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3231).Comune = "CELLE"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3231).Provincia = "AL"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3231).Codice = "C440"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3231).CAP = ""
        DF_CodiceFiscale_Funzioni.ElencoComuni(3232).Comune = "CELLE"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3232).Provincia = "CN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3232).Codice = "C441"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3232).CAP = ""
        DF_CodiceFiscale_Funzioni.ElencoComuni(3233).Comune = "CELLE"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3233).Provincia = "FG"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3233).Codice = "C442"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3233).CAP = ""
        DF_CodiceFiscale_Funzioni.ElencoComuni(3234).Comune = "CELLE"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3234).Provincia = "GE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3234).Codice = "C443"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3234).CAP = ""
        DF_CodiceFiscale_Funzioni.ElencoComuni(3235).Comune = "CELLE"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3235).Provincia = "SA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3235).Codice = "C444"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3235).CAP = ""
        ' Each of the five CELLE rows 3231 to 3235 has an empty CAP, and its code returns on one
        ' row of 3236 to 3240: C444 here, C441 at 3237, C440 at 3238, C443 at 3239 and C442 at
        ' 3240. Four of these partners carry a CAP. CELLE DI MACRA at 3237 does not, so C441 ends
        ' with no postal code in this block. For C440 and C443 the partner lies under another
        ' province, so the pairing holds by code and not by province.
        DF_CodiceFiscale_Funzioni.ElencoComuni(3236).Comune = "CELLE DI BULGHERIA"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3236).Provincia = "SA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3236).Codice = "C444"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3236).CAP = "84040"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3237).Comune = "CELLE DI MACRA"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3237).Provincia = "CN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3237).Codice = "C441"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3237).CAP = ""
        DF_CodiceFiscale_Funzioni.ElencoComuni(3238).Comune = "CELLE ENOMONDO"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3238).Provincia = "AT"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3238).Codice = "C440"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3238).CAP = "14010"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3239).Comune = "CELLE LIGURE"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3239).Provincia = "SV"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3239).Codice = "C443"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3239).CAP = "17015"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3240).Comune = "CELLE SAN VITO"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3240).Provincia = "FG"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3240).Codice = "C442"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3240).CAP = "71020"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3241).Comune = "CELLEDIZZO"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3241).Provincia = "TN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3241).Codice = "C445"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3241).CAP = ""
        DF_CodiceFiscale_Funzioni.ElencoComuni(3242).Comune = "CELLENO"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3242).Provincia = "VT"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3242).Codice = "C446"
        ' CAP is held as a String because some values start with zero. "01020" converted to
        ' Integer becomes 1020, and it cannot be turned back into the same text without padding to
        ' five digits.
        DF_CodiceFiscale_Funzioni.ElencoComuni(3242).CAP = "01020"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3243).Comune = "CELLERE"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3243).Provincia = "VT"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3243).Codice = "C447"
        ' CELLENO and CELLERE both hold CAP values starting with 01. Text operations keep that
        ' form: Left("01010", 2) gives "01". The number 1010 turned back into text gives "1010",
        ' and its first two characters are "10". Any grouping or range check on the leading digits
        ' of a CAP has to work on the string as stored.
        DF_CodiceFiscale_Funzioni.ElencoComuni(3243).CAP = "01010"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3244).Comune = "CELLINO"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3244).Provincia = "BR"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3244).Codice = "C448"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3244).CAP = ""
        DF_CodiceFiscale_Funzioni.ElencoComuni(3245).Comune = "CELLINO"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3245).Provincia = "TE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3245).Codice = "C449"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3245).CAP = ""
        DF_CodiceFiscale_Funzioni.ElencoComuni(3246).Comune = "CELLINO ATTANASIO"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3246).Provincia = "TE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3246).Codice = "C449"
        ' CELLINO appears under BR with C448 and under TE with C449, and each code returns on a
        ' longer name in the same province. For C449 that is CELLINO ATTANASIO, right after the TE
        ' row. For C448 it is CELLINO SAN MARCO at 3247, three rows after 3244. Rows sharing a
        ' code can be adjacent or split, depending on where the longer name sorts.
        DF_CodiceFiscale_Funzioni.ElencoComuni(3246).CAP = "64036"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3247).Comune = "CELLINO SAN MARCO"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3247).Provincia = "BR"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3247).Codice = "C448"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3247).CAP = "72020"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3248).Comune = "CELLIO"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3248).Provincia = "VC"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3248).Codice = "C450"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3248).CAP = "13024"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3249).Comune = "CELLOLE"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3249).Provincia = "CE"
        ' Codice does not follow the order of the rows. CELLOLE carries M262 among C4xx
        ' neighbours, and CERMES further down carries A022. A scan for a given code cannot stop
        ' early on the assumption that codes rise with the index.
        DF_CodiceFiscale_Funzioni.ElencoComuni(3249).Codice = "M262"
        ' 81030 is also the CAP of CESA at 3409, another CE row, 160 indices further on. A lookup
        ' from CAP back to Comune returns two places here even when the province is given as well.
        DF_CodiceFiscale_Funzioni.ElencoComuni(3249).CAP = "81030"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3250).Comune = "CELPENCHIO"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3250).Provincia = "PV"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3250).Codice = "C451"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3250).CAP = ""
        DF_CodiceFiscale_Funzioni.ElencoComuni(3251).Comune = "CEMBRA"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3251).Provincia = "TN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3251).Codice = "C452"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3251).CAP = "38034"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3252).Comune = "CENADI"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3252).Provincia = "CZ"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3252).Codice = "C453"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3252).CAP = "88067"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3253).Comune = "CENATE"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3253).Provincia = "BG"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3253).Codice = "C454"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3253).CAP = ""
        ' CENATE D'ARGON fills three rows, 3254 to 3256, identical in every field. It sorts before
        ' CENATE DI SOPRA because, after the common text "CENATE D", the apostrophe (code 39) is
        ' compared with the letter I (code 73), and 39 is smaller. A culture-aware comparison can
        ' order punctuation differently from an ordinal one. A search that halves the range to
        ' find a name therefore has to use ordinal comparison to agree with this order, and then
        ' step back over equal rows to reach the first.
        DF_CodiceFiscale_Funzioni.ElencoComuni(3254).Comune = "CENATE D'ARGON"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3254).Provincia = "BG"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3254).Codice = "C455"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3254).CAP = ""
        DF_CodiceFiscale_Funzioni.ElencoComuni(3255).Comune = "CENATE D'ARGON"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3255).Provincia = "BG"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3255).Codice = "C455"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3255).CAP = ""
        DF_CodiceFiscale_Funzioni.ElencoComuni(3256).Comune = "CENATE D'ARGON"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3256).Provincia = "BG"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3256).Codice = "C455"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3256).CAP = ""
        DF_CodiceFiscale_Funzioni.ElencoComuni(3257).Comune = "CENATE DI SOPRA"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3257).Provincia = "BG"
        ' CENATE DI SOPRA shares C456 with CENATE SOPRA at 3259, and CENATE DI SOTTO shares C457
        ' with CENATE SOTTO at 3260. In both pairs the row without DI is the one carrying a CAP,
        ' 24060 and 24069. Input that omits or adds DI lands on the same code either way, but only
        ' one of the two rows yields a postal code.
        DF_CodiceFiscale_Funzioni.ElencoComuni(3257).Codice = "C456"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3257).CAP = ""
        DF_CodiceFiscale_Funzioni.ElencoComuni(3258).Comune = "CENATE DI SOTTO"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3258).Provincia = "BG"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3258).Codice = "C457"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3258).CAP = ""
        DF_CodiceFiscale_Funzioni.ElencoComuni(3259).Comune = "CENATE SOPRA"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3259).Provincia = "BG"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3259).Codice = "C456"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3259).CAP = "24060"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3260).Comune = "CENATE SOTTO"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3260).Provincia = "BG"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3260).Codice = "C457"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3260).CAP = "24069"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3261).Comune = "CENCENIGHE"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3261).Provincia = "BL"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3261).Codice = "C458"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3261).CAP = ""
        DF_CodiceFiscale_Funzioni.ElencoComuni(3262).Comune = "CENCENIGHE AGORDINO"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3262).Provincia = "BL"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3262).Codice = "C458"
        ' CENCENIGHE at 3261 and CENCENIGHE AGORDINO share C458 under BL. The shorter name has an
        ' empty CAP and the longer one holds 32020. A short name sharing its code with a longer
        ' name also occurs for CELLE, CELLINO, CENATE, CERETTO, CERIANO, CERRO and CESANA in this
        ' block.
        DF_CodiceFiscale_Funzioni.ElencoComuni(3262).CAP = "32020"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3263).Comune = "CENE"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3263).Provincia = "BG"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3263).Codice = "C459"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3263).CAP = "24020"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3264).Comune = "CENEDA"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3264).Provincia = "TV"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3264).Codice = "C460"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3264).CAP = ""
        DF_CodiceFiscale_Funzioni.ElencoComuni(3265).Comune = "CENESELLI"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3265).Provincia = "RO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3265).Codice = "C461"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3265).CAP = "45030"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3266).Comune = "CENESI"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3266).Provincia = "SV"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3266).Codice = "C462"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3266).CAP = ""
        DF_CodiceFiscale_Funzioni.ElencoComuni(3267).Comune = "CENGIO"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3267).Provincia = "SV"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3267).Codice = "C463"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3267).CAP = "17056"
        ' This Comune holds two name forms joined by " * ". A comparison against the whole field
        ' fails for input that gives only one form. Matching either form needs the field split on
        ' " * " or a substring test. CERMES at 3338 is stored the same way.
        DF_CodiceFiscale_Funzioni.ElencoComuni(3268).Comune = "CENGLES * TSCHENGLS"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3268).Provincia = "BZ"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3268).Codice = "C464"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3268).CAP = ""
        DF_CodiceFiscale_Funzioni.ElencoComuni(3269).Comune = "CENOVA"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3269).Provincia = "IM"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3269).Codice = "C465"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3269).CAP = "18026"
        ' Names are stored in upper case exactly as written here, including the trailing
        ' apostrophe in "NICOLO'". An exact comparison matches only input written the same way.
        DF_CodiceFiscale_Funzioni.ElencoComuni(3270).Comune = "CENTA SAN NICOLO'"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3270).Provincia = "TN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3270).Codice = "C467"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3270).CAP = "38040"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3271).Comune = "CENTALLO"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3271).Provincia = "CN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3271).Codice = "C466"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3271).CAP = "12044"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3272).Comune = "CENTEMERO"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3272).Provincia = "CO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3272).Codice = "C468"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3272).CAP = ""
        DF_CodiceFiscale_Funzioni.ElencoComuni(3273).Comune = "CENTO"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3273).Provincia = "FE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3273).Codice = "C469"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3273).CAP = "44042"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3274).Comune = "CENTOLA"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3274).Provincia = "SA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3274).Codice = "C470"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3274).CAP = "84051"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3275).Comune = "CENTORBI"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3275).Provincia = "EN"
        ' C471 is held by three names under EN: CENTORBI here, CENTURIPE at 3282 with CAP 94010,
        ' and CENTURUPI at 3283 with no CAP. The row with a postal code sits between the other
        ' two. Neither taking the first match nor taking the last match by code yields it, so the
        ' lookup has to test CAP on every matching row. The first two rows are also seven indices
        ' apart, with unrelated codes between them.
        DF_CodiceFiscale_Funzioni.ElencoComuni(3275).Codice = "C471"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3275).CAP = ""
        DF_CodiceFiscale_Funzioni.ElencoComuni(3276).Comune = "CENTRACHE"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3276).Provincia = "CZ"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3276).Codice = "C472"
        ' A CAP does not identify a single row. "88067" is held by both CENADI and CENTRACHE, and
        ' "14010" by both CELLARENGO and CELLE ENOMONDO.
        DF_CodiceFiscale_Funzioni.ElencoComuni(3276).CAP = "88067"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3277).Comune = "CENTRAFRICANA REPUBBLICA"

        ' In this block the foreign states are the rows with Provincia "*", and each of them
        ' carries a code starting with Z. Three names (indices 3277, 3280 and 3281) share Z308.
        ' Any of them yields the same code, and a reverse lookup of Z308 yields three names.
        DF_CodiceFiscale_Funzioni.ElencoComuni(3277).Provincia = "*"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3277).Codice = "Z308"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3277).CAP = ""
        DF_CodiceFiscale_Funzioni.ElencoComuni(3278).Comune = "CENTRISOLA"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3278).Provincia = "BG"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3278).Codice = "C473"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3278).CAP = ""
        ' Rows 3278 and 3279 are identical, like 3224 and 3225. They sit between two rows that
        ' both hold Z308, so the rows for that foreign code are not contiguous. Grouping rows by
        ' code cannot rely on their being next to each other.
        DF_CodiceFiscale_Funzioni.ElencoComuni(3279).Comune = "CENTRISOLA"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3279).Provincia = "BG"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3279).Codice = "C473"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3279).CAP = ""
        ' At 25 characters, CENTROAFRICANA REPUBBLICA is the longest Comune in this block. That
        ' length is the minimum width for a column or field that must show these names whole.
        DF_CodiceFiscale_Funzioni.ElencoComuni(3280).Comune = "CENTROAFRICANA REPUBBLICA"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3280).Provincia = "*"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3280).Codice = "Z308"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3280).CAP = ""
        ' The foreign names put the qualifier after the noun, as in CENTRAFRICANA REPUBBLICA, and
        ' both spellings CENTRAFRICANA and CENTROAFRICANA lead to Z308. Input in the other word
        ' order, or with the other spelling, fails an exact match even though the code would be
        ' the same. A list built from these rows shows three entries for this one code.
        DF_CodiceFiscale_Funzioni.ElencoComuni(3281).Comune = "CENTROAFRICANO IMPERO"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3281).Provincia = "*"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3281).Codice = "Z308"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3281).CAP = ""
        DF_CodiceFiscale_Funzioni.ElencoComuni(3282).Comune = "CENTURIPE"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3282).Provincia = "EN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3282).Codice = "C471"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3282).CAP = "94010"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3283).Comune = "CENTURUPI"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3283).Provincia = "EN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3283).Codice = "C471"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3283).CAP = ""
        DF_CodiceFiscale_Funzioni.ElencoComuni(3284).Comune = "CEPAGATTI"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3284).Provincia = "PE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3284).Codice = "C474"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3284).CAP = "65012"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3285).Comune = "CEPINO"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3285).Provincia = "BG"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3285).Codice = "C475"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3285).CAP = ""
        DF_CodiceFiscale_Funzioni.ElencoComuni(3286).Comune = "CEPPALONI"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3286).Provincia = "BN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3286).Codice = "C476"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3286).CAP = "82010"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3287).Comune = "CEPPEDA"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3287).Provincia = "MI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3287).Codice = "C477"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3287).CAP = ""
        DF_CodiceFiscale_Funzioni.ElencoComuni(3288).Comune = "CEPPO MORELLI"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3288).Provincia = "NO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3288).Codice = "C478"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3288).CAP = ""
        DF_CodiceFiscale_Funzioni.ElencoComuni(3289).Comune = "CEPPO MORELLI"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3289).Provincia = "VB"
        ' The same name and code appear under two provinces here: CEPPO MORELLI is C478 under both
        ' NO and VB. CERENZIA (CZ, KR), CERRIONE (VC, BI) and CERVIGNANO D'ADDA (MI, LO) follow
        ' the same pattern. A search on name plus province finds only one of each pair, while a
        ' search on code finds both.
        DF_CodiceFiscale_Funzioni.ElencoComuni(3289).Codice = "C478"
        ' In each such pair or group in this block, the earlier rows have an empty CAP and the
        ' later row carries one. The values are 28875 for VB here, 88833 for KR, 13852 and 13882
        ' for the two BI rows, 26832 for LO, and 23870 and 23861 for the LC rows of CERNUSCO
        ' LOMBARDONE and CESANA BRIANZA. A lookup by name alone that stops at the first match gets
        ' the row without a postal code.
        DF_CodiceFiscale_Funzioni.ElencoComuni(3289).CAP = "28875"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3290).Comune = "CEPRANO"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3290).Provincia = "FR"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3290).Codice = "C479"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3290).CAP = "03024"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3291).Comune = "CERAMI"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3291).Provincia = "EN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3291).Codice = "C480"
        ' 94010 is also the CAP of CENTURIPE at 3282, and both rows are under EN. CAP and province
        ' together still leave two names here, so a reverse lookup from postal code has to be
        ' ready to return more than one Comune.
        DF_CodiceFiscale_Funzioni.ElencoComuni(3291).CAP = "94010"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3292).Comune = "CERANESI"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3292).Provincia = "GE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3292).Codice = "C481"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3292).CAP = "16014"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3293).Comune = "CERANO"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3293).Provincia = "CO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3293).Codice = "C482"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3293).CAP = ""
        DF_CodiceFiscale_Funzioni.ElencoComuni(3294).Comune = "CERANO"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3294).Provincia = "NO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3294).Codice = "C483"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3294).CAP = "28065"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3295).Comune = "CERANO D'INTELVI"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3295).Provincia = "CO"
        ' Two rows are named exactly CERANO, under CO and NO, with codes C482 and C483. CERANO
        ' D'INTELVI here repeats C482 under CO and is the only C482 row with a CAP. Picking the
        ' code from the name needs the province, and finding a postal code for the CO place goes
        ' through the code to this longer name.
        DF_CodiceFiscale_Funzioni.ElencoComuni(3295).Codice = "C482"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3295).CAP = "22020"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3296).Comune = "CERANOVA"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3296).Provincia = "PV"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3296).Codice = "C484"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3296).CAP = "27010"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3297).Comune = "CERANOVA"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3297).Provincia = "PV"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3297).Codice = "C484"
        ' Rows 3296 and 3297 repeat each other down to the CAP. Unlike the other repeated rows in
        ' this block, their CAP is filled. A lookup by code or by name returns 27010 from
        ' whichever row it meets first, while a count of rows per CAP reports 27010 twice for one
        ' name.
        DF_CodiceFiscale_Funzioni.ElencoComuni(3297).CAP = "27010"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3298).Comune = "CERASO"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3298).Provincia = "SA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3298).Codice = "C485"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3298).CAP = "84052"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3299).Comune = "CERCEMAGGIORE"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3299).Provincia = "CB"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3299).Codice = "C486"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3299).CAP = "86012"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3300).Comune = "CERCENASCO"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3300).Provincia = "TO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3300).Codice = "C487"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3300).CAP = "10060"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3301).Comune = "CERCEPICCOLA"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3301).Provincia = "CB"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3301).Codice = "C488"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3301).CAP = "86010"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3302).Comune = "CERCHIARA"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3302).Provincia = "CS"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3302).Codice = "C489"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3302).CAP = ""
        DF_CodiceFiscale_Funzioni.ElencoComuni(3303).Comune = "CERCHIARA"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3303).Provincia = "RI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3303).Codice = "C490"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3303).CAP = ""
        DF_CodiceFiscale_Funzioni.ElencoComuni(3304).Comune = "CERCHIARA DI CALABRIA"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3304).Provincia = "CS"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3304).Codice = "C489"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3304).CAP = "87070"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3305).Comune = "CERCHIARA DI SABINA"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3305).Provincia = "RI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3305).Codice = "C490"
        ' Both C490 rows, CERCHIARA at 3303 and CERCHIARA DI SABINA here, have an empty CAP. The
        ' CS pair for C489 gets 87070 from CERCHIARA DI CALABRIA. Names built the same way can
        ' therefore differ in whether any postal code exists for their code in this block.
        DF_CodiceFiscale_Funzioni.ElencoComuni(3305).CAP = ""
        DF_CodiceFiscale_Funzioni.ElencoComuni(3306).Comune = "CERCHIATE"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3306).Provincia = "MI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3306).Codice = "C491"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3306).CAP = "20016"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3307).Comune = "CERCHIO"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3307).Provincia = "AQ"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3307).Codice = "C492"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3307).CAP = "67044"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3308).Comune = "CERCINO"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3308).Provincia = "SO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3308).Codice = "C493"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3308).CAP = "23016"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3309).Comune = "CERCIVENTO"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3309).Provincia = "UD"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3309).Codice = "C494"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3309).CAP = "33020"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3310).Comune = "CERCOLA"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3310).Provincia = "NA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3310).Codice = "C495"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3310).CAP = "80040"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3311).Comune = "CERDA"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3311).Provincia = "PA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3311).Codice = "C496"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3311).CAP = "90010"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3312).Comune = "CERE"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3312).Provincia = "TO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3312).Codice = "C497"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3312).CAP = ""
        DF_CodiceFiscale_Funzioni.ElencoComuni(3313).Comune = "CEREA"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3313).Provincia = "VR"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3313).Codice = "C498"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3313).CAP = "37053"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3314).Comune = "CEREDA"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3314).Provincia = "CO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3314).Codice = "C499"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3314).CAP = ""
        DF_CodiceFiscale_Funzioni.ElencoComuni(3315).Comune = "CEREGNANO"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3315).Provincia = "RO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3315).Codice = "C500"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3315).CAP = "45010"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3316).Comune = "CERENZIA"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3316).Provincia = "CZ"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3316).Codice = "C501"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3316).CAP = ""
        DF_CodiceFiscale_Funzioni.ElencoComuni(3317).Comune = "CERENZIA"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3317).Provincia = "KR"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3317).Codice = "C501"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3317).CAP = "88833"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3318).Comune = "CERES"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3318).Provincia = "TO"
        ' CERES shares C497 with CERE at 3312, six rows earlier. The names differ by the final S,
        ' and only this row has a CAP. The rows between them carry C498 through C501, so the rows
        ' of one code cannot be gathered by looking only at neighbouring indices.
        DF_CodiceFiscale_Funzioni.ElencoComuni(3318).Codice = "C497"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3318).CAP = "10070"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3319).Comune = "CERESARA"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3319).Provincia = "MN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3319).Codice = "C502"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3319).CAP = "46040"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3320).Comune = "CERESETO"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3320).Provincia = "AL"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3320).Codice = "C503"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3320).CAP = ""
        DF_CodiceFiscale_Funzioni.ElencoComuni(3321).Comune = "CERESOLE"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3321).Provincia = "CN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3321).Codice = "C504"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3321).CAP = ""
        DF_CodiceFiscale_Funzioni.ElencoComuni(3322).Comune = "CERESOLE"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3322).Provincia = "TO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3322).Codice = "C505"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3322).CAP = ""
        DF_CodiceFiscale_Funzioni.ElencoComuni(3323).Comune = "CERESOLE ALBA"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3323).Provincia = "CN"
        ' CERESOLE ALBA and CERESOLE at 3321 are the two C504 rows, and both have an empty CAP.
        ' The TO pair for C505 gets 10080 from CERESOLE REALE. The CN and TO rows named exactly
        ' CERESOLE differ only in Provincia and Codice.
        DF_CodiceFiscale_Funzioni.ElencoComuni(3323).Codice = "C504"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3323).CAP = ""
        DF_CodiceFiscale_Funzioni.ElencoComuni(3324).Comune = "CERESOLE REALE"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3324).Provincia = "TO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3324).Codice = "C505"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3324).CAP = "10080"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3325).Comune = "CERETE"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3325).Provincia = "BG"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3325).Codice = "C506"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3325).CAP = "24020"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3326).Comune = "CERETTO"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3326).Provincia = "AL"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3326).Codice = "C507"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3326).CAP = ""
        DF_CodiceFiscale_Funzioni.ElencoComuni(3327).Comune = "CERETTO GRUE"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3327).Provincia = "AL"
        ' C507 has three rows. CERETTO at 3326 and CERETTO GRUE here are spelled with one R and
        ' have an empty CAP. CERRETO GRUE at 3359 is spelled with two Rs and holds CAP 15050. The
        ' extra R moves it 32 rows further on, after the rows from CERETTO LOMELLINA to CERRETO DI
        ' SPOLETO. A lookup that expects the forms of a name to sit next to each other misses the
        ' row that has the postal code.
        DF_CodiceFiscale_Funzioni.ElencoComuni(3327).Codice = "C507"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3327).CAP = ""
        DF_CodiceFiscale_Funzioni.ElencoComuni(3328).Comune = "CERETTO LOMELLINA"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3328).Provincia = "PV"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3328).Codice = "C508"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3328).CAP = "27030"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3329).Comune = "CERGNAGO"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3329).Provincia = "PV"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3329).Codice = "C509"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3329).CAP = "27020"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3330).Comune = "CERIALE"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3330).Provincia = "SV"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3330).Codice = "C510"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3330).CAP = "17023"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3331).Comune = "CERIANA"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3331).Provincia = "IM"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3331).Codice = "C511"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3331).CAP = "18034"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3332).Comune = "CERIANO"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3332).Provincia = "MI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3332).Codice = "C512"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3332).CAP = ""
        DF_CodiceFiscale_Funzioni.ElencoComuni(3333).Comune = "CERIANO LAGHETTO"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3333).Provincia = "MI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3333).Codice = "C512"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3333).CAP = "20020"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3334).Comune = "CERIGNALE"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3334).Provincia = "PC"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3334).Codice = "C513"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3334).CAP = "29020"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3335).Comune = "CERIGNOLA"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3335).Provincia = "FG"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3335).Codice = "C514"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3335).CAP = "71042"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3336).Comune = "CERISANO"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3336).Provincia = "CS"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3336).Codice = "C515"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3336).CAP = "87044"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3337).Comune = "CERMENATE"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3337).Provincia = "CO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3337).Codice = "C516"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3337).CAP = "22072"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3338).Comune = "CERMES * TSCHERMS"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3338).Provincia = "BZ"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3338).Codice = "A022"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3338).CAP = ""
        DF_CodiceFiscale_Funzioni.ElencoComuni(3339).Comune = "CERMIGNANO"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3339).Provincia = "TE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3339).Codice = "C517"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3339).CAP = "64037"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3340).Comune = "CERNETO"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3340).Provincia = "RM"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3340).Codice = "C518"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3340).CAP = ""
        DF_CodiceFiscale_Funzioni.ElencoComuni(3341).Comune = "CERNIZZA GORIZIANA"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3341).Provincia = "GO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3341).Codice = "C519"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3341).CAP = ""
        DF_CodiceFiscale_Funzioni.ElencoComuni(3342).Comune = "CERNOBBIO"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3342).Provincia = "CO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3342).Codice = "C520"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3342).CAP = "22012"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3343).Comune = "CERNUSCO ASINARIO"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3343).Provincia = "MI"
        ' C523 is shared with CERNUSCO SUL NAVIGLIO at 3348, which carries 20063, and the four
        ' rows between them hold C521 and C522. Within the CERNUSCO names the codes run C523,
        ' C521, C521, C521, C522, C523. Sorting by name and sorting by code give different orders
        ' even inside one family of names.
        DF_CodiceFiscale_Funzioni.ElencoComuni(3343).Codice = "C523"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3343).CAP = ""
        DF_CodiceFiscale_Funzioni.ElencoComuni(3344).Comune = "CERNUSCO LOMBARDONE"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3344).Provincia = "CO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3344).Codice = "C521"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3344).CAP = ""
        DF_CodiceFiscale_Funzioni.ElencoComuni(3345).Comune = "CERNUSCO LOMBARDONE"

        ' Rows 3344 and 3345 are identical, and 3346 differs from them only by LC and its CAP.
        ' C521 therefore shows up three times. A match on name plus CO returns two
        ' indistinguishable rows, and a match on name plus LC returns one.
        DF_CodiceFiscale_Funzioni.ElencoComuni(3345).Provincia = "CO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3345).Codice = "C521"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3345).CAP = ""
        DF_CodiceFiscale_Funzioni.ElencoComuni(3346).Comune = "CERNUSCO LOMBARDONE"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3346).Provincia = "LC"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3346).Codice = "C521"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3346).CAP = "23870"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3347).Comune = "CERNUSCO MONTEVECCHIA"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3347).Provincia = "CO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3347).Codice = "C522"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3347).CAP = ""
        DF_CodiceFiscale_Funzioni.ElencoComuni(3348).Comune = "CERNUSCO SUL NAVIGLIO"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3348).Provincia = "MI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3348).Codice = "C523"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3348).CAP = "20063"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3349).Comune = "CERRETO"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3349).Provincia = "AN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3349).Codice = "C524"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3349).CAP = ""
        DF_CodiceFiscale_Funzioni.ElencoComuni(3350).Comune = "CERRETO"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3350).Provincia = "BN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3350).Codice = "C525"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3350).CAP = ""
        DF_CodiceFiscale_Funzioni.ElencoComuni(3351).Comune = "CERRETO"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3351).Provincia = "NO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3351).Codice = "C526"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3351).CAP = ""
        DF_CodiceFiscale_Funzioni.ElencoComuni(3352).Comune = "CERRETO"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3352).Provincia = "PG"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3352).Codice = "C527"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3352).CAP = ""
        DF_CodiceFiscale_Funzioni.ElencoComuni(3353).Comune = "CERRETO"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3353).Provincia = "RM"
        ' The five rows named CERRETO, 3349 to 3353, carry C524, C525, C526, C527 and C518, and
        ' every one of them has an empty CAP. Each code returns on a longer CERRETO name: D'ESI
        ' under AN, SANNITA under BN, CASTELLO under VC and BI, DI SPOLETO under PG, and LAZIALE
        ' under RM. The RM code C518 also belongs to CERNETO at 3340, so three names hold it.
        DF_CodiceFiscale_Funzioni.ElencoComuni(3353).Codice = "C518"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3353).CAP = ""
        DF_CodiceFiscale_Funzioni.ElencoComuni(3354).Comune = "CERRETO CASTELLO"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3354).Provincia = "VC"
        ' C526 now spans three provinces: NO for CERRETO at 3351, and VC and BI for the two
        ' CERRETO CASTELLO rows. A check that takes the province of the first row found for a code
        ' and compares it with the province given by the user rejects two of the three valid
        ' combinations.
        DF_CodiceFiscale_Funzioni.ElencoComuni(3354).Codice = "C526"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3354).CAP = ""
        DF_CodiceFiscale_Funzioni.ElencoComuni(3355).Comune = "CERRETO CASTELLO"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3355).Provincia = "BI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3355).Codice = "C526"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3355).CAP = "13852"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3356).Comune = "CERRETO D'ASTI"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3356).Provincia = "AT"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3356).Codice = "C528"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3356).CAP = "14020"
        ' The three CERRETO names with D follow the ordinal rule: D'ASTI, then D'ESI, then DI
        ' SPOLETO. D'ASTI precedes D'ESI because A (code 65) is below E (code 69). Both precede DI
        ' SPOLETO because the apostrophe (code 39) is below I (code 73).
        DF_CodiceFiscale_Funzioni.ElencoComuni(3357).Comune = "CERRETO D'ESI"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3357).Provincia = "AN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3357).Codice = "C524"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3357).CAP = "60043"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3358).Comune = "CERRETO DI SPOLETO"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3358).Provincia = "PG"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3358).Codice = "C527"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3358).CAP = "06040"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3359).Comune = "CERRETO GRUE"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3359).Provincia = "AL"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3359).Codice = "C507"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3359).CAP = "15050"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3360).Comune = "CERRETO GUIDI"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3360).Provincia = "FI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3360).Codice = "C529"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3360).CAP = "50050"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3361).Comune = "CERRETO LAZIALE"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3361).Provincia = "RM"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3361).Codice = "C518"
        ' Option Strict Off at the head of the file allows implicit narrowing conversions. If CAP
        ' had a numeric type, these assignments would still compile and convert at run time,
        ' turning "00020" into 20. The declared String type of the field is what keeps both
        ' leading zeros, not the compiler. 00020 is also the CAP of CERVARA DI ROMA at 3388,
        ' another RM row.
        DF_CodiceFiscale_Funzioni.ElencoComuni(3361).CAP = "00020"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3362).Comune = "CERRETO SANNITA"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3362).Provincia = "BN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3362).Codice = "C525"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3362).CAP = "82032"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3363).Comune = "CERRETTO"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3363).Provincia = "AL"
        ' A code can be shared by different names in different provinces. C528 is CERRETTO under
        ' AL here and CERRETO D'ASTI under AT. C440 (AL, AT), C443 (GE, SV) and C535 (CO, VA) do
        ' the same. The province cannot be derived from the code.
        DF_CodiceFiscale_Funzioni.ElencoComuni(3363).Codice = "C528"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3363).CAP = ""
        DF_CodiceFiscale_Funzioni.ElencoComuni(3364).Comune = "CERRETTO"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3364).Provincia = "CN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3364).Codice = "C530"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3364).CAP = ""
        DF_CodiceFiscale_Funzioni.ElencoComuni(3365).Comune = "CERRETTO"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3365).Provincia = "PV"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3365).Codice = "C508"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3365).CAP = ""
        DF_CodiceFiscale_Funzioni.ElencoComuni(3366).Comune = "CERRETTO DELLE LANGHE"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3366).Provincia = "CN"
        ' CERRETTO under CN at 3364 and CERRETTO DELLE LANGHE share C530, and both have an empty
        ' CAP, so C530 has no postal code in this block. The CERRETTO rows under AL and PV hold
        ' C528 and C508, codes that also belong to CERRETO D'ASTI and CERETTO LOMELLINA.
        DF_CodiceFiscale_Funzioni.ElencoComuni(3366).Codice = "C530"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3366).CAP = ""
        DF_CodiceFiscale_Funzioni.ElencoComuni(3367).Comune = "CERRETTO LOMELLINO"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3367).Provincia = "PV"
        ' C508 is shared by CERETTO LOMELLINA at 3328, which has CAP 27030, and by CERRETTO at
        ' 3365 and CERRETTO LOMELLINO here, both with an empty CAP. LOMELLINO does not equal
        ' LOMELLINA, yet all three names yield the same code. The postal code for that code has to
        ' come from the earliest of the three rows.
        DF_CodiceFiscale_Funzioni.ElencoComuni(3367).Codice = "C508"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3367).CAP = ""
        DF_CodiceFiscale_Funzioni.ElencoComuni(3368).Comune = "CERRINA"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3368).Provincia = "AL"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3368).Codice = "C531"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3368).CAP = "15020"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3369).Comune = "CERRIONE"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3369).Provincia = "VC"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3369).Codice = "C532"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3369).CAP = ""
        DF_CodiceFiscale_Funzioni.ElencoComuni(3370).Comune = "CERRIONE"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3370).Provincia = "BI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3370).Codice = "C532"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3370).CAP = "13882"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3371).Comune = "CERRO"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3371).Provincia = "AL"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3371).Codice = "C533"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3371).CAP = ""
        DF_CodiceFiscale_Funzioni.ElencoComuni(3372).Comune = "CERRO"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3372).Provincia = "CB"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3372).Codice = "C534"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3372).CAP = ""
        DF_CodiceFiscale_Funzioni.ElencoComuni(3373).Comune = "CERRO"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3373).Provincia = "CO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3373).Codice = "C535"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3373).CAP = ""
        DF_CodiceFiscale_Funzioni.ElencoComuni(3374).Comune = "CERRO"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3374).Provincia = "MI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3374).Codice = "C536"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3374).CAP = ""
        DF_CodiceFiscale_Funzioni.ElencoComuni(3375).Comune = "CERRO"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3375).Provincia = "MI"
        ' Rows 3374 and 3375 are both CERRO under MI, yet they carry different codes, C536 and
        ' C537. Name and province together are not enough to pick one row here. Each code gets its
        ' CAP from a different longer name: 20070 from CERRO AL LAMBRO and 20023 from CERRO
        ' MAGGIORE. A lookup that returns the first match on name plus MI gives C536 and never
        ' C537.
        DF_CodiceFiscale_Funzioni.ElencoComuni(3375).Codice = "C537"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3375).CAP = ""
        DF_CodiceFiscale_Funzioni.ElencoComuni(3376).Comune = "CERRO"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3376).Provincia = "VR"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3376).Codice = "C538"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3376).CAP = ""
        DF_CodiceFiscale_Funzioni.ElencoComuni(3377).Comune = "CERRO AL LAMBRO"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3377).Provincia = "MI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3377).Codice = "C536"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3377).CAP = "20070"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3378).Comune = "CERRO AL VOLTURNO"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3378).Provincia = "IS"
        ' CERRO AL VOLTURNO shares C534 with CERRO at 3372, which is under CB, while this row is
        ' under IS. The province of a CAP-bearing row can differ from the province of the
        ' short-name row with the same code.
        DF_CodiceFiscale_Funzioni.ElencoComuni(3378).Codice = "C534"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3378).CAP = "86072"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3379).Comune = "CERRO LAGO MAGGIORE"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3379).Provincia = "VA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3379).Codice = "C535"
        ' Both C535 rows, CERRO under CO at 3373 and this one under VA, have an empty CAP. This
        ' code gets neither a postal code nor a single province from the rows here.
        DF_CodiceFiscale_Funzioni.ElencoComuni(3379).CAP = ""
        DF_CodiceFiscale_Funzioni.ElencoComuni(3380).Comune = "CERRO MAGGIORE"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3380).Provincia = "MI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3380).Codice = "C537"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3380).CAP = "20023"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3381).Comune = "CERRO TANARO"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3381).Provincia = "AT"
        ' CERRO TANARO repeats C533 from CERRO at 3371, AL there and AT here. Within the CERRO
        ' family, C533, C534 and C535 each span two provinces, while C536, C537 and C538 stay in
        ' one.
        DF_CodiceFiscale_Funzioni.ElencoComuni(3381).Codice = "C533"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3381).CAP = "14030"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3382).Comune = "CERRO VERONESE"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3382).Provincia = "VR"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3382).Codice = "C538"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3382).CAP = "37020"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3383).Comune = "CERSOSIMO"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3383).Provincia = "PZ"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3383).Codice = "C539"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3383).CAP = "85030"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3384).Comune = "CERTALDO"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3384).Provincia = "FI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3384).Codice = "C540"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3384).CAP = "50052"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3385).Comune = "CERTOSA DI PAVIA"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3385).Provincia = "PV"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3385).Codice = "C541"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3385).CAP = "27012"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3386).Comune = "CERVA"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3386).Provincia = "CZ"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3386).Codice = "C542"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3386).CAP = "88050"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3387).Comune = "CERVARA"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3387).Provincia = "RM"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3387).Codice = "C543"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3387).CAP = ""
        DF_CodiceFiscale_Funzioni.ElencoComuni(3388).Comune = "CERVARA DI ROMA"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3388).Provincia = "RM"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3388).Codice = "C543"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3388).CAP = "00020"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3389).Comune = "CERVARESE SANTA CROCE"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3389).Provincia = "PD"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3389).Codice = "C544"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3389).CAP = "35030"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3390).Comune = "CERVARO"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3390).Provincia = "FR"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3390).Codice = "C545"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3390).CAP = "03044"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3391).Comune = "CERVAROLO"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3391).Provincia = "VC"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3391).Codice = "C546"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3391).CAP = ""
        DF_CodiceFiscale_Funzioni.ElencoComuni(3392).Comune = "CERVASCA"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3392).Provincia = "CN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3392).Codice = "C547"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3392).CAP = "12010"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3393).Comune = "CERVATTO"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3393).Provincia = "VC"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3393).Codice = "C548"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3393).CAP = "13025"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3394).Comune = "CERVENO"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3394).Provincia = "BS"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3394).Codice = "C549"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3394).CAP = "25040"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3395).Comune = "CERVERE"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3395).Provincia = "CN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3395).Codice = "C550"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3395).CAP = "12040"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3396).Comune = "CERVESINA"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3396).Provincia = "PV"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3396).Codice = "C551"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3396).CAP = "27050"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3397).Comune = "CERVETERI"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3397).Provincia = "RM"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3397).Codice = "C552"
        ' Three of the five digits here are leading zeros, as with 00020 at 3361. CInt("00052") is
        ' 52, and Format(52, "00000") restores "00052". A length check Len(CAP) = 5 passes on the
        ' stored text but sees 2 characters on the converted number.
        DF_CodiceFiscale_Funzioni.ElencoComuni(3397).CAP = "00052"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3398).Comune = "CERVIA"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3398).Provincia = "RA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3398).Codice = "C553"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3398).CAP = "48015"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3399).Comune = "CERVICATI"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3399).Provincia = "CS"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3399).Codice = "C554"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3399).CAP = "87010"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3400).Comune = "CERVIGNANO"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3400).Provincia = "MI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3400).Codice = "C555"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3400).CAP = ""
        DF_CodiceFiscale_Funzioni.ElencoComuni(3401).Comune = "CERVIGNANO"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3401).Provincia = "UD"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3401).Codice = "C556"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3401).CAP = ""
        DF_CodiceFiscale_Funzioni.ElencoComuni(3402).Comune = "CERVIGNANO D'ADDA"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3402).Provincia = "MI"
        ' CERVIGNANO under MI and UD carries C555 and C556, and each code continues on a longer
        ' name: D'ADDA for C555 under MI and LO, and DEL FRIULI for C556 under UD. The three C555
        ' rows span two provinces, and only the LO row at 3403 has a CAP.
        DF_CodiceFiscale_Funzioni.ElencoComuni(3402).Codice = "C555"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3402).CAP = ""
        DF_CodiceFiscale_Funzioni.ElencoComuni(3403).Comune = "CERVIGNANO D'ADDA"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3403).Provincia = "LO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3403).Codice = "C555"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3403).CAP = "26832"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3404).Comune = "CERVIGNANO DEL FRIULI"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3404).Provincia = "UD"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3404).Codice = "C556"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3404).CAP = "33052"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3405).Comune = "CERVINARA"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3405).Provincia = "AV"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3405).Codice = "C557"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3405).CAP = "83012"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3406).Comune = "CERVINO"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3406).Provincia = "CE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3406).Codice = "C558"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3406).CAP = "81023"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3407).Comune = "CERVO"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3407).Provincia = "IM"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3407).Codice = "C559"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3407).CAP = "18010"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3408).Comune = "CERZETO"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3408).Provincia = "CS"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3408).Codice = "C560"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3408).CAP = "87040"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3409).Comune = "CESA"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3409).Provincia = "CE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3409).Codice = "C561"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3409).CAP = "81030"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3410).Comune = "CESANA"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3410).Provincia = "BL"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3410).Codice = "C562"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3410).CAP = ""
        DF_CodiceFiscale_Funzioni.ElencoComuni(3411).Comune = "CESANA"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3411).Provincia = "CO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3411).Codice = "C563"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3411).CAP = ""
        DF_CodiceFiscale_Funzioni.ElencoComuni(3412).Comune = "CESANA"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3412).Provincia = "TO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3412).Codice = "C564"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3412).CAP = ""
        DF_CodiceFiscale_Funzioni.ElencoComuni(3413).Comune = "CESANA BRIANZA"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3413).Provincia = "CO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3413).Codice = "C563"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3413).CAP = ""
        DF_CodiceFiscale_Funzioni.ElencoComuni(3414).Comune = "CESANA BRIANZA"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3414).Provincia = "LC"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3414).Codice = "C563"
        ' C563 is on four rows, 3411 and 3413 to 3415, spread over three names (CESANA, CESANA
        ' BRIANZA and CESANA DI BRIANZA) and two provinces. Only this LC row carries a CAP, 23861,
        ' so a code lookup that takes either the first or the last match gets an empty value. As
        ' with CENATE, a form with DI and one without share the code. The other two CESANA rows,
        ' under BL and TO, hold C562 and C564 with empty CAPs.
        DF_CodiceFiscale_Funzioni.ElencoComuni(3414).CAP = "23861"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3415).Comune = "CESANA DI BRIANZA"

        DF_CodiceFiscale_Funzioni.ElencoComuni(3415).Provincia = "CO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(3415).Codice = "C563"
        ' This row closes the range the method fills. A row appended after it raises the top index
        ' above 3415, which changes the range the summary states, and the new index must still lie
        ' within ElencoComuni.
        DF_CodiceFiscale_Funzioni.ElencoComuni(3415).CAP = ""
    End Sub
End Module
