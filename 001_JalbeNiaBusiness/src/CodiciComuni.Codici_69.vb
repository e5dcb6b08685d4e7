' Fills indices 13868 through 14037 of the ElencoComuni array, 170 rows in all, giving each row
' four string fields: Comune, Provincia, Codice and CAP. The method takes no arguments, reads
' nothing and returns nothing, so its whole effect is the state it leaves in that array. Rows run
' in ordinal order of Comune, and no single field is unique: names repeat across provinces,
' several rows share one Codice, and some rows repeat another row exactly. Being Private in a
' Partial Module, it runs only when other code of CodiciComuni calls it, after ElencoComuni exists
' with an upper bound of at least 14037.
Partial Module CodiciComuni

#Region " Codici "

    ''' <summary>
    ''' Every statement is an indexed write, so if the array is shorter than 14038 elements the
    ''' first write past its end raises IndexOutOfRangeException, and every row written before that
    ''' point stays as written. Calling the method a second time rewrites the same 170 rows with the
    ''' same values, so repeating the call changes nothing.
    ''' </summary>
    Private Sub Codici_69()

        ' Each row takes four consecutive assignments to one index. A new row needs all four, at
        ' an index no other code writes to, because a second write to the same index silently
        ' replaces the earlier values and the last writer wins.
        ElencoComuni(13868).Comune = "VITA"
        ElencoComuni(13868).Provincia = "TP"
        ElencoComuni(13868).Codice = "M081"
        ElencoComuni(13868).CAP = "91010"

        ' CAP is held as a string so leading zeros survive: "01100" has five characters, while
        ' converting it to an Integer gives 1100, which has only four digits. Compare or display
        ' CAP as text, not as a number.
        ElencoComuni(13869).Comune = "VITERBO"
        ElencoComuni(13869).Provincia = "VT"
        ElencoComuni(13869).Codice = "M082"
        ElencoComuni(13869).CAP = "01100"

        ElencoComuni(13870).Comune = "VITICUSO"
        ElencoComuni(13870).Provincia = "FR"
        ElencoComuni(13870).Codice = "M083"
        ElencoComuni(13870).CAP = "03040"

        ' CAP is a zero-length string here, as on many rows of this block, so code that reads CAP
        ' has to accept a value that is not five digits.
        ElencoComuni(13871).Comune = "VITICUSO E ACQUAFONDATA"
        ElencoComuni(13871).Provincia = "CE"
        ElencoComuni(13871).Codice = "M084"
        ElencoComuni(13871).CAP = ""

        ' Index 13872 repeats every field of 13871, so the two rows can be told apart only by
        ' their index. A search on any field or combination of fields finds both.
        ElencoComuni(13872).Comune = "VITICUSO E ACQUAFONDATA"
        ElencoComuni(13872).Provincia = "CE"
        ElencoComuni(13872).Codice = "M084"
        ElencoComuni(13872).CAP = ""

        ElencoComuni(13873).Comune = "VITO D'ASIO"
        ElencoComuni(13873).Provincia = "PN"
        ElencoComuni(13873).Codice = "M085"
        ElencoComuni(13873).CAP = "33090"

        ElencoComuni(13874).Comune = "VITORCHIANO"
        ElencoComuni(13874).Provincia = "VT"
        ElencoComuni(13874).Codice = "M086"
        ElencoComuni(13874).CAP = "01030"

        ElencoComuni(13875).Comune = "VITTADONE"
        ElencoComuni(13875).Provincia = "MI"
        ElencoComuni(13875).Codice = "M087"
        ElencoComuni(13875).CAP = ""

        ElencoComuni(13876).Comune = "VITTORIA"
        ElencoComuni(13876).Provincia = "RG"
        ElencoComuni(13876).Codice = "M088"
        ElencoComuni(13876).CAP = "97019"

        ' VITTORIO here and VITTORIO VENETO at 13878 carry the same Codice "M089", so Codice is
        ' not a unique key. A lookup by code must expect more than one row. Often, as here, the
        ' shorter name has an empty CAP and the fuller name has one.
        ElencoComuni(13877).Comune = "VITTORIO"
        ElencoComuni(13877).Provincia = "TV"
        ElencoComuni(13877).Codice = "M089"
        ElencoComuni(13877).CAP = ""

        ElencoComuni(13878).Comune = "VITTORIO VENETO"
        ElencoComuni(13878).Provincia = "TV"
        ElencoComuni(13878).Codice = "M089"
        ElencoComuni(13878).CAP = "31029"

        ElencoComuni(13879).Comune = "VITTORITO"
        ElencoComuni(13879).Provincia = "AQ"
        ElencoComuni(13879).Codice = "M090"
        ElencoComuni(13879).CAP = "67030"

        ElencoComuni(13880).Comune = "VITTUONE"
        ElencoComuni(13880).Provincia = "MI"
        ElencoComuni(13880).Codice = "M091"
        ElencoComuni(13880).CAP = "20010"

        ' VITULACCIO (13881) and VITULAZIO (13883) share "M092", but VITULANO sits between them.
        ' Rows with the same Codice need not be adjacent, so a search by code cannot stop at the
        ' first row that differs.
        ElencoComuni(13881).Comune = "VITULACCIO"
        ElencoComuni(13881).Provincia = "CE"
        ElencoComuni(13881).Codice = "M092"
        ElencoComuni(13881).CAP = ""

        ElencoComuni(13882).Comune = "VITULANO"
        ElencoComuni(13882).Provincia = "BN"
        ElencoComuni(13882).Codice = "M093"
        ElencoComuni(13882).CAP = "82038"

        ElencoComuni(13883).Comune = "VITULAZIO"
        ElencoComuni(13883).Provincia = "CE"
        ElencoComuni(13883).Codice = "M092"
        ElencoComuni(13883).CAP = "81041"

        ElencoComuni(13884).Comune = "VIU'"
        ElencoComuni(13884).Provincia = "TO"
        ElencoComuni(13884).Codice = "M094"
        ElencoComuni(13884).CAP = "10070"

        ' The name VIVARO appears twice, with Provincia RM and Codice "M095" here, and with PN and
        ' "M096" at 13886. Comune alone therefore does not pick one row; pairing it with Provincia
        ' does. For example, VIVARO with PN gives M096 and CAP "33099".
        ElencoComuni(13885).Comune = "VIVARO"
        ElencoComuni(13885).Provincia = "RM"
        ElencoComuni(13885).Codice = "M095"
        ElencoComuni(13885).CAP = ""

        ElencoComuni(13886).Comune = "VIVARO"
        ElencoComuni(13886).Provincia = "PN"
        ElencoComuni(13886).Codice = "M096"
        ElencoComuni(13886).CAP = "33099"

        ' VIVARO ROMANO reuses "M095" from the RM row of VIVARO at 13885. The two rows are two
        ' entries away from each other, not side by side.
        ElencoComuni(13887).Comune = "VIVARO ROMANO"
        ElencoComuni(13887).Provincia = "RM"
        ElencoComuni(13887).Codice = "M095"
        ElencoComuni(13887).CAP = "00020"

        ElencoComuni(13888).Comune = "VIVENTE"
        ElencoComuni(13888).Provincia = "PV"
        ElencoComuni(13888).Codice = "M097"
        ElencoComuni(13888).CAP = ""

        ' VIVERONE appears under VC and under BI with the same Codice "M098". Here even the pair
        ' of name and code matches two rows; only Provincia separates them, and only the BI row
        ' carries a CAP.
        ElencoComuni(13889).Comune = "VIVERONE"
        ElencoComuni(13889).Provincia = "VC"
        ElencoComuni(13889).Codice = "M098"
        ElencoComuni(13889).CAP = ""

        ElencoComuni(13890).Comune = "VIVERONE"
        ElencoComuni(13890).Provincia = "BI"
        ElencoComuni(13890).Codice = "M098"
        ElencoComuni(13890).CAP = "13886"

        ' The asterisk with its surrounding spaces is part of the stored name, so an exact match
        ' on Comune must include " * " as written. ZEDES * TSCHOEFS at 13971 has the same form.
        ElencoComuni(13891).Comune = "VIZZE * PFITSCH"
        ElencoComuni(13891).Provincia = "BZ"
        ElencoComuni(13891).Codice = "M099"
        ElencoComuni(13891).CAP = ""

        ElencoComuni(13892).Comune = "VIZZINI"
        ElencoComuni(13892).Provincia = "CT"
        ElencoComuni(13892).Codice = "M100"
        ElencoComuni(13892).CAP = "95049"

        ElencoComuni(13893).Comune = "VIZZOLA"
        ElencoComuni(13893).Provincia = "MI"
        ElencoComuni(13893).Codice = "M101"
        ElencoComuni(13893).CAP = ""

        ElencoComuni(13894).Comune = "VIZZOLA TICINO"
        ElencoComuni(13894).Provincia = "VA"
        ElencoComuni(13894).Codice = "M101"
        ElencoComuni(13894).CAP = "21010"

        ElencoComuni(13895).Comune = "VIZZOLO"
        ElencoComuni(13895).Provincia = "MI"
        ElencoComuni(13895).Codice = "M102"
        ElencoComuni(13895).CAP = ""

        ElencoComuni(13896).Comune = "VIZZOLO PREDABISSI"
        ElencoComuni(13896).Provincia = "MI"
        ElencoComuni(13896).Codice = "M102"
        ElencoComuni(13896).CAP = "20070"

        ' "VO" is a two-character name and sorts before VOBARNO because it is a prefix of it. Code
        ' that matches names by prefix would return both rows, and many more that also start with
        ' VO, for the input "VO".
        ElencoComuni(13897).Comune = "VO"
        ElencoComuni(13897).Provincia = "PD"
        ElencoComuni(13897).Codice = "M103"
        ElencoComuni(13897).CAP = "35030"

        ElencoComuni(13898).Comune = "VOBARNO"
        ElencoComuni(13898).Provincia = "BS"
        ElencoComuni(13898).Codice = "M104"
        ElencoComuni(13898).CAP = "25079"

        ElencoComuni(13899).Comune = "VOBBIA"
        ElencoComuni(13899).Provincia = "GE"
        ElencoComuni(13899).Codice = "M105"
        ElencoComuni(13899).CAP = "16010"

        ElencoComuni(13900).Comune = "VOCCA"
        ElencoComuni(13900).Provincia = "VC"
        ElencoComuni(13900).Codice = "M106"
        ElencoComuni(13900).CAP = "13020"

        ElencoComuni(13901).Comune = "VOCOGNO E PRESTINONE"
        ElencoComuni(13901).Provincia = "NO"
        ElencoComuni(13901).Codice = "M107"
        ElencoComuni(13901).CAP = ""

        ElencoComuni(13902).Comune = "VODO DI CADORE"
        ElencoComuni(13902).Provincia = "BL"
        ElencoComuni(13902).Codice = "M108"
        ElencoComuni(13902).CAP = ""

        ElencoComuni(13903).Comune = "VOGHERA"
        ElencoComuni(13903).Provincia = "PV"
        ElencoComuni(13903).Codice = "M109"
        ElencoComuni(13903).CAP = "27058"

        ElencoComuni(13904).Comune = "VOGHIERA"
        ElencoComuni(13904).Provincia = "FE"
        ElencoComuni(13904).Codice = "M110"
        ElencoComuni(13904).CAP = "44019"

        ElencoComuni(13905).Comune = "VOGOGNA"
        ElencoComuni(13905).Provincia = "NO"
        ElencoComuni(13905).Codice = "M111"
        ElencoComuni(13905).CAP = ""

        ElencoComuni(13906).Comune = "VOGOGNA"
        ElencoComuni(13906).Provincia = "VB"
        ElencoComuni(13906).Codice = "M111"
        ElencoComuni(13906).CAP = "28805"

        ElencoComuni(13907).Comune = "VOISSIZZA DI COMENO"
        ElencoComuni(13907).Provincia = "GO"
        ElencoComuni(13907).Codice = "M112"
        ElencoComuni(13907).CAP = ""

        ElencoComuni(13908).Comune = "VOLANO"
        ElencoComuni(13908).Provincia = "TN"
        ElencoComuni(13908).Codice = "M113"
        ElencoComuni(13908).CAP = "38060"

        ' VOLCIANO carries "H484" while its neighbours carry M113 and M114, so Codice does not
        ' follow the alphabetical or index order. A code cannot be worked out from a row's
        ' position, and rows cannot be assumed sorted by Codice. VOLPINO at 13920 ("D117") shows
        ' the same thing.
        ElencoComuni(13909).Comune = "VOLCIANO"
        ElencoComuni(13909).Provincia = "BS"
        ElencoComuni(13909).Codice = "H484"
        ElencoComuni(13909).CAP = ""

        ElencoComuni(13910).Comune = "VOLDOMINO"
        ElencoComuni(13910).Provincia = "VA"
        ElencoComuni(13910).Codice = "M114"
        ElencoComuni(13910).CAP = "21016"

        ElencoComuni(13911).Comune = "VOLLA"
        ElencoComuni(13911).Provincia = "NA"
        ElencoComuni(13911).Codice = "M115"
        ElencoComuni(13911).CAP = "80040"

        ElencoComuni(13912).Comune = "VOLONGO"
        ElencoComuni(13912).Provincia = "CR"
        ElencoComuni(13912).Codice = "M116"
        ElencoComuni(13912).CAP = "26030"

        ElencoComuni(13913).Comune = "VOLOSCA"
        ElencoComuni(13913).Provincia = "FM"
        ElencoComuni(13913).Codice = "M117"
        ElencoComuni(13913).CAP = ""

        ElencoComuni(13914).Comune = "VOLPAGO"
        ElencoComuni(13914).Provincia = "TV"
        ElencoComuni(13914).Codice = "M118"
        ElencoComuni(13914).CAP = ""

        ElencoComuni(13915).Comune = "VOLPAGO DEL MONTELLO"
        ElencoComuni(13915).Provincia = "TV"
        ElencoComuni(13915).Codice = "M118"
        ElencoComuni(13915).CAP = "31040"

        ElencoComuni(13916).Comune = "VOLPARA"
        ElencoComuni(13916).Provincia = "PV"
        ElencoComuni(13916).Codice = "M119"
        ElencoComuni(13916).CAP = "27047"

        ElencoComuni(13917).Comune = "VOLPEDO"
        ElencoComuni(13917).Provincia = "AL"
        ElencoComuni(13917).Codice = "M120"
        ElencoComuni(13917).CAP = "15059"

        ElencoComuni(13918).Comune = "VOLPEGLINO"
        ElencoComuni(13918).Provincia = "AL"
        ElencoComuni(13918).Codice = "M121"
        ElencoComuni(13918).CAP = "15050"

        ElencoComuni(13919).Comune = "VOLPIANO"
        ElencoComuni(13919).Provincia = "TO"
        ElencoComuni(13919).Codice = "M122"
        ElencoComuni(13919).CAP = "10088"

        ElencoComuni(13920).Comune = "VOLPINO"
        ElencoComuni(13920).Provincia = "BG"
        ElencoComuni(13920).Codice = "D117"
        ElencoComuni(13920).CAP = ""

        ElencoComuni(13921).Comune = "VOLTA MANTOVANA"
        ElencoComuni(13921).Provincia = "MN"
        ElencoComuni(13921).Codice = "M125"
        ElencoComuni(13921).CAP = "46049"

        ' "VOLTA MANTOVANA" sorts before "VOLTA=ALTOVOLTA", which sorts before "VOLTAGGIO",
        ' because a space (32) comes before '=' (61), which comes before 'G' (71). Provincia here
        ' is the single character "*", so code that expects a two-letter Provincia must allow a
        ' shorter value.
        ElencoComuni(13922).Comune = "VOLTA=ALTOVOLTA"
        ElencoComuni(13922).Provincia = "*"
        ElencoComuni(13922).Codice = "Z354"
        ElencoComuni(13922).CAP = ""

        ElencoComuni(13923).Comune = "VOLTAGGIO"
        ElencoComuni(13923).Provincia = "AL"
        ElencoComuni(13923).Codice = "M123"
        ElencoComuni(13923).CAP = "15060"

        ElencoComuni(13924).Comune = "VOLTAGO"
        ElencoComuni(13924).Provincia = "BL"
        ElencoComuni(13924).Codice = "M124"
        ElencoComuni(13924).CAP = ""

        ElencoComuni(13925).Comune = "VOLTAGO AGORDINO"
        ElencoComuni(13925).Provincia = "BL"
        ElencoComuni(13925).Codice = "M124"
        ElencoComuni(13925).CAP = "32020"

        ElencoComuni(13926).Comune = "VOLTERRA"
        ElencoComuni(13926).Provincia = "PI"
        ElencoComuni(13926).Codice = "M126"
        ElencoComuni(13926).CAP = "56048"

        ElencoComuni(13927).Comune = "VOLTIDO"
        ElencoComuni(13927).Provincia = "CR"
        ElencoComuni(13927).Codice = "M127"
        ElencoComuni(13927).CAP = "26034"

        ElencoComuni(13928).Comune = "VOLTORRE"
        ElencoComuni(13928).Provincia = "VA"
        ElencoComuni(13928).Codice = "M128"
        ElencoComuni(13928).CAP = ""

        ElencoComuni(13929).Comune = "VOLTRI"
        ElencoComuni(13929).Provincia = "GE"
        ElencoComuni(13929).Codice = "M129"
        ElencoComuni(13929).CAP = "16158"

        ElencoComuni(13930).Comune = "VOLTURARA"
        ElencoComuni(13930).Provincia = "AV"
        ElencoComuni(13930).Codice = "M130"
        ElencoComuni(13930).CAP = ""

        ElencoComuni(13931).Comune = "VOLTURARA"
        ElencoComuni(13931).Provincia = "FG"
        ElencoComuni(13931).Codice = "M131"
        ElencoComuni(13931).CAP = ""

        ElencoComuni(13932).Comune = "VOLTURARA APPULA"
        ElencoComuni(13932).Provincia = "FG"
        ElencoComuni(13932).Codice = "M131"
        ElencoComuni(13932).CAP = "71030"

        ElencoComuni(13933).Comune = "VOLTURARA IRPINA"
        ElencoComuni(13933).Provincia = "AV"
        ElencoComuni(13933).Codice = "M130"
        ElencoComuni(13933).CAP = "83050"

        ElencoComuni(13934).Comune = "VOLTURINO"
        ElencoComuni(13934).Provincia = "FG"
        ElencoComuni(13934).Codice = "M132"
        ElencoComuni(13934).CAP = "71030"

        ElencoComuni(13935).Comune = "VOLVERA"
        ElencoComuni(13935).Provincia = "TO"
        ElencoComuni(13935).Codice = "M133"
        ElencoComuni(13935).CAP = "10040"

        ElencoComuni(13936).Comune = "VOLZANA"
        ElencoComuni(13936).Provincia = "GO"
        ElencoComuni(13936).Codice = "M134"
        ElencoComuni(13936).CAP = ""

        ElencoComuni(13937).Comune = "VOSCHIA"
        ElencoComuni(13937).Provincia = "GO"
        ElencoComuni(13937).Codice = "M135"
        ElencoComuni(13937).CAP = ""

        ElencoComuni(13938).Comune = "VOTTIGNASCO"
        ElencoComuni(13938).Provincia = "CN"
        ElencoComuni(13938).Codice = "M136"
        ElencoComuni(13938).CAP = "12020"

        ' Provincia is "F" on this row, while the other rows in this block whose Codice starts
        ' with Z, such as 13922, 13941 and 13950, use "*". A test for "*" alone does not select
        ' this row.
        ElencoComuni(13939).Comune = "WALLIS E FUTUNA (ISOLE)"
        ElencoComuni(13939).Provincia = "F"
        ElencoComuni(13939).Codice = "Z729"
        ElencoComuni(13939).CAP = ""

        ElencoComuni(13940).Comune = "XITTA"
        ElencoComuni(13940).Provincia = "TP"
        ElencoComuni(13940).Codice = "M137"
        ElencoComuni(13940).CAP = "91020"

        ' YEMEN and the longer name at 13942 have different Codice values, Z246 and Z250. Both
        ' stay as separate rows with the same "*" Provincia.
        ElencoComuni(13941).Comune = "YEMEN"
        ElencoComuni(13941).Provincia = "*"
        ElencoComuni(13941).Codice = "Z246"
        ElencoComuni(13941).CAP = ""

        ElencoComuni(13942).Comune = "YEMEN REPUBBLICA DEMOCRATICA POPOLARE"
        ElencoComuni(13942).Provincia = "*"
        ElencoComuni(13942).Codice = "Z250"
        ElencoComuni(13942).CAP = ""

        ElencoComuni(13943).Comune = "ZACCANOPOLI"
        ElencoComuni(13943).Provincia = "CZ"
        ElencoComuni(13943).Codice = "M138"
        ElencoComuni(13943).CAP = ""

        ElencoComuni(13944).Comune = "ZACCANOPOLI"
        ElencoComuni(13944).Provincia = "VV"
        ElencoComuni(13944).Codice = "M138"
        ElencoComuni(13944).CAP = "89867"

        ElencoComuni(13945).Comune = "ZAFFERANA ETNEA"
        ElencoComuni(13945).Provincia = "CT"
        ElencoComuni(13945).Codice = "M139"
        ElencoComuni(13945).CAP = "95019"

        ElencoComuni(13946).Comune = "ZAGARISE"
        ElencoComuni(13946).Provincia = "CZ"
        ElencoComuni(13946).Codice = "M140"
        ElencoComuni(13946).CAP = "88050"

        ElencoComuni(13947).Comune = "ZAGAROLO"
        ElencoComuni(13947).Provincia = "RM"
        ElencoComuni(13947).Codice = "M141"
        ElencoComuni(13947).CAP = "00039"

        ElencoComuni(13948).Comune = "ZAIRE"
        ElencoComuni(13948).Provincia = "*"
        ElencoComuni(13948).Codice = "Z312"
        ElencoComuni(13948).CAP = ""

        ElencoComuni(13949).Comune = "ZAMBANA"
        ElencoComuni(13949).Provincia = "TN"
        ElencoComuni(13949).Codice = "M142"
        ElencoComuni(13949).CAP = "38010"

        ElencoComuni(13950).Comune = "ZAMBIA"
        ElencoComuni(13950).Provincia = "*"
        ElencoComuni(13950).Codice = "Z355"
        ElencoComuni(13950).CAP = ""

        ElencoComuni(13951).Comune = "ZAMBRONE"
        ElencoComuni(13951).Provincia = "CZ"
        ElencoComuni(13951).Codice = "M143"
        ElencoComuni(13951).CAP = ""

        ElencoComuni(13952).Comune = "ZAMBRONE"
        ElencoComuni(13952).Provincia = "VV"
        ElencoComuni(13952).Codice = "M143"
        ElencoComuni(13952).CAP = "89868"

        ElencoComuni(13953).Comune = "ZANAVASCO"
        ElencoComuni(13953).Provincia = "MI"
        ElencoComuni(13953).Codice = "B938"
        ElencoComuni(13953).CAP = ""

        ' Index 13955 repeats 13954 field for field, CAP "24060" included. A count of rows for
        ' ZANDOBBIO is therefore two, not one.
        ElencoComuni(13954).Comune = "ZANDOBBIO"
        ElencoComuni(13954).Provincia = "BG"
        ElencoComuni(13954).Codice = "M144"
        ElencoComuni(13954).CAP = "24060"

        ElencoComuni(13955).Comune = "ZANDOBBIO"
        ElencoComuni(13955).Provincia = "BG"
        ElencoComuni(13955).Codice = "M144"
        ElencoComuni(13955).CAP = "24060"

        ' "ZANE'" comes before "ZANENGO" because the apostrophe (39) sorts before 'N' (78) in
        ' ordinal order. The apostrophe is stored as part of the name, as in VIU' and ZOPPE'.
        ElencoComuni(13956).Comune = "ZANE'"
        ElencoComuni(13956).Provincia = "VI"
        ElencoComuni(13956).Codice = "M145"
        ElencoComuni(13956).CAP = "36010"

        ElencoComuni(13957).Comune = "ZANENGO"
        ElencoComuni(13957).Provincia = "CR"
        ElencoComuni(13957).Codice = "M146"
        ElencoComuni(13957).CAP = ""

        ElencoComuni(13958).Comune = "ZANICA"
        ElencoComuni(13958).Provincia = "BG"
        ElencoComuni(13958).Codice = "M147"
        ElencoComuni(13958).CAP = "24050"

        ElencoComuni(13959).Comune = "ZANZIBAR"
        ElencoComuni(13959).Provincia = "*"
        ElencoComuni(13959).Codice = "Z356"
        ElencoComuni(13959).CAP = ""

        ElencoComuni(13960).Comune = "ZAPPELLO CON BOLZONE"
        ElencoComuni(13960).Provincia = "CR"
        ElencoComuni(13960).Codice = "M148"
        ElencoComuni(13960).CAP = ""

        ' ZAPPONETA's "M267" sits between M148 and M149, another Codice outside the run of its
        ' neighbours. Because numbers in this block are not contiguous, the next free number
        ' cannot be read from the surrounding rows.
        ElencoComuni(13961).Comune = "ZAPPONETA"
        ElencoComuni(13961).Provincia = "FG"
        ElencoComuni(13961).Codice = "M267"
        ElencoComuni(13961).CAP = "71030"

        ' Provincia here is "ZA". That value is not used by any other row in this block, so a
        ' check against a fixed list of Provincia values taken from these rows alone would not
        ' cover it.
        ElencoComuni(13962).Comune = "ZARA"
        ElencoComuni(13962).Provincia = "ZA"
        ElencoComuni(13962).Codice = "M149"
        ElencoComuni(13962).CAP = ""

        ' Indices 13963 through 13968 form three pairs, and the two rows of each pair are equal in
        ' every field: ZAVATTARELLO, ZAVATTARELLO VALVERDE and ZECCONE. ZAVATTARELLO (M150) and
        ' ZAVATTARELLO VALVERDE (M151) are distinct names with distinct codes, even though one
        ' name is a prefix of the other.
        ElencoComuni(13963).Comune = "ZAVATTARELLO"
        ElencoComuni(13963).Provincia = "PV"
        ElencoComuni(13963).Codice = "M150"
        ElencoComuni(13963).CAP = "27059"

        ElencoComuni(13964).Comune = "ZAVATTARELLO"
        ElencoComuni(13964).Provincia = "PV"
        ElencoComuni(13964).Codice = "M150"
        ElencoComuni(13964).CAP = "27059"

        ElencoComuni(13965).Comune = "ZAVATTARELLO VALVERDE"
        ElencoComuni(13965).Provincia = "PV"
        ElencoComuni(13965).Codice = "M151"
        ElencoComuni(13965).CAP = ""

        ElencoComuni(13966).Comune = "ZAVATTARELLO VALVERDE"
        ElencoComuni(13966).Provincia = "PV"
        ElencoComuni(13966).Codice = "M151"
        ElencoComuni(13966).CAP = ""

        ElencoComuni(13967).Comune = "ZECCONE"
        ElencoComuni(13967).Provincia = "PV"
        ElencoComuni(13967).Codice = "M152"
        ElencoComuni(13967).CAP = "27010"

        ElencoComuni(13968).Comune = "ZECCONE"
        ElencoComuni(13968).Provincia = "PV"
        ElencoComuni(13968).Codice = "M152"
        ElencoComuni(13968).CAP = "27010"

        ' ZEDDIANI appears under CA with no CAP and under OR with CAP "09070", both with "M153".
        ' This is the same shape as VIVERONE, and the CAP again keeps its leading zero only
        ' because it is a string.
        ElencoComuni(13969).Comune = "ZEDDIANI"
        ElencoComuni(13969).Provincia = "CA"
        ElencoComuni(13969).Codice = "M153"
        ElencoComuni(13969).CAP = ""

        ElencoComuni(13970).Comune = "ZEDDIANI"
        ElencoComuni(13970).Provincia = "OR"
        ElencoComuni(13970).Codice = "M153"
        ElencoComuni(13970).CAP = "09070"

        ElencoComuni(13971).Comune = "ZEDES * TSCHOEFS"
        ElencoComuni(13971).Provincia = "BZ"
        ElencoComuni(13971).Codice = "C590"
        ElencoComuni(13971).CAP = ""

        ElencoComuni(13972).Comune = "ZELARINO"
        ElencoComuni(13972).Provincia = "VE"
        ElencoComuni(13972).Codice = "M154"
        ElencoComuni(13972).CAP = "30174"

        ElencoComuni(13973).Comune = "ZELATA"
        ElencoComuni(13973).Provincia = "PV"
        ElencoComuni(13973).Codice = "M155"
        ElencoComuni(13973).CAP = ""

        ElencoComuni(13974).Comune = "ZELBIO"
        ElencoComuni(13974).Provincia = "CO"
        ElencoComuni(13974).Codice = "M156"
        ElencoComuni(13974).CAP = "22020"

        ElencoComuni(13975).Comune = "ZELBIO VELESO"
        ElencoComuni(13975).Provincia = "CO"
        ElencoComuni(13975).Codice = "M157"
        ElencoComuni(13975).CAP = ""

        ElencoComuni(13976).Comune = "ZELBIO VELESO"
        ElencoComuni(13976).Provincia = "CO"
        ElencoComuni(13976).Codice = "M157"
        ElencoComuni(13976).CAP = ""

        ' ZELO BUON PERSICO is listed under MI and under LO with the same "M158". Filtering by
        ' Provincia MI returns the CAP-less row, while LO returns the one with "26839".
        ElencoComuni(13977).Comune = "ZELO BUON PERSICO"
        ElencoComuni(13977).Provincia = "MI"
        ElencoComuni(13977).Codice = "M158"
        ElencoComuni(13977).CAP = ""

        ElencoComuni(13978).Comune = "ZELO BUON PERSICO"
        ElencoComuni(13978).Provincia = "LO"
        ElencoComuni(13978).Codice = "M158"
        ElencoComuni(13978).CAP = "26839"

        ElencoComuni(13979).Comune = "ZELO FORAMAGNO"
        ElencoComuni(13979).Provincia = "MI"
        ElencoComuni(13979).Codice = "M159"
        ElencoComuni(13979).CAP = ""

        ElencoComuni(13980).Comune = "ZELO SURRIGONE"
        ElencoComuni(13980).Provincia = "MI"
        ElencoComuni(13980).Codice = "M160"
        ElencoComuni(13980).CAP = "20080"

        ElencoComuni(13981).Comune = "ZEME"
        ElencoComuni(13981).Provincia = "PV"
        ElencoComuni(13981).Codice = "M161"
        ElencoComuni(13981).CAP = "27030"

        ElencoComuni(13982).Comune = "ZENEVREDO"
        ElencoComuni(13982).Provincia = "PV"
        ElencoComuni(13982).Codice = "M162"
        ElencoComuni(13982).CAP = "27049"

        ElencoComuni(13983).Comune = "ZENSON DI PIAVE"
        ElencoComuni(13983).Provincia = "TV"
        ElencoComuni(13983).Codice = "M163"
        ElencoComuni(13983).CAP = "31050"

        ElencoComuni(13984).Comune = "ZEPPARA"
        ElencoComuni(13984).Provincia = "CA"
        ElencoComuni(13984).Codice = "M164"
        ElencoComuni(13984).CAP = ""

        ElencoComuni(13985).Comune = "ZERBA"
        ElencoComuni(13985).Provincia = "PC"
        ElencoComuni(13985).Codice = "M165"
        ElencoComuni(13985).CAP = "29020"

        ElencoComuni(13986).Comune = "ZERBO"
        ElencoComuni(13986).Provincia = "PV"
        ElencoComuni(13986).Codice = "M166"
        ElencoComuni(13986).CAP = "27017"

        ElencoComuni(13987).Comune = "ZERBOLO'"
        ElencoComuni(13987).Provincia = "PV"
        ElencoComuni(13987).Codice = "M167"
        ElencoComuni(13987).CAP = "27020"

        ElencoComuni(13988).Comune = "ZERFALIU"
        ElencoComuni(13988).Provincia = "CA"
        ElencoComuni(13988).Codice = "M168"
        ElencoComuni(13988).CAP = ""

        ElencoComuni(13989).Comune = "ZERFALIU"
        ElencoComuni(13989).Provincia = "OR"
        ElencoComuni(13989).Codice = "M168"
        ElencoComuni(13989).CAP = "09070"

        ElencoComuni(13990).Comune = "ZERI"
        ElencoComuni(13990).Provincia = "MS"
        ElencoComuni(13990).Codice = "M169"
        ElencoComuni(13990).CAP = "54029"

        ElencoComuni(13991).Comune = "ZERMEGHEDO"
        ElencoComuni(13991).Provincia = "VI"
        ElencoComuni(13991).Codice = "M170"
        ElencoComuni(13991).CAP = "36050"

        ElencoComuni(13992).Comune = "ZERO BRANCO"
        ElencoComuni(13992).Provincia = "TV"
        ElencoComuni(13992).Codice = "M171"
        ElencoComuni(13992).CAP = "31059"

        ElencoComuni(13993).Comune = "ZEVIO"
        ElencoComuni(13993).Provincia = "VR"
        ElencoComuni(13993).Codice = "M172"
        ElencoComuni(13993).CAP = "37059"

        ' Two rows are named ZIANO. This PC row shares "L848" with ZIANO PIACENTINO at 13997,
        ' while the TN row at 13995 shares "M173" with ZIANO DI FIEMME at 13996. Worked through:
        ' the name ZIANO with Provincia PC resolves to L848, and with TN to M173, so the province
        ' decides the code.
        ElencoComuni(13994).Comune = "ZIANO"
        ElencoComuni(13994).Provincia = "PC"
        ElencoComuni(13994).Codice = "L848"
        ElencoComuni(13994).CAP = ""

        ElencoComuni(13995).Comune = "ZIANO"
        ElencoComuni(13995).Provincia = "TN"
        ElencoComuni(13995).Codice = "M173"
        ElencoComuni(13995).CAP = ""

        ElencoComuni(13996).Comune = "ZIANO DI FIEMME"
        ElencoComuni(13996).Provincia = "TN"
        ElencoComuni(13996).Codice = "M173"
        ElencoComuni(13996).CAP = "38030"

        ElencoComuni(13997).Comune = "ZIANO PIACENTINO"
        ElencoComuni(13997).Provincia = "PC"
        ElencoComuni(13997).Codice = "L848"
        ElencoComuni(13997).CAP = "29010"

        ElencoComuni(13998).Comune = "ZIBELLO"
        ElencoComuni(13998).Provincia = "PR"
        ElencoComuni(13998).Codice = "M174"
        ElencoComuni(13998).CAP = "43010"

        ElencoComuni(13999).Comune = "ZIBIDO AL LAMBRO"
        ElencoComuni(13999).Provincia = "PV"
        ElencoComuni(13999).Codice = "M175"
        ElencoComuni(13999).CAP = ""

        ElencoComuni(14000).Comune = "ZIBIDO SAN GIACOMO"
        ElencoComuni(14000).Provincia = "MI"
        ElencoComuni(14000).Codice = "M176"
        ElencoComuni(14000).CAP = "20080"

        ElencoComuni(14001).Comune = "ZIGNAGO"
        ElencoComuni(14001).Provincia = "SP"
        ElencoComuni(14001).Codice = "M177"
        ElencoComuni(14001).CAP = "19020"

        ElencoComuni(14002).Comune = "ZIMBABWE"
        ElencoComuni(14002).Provincia = "*"
        ElencoComuni(14002).Codice = "Z337"
        ElencoComuni(14002).CAP = ""

        ElencoComuni(14003).Comune = "ZIMELLA"
        ElencoComuni(14003).Provincia = "VR"
        ElencoComuni(14003).Codice = "M178"
        ElencoComuni(14003).CAP = "37040"

        ElencoComuni(14004).Comune = "ZIMONE"
        ElencoComuni(14004).Provincia = "VC"
        ElencoComuni(14004).Codice = "M179"
        ElencoComuni(14004).CAP = ""

        ElencoComuni(14005).Comune = "ZIMONE"
        ElencoComuni(14005).Provincia = "BI"
        ElencoComuni(14005).Codice = "M179"
        ElencoComuni(14005).CAP = "13887"

        ElencoComuni(14006).Comune = "ZINASCO"
        ElencoComuni(14006).Provincia = "PV"
        ElencoComuni(14006).Codice = "M180"
        ElencoComuni(14006).CAP = "27030"

        ElencoComuni(14007).Comune = "ZIVIDO"
        ElencoComuni(14007).Provincia = "MI"
        ElencoComuni(14007).Codice = "M181"
        ElencoComuni(14007).CAP = ""

        ElencoComuni(14008).Comune = "ZOAGLI"
        ElencoComuni(14008).Provincia = "GE"
        ElencoComuni(14008).Codice = "M182"
        ElencoComuni(14008).CAP = "16030"

        ElencoComuni(14009).Comune = "ZOCCA"
        ElencoComuni(14009).Provincia = "MO"
        ElencoComuni(14009).Codice = "M183"
        ElencoComuni(14009).CAP = "41059"

        ElencoComuni(14010).Comune = "ZOGNO"
        ElencoComuni(14010).Provincia = "BG"
        ElencoComuni(14010).Codice = "M184"
        ElencoComuni(14010).CAP = "24019"

        ElencoComuni(14011).Comune = "ZOLA PREDOSA"
        ElencoComuni(14011).Provincia = "BO"
        ElencoComuni(14011).Codice = "M185"
        ElencoComuni(14011).CAP = "40069"

        ' ZOLDO ALTO carries "I345" and also has a CAP. Codice values outside the M sequence are
        ' therefore not limited to rows with an empty CAP.
        ElencoComuni(14012).Comune = "ZOLDO ALTO"
        ElencoComuni(14012).Provincia = "BL"
        ElencoComuni(14012).Codice = "I345"
        ElencoComuni(14012).CAP = "32010"

        ElencoComuni(14013).Comune = "ZOLLA"
        ElencoComuni(14013).Provincia = "GO"
        ElencoComuni(14013).Codice = "M186"
        ElencoComuni(14013).CAP = ""

        ElencoComuni(14014).Comune = "ZOLLINO"
        ElencoComuni(14014).Provincia = "LE"
        ElencoComuni(14014).Codice = "M187"
        ElencoComuni(14014).CAP = "73010"

        ElencoComuni(14015).Comune = "ZONE"
        ElencoComuni(14015).Provincia = "BS"
        ElencoComuni(14015).Codice = "M188"
        ElencoComuni(14015).CAP = "25050"

        ' ZOPPE' here and ZOPPE' DI CADORE at 14017 share "M189". The apostrophe and the following
        ' space both sort before other letters, so the two rows stay adjacent and come before
        ' ZOPPOLA.
        ElencoComuni(14016).Comune = "ZOPPE'"
        ElencoComuni(14016).Provincia = "BL"
        ElencoComuni(14016).Codice = "M189"
        ElencoComuni(14016).CAP = ""

        ElencoComuni(14017).Comune = "ZOPPE' DI CADORE"
        ElencoComuni(14017).Provincia = "BL"
        ElencoComuni(14017).Codice = "M189"
        ElencoComuni(14017).CAP = "32010"

        ElencoComuni(14018).Comune = "ZOPPOLA"
        ElencoComuni(14018).Provincia = "PN"
        ElencoComuni(14018).Codice = "M190"
        ElencoComuni(14018).CAP = "33080"

        ElencoComuni(14019).Comune = "ZORLESCO"
        ElencoComuni(14019).Provincia = "MI"
        ElencoComuni(14019).Codice = "M191"
        ElencoComuni(14019).CAP = ""

        ElencoComuni(14020).Comune = "ZORNASCO"
        ElencoComuni(14020).Provincia = "NO"
        ElencoComuni(14020).Codice = "M192"
        ElencoComuni(14020).CAP = ""

        ElencoComuni(14021).Comune = "ZORZINO"
        ElencoComuni(14021).Provincia = "BG"
        ElencoComuni(14021).Codice = "M193"
        ElencoComuni(14021).CAP = ""

        ElencoComuni(14022).Comune = "ZOVENCEDO"
        ElencoComuni(14022).Provincia = "VI"
        ElencoComuni(14022).Codice = "M194"
        ElencoComuni(14022).CAP = "36020"

        ElencoComuni(14023).Comune = "ZOVERALLO"
        ElencoComuni(14023).Provincia = "NO"
        ElencoComuni(14023).Codice = "M195"
        ElencoComuni(14023).CAP = ""

        ElencoComuni(14024).Comune = "ZUBIENA"
        ElencoComuni(14024).Provincia = "VC"
        ElencoComuni(14024).Codice = "M196"
        ElencoComuni(14024).CAP = ""

        ' ZUBIENA repeats the VC-and-BI pattern with "M196"; only the BI row has a CAP, "13888".
        ' ZIMONE at 14004 and ZUMAGLIA at 14030 follow the same layout.
        ElencoComuni(14025).Comune = "ZUBIENA"
        ElencoComuni(14025).Provincia = "BI"
        ElencoComuni(14025).Codice = "M196"
        ElencoComuni(14025).CAP = "13888"

        ElencoComuni(14026).Comune = "ZUCCARELLO"
        ElencoComuni(14026).Provincia = "SV"
        ElencoComuni(14026).Codice = "M197"
        ElencoComuni(14026).CAP = "17039"

        ElencoComuni(14027).Comune = "ZUCLO"
        ElencoComuni(14027).Provincia = "TN"
        ElencoComuni(14027).Codice = "M198"
        ElencoComuni(14027).CAP = "38079"

        ElencoComuni(14028).Comune = "ZUGLIANO"
        ElencoComuni(14028).Provincia = "VI"
        ElencoComuni(14028).Codice = "M199"
        ElencoComuni(14028).CAP = "36030"

        ElencoComuni(14029).Comune = "ZUGLIO"
        ElencoComuni(14029).Provincia = "UD"
        ElencoComuni(14029).Codice = "M200"
        ElencoComuni(14029).CAP = "33020"

        ElencoComuni(14030).Comune = "ZUMAGLIA"
        ElencoComuni(14030).Provincia = "VC"
        ElencoComuni(14030).Codice = "M201"
        ElencoComuni(14030).CAP = ""

        ElencoComuni(14031).Comune = "ZUMAGLIA"
        ElencoComuni(14031).Provincia = "BI"
        ElencoComuni(14031).Codice = "M201"
        ElencoComuni(14031).CAP = "13848"

        ElencoComuni(14032).Comune = "ZUMPANO"
        ElencoComuni(14032).Provincia = "CS"
        ElencoComuni(14032).Codice = "M202"
        ElencoComuni(14032).CAP = "87040"

        ElencoComuni(14033).Comune = "ZUNGOLI"
        ElencoComuni(14033).Provincia = "AV"
        ElencoComuni(14033).Codice = "M203"
        ElencoComuni(14033).CAP = "83030"

        ElencoComuni(14034).Comune = "ZUNGRI"
        ElencoComuni(14034).Provincia = "CZ"
        ElencoComuni(14034).Codice = "M204"
        ElencoComuni(14034).CAP = ""

        ' ZUNGRI under CZ and VV share "M204", and its VV CAP "89867" is also the CAP of
        ' ZACCANOPOLI at 13944. CAP therefore does not identify a single row either.
        ElencoComuni(14035).Comune = "ZUNGRI"
        ElencoComuni(14035).Provincia = "VV"
        ElencoComuni(14035).Codice = "M204"
        ElencoComuni(14035).CAP = "89867"

        ElencoComuni(14036).Comune = "ZUNICO"
        ElencoComuni(14036).Provincia = "MI"
        ElencoComuni(14036).Codice = "M205"
        ElencoComuni(14036).CAP = ""

        ' 14037 is the last index written here: 14037 minus 13868 plus 1 gives the 170 rows this
        ' method sets. This is why the array needs an upper bound of at least 14037. A row added
        ' after ZURI has to go at 14038, and any code that walks the array must already reach that
        ' far.
        ElencoComuni(14037).Comune = "ZURI"
        ElencoComuni(14037).Provincia = "CA"
        ElencoComuni(14037).Codice = "M206"
        ElencoComuni(14037).CAP = ""


    End Sub

#End Region

End Module
