' Fills slots 0 through 199 of the shared ElencoComuni array, one place-name record per slot. Each
' record has four fields: the name (Comune), a two-letter province or "*" (Provincia), a code of
' one letter and three digits (Codice), and a five-digit postal code or an empty string (CAP).
' Codici_0 does no searching, checking or sorting. It only writes fields at fixed indexes, so the
' array must already hold at least 200 assignable elements, and any code that reads ElencoComuni
' afterwards sees these exact values in these exact slots. Rows follow the names rather than the
' codes. As a result one Codice can appear in several rows, under different names, different
' provinces, or both, and one name can carry several codes.
Partial Module CodiciComuni
    ''' <summary>
    ''' Private, so it can be called only from inside CodiciComuni. Every block sets all four fields
    ''' of its index, so after the call no slot from 0 to 199 keeps an older value. Running it again
    ''' rewrites the same data and leaves slots from 200 upward alone. If the array has fewer than
    ''' 200 elements, an IndexOutOfRangeException is thrown at the first missing index, after the
    ''' earlier slots have already been written.
    ''' </summary>
    Private Sub Codici_0()
        'A001  ABANO TERME     pd
        'A001  ABANO BAGNI     pd
        ElencoComuni(0).Comune = "ABANO BAGNI"
        ' Rows 0 and 1 share Codice A001 under two different names. A scan from index 0 that stops
        ' at the first A001 returns ABANO BAGNI, never ABANO TERME. Both rows have an empty CAP,
        ' so neither can supply a postal code for that code.
        ElencoComuni(0).Provincia = "PD"
        ' Codice is one upper-case letter followed by three digits. The letter is not tied to the
        ' first letter of Comune: index 64 holds M211 and index 93 holds H848 among names that all
        ' start with A.
        ElencoComuni(0).Codice = "A001"
        ' An empty string stands for "no postal code". Code that reads CAP has to treat "" as
        ' absent before formatting, validating or comparing it, otherwise it will print or match
        ' an empty value.
        ElencoComuni(0).CAP = ""
        ElencoComuni(1).Comune = "ABANO TERME"
        ElencoComuni(1).Provincia = "PD"
        ElencoComuni(1).Codice = "A001"
        ElencoComuni(1).CAP = ""
        'A002  ABBADIA SOPRA ADDA     co
        'A002  ABBADIA              co
        ElencoComuni(2).Comune = "ABBADIA"
        ' ABBADIA appears at index 2 with CO and A002, and at index 3 with TO and A003. A match on
        ' Comune alone finds two rows, and only Provincia (or Codice) tells them apart.
        ElencoComuni(2).Provincia = "CO"
        ElencoComuni(2).Codice = "A002"
        ElencoComuni(2).CAP = ""
        'A003  ABBADIA ALPINA     to
        'A003  ABBADIA          to
        ElencoComuni(3).Comune = "ABBADIA"
        ElencoComuni(3).Provincia = "TO"
        ElencoComuni(3).Codice = "A003"
        ElencoComuni(3).CAP = ""
        ElencoComuni(4).Comune = "ABBADIA ALPINA"
        ElencoComuni(4).Provincia = "TO"
        ElencoComuni(4).Codice = "A003"
        ' Index 3 and index 4 share A003. The shorter name has no CAP and the longer one has
        ' 10060, so a lookup that needs a postal code must pass over the first A003 row. The same
        ' CAP 10060 comes back at index 133 for AIRASCA, which shows that CAP does not identify a
        ' single row.
        ElencoComuni(4).CAP = "10060"
        'A004  ABBADIA CERRETO     lo
        'A004  ABBADIA CERRETO     mi
        ElencoComuni(5).Comune = "ABBADIA CERRETO"
        ' Code A004 has two rows that differ only in Provincia and CAP: index 5 with MI and an
        ' empty CAP, and index 6 with LO and 26834. The same split recurs below for A005 (CO/LC),
        ' A007 (CA/OR), A043 (CZ/VV), A097, A107, A112 and A126. In each of these pairs the row
        ' without a CAP comes first, so a scan by code that stops at its first hit gets the row
        ' with no postal code.
        ElencoComuni(5).Provincia = "MI"
        ElencoComuni(5).Codice = "A004"
        ElencoComuni(5).CAP = ""
        ElencoComuni(6).Comune = "ABBADIA CERRETO"
        ElencoComuni(6).Provincia = "LO"
        ElencoComuni(6).Codice = "A004"
        ElencoComuni(6).CAP = "26834"
        'A005  ABBADIA LARIANA     lc
        'A005  ABBADIA LARIANA     co
        ElencoComuni(7).Comune = "ABBADIA LARIANA"
        ElencoComuni(7).Provincia = "CO"
        ElencoComuni(7).Codice = "A005"
        ElencoComuni(7).CAP = ""
        ElencoComuni(8).Comune = "ABBADIA LARIANA"
        ElencoComuni(8).Provincia = "LC"
        ElencoComuni(8).Codice = "A005"
        ElencoComuni(8).CAP = "23821"
        'A006  ABBADIA SAN SALVATORE     si
        ElencoComuni(9).Comune = "ABBADIA SAN SALVATORE"
        ElencoComuni(9).Provincia = "SI"
        ElencoComuni(9).Codice = "A006"
        ElencoComuni(9).CAP = "53021"
        'A002  ABBADIA SOPRA ADDA     co
        ElencoComuni(10).Comune = "ABBADIA SOPRA ADDA"
        ' Index 10 repeats A002 from index 2 under a longer name. Because rows follow the names,
        ' rows that share a code need not be adjacent. Collecting every row for one code means
        ' reading the whole range, not just the neighbours of the first hit.
        ElencoComuni(10).Provincia = "CO"
        ElencoComuni(10).Codice = "A002"
        ElencoComuni(10).CAP = ""
        'A007  ABBASANTA     or
        'A007  ABBASANTA     ca
        ElencoComuni(11).Comune = "ABBASANTA"
        ' The CA row of A007 is written before the OR row. Both keep the same Comune, so the name
        ' alone cannot choose between them.
        ElencoComuni(11).Provincia = "CA"
        ElencoComuni(11).Codice = "A007"
        ElencoComuni(11).CAP = ""
        ElencoComuni(12).Comune = "ABBASANTA"
        ElencoComuni(12).Provincia = "OR"
        ElencoComuni(12).Codice = "A007"
        ElencoComuni(12).CAP = "09071"
        'A008  ABBATEGGIO     pe
        ElencoComuni(13).Comune = "ABBATEGGIO"
        ElencoComuni(13).Provincia = "PE"
        ElencoComuni(13).Codice = "A008"
        ElencoComuni(13).CAP = "65020"
        'A009  ABBAZIA     fm
        ElencoComuni(14).Comune = "ABBAZIA"
        ElencoComuni(14).Provincia = "FM"
        ElencoComuni(14).Codice = "A009"
        ElencoComuni(14).CAP = ""
        'A010  ABBIATEGRASSO     mi
        ElencoComuni(15).Comune = "ABBIATEGRASSO"
        ElencoComuni(15).Provincia = "MI"
        ElencoComuni(15).Codice = "A010"
        ElencoComuni(15).CAP = "20081"
        'A011  ABBIATEGUAZZONE     va
        ElencoComuni(16).Comune = "ABBIATEGUAZZONE"
        ElencoComuni(16).Provincia = "VA"
        ElencoComuni(16).Codice = "A011"
        ElencoComuni(16).CAP = ""
        'A012  ABETONE     pt
        ElencoComuni(17).Comune = "ABETONE"
        ElencoComuni(17).Provincia = "PT"
        ElencoComuni(17).Codice = "A012"
        ElencoComuni(17).CAP = "51021"
        'A013  ABRIOLA     pz
        ElencoComuni(18).Comune = "ABRIOLA"
        ElencoComuni(18).Provincia = "PZ"
        ElencoComuni(18).Codice = "A013"
        ElencoComuni(18).CAP = "85010"
        'A014  ACATE     rg
        ElencoComuni(19).Comune = "ACATE"
        ElencoComuni(19).Provincia = "RG"
        ElencoComuni(19).Codice = "A014"
        ElencoComuni(19).CAP = "97011"
        'A015  ACCADIA     fg
        ElencoComuni(20).Comune = "ACCADIA"
        ElencoComuni(20).Provincia = "FG"
        ElencoComuni(20).Codice = "A015"
        ElencoComuni(20).CAP = "71021"
        'A016  ACCEGLIO     cn
        ElencoComuni(21).Comune = "ACCEGLIO"
        ElencoComuni(21).Provincia = "CN"
        ElencoComuni(21).Codice = "A016"
        ElencoComuni(21).CAP = "12021"
        'A017  ACCETTURA     mt
        ElencoComuni(22).Comune = "ACCETTURA"
        ElencoComuni(22).Provincia = "MT"
        ElencoComuni(22).Codice = "A017"
        ElencoComuni(22).CAP = "75011"
        'A018  ACCIANO     aq
        ElencoComuni(23).Comune = "ACCIANO"
        ElencoComuni(23).Provincia = "AQ"
        ElencoComuni(23).Codice = "A018"
        ElencoComuni(23).CAP = "67020"
        'A019  ACCUMOLI     ri
        ElencoComuni(24).Comune = "ACCUMOLI"
        ElencoComuni(24).Provincia = "RI"
        ElencoComuni(24).Codice = "A019"
        ' CAP is kept as a string so the leading zero survives. Stored as a number, "02011" would
        ' become 2011 and no longer fill a five-character postal field. The same holds for values
        ' such as "00021" at index 77 and "07020" at index 86.
        ElencoComuni(24).CAP = "02011"
        'A020  ACERENZA     pz
        ElencoComuni(25).Comune = "ACERENZA"
        ElencoComuni(25).Provincia = "PZ"
        ElencoComuni(25).Codice = "A020"
        ElencoComuni(25).CAP = "85011"
        'A021  ACERETO * AHORNACH     bz
        ElencoComuni(26).Comune = "ACERETO * AHORNACH"
        ' One string holds two forms of the name joined by " * ". An equality test must match the
        ' whole text, including the spaces around the asterisk. Input carrying only one of the two
        ' forms will not compare equal to this row; only a substring or split-based match would
        ' find it.
        ElencoComuni(26).Provincia = "BZ"
        ElencoComuni(26).Codice = "A021"
        ElencoComuni(26).CAP = ""
        'A022  ACERNES * TSCHERMS     bz
        ElencoComuni(27).Comune = "ACERNES * TSCHERMS"
        ElencoComuni(27).Provincia = "BZ"
        ElencoComuni(27).Codice = "A022"
        ElencoComuni(27).CAP = ""
        'A023  ACERNO     sa
        ElencoComuni(28).Comune = "ACERNO"
        ElencoComuni(28).Provincia = "SA"
        ElencoComuni(28).Codice = "A023"
        ElencoComuni(28).CAP = "84042"
        'A024  ACERRA     na
        ElencoComuni(29).Comune = "ACERRA"
        ElencoComuni(29).Provincia = "NA"
        ElencoComuni(29).Codice = "A024"
        ElencoComuni(29).CAP = "80011"
        'A025  ACI BONACCORSI     ct
        ElencoComuni(30).Comune = "ACI BONACCORSI"
        ElencoComuni(30).Provincia = "CT"
        ElencoComuni(30).Codice = "A025"
        ElencoComuni(30).CAP = "95020"
        'A026  ACI CASTELLO     ct
        ElencoComuni(31).Comune = "ACI CASTELLO"
        ElencoComuni(31).Provincia = "CT"
        ElencoComuni(31).Codice = "A026"
        ElencoComuni(31).CAP = "95021"
        'A027  ACI CATENA     ct
        ElencoComuni(32).Comune = "ACI CATENA"
        ElencoComuni(32).Provincia = "CT"
        ElencoComuni(32).Codice = "A027"
        ElencoComuni(32).CAP = "95022"
        'A029  ACI SANT'ANTONIO     ct
        ElencoComuni(33).Comune = "ACI SANT'ANTONIO"
        ' The apostrophe is part of the stored name. Inside a double-quoted Visual Basic literal
        ' it does not start a comment, so the value is exactly ACI SANT'ANTONIO with a plain
        ' apostrophe. Input that uses a different quote character will not match.
        ElencoComuni(33).Provincia = "CT"
        ElencoComuni(33).Codice = "A029"
        ElencoComuni(33).CAP = "95025"
        'A028  ACIREALE     ct
        ElencoComuni(34).Comune = "ACIREALE"
        ' A028 sits after A029 here because rows follow the names, so index order says nothing
        ' about the order of the codes.
        ElencoComuni(34).Provincia = "CT"
        ElencoComuni(34).Codice = "A028"
        ElencoComuni(34).CAP = "95024"
        'A030  ACQUA     so
        ElencoComuni(35).Comune = "ACQUA"
        ElencoComuni(35).Provincia = "SO"
        ElencoComuni(35).Codice = "A030"
        ElencoComuni(35).CAP = ""
        'A031  ACQUACANINA     mc
        ElencoComuni(36).Comune = "ACQUACANINA"
        ElencoComuni(36).Provincia = "MC"
        ElencoComuni(36).Codice = "A031"
        ElencoComuni(36).CAP = "62035"
        'A032  ACQUAFONDATA     fr
        ElencoComuni(37).Comune = "ACQUAFONDATA"
        ElencoComuni(37).Provincia = "FR"
        ElencoComuni(37).Codice = "A032"
        ElencoComuni(37).CAP = "03040"
        'A033  ACQUAFORMOSA     cs
        ElencoComuni(38).Comune = "ACQUAFORMOSA"
        ElencoComuni(38).Provincia = "CS"
        ElencoComuni(38).Codice = "A033"
        ElencoComuni(38).CAP = "87010"
        'A034  ACQUAFREDDA     bs
        ElencoComuni(39).Comune = "ACQUAFREDDA"
        ElencoComuni(39).Provincia = "BS"
        ElencoComuni(39).Codice = "A034"
        ElencoComuni(39).CAP = "25010"
        'A035  ACQUALAGNA     pu
        ElencoComuni(40).Comune = "ACQUALAGNA"
        ElencoComuni(40).Provincia = "PU"
        ElencoComuni(40).Codice = "A035"
        ElencoComuni(40).CAP = ""
        'A036  ACQUALUNGA     bs
        ElencoComuni(41).Comune = "ACQUALUNGA"
        ElencoComuni(41).Provincia = "BS"
        ElencoComuni(41).Codice = "A036"
        ElencoComuni(41).CAP = ""
        'A037  ACQUALUNGA BADONA     cr
        ElencoComuni(42).Comune = "ACQUALUNGA BADONA"
        ElencoComuni(42).Provincia = "CR"
        ElencoComuni(42).Codice = "A037"
        ElencoComuni(42).CAP = ""
        'A038  ACQUANEGRA     bs
        ElencoComuni(43).Comune = "ACQUANEGRA"
        ElencoComuni(43).Provincia = "BS"
        ElencoComuni(43).Codice = "A038"
        ElencoComuni(43).CAP = ""
        'A039  ACQUANEGRA     cr
        ElencoComuni(44).Comune = "ACQUANEGRA"
        ' ACQUANEGRA has two codes, A038 with BS at index 43 and A039 with CR here. Each code
        ' returns under a longer name in a different way: A039 stays with CR at index 45, while
        ' A038 returns with MN at index 46.
        ElencoComuni(44).Provincia = "CR"
        ElencoComuni(44).Codice = "A039"
        ElencoComuni(44).CAP = ""
        ElencoComuni(45).Comune = "ACQUANEGRA CREMONESE"
        ElencoComuni(45).Provincia = "CR"
        ElencoComuni(45).Codice = "A039"
        ElencoComuni(45).CAP = "26020"
        'A038  ACQUANEGRA SUL CHIESE     mn
        ElencoComuni(46).Comune = "ACQUANEGRA SUL CHIESE"
        ' A038 is used with BS at index 43 and with MN here, so rows sharing one code can differ
        ' in name, province and CAP all at once. A lookup keyed on Codice plus Provincia reaches
        ' this row only when MN is given.
        ElencoComuni(46).Provincia = "MN"
        ElencoComuni(46).Codice = "A038"
        ElencoComuni(46).CAP = "46011"
        'A040  ACQUAPENDENTE     vt
        ElencoComuni(47).Comune = "ACQUAPENDENTE"
        ElencoComuni(47).Provincia = "VT"
        ElencoComuni(47).Codice = "A040"
        ElencoComuni(47).CAP = "01021"
        'A041  ACQUAPPESA     cs
        ElencoComuni(48).Comune = "ACQUAPPESA"
        ElencoComuni(48).Provincia = "CS"
        ElencoComuni(48).Codice = "A041"
        ElencoComuni(48).CAP = "87020"
        'A042  ACQUARICA DEL CAPO     le
        ElencoComuni(49).Comune = "ACQUARICA DEL CAPO"
        ElencoComuni(49).Provincia = "LE"
        ElencoComuni(49).Codice = "A042"
        ElencoComuni(49).CAP = "73040"
        'A043  ACQUARO     cz
        'A043  ACQUARO     vv
        ElencoComuni(50).Comune = "ACQUARO"
        ElencoComuni(50).Provincia = "CZ"
        ElencoComuni(50).Codice = "A043"
        ' The CZ row of A043 has no CAP and the VV row at index 51 has 89832. This is the same
        ' first-row-empty pattern described at index 5.
        ElencoComuni(50).CAP = ""
        ElencoComuni(51).Comune = "ACQUARO"
        ElencoComuni(51).Provincia = "VV"
        ElencoComuni(51).Codice = "A043"
        ElencoComuni(51).CAP = "89832"
        'A044  ACQUASANTA     ap
        ElencoComuni(52).Comune = "ACQUASANTA"
        ElencoComuni(52).Provincia = "AP"
        ElencoComuni(52).Codice = "A044"
        ' A044 is written with the shorter name first and no CAP, then ACQUASANTA TERME with
        ' 63041. The same shape repeats for A052 at indexes 65–66 and for A072 at indexes 89–90.
        ElencoComuni(52).CAP = ""
        ElencoComuni(53).Comune = "ACQUASANTA TERME"
        ElencoComuni(53).Provincia = "AP"
        ElencoComuni(53).Codice = "A044"
        ElencoComuni(53).CAP = "63041"
        'A045  ACQUASPARTA     tr
        ElencoComuni(54).Comune = "ACQUASPARTA"
        ElencoComuni(54).Provincia = "TR"
        ElencoComuni(54).Codice = "A045"
        ElencoComuni(54).CAP = "05021"
        'A046  ACQUATE     co
        ElencoComuni(55).Comune = "ACQUATE"
        ElencoComuni(55).Provincia = "CO"
        ElencoComuni(55).Codice = "A046"
        ElencoComuni(55).CAP = ""
        'A047  ACQUAVIVA     ap
        'A048  ACQUAVIVA     ba
        'A049  ACQUAVIVA     cl
        ElencoComuni(56).Comune = "ACQUAVIVA"
        ' ACQUAVIVA fills indexes 56–58 with three codes and three provinces, all with an empty
        ' CAP. Each code comes back later under a longer name that does have a CAP: A048 at index
        ' 60, A047 at index 62 and A049 at index 63. For example, ACQUAVIVA with BA resolves to
        ' A048, and a postal code for A048 is found only at index 60 (70021).
        ElencoComuni(56).Provincia = "AP"
        ElencoComuni(56).Codice = "A047"
        ElencoComuni(56).CAP = ""
        ElencoComuni(57).Comune = "ACQUAVIVA"
        ElencoComuni(57).Provincia = "BA"
        ElencoComuni(57).Codice = "A048"
        ElencoComuni(57).CAP = ""
        ElencoComuni(58).Comune = "ACQUAVIVA"
        ElencoComuni(58).Provincia = "CL"
        ElencoComuni(58).Codice = "A049"
        ElencoComuni(58).CAP = ""
        'A050  ACQUAVIVA COLLECROCE     cb
        ElencoComuni(59).Comune = "ACQUAVIVA COLLECROCE"
        ElencoComuni(59).Provincia = "CB"
        ElencoComuni(59).Codice = "A050"
        ElencoComuni(59).CAP = "86030"
        'A048  ACQUAVIVA DELLE FONTI     ba
        ElencoComuni(60).Comune = "ACQUAVIVA DELLE FONTI"
        ElencoComuni(60).Provincia = "BA"
        ElencoComuni(60).Codice = "A048"
        ElencoComuni(60).CAP = "70021"
        'A051  ACQUAVIVA D'ISERNIA     is
        ElencoComuni(61).Comune = "ACQUAVIVA D'ISERNIA"
        ElencoComuni(61).Provincia = "IS"
        ElencoComuni(61).Codice = "A051"
        ElencoComuni(61).CAP = "86080"
        'A047  ACQUAVIVA PICENA     ap
        ElencoComuni(62).Comune = "ACQUAVIVA PICENA"
        ElencoComuni(62).Provincia = "AP"
        ElencoComuni(62).Codice = "A047"
        ElencoComuni(62).CAP = "63030"
        'A049  ACQUAVIVA PLATANI     cl
        ElencoComuni(63).Comune = "ACQUAVIVA PLATANI"
        ElencoComuni(63).Provincia = "CL"
        ElencoComuni(63).Codice = "A049"
        ElencoComuni(63).CAP = "93010"
        'M211  ACQUEDOLCI     me
        ElencoComuni(64).Comune = "ACQUEDOLCI"
        ElencoComuni(64).Provincia = "ME"
        ' M211 breaks the run of A-codes around it because rows follow the names. A binary search
        ' on Codice over this array would therefore miss rows; searching on the code needs a full
        ' scan.
        ElencoComuni(64).Codice = "M211"
        ElencoComuni(64).CAP = "98070"
        'A052  ACQUI     al
        ElencoComuni(65).Comune = "ACQUI"
        ElencoComuni(65).Provincia = "AL"
        ElencoComuni(65).Codice = "A052"
        ElencoComuni(65).CAP = ""
        ElencoComuni(66).Comune = "ACQUI TERME"
        ElencoComuni(66).Provincia = "AL"
        ElencoComuni(66).Codice = "A052"
        ElencoComuni(66).CAP = "15011"
        'A053  ACRI     cs
        ElencoComuni(67).Comune = "ACRI"
        ElencoComuni(67).Provincia = "CS"
        ElencoComuni(67).Codice = "A053"
        ElencoComuni(67).CAP = "87041"
        'A054  ACUTO     fr
        ElencoComuni(68).Comune = "ACUTO"
        ElencoComuni(68).Provincia = "FR"
        ElencoComuni(68).Codice = "A054"
        ElencoComuni(68).CAP = "03010"
        'A055  ADELFIA     ba
        ElencoComuni(69).Comune = "ADELFIA"
        ElencoComuni(69).Provincia = "BA"
        ElencoComuni(69).Codice = "A055"
        ElencoComuni(69).CAP = "70010"
        'A056  ADERNO     ct
        ElencoComuni(70).Comune = "ADERNO"
        ElencoComuni(70).Provincia = "CT"
        ' ADERNO and ADRANO at index 71 share A056 under two different spellings. Only the ADRANO
        ' row has a CAP (95031), so a lookup from code to postal code has to pass over index 70.
        ElencoComuni(70).Codice = "A056"
        ElencoComuni(70).CAP = ""
        ElencoComuni(71).Comune = "ADRANO"
        ElencoComuni(71).Provincia = "CT"
        ElencoComuni(71).Codice = "A056"
        ElencoComuni(71).CAP = "95031"
        'A057  ADRARA SAN MARTINO     bg
        ElencoComuni(72).Comune = "ADRARA SAN MARTINO"
        ElencoComuni(72).Provincia = "BG"
        ElencoComuni(72).Codice = "A057"
        ElencoComuni(72).CAP = "24060"
        'A058  ADRARA SAN ROCCO     bg
        ElencoComuni(73).Comune = "ADRARA SAN ROCCO"
        ElencoComuni(73).Provincia = "BG"
        ElencoComuni(73).Codice = "A058"
        ' Indexes 72 and 73 have different codes but the same CAP 24060. Mapping a CAP back to a
        ' place can therefore return more than one row, and Codice is needed to pick one.
        ElencoComuni(73).CAP = "24060"
        'A059  ADRIA     ro
        ElencoComuni(74).Comune = "ADRIA"
        ElencoComuni(74).Provincia = "RO"
        ElencoComuni(74).Codice = "A059"
        ElencoComuni(74).CAP = "45011"
        'A060  ADRO     bs
        ElencoComuni(75).Comune = "ADRO"
        ElencoComuni(75).Provincia = "BS"
        ElencoComuni(75).Codice = "A060"
        ElencoComuni(75).CAP = "25030"
        'A061  AFFI     vr
        ElencoComuni(76).Comune = "AFFI"
        ElencoComuni(76).Provincia = "VR"
        ElencoComuni(76).Codice = "A061"
        ElencoComuni(76).CAP = "37010"
        'A062  AFFILE     rm
        ElencoComuni(77).Comune = "AFFILE"
        ElencoComuni(77).Provincia = "RM"
        ElencoComuni(77).Codice = "A062"
        ElencoComuni(77).CAP = "00021"
        'A063  AFFORI     mi
        ElencoComuni(78).Comune = "AFFORI"
        ElencoComuni(78).Provincia = "MI"
        ElencoComuni(78).Codice = "A063"
        ElencoComuni(78).CAP = "20161"
        'Z200  AFGHANISTAN
        ElencoComuni(79).Comune = "AFGHANISTAN"
        ' A foreign state. Provincia holds "*" instead of a province, Codice starts with Z, and
        ' CAP is empty. A filter on Provincia = "*" finds this row and ALBANIA at index 158.
        ElencoComuni(79).Provincia = "*"
        ElencoComuni(79).Codice = "Z200"
        ElencoComuni(79).CAP = ""
        'A064  AFRAGOLA     na
        ElencoComuni(80).Comune = "AFRAGOLA"
        ElencoComuni(80).Provincia = "NA"
        ElencoComuni(80).Codice = "A064"
        ElencoComuni(80).CAP = "80021"
        'Z300  AFRICA DEL SUD-OVEST
        ElencoComuni(81).Comune = "AFRICA DEL SUD-OVEST"
        ' This Z-coded row carries "ZA" in Provincia, not "*". A test on Provincia = "*" therefore
        ' skips it, while a test on a leading Z in Codice still finds it, along with indexes 79
        ' and 158.
        ElencoComuni(81).Provincia = "ZA"
        ElencoComuni(81).Codice = "Z300"
        ElencoComuni(81).CAP = ""
        'A065  AFRICO     rc
        ElencoComuni(82).Comune = "AFRICO"
        ElencoComuni(82).Provincia = "RC"
        ElencoComuni(82).Codice = "A065"
        ElencoComuni(82).CAP = "89030"
        'A066  AGARO     no
        ElencoComuni(83).Comune = "AGARO"
        ElencoComuni(83).Provincia = "NO"
        ElencoComuni(83).Codice = "A066"
        ElencoComuni(83).CAP = ""
        'A067  AGAZZANO     pc
        ElencoComuni(84).Comune = "AGAZZANO"
        ElencoComuni(84).Provincia = "PC"
        ElencoComuni(84).Codice = "A067"
        ElencoComuni(84).CAP = "29010"
        'A068  AGEROLA     na
        ElencoComuni(85).Comune = "AGEROLA"
        ElencoComuni(85).Provincia = "NA"
        ElencoComuni(85).Codice = "A068"
        ElencoComuni(85).CAP = "80051"
        'A069  AGGIUS     ss
        ElencoComuni(86).Comune = "AGGIUS"
        ElencoComuni(86).Provincia = "SS"
        ElencoComuni(86).Codice = "A069"
        ElencoComuni(86).CAP = "07020"
        'A070  AGIRA     en
        ElencoComuni(87).Comune = "AGIRA"
        ElencoComuni(87).Provincia = "EN"
        ElencoComuni(87).Codice = "A070"
        ElencoComuni(87).CAP = "94011"
        'A071  AGLIANA     pt
        ElencoComuni(88).Comune = "AGLIANA"
        ElencoComuni(88).Provincia = "PT"
        ElencoComuni(88).Codice = "A071"
        ElencoComuni(88).CAP = "51031"
        'A072  AGLIANO     at
        ElencoComuni(89).Comune = "AGLIANO"
        ElencoComuni(89).Provincia = "AT"
        ElencoComuni(89).Codice = "A072"
        ElencoComuni(89).CAP = ""
        ElencoComuni(90).Comune = "AGLIANO TERME"
        ElencoComuni(90).Provincia = "AT"
        ElencoComuni(90).Codice = "A072"
        ElencoComuni(90).CAP = "14041"
        'A073  AGLIATE     mi
        ElencoComuni(91).Comune = "AGLIATE"
        ElencoComuni(91).Provincia = "MI"
        ElencoComuni(91).Codice = "A073"
        ElencoComuni(91).CAP = "20040"
        'A074  AGLIE'     to
        ElencoComuni(92).Comune = "AGLIE'"
        ' The name ends in an apostrophe that belongs to the stored text. Input that leaves it
        ' out, or that uses another character in that position, will not compare equal to AGLIE'.
        ElencoComuni(92).Provincia = "TO"
        ElencoComuni(92).Codice = "A074"
        ElencoComuni(92).CAP = "10011"
        'h848  AGLIENTU     ss
        ElencoComuni(93).Comune = "AGLIENTU"
        ElencoComuni(93).Provincia = "SS"
        ' Codice is stored in upper case, H848, although the note above writes it in lower case.
        ' Case-sensitive comparisons against Codice therefore need upper-case input.
        ElencoComuni(93).Codice = "H848"
        ElencoComuni(93).CAP = "07020"
        'A075  AGNA     pd
        ElencoComuni(94).Comune = "AGNA"
        ElencoComuni(94).Provincia = "PD"
        ElencoComuni(94).Codice = "A075"
        ElencoComuni(94).CAP = "35021"
        'A076  AGNADELLO     cr
        ElencoComuni(95).Comune = "AGNADELLO"
        ElencoComuni(95).Provincia = "CR"
        ElencoComuni(95).Codice = "A076"
        ElencoComuni(95).CAP = "26020"
        'A077  AGNANA CALABRA     rc
        ElencoComuni(96).Comune = "AGNANA CALABRA"
        ElencoComuni(96).Provincia = "RC"
        ElencoComuni(96).Codice = "A077"
        ElencoComuni(96).CAP = ""
        'A078  AGNELLENGO     no
        ElencoComuni(97).Comune = "AGNELLENGO"
        ElencoComuni(97).Provincia = "NO"
        ElencoComuni(97).Codice = "A078"
        ElencoComuni(97).CAP = ""
        'A079  AGNONA     vc
        ElencoComuni(98).Comune = "AGNONA"
        ElencoComuni(98).Provincia = "VC"
        ElencoComuni(98).Codice = "A079"
        ElencoComuni(98).CAP = ""
        'A080  AGNONE     is
        'A081  AGNONE     ce
        ElencoComuni(99).Comune = "AGNONE"
        ' Unlike the same-code pairs earlier, the two AGNONE rows have different codes. Here the
        ' row with a CAP (IS, 86081) comes first and the CE row has none, so the order of
        ' same-named rows does not reveal which one carries a postal code.
        ElencoComuni(99).Provincia = "IS"
        ElencoComuni(99).Codice = "A080"
        ElencoComuni(99).CAP = "86081"
        ElencoComuni(100).Comune = "AGNONE"
        ElencoComuni(100).Provincia = "CE"
        ElencoComuni(100).Codice = "A081"
        ElencoComuni(100).CAP = ""
        'A082  AGNOSINE     bs
        ElencoComuni(101).Comune = "AGNOSINE"
        ElencoComuni(101).Provincia = "BS"
        ElencoComuni(101).Codice = "A082"
        ElencoComuni(101).CAP = "25071"
        'A083  AGORDO     bl
        ElencoComuni(102).Comune = "AGORDO"
        ElencoComuni(102).Provincia = "BL"
        ElencoComuni(102).Codice = "A083"
        ElencoComuni(102).CAP = "32021"
        'A084  AGOSTA     rm
        ElencoComuni(103).Comune = "AGOSTA"
        ElencoComuni(103).Provincia = "RM"
        ElencoComuni(103).Codice = "A084"
        ElencoComuni(103).CAP = "00020"
        'A085  AGRA     va
        ElencoComuni(104).Comune = "AGRA"
        ElencoComuni(104).Provincia = "VA"
        ElencoComuni(104).Codice = "A085"
        ElencoComuni(104).CAP = "21010"
        'A086  AGRANO     no
        ElencoComuni(105).Comune = "AGRANO"
        ElencoComuni(105).Provincia = "NO"
        ElencoComuni(105).Codice = "A086"
        ElencoComuni(105).CAP = ""
        'A087  AGRATE     mi
        'A088  AGRATE     no
        ElencoComuni(106).Comune = "AGRATE"
        ' AGRATE has two codes, A087 with MI and A088 with NO, and each returns under a longer
        ' name with a CAP: AGRATE BRIANZA at index 108 and AGRATE CONTURBIA at index 109. Given
        ' only the name AGRATE, Provincia is what decides the code.
        ElencoComuni(106).Provincia = "MI"
        ElencoComuni(106).Codice = "A087"
        ElencoComuni(106).CAP = ""
        ElencoComuni(107).Comune = "AGRATE"
        ElencoComuni(107).Provincia = "NO"
        ElencoComuni(107).Codice = "A088"
        ElencoComuni(107).CAP = ""
        'A087  AGRATE BRIANZA     mi
        ElencoComuni(108).Comune = "AGRATE BRIANZA"
        ElencoComuni(108).Provincia = "MI"
        ElencoComuni(108).Codice = "A087"
        ElencoComuni(108).CAP = "20041"
        'A088  AGRATE CONTURBIA     no
        ElencoComuni(109).Comune = "AGRATE CONTURBIA"
        ElencoComuni(109).Provincia = "NO"
        ElencoComuni(109).Codice = "A088"
        ElencoComuni(109).CAP = "28010"
        'A089  AGRIGENTO     ag
        ElencoComuni(110).Comune = "AGRIGENTO"
        ElencoComuni(110).Provincia = "AG"
        ElencoComuni(110).Codice = "A089"
        ElencoComuni(110).CAP = "92100"
        'A090  AGRONE     tn
        ElencoComuni(111).Comune = "AGRONE"
        ElencoComuni(111).Provincia = "TN"
        ElencoComuni(111).Codice = "A090"
        ElencoComuni(111).CAP = ""
        'A091  AGROPOLI     sa
        ElencoComuni(112).Comune = "AGROPOLI"
        ElencoComuni(112).Provincia = "SA"
        ElencoComuni(112).Codice = "A091"
        ElencoComuni(112).CAP = "84043"
        'A092  AGUGLIANO     an
        ElencoComuni(113).Comune = "AGUGLIANO"
        ElencoComuni(113).Provincia = "AN"
        ElencoComuni(113).Codice = "A092"
        ElencoComuni(113).CAP = "60020"
        'A093  AGUGLIARO     vi
        ElencoComuni(114).Comune = "AGUGLIARO"
        ElencoComuni(114).Provincia = "VI"
        ElencoComuni(114).Codice = "A093"
        ElencoComuni(114).CAP = "36020"
        'A094  AIAS     ao
        ElencoComuni(115).Comune = "AIAS"
        ElencoComuni(115).Provincia = "AO"
        ElencoComuni(115).Codice = "A094"
        ElencoComuni(115).CAP = ""
        'A095  AIBA     go
        ElencoComuni(116).Comune = "AIBA"
        ElencoComuni(116).Provincia = "GO"
        ElencoComuni(116).Codice = "A095"
        ElencoComuni(116).CAP = ""
        'A096  AICURZIO     mi
        ElencoComuni(117).Comune = "AICURZIO"
        ElencoComuni(117).Provincia = "MI"
        ElencoComuni(117).Codice = "A096"
        ElencoComuni(117).CAP = "20040"
        'A097  AIDOMAGGIORE     or
        'A097  AIDOMAGGIORE     ca
        ElencoComuni(118).Comune = "AIDOMAGGIORE"
        ' The A097 pair follows the same CA-then-OR order as A007 at indexes 11–12, with the CAP
        ' only on the OR row.
        ElencoComuni(118).Provincia = "CA"
        ElencoComuni(118).Codice = "A097"
        ElencoComuni(118).CAP = ""
        ElencoComuni(119).Comune = "AIDOMAGGIORE"
        ElencoComuni(119).Provincia = "OR"
        ElencoComuni(119).Codice = "A097"
        ElencoComuni(119).CAP = "09070"
        'A098  AIDONE     en
        ElencoComuni(120).Comune = "AIDONE"
        ElencoComuni(120).Provincia = "EN"
        ElencoComuni(120).Codice = "A098"
        ElencoComuni(120).CAP = "94010"
        'A099  AIDUSSINA     go
        ElencoComuni(121).Comune = "AIDUSSINA"
        ElencoComuni(121).Provincia = "GO"
        ElencoComuni(121).Codice = "A099"
        ElencoComuni(121).CAP = ""
        'A100  AIELLI     aq
        ElencoComuni(122).Comune = "AIELLI"
        ElencoComuni(122).Provincia = "AQ"
        ElencoComuni(122).Codice = "A100"
        ElencoComuni(122).CAP = "67041"
        'A101  AIELLO     av
        'A102  AIELLO CALABRO     cs
        ElencoComuni(123).Comune = "AIELLO"
        ' AIELLO with AV shares A101 with AIELLO DEL SABATO at index 126, which has the CAP.
        ' AIELLO CALABRO (A102) and AIELLO IN CALABRIA at index 127 (A104) are both CS with
        ' different codes. A match on the first word plus province therefore returns two CS rows
        ' with two different codes.
        ElencoComuni(123).Provincia = "AV"
        ElencoComuni(123).Codice = "A101"
        ElencoComuni(123).CAP = ""
        ElencoComuni(124).Comune = "AIELLO CALABRO"
        ElencoComuni(124).Provincia = "CS"
        ElencoComuni(124).Codice = "A102"
        ElencoComuni(124).CAP = "87031"
        'A103  AIELLO DEL FRIULI     ud
        ElencoComuni(125).Comune = "AIELLO DEL FRIULI"
        ElencoComuni(125).Provincia = "UD"
        ElencoComuni(125).Codice = "A103"
        ElencoComuni(125).CAP = "33041"
        'A101  AIELLO DEL SABATO     av
        ElencoComuni(126).Comune = "AIELLO DEL SABATO"
        ElencoComuni(126).Provincia = "AV"
        ElencoComuni(126).Codice = "A101"
        ElencoComuni(126).CAP = "83020"
        'A104  AIELLO IN CALABRIA     cs
        ElencoComuni(127).Comune = "AIELLO IN CALABRIA"
        ElencoComuni(127).Provincia = "CS"
        ElencoComuni(127).Codice = "A104"
        ElencoComuni(127).CAP = ""
        'A105  AIETA     cs
        ElencoComuni(128).Comune = "AIETA"
        ElencoComuni(128).Provincia = "CS"
        ElencoComuni(128).Codice = "A105"
        ElencoComuni(128).CAP = "87020"
        'A106  AILANO     ce
        ElencoComuni(129).Comune = "AILANO"
        ElencoComuni(129).Provincia = "CE"
        ElencoComuni(129).Codice = "A106"
        ElencoComuni(129).CAP = "81010"
        'A107  AILOCHE     vc
        'A107  AILOCHE     bi
        ElencoComuni(130).Comune = "AILOCHE"
        ' The A107 pair repeats the same-code pattern: VC with no CAP first, then BI with 13861. A
        ' scan by code that stops early returns the VC row.
        ElencoComuni(130).Provincia = "VC"
        ElencoComuni(130).Codice = "A107"
        ElencoComuni(130).CAP = ""
        ElencoComuni(131).Comune = "AILOCHE"
        ElencoComuni(131).Provincia = "BI"
        ElencoComuni(131).Codice = "A107"
        ElencoComuni(131).CAP = "13861"
        'A108  AIMAVILLA     ao
        ElencoComuni(132).Comune = "AIMAVILLA"
        ElencoComuni(132).Provincia = "AO"
        ElencoComuni(132).Codice = "A108"
        ElencoComuni(132).CAP = ""
        'A109  AIRASCA     to
        ElencoComuni(133).Comune = "AIRASCA"
        ElencoComuni(133).Provincia = "TO"
        ElencoComuni(133).Codice = "A109"
        ElencoComuni(133).CAP = "10060"
        'A110  AIROLA     bn
        ElencoComuni(134).Comune = "AIROLA"
        ElencoComuni(134).Provincia = "BN"
        ElencoComuni(134).Codice = "A110"
        ElencoComuni(134).CAP = "82011"
        'A111  AIROLE     im
        ElencoComuni(135).Comune = "AIROLE"
        ElencoComuni(135).Provincia = "IM"
        ElencoComuni(135).Codice = "A111"
        ElencoComuni(135).CAP = "18030"
        'A112  AIRUNO     co
        'A112  AIRUNO     lc
        ElencoComuni(136).Comune = "AIRUNO"
        ElencoComuni(136).Provincia = "CO"
        ElencoComuni(136).Codice = "A112"
        ElencoComuni(136).CAP = ""
        ElencoComuni(137).Comune = "AIRUNO"
        ElencoComuni(137).Provincia = "LC"
        ElencoComuni(137).Codice = "A112"
        ElencoComuni(137).CAP = "23881"
        'A113  AISONE     cn
        ElencoComuni(138).Comune = "AISONE"
        ElencoComuni(138).Provincia = "CN"
        ElencoComuni(138).Codice = "A113"
        ElencoComuni(138).CAP = "12010"
        'A114  AIZURRO     co
        ElencoComuni(139).Comune = "AIZURRO"
        ElencoComuni(139).Provincia = "CO"
        ElencoComuni(139).Codice = "A114"
        ElencoComuni(139).CAP = ""
        'A115  ALA     ss
        'A116  ALA     tn
        ElencoComuni(140).Comune = "ALA"
        ' ALA with SS shares A115 with ALA' DEI SARDI at index 142, which carries the CAP 07020.
        ' ALA with TN (A116) has its own CAP here, so the two ALA rows behave differently when a
        ' postal code is needed.
        ElencoComuni(140).Provincia = "SS"
        ElencoComuni(140).Codice = "A115"
        ElencoComuni(140).CAP = ""
        ElencoComuni(141).Comune = "ALA"
        ElencoComuni(141).Provincia = "TN"
        ElencoComuni(141).Codice = "A116"
        ElencoComuni(141).CAP = "38061"
        'A115  ALA' DEI SARDI     ss
        ElencoComuni(142).Comune = "ALA' DEI SARDI"
        ElencoComuni(142).Provincia = "SS"
        ElencoComuni(142).Codice = "A115"
        ElencoComuni(142).CAP = "07020"
        'A117  ALA DI STURA     to
        ElencoComuni(143).Comune = "ALA DI STURA"
        ElencoComuni(143).Provincia = "TO"
        ElencoComuni(143).Codice = "A117"
        ElencoComuni(143).CAP = "10070"
        'A118  ALAGNA     pv
        'A119  ALAGNA     vc
        ElencoComuni(144).Comune = "ALAGNA"
        ' Both ALAGNA rows have an empty CAP. Only A119 comes back with one, under ALAGNA VALSESIA
        ' at index 146.
        ElencoComuni(144).Provincia = "PV"
        ElencoComuni(144).Codice = "A118"
        ElencoComuni(144).CAP = ""
        ElencoComuni(145).Comune = "ALAGNA"
        ElencoComuni(145).Provincia = "VC"
        ElencoComuni(145).Codice = "A119"
        ElencoComuni(145).CAP = ""
        'A119  ALAGNA VALSESIA     vc
        ElencoComuni(146).Comune = "ALAGNA VALSESIA"
        ElencoComuni(146).Provincia = "VC"
        ElencoComuni(146).Codice = "A119"
        ElencoComuni(146).CAP = "13021"
        'A120  ALANNO     pe
        ElencoComuni(147).Comune = "ALANNO"
        ElencoComuni(147).Provincia = "PE"
        ElencoComuni(147).Codice = "A120"
        ElencoComuni(147).CAP = "65020"
        'A121  ALANO     bl
        ElencoComuni(148).Comune = "ALANO"
        ElencoComuni(148).Provincia = "BL"
        ElencoComuni(148).Codice = "A121"
        ElencoComuni(148).CAP = ""
        'A121  ALANO DI PIAVE     bl
        ElencoComuni(149).Comune = "ALANO DI PIAVE"
        ElencoComuni(149).Provincia = "BL"
        ElencoComuni(149).Codice = "A121"
        ElencoComuni(149).CAP = "32031"
        'A122  ALASSIO     sv
        ElencoComuni(150).Comune = "ALASSIO"
        ElencoComuni(150).Provincia = "SV"
        ElencoComuni(150).Codice = "A122"
        ElencoComuni(150).CAP = "17021"
        'A123  ALATRI     fr
        ElencoComuni(151).Comune = "ALATRI"
        ElencoComuni(151).Provincia = "FR"
        ElencoComuni(151).Codice = "A123"
        ElencoComuni(151).CAP = "03011"
        'A124  ALBA     cn
        ElencoComuni(152).Comune = "ALBA"
        ElencoComuni(152).Provincia = "CN"
        ElencoComuni(152).Codice = "A124"
        ElencoComuni(152).CAP = "12051"
        'A125  ALBA ADRIATICA     te
        ElencoComuni(153).Comune = "ALBA ADRIATICA"
        ElencoComuni(153).Provincia = "TE"
        ElencoComuni(153).Codice = "A125"
        ElencoComuni(153).CAP = "64011"
        'A126  ALBAGIARA     ca
        'A126  ALBAGIARA     or
        ElencoComuni(154).Comune = "ALBAGIARA"
        ElencoComuni(154).Provincia = "CA"
        ElencoComuni(154).Codice = "A126"
        ElencoComuni(154).CAP = ""
        ElencoComuni(155).Comune = "ALBAGIARA"
        ElencoComuni(155).Provincia = "OR"
        ElencoComuni(155).Codice = "A126"
        ElencoComuni(155).CAP = "09090"
        'A127  ALBAIRATE     mi
        ElencoComuni(156).Comune = "ALBAIRATE"
        ElencoComuni(156).Provincia = "MI"
        ElencoComuni(156).Codice = "A127"
        ElencoComuni(156).CAP = "20080"
        'A128  ALBANELLA     sa
        ElencoComuni(157).Comune = "ALBANELLA"
        ElencoComuni(157).Provincia = "SA"
        ElencoComuni(157).Codice = "A128"
        ElencoComuni(157).CAP = "84044"
        'Z100  ALBANIA
        ElencoComuni(158).Comune = "ALBANIA"
        ElencoComuni(158).Provincia = "*"
        ' Like index 79, this is a foreign-state row: "*" in Provincia, a Z code and no CAP. Its
        ' position among the towns comes only from its name.
        ElencoComuni(158).Codice = "Z100"
        ElencoComuni(158).CAP = ""
        'A129  ALBANO     bg
        'A130  ALBANO     no
        'A131  ALBANO     pz
        'A132  ALBANO     rm
        ElencoComuni(159).Comune = "ALBANO"
        ' Each of the four ALBANO codes, A129 to A132, comes back under a longer name at indexes
        ' 163–166. However, A130 returns with VC instead of NO, so grouping rows by Codice can mix
        ' provinces.
        ElencoComuni(159).Provincia = "BG"
        ElencoComuni(159).Codice = "A129"
        ElencoComuni(159).CAP = ""
        ElencoComuni(160).Comune = "ALBANO"
        ElencoComuni(160).Provincia = "NO"
        ElencoComuni(160).Codice = "A130"
        ElencoComuni(160).CAP = ""
        ElencoComuni(161).Comune = "ALBANO"
        ElencoComuni(161).Provincia = "PZ"
        ElencoComuni(161).Codice = "A131"
        ElencoComuni(161).CAP = ""
        ElencoComuni(162).Comune = "ALBANO"
        ElencoComuni(162).Provincia = "RM"
        ElencoComuni(162).Codice = "A132"
        ElencoComuni(162).CAP = ""
        'A131  ALBANO DI LUCANIA     pz
        ElencoComuni(163).Comune = "ALBANO DI LUCANIA"
        ElencoComuni(163).Provincia = "PZ"
        ElencoComuni(163).Codice = "A131"
        ElencoComuni(163).CAP = "85010"
        'A132  ALBANO LAZIALE     rm
        ElencoComuni(164).Comune = "ALBANO LAZIALE"
        ElencoComuni(164).Provincia = "RM"
        ElencoComuni(164).Codice = "A132"
        ElencoComuni(164).CAP = "00041"
        'A129  ALBANO SANT'ALESSANDRO     bg
        ElencoComuni(165).Comune = "ALBANO SANT'ALESSANDRO"
        ElencoComuni(165).Provincia = "BG"
        ElencoComuni(165).Codice = "A129"
        ElencoComuni(165).CAP = "24061"
        'A130  ALBANO VERCELLESE     vc
        ElencoComuni(166).Comune = "ALBANO VERCELLESE"
        ElencoComuni(166).Provincia = "VC"
        ElencoComuni(166).Codice = "A130"
        ElencoComuni(166).CAP = "13030"
        'A133  ALBANOVA     ce
        ElencoComuni(167).Comune = "ALBANOVA"
        ElencoComuni(167).Provincia = "CE"
        ElencoComuni(167).Codice = "A133"
        ElencoComuni(167).CAP = ""
        ElencoComuni(168).Comune = "ALBANOVA"
        ElencoComuni(168).Provincia = "CE"
        ElencoComuni(168).Codice = "A133"
        ElencoComuni(168).CAP = ""
        'A134  ALBAREDO     pv
        'A135  ALBAREDO     so
        'A136  ALBAREDO     tv
        'A137  ALBAREDO     vr
        ElencoComuni(169).Comune = "ALBAREDO"
        ' Of the four ALBAREDO rows, only the TV one (A136) has a CAP. The PV, SO and VR codes
        ' reappear under longer names at indexes 173, 175 and 174, and each of those has a postal
        ' code (27040, 23010, 37041).
        ElencoComuni(169).Provincia = "PV"
        ElencoComuni(169).Codice = "A134"
        ElencoComuni(169).CAP = ""
        ElencoComuni(170).Comune = "ALBAREDO"
        ElencoComuni(170).Provincia = "SO"
        ElencoComuni(170).Codice = "A135"
        ElencoComuni(170).CAP = ""
        ElencoComuni(171).Comune = "ALBAREDO"
        ElencoComuni(171).Provincia = "TV"
        ElencoComuni(171).Codice = "A136"
        ElencoComuni(171).CAP = "31030"
        ElencoComuni(172).Comune = "ALBAREDO"
        ElencoComuni(172).Provincia = "VR"
        ElencoComuni(172).Codice = "A137"
        ElencoComuni(172).CAP = ""
        'A134  ALBAREDO ARNABOLDI     pv
        ElencoComuni(173).Comune = "ALBAREDO ARNABOLDI"
        ElencoComuni(173).Provincia = "PV"
        ElencoComuni(173).Codice = "A134"
        ElencoComuni(173).CAP = "27040"
        'A137  ALBAREDO D'ADIGE     vr
        ElencoComuni(174).Comune = "ALBAREDO D'ADIGE"
        ElencoComuni(174).Provincia = "VR"
        ElencoComuni(174).Codice = "A137"
        ElencoComuni(174).CAP = "37041"
        'A135  ALBAREDO PER SAN MARCO     so
        ElencoComuni(175).Comune = "ALBAREDO PER SAN MARCO"
        ElencoComuni(175).Provincia = "SO"
        ElencoComuni(175).Codice = "A135"
        ElencoComuni(175).CAP = "23010"
        'A138  ALBARETO     pr
        ElencoComuni(176).Comune = "ALBARETO"
        ' For A138 the shorter name carries the CAP (43051) and ALBARETO DI BORGOTARO at index 177
        ' has none. This is the reverse of pairs such as ACQUI/ACQUI TERME, so "longer name has
        ' the CAP" is not a rule this list follows.
        ElencoComuni(176).Provincia = "PR"
        ElencoComuni(176).Codice = "A138"
        ElencoComuni(176).CAP = "43051"
        'A138  ALBARETO DI BORGOTARO     pr
        ElencoComuni(177).Comune = "ALBARETO DI BORGOTARO"
        ElencoComuni(177).Provincia = "PR"
        ElencoComuni(177).Codice = "A138"
        ElencoComuni(177).CAP = ""
        'A139  ALBARETTO     cn
        'A140  ALBARETTO     cn
        ElencoComuni(178).Comune = "ALBARETTO"
        ' Both ALBARETTO rows are CN with an empty CAP and differ only in Codice. Name plus
        ' province still returns two rows; only the code, or the longer names at indexes 180 and
        ' 181, separates them.
        ElencoComuni(178).Provincia = "CN"
        ElencoComuni(178).Codice = "A139"
        ElencoComuni(178).CAP = ""
        ElencoComuni(179).Comune = "ALBARETTO"
        ElencoComuni(179).Provincia = "CN"
        ElencoComuni(179).Codice = "A140"
        ElencoComuni(179).CAP = ""
        'A139  ALBARETTO DELLA TORRE     cn
        ElencoComuni(180).Comune = "ALBARETTO DELLA TORRE"
        ElencoComuni(180).Provincia = "CN"
        ElencoComuni(180).Codice = "A139"
        ElencoComuni(180).CAP = "12050"
        'A140  ALBARETTO VALLE DI MACRA     cn
        ElencoComuni(181).Comune = "ALBARETTO VALLE DI MACRA"
        ElencoComuni(181).Provincia = "CN"
        ElencoComuni(181).Codice = "A140"
        ElencoComuni(181).CAP = ""
        'A141  ALBARO VESCOVA     ts
        ElencoComuni(182).Comune = "ALBARO VESCOVA"
        ElencoComuni(182).Provincia = "TS"
        ElencoComuni(182).Codice = "A141"
        ElencoComuni(182).CAP = ""
        'A142  ALBATE     co
        ElencoComuni(183).Comune = "ALBATE"
        ElencoComuni(183).Provincia = "CO"
        ElencoComuni(183).Codice = "A142"
        ElencoComuni(183).CAP = "22100"
        'A143  ALBAVILLA     co
        ElencoComuni(184).Comune = "ALBAVILLA"
        ElencoComuni(184).Provincia = "CO"
        ElencoComuni(184).Codice = "A143"
        ElencoComuni(184).CAP = "22031"
        'A144  ALBEGNO     bg
        ElencoComuni(185).Comune = "ALBEGNO"
        ElencoComuni(185).Provincia = "BG"
        ElencoComuni(185).Codice = "A144"
        ElencoComuni(185).CAP = ""
        'A145  ALBENGA     sv
        ElencoComuni(186).Comune = "ALBENGA"
        ElencoComuni(186).Provincia = "SV"
        ElencoComuni(186).Codice = "A145"
        ElencoComuni(186).CAP = "17031"
        'A148  ALBER DI SESANA     ts
        ElencoComuni(187).Comune = "ALBER DI SESANA"
        ' ALBER DI SESANA (A148) is placed before ALBERA (A146, A147) by name. Codes close
        ' together in number are not necessarily close together in the array.
        ElencoComuni(187).Provincia = "TS"
        ElencoComuni(187).Codice = "A148"
        ElencoComuni(187).CAP = ""
        'A146  ALBERA     al
        'A147  ALBERA     cr
        ElencoComuni(188).Comune = "ALBERA"
        ElencoComuni(188).Provincia = "AL"
        ElencoComuni(188).Codice = "A146"
        ElencoComuni(188).CAP = ""
        ElencoComuni(189).Comune = "ALBERA"
        ElencoComuni(189).Provincia = "CR"
        ElencoComuni(189).Codice = "A147"
        ElencoComuni(189).CAP = ""
        'A146  ALBERA LIGURE     al
        ElencoComuni(190).Comune = "ALBERA LIGURE"
        ElencoComuni(190).Provincia = "AL"
        ElencoComuni(190).Codice = "A146"
        ElencoComuni(190).CAP = "15060"
        'A149  ALBEROBELLO     ba
        ElencoComuni(191).Comune = "ALBEROBELLO"
        ElencoComuni(191).Provincia = "BA"
        ElencoComuni(191).Codice = "A149"
        ElencoComuni(191).CAP = "70011"
        'A150  ALBERONA     fg
        ElencoComuni(192).Comune = "ALBERONA"
        ElencoComuni(192).Provincia = "FG"
        ElencoComuni(192).Codice = "A150"
        ElencoComuni(192).CAP = "71031"
        'A151  ALBES * ALBEINS     bz
        ElencoComuni(193).Comune = "ALBES * ALBEINS"
        ' As at index 26, two name forms share one string joined by " * ". Only a whole-string
        ' match, or a split on the asterisk, finds the row.
        ElencoComuni(193).Provincia = "BZ"
        ElencoComuni(193).Codice = "A151"
        ElencoComuni(193).CAP = ""
        'A152  ALBESE     co
        'A153  ALBESE CON CASSANO     co
        ElencoComuni(194).Comune = "ALBESE"
        ' Here the short name ALBESE has the CAP (22032) and ALBESE CON CASSANO has none, and the
        ' two have different codes, A152 and A153. Neither the length of the name nor the order of
        ' the rows predicts which row carries a postal code.
        ElencoComuni(194).Provincia = "CO"
        ElencoComuni(194).Codice = "A152"
        ElencoComuni(194).CAP = "22032"
        ElencoComuni(195).Comune = "ALBESE CON CASSANO"
        ElencoComuni(195).Provincia = "CO"
        ElencoComuni(195).Codice = "A153"
        ElencoComuni(195).CAP = ""
        'A154  ALBETTONE     vi
        ElencoComuni(196).Comune = "ALBETTONE"
        ElencoComuni(196).Provincia = "VI"
        ElencoComuni(196).Codice = "A154"
        ElencoComuni(196).CAP = "36020"
        'A155  ALBI     cz
        ElencoComuni(197).Comune = "ALBI"
        ElencoComuni(197).Provincia = "CZ"
        ElencoComuni(197).Codice = "A155"
        ElencoComuni(197).CAP = "88055"
        'A156  ALBIANO     ms
        'A157  ALBIANO     to
        ElencoComuni(198).Comune = "ALBIANO"
        ElencoComuni(198).Provincia = "MS"
        ElencoComuni(198).Codice = "A156"
        ElencoComuni(198).CAP = ""
        ElencoComuni(199).Comune = "ALBIANO"
        ' ALBIANO occupies two rows, MS with A156 and TO with A157, both with an empty CAP. Index
        ' 199 is the last slot this routine writes.
        ElencoComuni(199).Provincia = "TO"
        ElencoComuni(199).Codice = "A157"
        ElencoComuni(199).CAP = ""
    End Sub
End Module
