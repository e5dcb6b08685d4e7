' Fills slots 10250 through 10450 of the shared ElencoComuni table with place rows. Each row is
' four strings: Comune, Provincia, Codice and CAP. Codici_51 is one part of the partial
' CodiciComuni module and only assigns literals, so the table must already be allocated up to at
' least index 10450 before it runs. The rows follow the alphabetical order of Comune, from RUANDA
' to SAMUGHEO. Most rows carry a two-letter Provincia, but some carry "*", an empty string, or a
' longer value such as USA. The method returns nothing; its whole effect is the data left in
' ElencoComuni for module code that reads it later.
Option Strict Off
Option Explicit On

Imports JalbeNia.Business.DF_CodiceFiscale_Funzioni

Partial Module CodiciComuni

    ''' <summary>
    ''' Private limits callers to CodiciComuni, and because the module is Partial that includes
    ''' every file declaring a part of it. The body has no branches, loops or checks: it runs 201
    ''' groups of four assignments in a fixed order, so a second call rewrites the same values. If
    ''' the table is not allocated, or ends before index 10450, the first out-of-range write throws,
    ''' and every row after that point is left unassigned.
    ''' </summary>
    Private Sub Codici_51()
        ' This first row shows the pattern used for states in this block: Provincia is the single
        ' character "*", Codice begins with Z and CAP is empty. RUSSIA, SAINT LUCIA, SALOMONE and
        ' SAMOA repeat it, so code reading Provincia cannot assume a two-letter value.
        ElencoComuni(10250).Comune = "RUANDA"
        ElencoComuni(10250).Provincia = "*"
        ' Codice is always one letter followed by three digits, stored as a four-character string.
        ' Treat it as text, not a number, because the leading letter is part of the value.
        ElencoComuni(10250).Codice = "Z338"
        ' CAP gets an empty string instead of being skipped, so the field holds a zero-length
        ' string rather than Nothing. Calling .Length on it therefore returns 0 instead of
        ' throwing. With VB's = operator, "" and Nothing compare equal anyway.
        ElencoComuni(10250).CAP = ""

        ElencoComuni(10251).Comune = "RUBANO"
        ElencoComuni(10251).Provincia = "PD"
        ElencoComuni(10251).Codice = "H625"
        ' CAP is a five-character string, which keeps leading zeros. SABAUDIA's "04016" further
        ' down would become 4016 if parsed to an Integer and would lose its first digit.
        ElencoComuni(10251).CAP = "35030"

        ElencoComuni(10252).Comune = "RUBBIANO"
        ElencoComuni(10252).Provincia = "CR"
        ElencoComuni(10252).Codice = "H626"
        ElencoComuni(10252).CAP = ""

        ElencoComuni(10253).Comune = "RUBIANA"
        ElencoComuni(10253).Provincia = "TO"
        ElencoComuni(10253).Codice = "H627"
        ElencoComuni(10253).CAP = "10040"

        ElencoComuni(10254).Comune = "RUBIERA"
        ElencoComuni(10254).Provincia = "RE"
        ElencoComuni(10254).Codice = "H628"
        ElencoComuni(10254).CAP = "42048"

        ElencoComuni(10255).Comune = "RUDA"
        ElencoComuni(10255).Provincia = "UD"
        ElencoComuni(10255).Codice = "H629"
        ElencoComuni(10255).CAP = "33050"

        ElencoComuni(10256).Comune = "RUDIANO"
        ElencoComuni(10256).Provincia = "BS"
        ElencoComuni(10256).Codice = "H630"
        ElencoComuni(10256).CAP = "25030"

        ElencoComuni(10257).Comune = "RUEGLIO"
        ElencoComuni(10257).Provincia = "TO"
        ElencoComuni(10257).Codice = "H631"
        ElencoComuni(10257).CAP = "10010"

        ElencoComuni(10258).Comune = "RUFFANO"
        ElencoComuni(10258).Provincia = "LE"
        ElencoComuni(10258).Codice = "H632"
        ElencoComuni(10258).CAP = "73049"

        ElencoComuni(10259).Comune = "RUFFIA"
        ElencoComuni(10259).Provincia = "CN"
        ElencoComuni(10259).Codice = "H633"
        ElencoComuni(10259).CAP = "12030"

        ' The trailing apostrophe sits inside the quoted literal, so it is part of the Comune text
        ' and does not start a VB comment. SALO' and SALONA D'ISONZO below work the same way.
        ElencoComuni(10260).Comune = "RUFFRE'"
        ElencoComuni(10260).Provincia = "TN"
        ElencoComuni(10260).Codice = "H634"
        ElencoComuni(10260).CAP = "38010"

        ElencoComuni(10261).Comune = "RUFINA"
        ElencoComuni(10261).Provincia = "FI"
        ElencoComuni(10261).Codice = "H635"
        ElencoComuni(10261).CAP = "50068"

        ElencoComuni(10262).Comune = "RUGINELLO"
        ElencoComuni(10262).Provincia = "MI"
        ElencoComuni(10262).Codice = "H636"
        ElencoComuni(10262).CAP = ""

        ' Both RUINAS rows carry Codice F271 but differ in Provincia, CA then OR, and only the OR
        ' row has a CAP. Matching on Codice alone therefore hits two rows, and Provincia or CAP is
        ' needed to pick one.
        ElencoComuni(10263).Comune = "RUINAS"
        ElencoComuni(10263).Provincia = "CA"
        ElencoComuni(10263).Codice = "F271"
        ElencoComuni(10263).CAP = ""

        ElencoComuni(10264).Comune = "RUINAS"
        ElencoComuni(10264).Provincia = "OR"
        ElencoComuni(10264).Codice = "F271"
        ElencoComuni(10264).CAP = "09085"

        ' Slots 10265 and 10266 receive exactly the same four values, so the table holds two
        ' identical RUINO rows. SALINA fills three identical slots, SAMBUCO PIETRAPORZIO two and
        ' SAMO DI CALABRIA four. Counting matches in this table does not count distinct entries.
        ElencoComuni(10265).Comune = "RUINO"
        ElencoComuni(10265).Provincia = "PV"
        ElencoComuni(10265).Codice = "H637"
        ElencoComuni(10265).CAP = "27040"

        ElencoComuni(10266).Comune = "RUINO"
        ElencoComuni(10266).Provincia = "PV"
        ElencoComuni(10266).Codice = "H637"
        ElencoComuni(10266).CAP = "27040"

        ElencoComuni(10267).Comune = "RUMIANCA"
        ElencoComuni(10267).Provincia = "NO"
        ElencoComuni(10267).Codice = "H638"
        ElencoComuni(10267).CAP = ""

        ElencoComuni(10268).Comune = "RUMO"
        ElencoComuni(10268).Provincia = "TN"
        ElencoComuni(10268).Codice = "H639"
        ElencoComuni(10268).CAP = "38020"

        ElencoComuni(10269).Comune = "RUNO"
        ElencoComuni(10269).Provincia = "VA"
        ElencoComuni(10269).Codice = "H640"
        ElencoComuni(10269).CAP = ""

        ElencoComuni(10270).Comune = "RUOTI"
        ElencoComuni(10270).Provincia = "PZ"
        ElencoComuni(10270).Codice = "H641"
        ElencoComuni(10270).CAP = "85056"

        ' Codice is not derived from position. RUPINGRANDE gets H237 while its neighbours run
        ' H640, H641, H642, and RUVIANO below gets H165. Codice cannot be computed from the index
        ' or the sort order; it has to be read from the row.
        ElencoComuni(10271).Comune = "RUPINGRANDE"
        ElencoComuni(10271).Provincia = "TS"
        ElencoComuni(10271).Codice = "H237"
        ElencoComuni(10271).CAP = ""

        ElencoComuni(10272).Comune = "RUSSI"
        ElencoComuni(10272).Provincia = "RA"
        ElencoComuni(10272).Codice = "H642"
        ElencoComuni(10272).CAP = "48026"

        ' Two names are joined by "=" inside one Comune string. An equality test against Comune
        ' needs the full text including the separator; "RUSSIA" alone would not match this row.
        ElencoComuni(10273).Comune = "RUSSIA=FEDERAZIONE RUSSA"
        ElencoComuni(10273).Provincia = "*"
        ElencoComuni(10273).Codice = "Z154"
        ElencoComuni(10273).CAP = ""

        ElencoComuni(10274).Comune = "RUTIGLIANO"
        ElencoComuni(10274).Provincia = "BA"
        ElencoComuni(10274).Codice = "H643"
        ElencoComuni(10274).CAP = "70018"

        ElencoComuni(10275).Comune = "RUTINO"
        ElencoComuni(10275).Provincia = "SA"
        ElencoComuni(10275).Codice = "H644"
        ElencoComuni(10275).CAP = "84070"

        ElencoComuni(10276).Comune = "RUVIANO"
        ElencoComuni(10276).Provincia = "CE"
        ElencoComuni(10276).Codice = "H165"
        ElencoComuni(10276).CAP = "81010"

        ' RUVO appears twice, under BA with H645 and under PZ with H646, neither with a CAP. RUVO
        ' DEL MONTE and RUVO DI PUGLIA below reuse those same two codes with a CAP set, so one
        ' Codice can point at rows whose Comune text differs.
        ElencoComuni(10277).Comune = "RUVO"
        ElencoComuni(10277).Provincia = "BA"
        ElencoComuni(10277).Codice = "H645"
        ElencoComuni(10277).CAP = ""

        ElencoComuni(10278).Comune = "RUVO"
        ElencoComuni(10278).Provincia = "PZ"
        ElencoComuni(10278).Codice = "H646"
        ElencoComuni(10278).CAP = ""

        ElencoComuni(10279).Comune = "RUVO DEL MONTE"
        ElencoComuni(10279).Provincia = "PZ"
        ElencoComuni(10279).Codice = "H646"
        ElencoComuni(10279).CAP = "85020"

        ElencoComuni(10280).Comune = "RUVO DI PUGLIA"
        ElencoComuni(10280).Provincia = "BA"
        ElencoComuni(10280).Codice = "H645"
        ElencoComuni(10280).CAP = "70037"

        ' Provincia holds the three-letter value "USA" next to a Z code, and the parentheses are
        ' part of the Comune text. An exact-match search must include "(ISOLE)".
        ElencoComuni(10281).Comune = "RYUKYU (ISOLE)"
        ElencoComuni(10281).Provincia = "USA"
        ElencoComuni(10281).Codice = "Z238"
        ElencoComuni(10281).CAP = ""

        ' This CAP is the worked case for keeping CAP as a string: "04016" has five characters, of
        ' which the first is a zero that numeric storage would drop. "00060", "02040" and "09085"
        ' in this block behave the same way.
        ElencoComuni(10282).Comune = "SABAUDIA"
        ElencoComuni(10282).Provincia = "LT"
        ElencoComuni(10282).Codice = "H647"
        ElencoComuni(10282).CAP = "04016"

        ElencoComuni(10283).Comune = "SABBIA"
        ElencoComuni(10283).Provincia = "VC"
        ElencoComuni(10283).Codice = "H648"
        ElencoComuni(10283).CAP = "13020"

        ElencoComuni(10284).Comune = "SABBIO"
        ElencoComuni(10284).Provincia = "BG"
        ElencoComuni(10284).Codice = "H649"
        ElencoComuni(10284).CAP = ""

        ' SABBIO under BG and under BS have different codes, H649 and H650. Each code reappears on
        ' a longer name directly below (SABBIO BERGAMASCO, SABBIO CHIESE) with the matching
        ' Provincia.
        ElencoComuni(10285).Comune = "SABBIO"
        ElencoComuni(10285).Provincia = "BS"
        ElencoComuni(10285).Codice = "H650"
        ElencoComuni(10285).CAP = ""

        ElencoComuni(10286).Comune = "SABBIO BERGAMASCO"
        ElencoComuni(10286).Provincia = "BG"
        ElencoComuni(10286).Codice = "H649"
        ElencoComuni(10286).CAP = "24044"

        ElencoComuni(10287).Comune = "SABBIO CHIESE"
        ElencoComuni(10287).Provincia = "BS"
        ElencoComuni(10287).Codice = "H650"
        ElencoComuni(10287).CAP = "25070"

        ElencoComuni(10288).Comune = "SABBIONCELLO"
        ElencoComuni(10288).Provincia = "CO"
        ElencoComuni(10288).Codice = "H651"
        ElencoComuni(10288).CAP = ""

        ElencoComuni(10289).Comune = "SABBIONETA"
        ElencoComuni(10289).Provincia = "MN"
        ElencoComuni(10289).Codice = "H652"
        ElencoComuni(10289).CAP = "46018"

        ElencoComuni(10290).Comune = "SABLE GRANDE"
        ElencoComuni(10290).Provincia = "GO"
        ElencoComuni(10290).Codice = "H653"
        ElencoComuni(10290).CAP = ""

        ElencoComuni(10291).Comune = "SACCO"
        ElencoComuni(10291).Provincia = "SA"
        ElencoComuni(10291).Codice = "H654"
        ElencoComuni(10291).CAP = "84070"

        ' SACCO occurs under SA with H654 and under TN with M244. Codice letters in this block are
        ' not limited to H: the same name under two Provincia values can carry codes with
        ' different leading letters.
        ElencoComuni(10292).Comune = "SACCO"
        ElencoComuni(10292).Provincia = "TN"
        ElencoComuni(10292).Codice = "M244"
        ElencoComuni(10292).CAP = ""

        ElencoComuni(10293).Comune = "SACCOLONGO"
        ElencoComuni(10293).Provincia = "PD"
        ElencoComuni(10293).Codice = "H655"
        ElencoComuni(10293).CAP = "35030"

        ElencoComuni(10294).Comune = "SACCONAGO"
        ElencoComuni(10294).Provincia = "VA"
        ElencoComuni(10294).Codice = "H656"
        ElencoComuni(10294).CAP = "21052"

        ElencoComuni(10295).Comune = "SACILE"
        ElencoComuni(10295).Provincia = "PN"
        ElencoComuni(10295).Codice = "H657"
        ElencoComuni(10295).CAP = "33077"

        ElencoComuni(10296).Comune = "SACROFANO"
        ElencoComuni(10296).Provincia = "RM"
        ElencoComuni(10296).Codice = "H658"
        ElencoComuni(10296).CAP = "00060"

        ElencoComuni(10297).Comune = "SADALI"
        ElencoComuni(10297).Provincia = "NU"
        ElencoComuni(10297).Codice = "H659"
        ElencoComuni(10297).CAP = "08030"

        ElencoComuni(10298).Comune = "SAGA"
        ElencoComuni(10298).Provincia = "GO"
        ElencoComuni(10298).Codice = "H660"
        ElencoComuni(10298).CAP = ""

        ElencoComuni(10299).Comune = "SAGAMA"
        ElencoComuni(10299).Provincia = "NU"
        ElencoComuni(10299).Codice = "H661"
        ElencoComuni(10299).CAP = "08010"

        ElencoComuni(10300).Comune = "SAGLIANO"
        ElencoComuni(10300).Provincia = "NO"
        ElencoComuni(10300).Codice = "H662"
        ElencoComuni(10300).CAP = ""

        ElencoComuni(10301).Comune = "SAGLIANO"
        ElencoComuni(10301).Provincia = "PV"
        ElencoComuni(10301).Codice = "H663"
        ElencoComuni(10301).CAP = ""

        ElencoComuni(10302).Comune = "SAGLIANO DI CRENNA"
        ElencoComuni(10302).Provincia = "PV"
        ElencoComuni(10302).Codice = "H663"
        ElencoComuni(10302).CAP = ""

        ElencoComuni(10303).Comune = "SAGLIANO MICCA"
        ElencoComuni(10303).Provincia = "VC"
        ElencoComuni(10303).Codice = "H662"
        ElencoComuni(10303).CAP = ""

        ' H662 is used by three rows: SAGLIANO under NO, and SAGLIANO MICCA under VC and under BI.
        ' Only the BI row has a CAP, so the same name and code appear with more than one Provincia
        ' value.
        ElencoComuni(10304).Comune = "SAGLIANO MICCA"
        ElencoComuni(10304).Provincia = "BI"
        ElencoComuni(10304).Codice = "H662"
        ElencoComuni(10304).CAP = "13816"

        ElencoComuni(10305).Comune = "SAGORIA"
        ElencoComuni(10305).Provincia = "FM"
        ElencoComuni(10305).Codice = "H664"
        ElencoComuni(10305).CAP = ""

        ElencoComuni(10306).Comune = "SAGRADO"
        ElencoComuni(10306).Provincia = "GO"
        ElencoComuni(10306).Codice = "H665"
        ElencoComuni(10306).CAP = "34078"

        ElencoComuni(10307).Comune = "SAGRON MIS"
        ElencoComuni(10307).Provincia = "TN"
        ElencoComuni(10307).Codice = "H666"
        ElencoComuni(10307).CAP = "38050"

        ElencoComuni(10308).Comune = "SAGUEDO"
        ElencoComuni(10308).Provincia = "RO"
        ElencoComuni(10308).Codice = "H667"
        ElencoComuni(10308).CAP = "45026"

        ' Provincia values in the three SAHARA rows have different lengths ("RIM", "MA", "E") and
        ' sit next to Z codes. Code that cuts or pads Provincia to a fixed width would truncate or
        ' misalign them.
        ElencoComuni(10309).Comune = "SAHARA MERIDIONALE"
        ElencoComuni(10309).Provincia = "RIM"
        ElencoComuni(10309).Codice = "Z362"
        ElencoComuni(10309).CAP = ""

        ElencoComuni(10310).Comune = "SAHARA SETTENTRIONALE"
        ElencoComuni(10310).Provincia = "MA"
        ElencoComuni(10310).Codice = "Z363"
        ElencoComuni(10310).CAP = ""

        ElencoComuni(10311).Comune = "SAHARA SPAGNOLO"
        ElencoComuni(10311).Provincia = "E"
        ElencoComuni(10311).Codice = "Z339"
        ElencoComuni(10311).CAP = ""

        ' The second SAHARA SPAGNOLO row repeats Z339 with an empty Provincia, the only empty
        ' Provincia in this block. A filter for Provincia = "E" finds the previous row but not
        ' this one.
        ElencoComuni(10312).Comune = "SAHARA SPAGNOLO"
        ElencoComuni(10312).Provincia = ""
        ElencoComuni(10312).Codice = "Z339"
        ElencoComuni(10312).CAP = ""

        ElencoComuni(10313).Comune = "SAIANO"
        ElencoComuni(10313).Provincia = "BS"
        ElencoComuni(10313).Codice = "H668"
        ElencoComuni(10313).CAP = ""

        ' At 45 characters, this is the longest Comune in the block. It also uses "=" to join two
        ' names, so any fixed-width field or display receiving Comune must fit it.
        ElencoComuni(10314).Comune = "SAINT KITTS E NEVIS=SAINT CHRISTOPHER E NEVIS"
        ElencoComuni(10314).Provincia = "*"
        ElencoComuni(10314).Codice = "Z533"
        ElencoComuni(10314).CAP = ""

        ElencoComuni(10315).Comune = "SAINT LUCIA"
        ElencoComuni(10315).Provincia = "*"
        ElencoComuni(10315).Codice = "Z527"
        ElencoComuni(10315).CAP = ""

        ElencoComuni(10316).Comune = "SAINT PIERRE ET MIQUELON (ISOLE)"
        ElencoComuni(10316).Provincia = "F"
        ElencoComuni(10316).Codice = "Z403"
        ElencoComuni(10316).CAP = ""

        ElencoComuni(10317).Comune = "SAINT VINCENT E GRENADINE"
        ElencoComuni(10317).Provincia = "*"
        ElencoComuni(10317).Codice = "Z528"
        ElencoComuni(10317).CAP = ""

        ' The hyphenated AO rows come after the spaced SAINT names because, in ordinal character
        ' order, a space (code 32) sorts before a hyphen (code 45). That places SAINT VINCENT E
        ' GRENADINE ahead of SAINT-CHRISTOPHE.
        ElencoComuni(10318).Comune = "SAINT-CHRISTOPHE"
        ElencoComuni(10318).Provincia = "AO"
        ElencoComuni(10318).Codice = "H669"
        ElencoComuni(10318).CAP = ""

        ElencoComuni(10319).Comune = "SAINT-DENIS"
        ElencoComuni(10319).Provincia = "AO"
        ElencoComuni(10319).Codice = "H670"
        ElencoComuni(10319).CAP = ""

        ElencoComuni(10320).Comune = "SAINT-MARCEL"
        ElencoComuni(10320).Provincia = "AO"
        ElencoComuni(10320).Codice = "H671"
        ElencoComuni(10320).CAP = ""

        ElencoComuni(10321).Comune = "SAINT-NICOLAS"
        ElencoComuni(10321).Provincia = "AO"
        ElencoComuni(10321).Codice = "H672"
        ElencoComuni(10321).CAP = ""

        ElencoComuni(10322).Comune = "SAINT-OYEN"
        ElencoComuni(10322).Provincia = "AO"
        ElencoComuni(10322).Codice = "H673"
        ElencoComuni(10322).CAP = ""

        ElencoComuni(10323).Comune = "SAINT-PIERRE"
        ElencoComuni(10323).Provincia = "AO"
        ElencoComuni(10323).Codice = "H674"
        ElencoComuni(10323).CAP = ""

        ElencoComuni(10324).Comune = "SAINT-RHEMY-EN-BOSSES"
        ElencoComuni(10324).Provincia = "AO"
        ElencoComuni(10324).Codice = "H675"
        ElencoComuni(10324).CAP = ""

        ElencoComuni(10325).Comune = "SAINT-VINCENT"
        ElencoComuni(10325).Provincia = "AO"
        ElencoComuni(10325).Codice = "H676"
        ElencoComuni(10325).CAP = ""

        ' SALA occurs seven times, across six Provincia values and seven distinct codes from H677
        ' to H683. The two CO rows differ only in Codice (H679, H680), so Comune plus Provincia
        ' does not identify a single row here.
        ElencoComuni(10326).Comune = "SALA"
        ElencoComuni(10326).Provincia = "AL"
        ElencoComuni(10326).Codice = "H677"
        ElencoComuni(10326).CAP = ""

        ElencoComuni(10327).Comune = "SALA"
        ElencoComuni(10327).Provincia = "BO"
        ElencoComuni(10327).Codice = "H678"
        ElencoComuni(10327).CAP = ""

        ElencoComuni(10328).Comune = "SALA"
        ElencoComuni(10328).Provincia = "CO"
        ElencoComuni(10328).Codice = "H679"
        ElencoComuni(10328).CAP = ""

        ElencoComuni(10329).Comune = "SALA"
        ElencoComuni(10329).Provincia = "CO"
        ElencoComuni(10329).Codice = "H680"
        ElencoComuni(10329).CAP = ""

        ElencoComuni(10330).Comune = "SALA"
        ElencoComuni(10330).Provincia = "NO"
        ElencoComuni(10330).Codice = "H681"
        ElencoComuni(10330).CAP = ""

        ElencoComuni(10331).Comune = "SALA"
        ElencoComuni(10331).Provincia = "PR"
        ElencoComuni(10331).Codice = "H682"
        ElencoComuni(10331).CAP = ""

        ElencoComuni(10332).Comune = "SALA"
        ElencoComuni(10332).Provincia = "SA"
        ElencoComuni(10332).Codice = "H683"
        ElencoComuni(10332).CAP = ""

        ' Each longer SALA name reuses the code of one short SALA row. SALA AL BARRO takes H680
        ' and SALA COMACINA takes H679, and Codice is the only field that links each to its short
        ' CO row above.
        ElencoComuni(10333).Comune = "SALA AL BARRO"
        ElencoComuni(10333).Provincia = "CO"
        ElencoComuni(10333).Codice = "H680"
        ElencoComuni(10333).CAP = ""

        ElencoComuni(10334).Comune = "SALA BAGANZA"
        ElencoComuni(10334).Provincia = "PR"
        ElencoComuni(10334).Codice = "H682"
        ElencoComuni(10334).CAP = "43038"

        ElencoComuni(10335).Comune = "SALA BIELLESE"
        ElencoComuni(10335).Provincia = "VC"
        ElencoComuni(10335).Codice = "H681"
        ElencoComuni(10335).CAP = ""

        ElencoComuni(10336).Comune = "SALA BIELLESE"
        ElencoComuni(10336).Provincia = "BI"
        ElencoComuni(10336).Codice = "H681"
        ElencoComuni(10336).CAP = "13884"

        ElencoComuni(10337).Comune = "SALA BOLOGNESE"
        ElencoComuni(10337).Provincia = "BO"
        ElencoComuni(10337).Codice = "H678"
        ElencoComuni(10337).CAP = "40010"

        ElencoComuni(10338).Comune = "SALA COMACINA"
        ElencoComuni(10338).Provincia = "CO"
        ElencoComuni(10338).Codice = "H679"
        ElencoComuni(10338).CAP = "22010"

        ElencoComuni(10339).Comune = "SALA CONSILINA"
        ElencoComuni(10339).Provincia = "SA"
        ElencoComuni(10339).Codice = "H683"
        ElencoComuni(10339).CAP = "84036"

        ' H686 is given to SALA DI GIOI here and to SALENTO further down, both under SA. Rows
        ' sharing a code need not share a name prefix or sit next to each other in the sort.
        ElencoComuni(10340).Comune = "SALA DI GIOI"
        ElencoComuni(10340).Provincia = "SA"
        ElencoComuni(10340).Codice = "H686"
        ElencoComuni(10340).CAP = ""

        ElencoComuni(10341).Comune = "SALA DORA"
        ElencoComuni(10341).Provincia = "AO"
        ElencoComuni(10341).Codice = "E458"
        ElencoComuni(10341).CAP = ""

        ElencoComuni(10342).Comune = "SALA MONFERRATO"
        ElencoComuni(10342).Provincia = "AL"
        ElencoComuni(10342).Codice = "H677"
        ElencoComuni(10342).CAP = "15030"

        ElencoComuni(10343).Comune = "SALABERTANO"
        ElencoComuni(10343).Provincia = "TO"
        ElencoComuni(10343).Codice = "H684"
        ElencoComuni(10343).CAP = ""

        ElencoComuni(10344).Comune = "SALABUE"
        ElencoComuni(10344).Provincia = "AL"
        ElencoComuni(10344).Codice = "H685"
        ElencoComuni(10344).CAP = ""

        ElencoComuni(10345).Comune = "SALANDRA"
        ElencoComuni(10345).Provincia = "MT"
        ElencoComuni(10345).Codice = "H687"
        ElencoComuni(10345).CAP = "75017"

        ElencoComuni(10346).Comune = "SALAPARUTA"
        ElencoComuni(10346).Provincia = "TP"
        ElencoComuni(10346).Codice = "H688"
        ElencoComuni(10346).CAP = "91020"

        ElencoComuni(10347).Comune = "SALARA"
        ElencoComuni(10347).Provincia = "RO"
        ElencoComuni(10347).Codice = "H689"
        ElencoComuni(10347).CAP = "45030"

        ElencoComuni(10348).Comune = "SALASCO"
        ElencoComuni(10348).Provincia = "VC"
        ElencoComuni(10348).Codice = "H690"
        ElencoComuni(10348).CAP = "13040"

        ElencoComuni(10349).Comune = "SALASSA"
        ElencoComuni(10349).Provincia = "TO"
        ElencoComuni(10349).Codice = "H691"
        ElencoComuni(10349).CAP = "10080"

        ' SALBERTRAND reuses H684 from SALABERTANO above, with the same Provincia TO. Only
        ' SALBERTRAND carries a CAP.
        ElencoComuni(10350).Comune = "SALBERTRAND"
        ElencoComuni(10350).Provincia = "TO"
        ElencoComuni(10350).Codice = "H684"
        ElencoComuni(10350).CAP = "10050"

        ElencoComuni(10351).Comune = "SALCANO"
        ElencoComuni(10351).Provincia = "GO"
        ElencoComuni(10351).Codice = "H692"
        ElencoComuni(10351).CAP = ""

        ElencoComuni(10352).Comune = "SALCEDO"
        ElencoComuni(10352).Provincia = "VI"
        ElencoComuni(10352).Codice = "F810"
        ElencoComuni(10352).CAP = "36040"

        ElencoComuni(10353).Comune = "SALCITO"
        ElencoComuni(10353).Provincia = "CB"
        ElencoComuni(10353).Codice = "H693"
        ElencoComuni(10353).CAP = "86026"

        ElencoComuni(10354).Comune = "SALE"
        ElencoComuni(10354).Provincia = "AL"
        ElencoComuni(10354).Codice = "H694"
        ElencoComuni(10354).CAP = "15045"

        ElencoComuni(10355).Comune = "SALE"
        ElencoComuni(10355).Provincia = "CN"
        ElencoComuni(10355).Codice = "H695"
        ElencoComuni(10355).CAP = ""

        ElencoComuni(10356).Comune = "SALE CANISCHIO"
        ElencoComuni(10356).Provincia = "TO"
        ElencoComuni(10356).Codice = "H696"
        ElencoComuni(10356).CAP = ""

        ElencoComuni(10357).Comune = "SALE CASTELNUOVO"
        ElencoComuni(10357).Provincia = "AO"
        ElencoComuni(10357).Codice = "H697"
        ElencoComuni(10357).CAP = ""

        ElencoComuni(10358).Comune = "SALE DELLE LANGHE"
        ElencoComuni(10358).Provincia = "CN"
        ElencoComuni(10358).Codice = "H695"
        ElencoComuni(10358).CAP = "12070"

        ElencoComuni(10359).Comune = "SALE MARASINO"
        ElencoComuni(10359).Provincia = "BS"
        ElencoComuni(10359).Codice = "H699"
        ElencoComuni(10359).CAP = "25057"

        ' SALE SAN GIOVANNI sorts before SALECCHIO because the space after SALE orders below any
        ' letter. SALO' before SALOMONE follows the same rule, since the apostrophe's character
        ' code is also below the letters.
        ElencoComuni(10360).Comune = "SALE SAN GIOVANNI"
        ElencoComuni(10360).Provincia = "CN"
        ElencoComuni(10360).Codice = "H704"
        ElencoComuni(10360).CAP = "12070"

        ElencoComuni(10361).Comune = "SALECCHIO"
        ElencoComuni(10361).Provincia = "NO"
        ElencoComuni(10361).Codice = "H698"
        ElencoComuni(10361).CAP = ""

        ElencoComuni(10362).Comune = "SALEMI"
        ElencoComuni(10362).Provincia = "TP"
        ElencoComuni(10362).Codice = "H700"
        ElencoComuni(10362).CAP = "91018"

        ElencoComuni(10363).Comune = "SALENTO"
        ElencoComuni(10363).Provincia = "SA"
        ElencoComuni(10363).Codice = "H686"
        ElencoComuni(10363).CAP = "84070"

        ElencoComuni(10364).Comune = "SALERANO"
        ElencoComuni(10364).Provincia = "MI"
        ElencoComuni(10364).Codice = "H701"
        ElencoComuni(10364).CAP = ""

        ElencoComuni(10365).Comune = "SALERANO"
        ElencoComuni(10365).Provincia = "TO"
        ElencoComuni(10365).Codice = "H702"
        ElencoComuni(10365).CAP = ""

        ElencoComuni(10366).Comune = "SALERANO CANAVESE"
        ElencoComuni(10366).Provincia = "TO"
        ElencoComuni(10366).Codice = "H702"
        ElencoComuni(10366).CAP = "10010"

        ElencoComuni(10367).Comune = "SALERANO SUL LAMBRO"
        ElencoComuni(10367).Provincia = "MI"
        ElencoComuni(10367).Codice = "H701"
        ElencoComuni(10367).CAP = ""

        ElencoComuni(10368).Comune = "SALERANO SUL LAMBRO"
        ElencoComuni(10368).Provincia = "LO"
        ElencoComuni(10368).Codice = "H701"
        ElencoComuni(10368).CAP = "26857"

        ElencoComuni(10369).Comune = "SALERNO"
        ElencoComuni(10369).Provincia = "SA"
        ElencoComuni(10369).Codice = "H703"
        ElencoComuni(10369).CAP = "84100"

        ElencoComuni(10370).Comune = "SALETTO"
        ElencoComuni(10370).Provincia = "PD"
        ElencoComuni(10370).Codice = "H705"
        ElencoComuni(10370).CAP = "35046"

        ElencoComuni(10371).Comune = "SALGAREDA"
        ElencoComuni(10371).Provincia = "TV"
        ElencoComuni(10371).Codice = "H706"
        ElencoComuni(10371).CAP = "31040"

        ElencoComuni(10372).Comune = "SALI"
        ElencoComuni(10372).Provincia = "NO"
        ElencoComuni(10372).Codice = "H707"
        ElencoComuni(10372).CAP = ""

        ElencoComuni(10373).Comune = "SALI VERCELLESE"
        ElencoComuni(10373).Provincia = "VC"
        ElencoComuni(10373).Codice = "H707"
        ElencoComuni(10373).CAP = "13047"

        ElencoComuni(10374).Comune = "SALICE"
        ElencoComuni(10374).Provincia = "LE"
        ElencoComuni(10374).Codice = "H708"
        ElencoComuni(10374).CAP = ""

        ElencoComuni(10375).Comune = "SALICE"
        ElencoComuni(10375).Provincia = "RC"
        ElencoComuni(10375).Codice = "H709"
        ElencoComuni(10375).CAP = ""

        ElencoComuni(10376).Comune = "SALICE CALABRO"
        ElencoComuni(10376).Provincia = "RC"
        ElencoComuni(10376).Codice = "H709"
        ElencoComuni(10376).CAP = "89050"

        ElencoComuni(10377).Comune = "SALICE SALENTINO"
        ElencoComuni(10377).Provincia = "LE"
        ElencoComuni(10377).Codice = "H708"
        ElencoComuni(10377).CAP = "73015"

        ElencoComuni(10378).Comune = "SALICETO"
        ElencoComuni(10378).Provincia = "CN"
        ElencoComuni(10378).Codice = "H710"
        ElencoComuni(10378).CAP = "12079"

        ' Slots 10379 to 10381 hold three identical SALINA rows, all ME, H711, empty CAP. Any code
        ' that assumes one row per Comune, Provincia and Codice combination will see duplicates
        ' here.
        ElencoComuni(10379).Comune = "SALINA"
        ElencoComuni(10379).Provincia = "ME"
        ElencoComuni(10379).Codice = "H711"
        ElencoComuni(10379).CAP = ""

        ElencoComuni(10380).Comune = "SALINA"
        ElencoComuni(10380).Provincia = "ME"
        ElencoComuni(10380).Codice = "H711"
        ElencoComuni(10380).CAP = ""

        ElencoComuni(10381).Comune = "SALINA"
        ElencoComuni(10381).Provincia = "ME"
        ElencoComuni(10381).Codice = "H711"
        ElencoComuni(10381).CAP = ""

        ElencoComuni(10382).Comune = "SALINE"
        ElencoComuni(10382).Provincia = "VR"
        ElencoComuni(10382).Codice = "H712"
        ElencoComuni(10382).CAP = ""

        ElencoComuni(10383).Comune = "SALINE DI BARLETTA"
        ElencoComuni(10383).Provincia = "FG"
        ElencoComuni(10383).Codice = "E946"
        ElencoComuni(10383).CAP = ""

        ElencoComuni(10384).Comune = "SALISANO"
        ElencoComuni(10384).Provincia = "RI"
        ElencoComuni(10384).Codice = "H713"
        ElencoComuni(10384).CAP = "02040"

        ElencoComuni(10385).Comune = "SALIZZOLE"
        ElencoComuni(10385).Provincia = "VR"
        ElencoComuni(10385).Codice = "H714"
        ElencoComuni(10385).CAP = "37056"

        ElencoComuni(10386).Comune = "SALLE"
        ElencoComuni(10386).Provincia = "PE"
        ElencoComuni(10386).Codice = "H715"
        ElencoComuni(10386).CAP = "65020"

        ElencoComuni(10387).Comune = "SALMORE"
        ElencoComuni(10387).Provincia = "CN"
        ElencoComuni(10387).Codice = "H716"
        ElencoComuni(10387).CAP = ""

        ' SALMORE and SALMOUR share H716 under CN, and only SALMOUR has a CAP. SAMPEIRE and
        ' SAMPEYRE near the end follow the same pattern with H755, so a Comune-only match finds
        ' just one of each pair.
        ElencoComuni(10388).Comune = "SALMOUR"
        ElencoComuni(10388).Provincia = "CN"
        ElencoComuni(10388).Codice = "H716"
        ElencoComuni(10388).CAP = "12040"

        ElencoComuni(10389).Comune = "SALO'"
        ElencoComuni(10389).Provincia = "BS"
        ElencoComuni(10389).Codice = "H717"
        ElencoComuni(10389).CAP = "25087"

        ' SALOMONE under "*" and SALOMONE (ISOLE) under "GB" both carry Z724. A Codice lookup
        ' therefore returns two rows whose Provincia values differ in both content and length.
        ElencoComuni(10390).Comune = "SALOMONE"
        ElencoComuni(10390).Provincia = "*"
        ElencoComuni(10390).Codice = "Z724"
        ElencoComuni(10390).CAP = ""

        ElencoComuni(10391).Comune = "SALOMONE (ISOLE)"
        ElencoComuni(10391).Provincia = "GB"
        ElencoComuni(10391).Codice = "Z724"
        ElencoComuni(10391).CAP = ""

        ElencoComuni(10392).Comune = "SALONA D'ISONZO"
        ElencoComuni(10392).Provincia = "GO"
        ElencoComuni(10392).Codice = "H718"
        ElencoComuni(10392).CAP = ""

        ' An asterisk also appears inside this Comune, with spaces around it, while Provincia is
        ' BZ. A test for "*" has to look at Provincia; a Contains("*") check on Comune would match
        ' this row.
        ElencoComuni(10393).Comune = "SALORNO * SALURN"
        ElencoComuni(10393).Provincia = "BZ"
        ElencoComuni(10393).Codice = "H719"
        ElencoComuni(10393).CAP = ""

        ElencoComuni(10394).Comune = "SALSOMAGGIORE"
        ElencoComuni(10394).Provincia = "PR"
        ElencoComuni(10394).Codice = "H720"
        ElencoComuni(10394).CAP = ""

        ElencoComuni(10395).Comune = "SALSOMAGGIORE TERME"
        ElencoComuni(10395).Provincia = "PR"
        ElencoComuni(10395).Codice = "H720"
        ElencoComuni(10395).CAP = "43039"

        ElencoComuni(10396).Comune = "SALTARA"
        ElencoComuni(10396).Provincia = "PU"
        ElencoComuni(10396).Codice = "H721"
        ElencoComuni(10396).CAP = ""

        ElencoComuni(10397).Comune = "SALTER MALGOLO"
        ElencoComuni(10397).Provincia = "TN"
        ElencoComuni(10397).Codice = "E857"
        ElencoComuni(10397).CAP = ""

        ElencoComuni(10398).Comune = "SALTO"
        ElencoComuni(10398).Provincia = "TO"
        ElencoComuni(10398).Codice = "H722"
        ElencoComuni(10398).CAP = ""

        ElencoComuni(10399).Comune = "SALTRIO"
        ElencoComuni(10399).Provincia = "VA"
        ElencoComuni(10399).Codice = "H723"
        ElencoComuni(10399).CAP = "21050"

        ' SALUDECIO appears under FC without a CAP and then under RN with one, with the same
        ' Codice. SAGLIANO MICCA, SALA BIELLESE, SALERANO SUL LAMBRO and SALUSSOLA follow the same
        ' two-row pattern, so a search by Comune and Codice returns both rows.
        ElencoComuni(10400).Comune = "SALUDECIO"
        ElencoComuni(10400).Provincia = "FC"
        ElencoComuni(10400).Codice = "H724"
        ElencoComuni(10400).CAP = ""

        ElencoComuni(10401).Comune = "SALUDECIO"
        ElencoComuni(10401).Provincia = "RN"
        ElencoComuni(10401).Codice = "H724"
        ElencoComuni(10401).CAP = "47835"

        ElencoComuni(10402).Comune = "SALUGGIA"
        ElencoComuni(10402).Provincia = "VC"
        ElencoComuni(10402).Codice = "H725"
        ElencoComuni(10402).CAP = "13040"

        ElencoComuni(10403).Comune = "SALUSSOLA"
        ElencoComuni(10403).Provincia = "VC"
        ElencoComuni(10403).Codice = "H726"
        ElencoComuni(10403).CAP = ""

        ElencoComuni(10404).Comune = "SALUSSOLA"
        ElencoComuni(10404).Provincia = "BI"
        ElencoComuni(10404).Codice = "H726"
        ElencoComuni(10404).CAP = "13885"

        ElencoComuni(10405).Comune = "SALUZZO"
        ElencoComuni(10405).Provincia = "CN"
        ElencoComuni(10405).Codice = "H727"
        ElencoComuni(10405).CAP = "12037"

        ' Codice is not tied to the first letter of Comune. SALVADERA carries B653, while SALA
        ' DORA, SALCEDO and SALINE DI BARLETTA carry E458, F810 and E946.
        ElencoComuni(10406).Comune = "SALVADERA"
        ElencoComuni(10406).Provincia = "CO"
        ElencoComuni(10406).Codice = "B653"
        ElencoComuni(10406).CAP = ""

        ElencoComuni(10407).Comune = "SALVATERRA"
        ElencoComuni(10407).Provincia = "RO"
        ElencoComuni(10407).Codice = "H728"
        ElencoComuni(10407).CAP = "45021"

        ElencoComuni(10408).Comune = "SALVE"
        ElencoComuni(10408).Provincia = "LE"
        ElencoComuni(10408).Codice = "H729"
        ElencoComuni(10408).CAP = "73050"

        ElencoComuni(10409).Comune = "SALVIA"
        ElencoComuni(10409).Provincia = "PZ"
        ElencoComuni(10409).Codice = "H730"
        ElencoComuni(10409).CAP = ""

        ElencoComuni(10410).Comune = "SALVIROLA"
        ElencoComuni(10410).Provincia = "CR"
        ElencoComuni(10410).Codice = "H731"
        ElencoComuni(10410).CAP = "26010"

        ' Here the longer name has no CAP and the shorter SALVIROLA above has one, both with H731.
        ' Whether a row has a CAP cannot be inferred from which variant of a name it holds.
        ElencoComuni(10411).Comune = "SALVIROLA CREMASCA"
        ElencoComuni(10411).Provincia = "CR"
        ElencoComuni(10411).Codice = "H731"
        ElencoComuni(10411).CAP = ""

        ElencoComuni(10412).Comune = "SALVITELLE"
        ElencoComuni(10412).Provincia = "SA"
        ElencoComuni(10412).Codice = "H732"
        ElencoComuni(10412).CAP = "84020"

        ElencoComuni(10413).Comune = "SALZA"
        ElencoComuni(10413).Provincia = "AV"
        ElencoComuni(10413).Codice = "H733"
        ElencoComuni(10413).CAP = ""

        ElencoComuni(10414).Comune = "SALZA"
        ElencoComuni(10414).Provincia = "TO"
        ElencoComuni(10414).Codice = "H734"
        ElencoComuni(10414).CAP = ""

        ElencoComuni(10415).Comune = "SALZA DI PINEROLO"
        ElencoComuni(10415).Provincia = "TO"
        ElencoComuni(10415).Codice = "H734"
        ElencoComuni(10415).CAP = "10060"

        ElencoComuni(10416).Comune = "SALZA IRPINA"
        ElencoComuni(10416).Provincia = "AV"
        ElencoComuni(10416).Codice = "H733"
        ElencoComuni(10416).CAP = "83050"

        ElencoComuni(10417).Comune = "SALZANO"
        ElencoComuni(10417).Provincia = "VE"
        ElencoComuni(10417).Codice = "H735"
        ElencoComuni(10417).CAP = "30030"

        ElencoComuni(10418).Comune = "SAMARATE"
        ElencoComuni(10418).Provincia = "VA"
        ElencoComuni(10418).Codice = "H736"
        ElencoComuni(10418).CAP = "21017"

        ElencoComuni(10419).Comune = "SAMARIA"
        ElencoComuni(10419).Provincia = "GO"
        ElencoComuni(10419).Codice = "H737"
        ElencoComuni(10419).CAP = ""

        ElencoComuni(10420).Comune = "SAMASSI"
        ElencoComuni(10420).Provincia = "CA"
        ElencoComuni(10420).Codice = "H738"
        ElencoComuni(10420).CAP = "09030"

        ElencoComuni(10421).Comune = "SAMATZAI"
        ElencoComuni(10421).Provincia = "CA"
        ElencoComuni(10421).Codice = "H739"
        ElencoComuni(10421).CAP = "09020"

        ElencoComuni(10422).Comune = "SAMBASSO"
        ElencoComuni(10422).Provincia = "GO"
        ElencoComuni(10422).Codice = "H740"
        ElencoComuni(10422).CAP = ""

        ElencoComuni(10423).Comune = "SAMBATELLO"
        ElencoComuni(10423).Provincia = "RC"
        ElencoComuni(10423).Codice = "H741"
        ElencoComuni(10423).CAP = "89050"

        ElencoComuni(10424).Comune = "SAMBIASE"
        ElencoComuni(10424).Provincia = "CZ"
        ElencoComuni(10424).Codice = "H742"
        ElencoComuni(10424).CAP = ""

        ' H743 is shared by four AG rows (SAMBUCA, SAMBUCA DI SICILIA, SAMBUCA LABAT, SAMBUCA
        ' ZABUT), and only SAMBUCA DI SICILIA has a CAP. H744 links SAMBUCA under FI to SAMBUCA
        ' PISTOIESE under PT, so rows sharing a Codice need not share a Provincia.
        ElencoComuni(10425).Comune = "SAMBUCA"
        ElencoComuni(10425).Provincia = "AG"
        ElencoComuni(10425).Codice = "H743"
        ElencoComuni(10425).CAP = ""

        ElencoComuni(10426).Comune = "SAMBUCA"
        ElencoComuni(10426).Provincia = "FI"
        ElencoComuni(10426).Codice = "H744"
        ElencoComuni(10426).CAP = ""

        ElencoComuni(10427).Comune = "SAMBUCA DI SICILIA"
        ElencoComuni(10427).Provincia = "AG"
        ElencoComuni(10427).Codice = "H743"
        ElencoComuni(10427).CAP = "92017"

        ElencoComuni(10428).Comune = "SAMBUCA LABAT"
        ElencoComuni(10428).Provincia = "AG"
        ElencoComuni(10428).Codice = "H743"
        ElencoComuni(10428).CAP = ""

        ElencoComuni(10429).Comune = "SAMBUCA PISTOIESE"
        ElencoComuni(10429).Provincia = "PT"
        ElencoComuni(10429).Codice = "H744"
        ElencoComuni(10429).CAP = "51020"

        ElencoComuni(10430).Comune = "SAMBUCA ZABUT"
        ElencoComuni(10430).Provincia = "AG"
        ElencoComuni(10430).Codice = "H743"
        ElencoComuni(10430).CAP = ""

        ElencoComuni(10431).Comune = "SAMBUCI"
        ElencoComuni(10431).Provincia = "RM"
        ElencoComuni(10431).Codice = "H745"
        ElencoComuni(10431).CAP = "00020"

        ElencoComuni(10432).Comune = "SAMBUCO"
        ElencoComuni(10432).Provincia = "CN"
        ElencoComuni(10432).Codice = "H746"
        ElencoComuni(10432).CAP = "12010"

        ElencoComuni(10433).Comune = "SAMBUCO PIETRAPORZIO"
        ElencoComuni(10433).Provincia = "CN"
        ElencoComuni(10433).Codice = "H747"
        ElencoComuni(10433).CAP = ""

        ElencoComuni(10434).Comune = "SAMBUCO PIETRAPORZIO"
        ElencoComuni(10434).Provincia = "CN"
        ElencoComuni(10434).Codice = "H747"
        ElencoComuni(10434).CAP = ""

        ElencoComuni(10435).Comune = "SAMBUGHETTO"
        ElencoComuni(10435).Provincia = "NO"
        ElencoComuni(10435).Codice = "H748"
        ElencoComuni(10435).CAP = ""

        ElencoComuni(10436).Comune = "SAMMICHELE DI BARI"
        ElencoComuni(10436).Provincia = "BA"
        ElencoComuni(10436).Codice = "H749"
        ElencoComuni(10436).CAP = "70010"

        ' Unlike RUVO or SALA, the short SAMO and the longer SAMO DI CALABRIA carry different
        ' codes, H013 and H751, both under RC. The short name does not always share a code with
        ' its longer form.
        ElencoComuni(10437).Comune = "SAMO"
        ElencoComuni(10437).Provincia = "RC"
        ElencoComuni(10437).Codice = "H013"
        ElencoComuni(10437).CAP = "89030"

        ElencoComuni(10438).Comune = "SAMO DI CALABRIA"
        ElencoComuni(10438).Provincia = "RC"
        ElencoComuni(10438).Codice = "H751"
        ElencoComuni(10438).CAP = ""

        ' Slots 10438 to 10441 all receive the same SAMO DI CALABRIA values. The four writes are
        ' repeated in full, so each slot ends up independently set to RC, H751 and an empty CAP.
        ElencoComuni(10439).Comune = "SAMO DI CALABRIA"
        ElencoComuni(10439).Provincia = "RC"
        ElencoComuni(10439).Codice = "H751"
        ElencoComuni(10439).CAP = ""

        ElencoComuni(10440).Comune = "SAMO DI CALABRIA"
        ElencoComuni(10440).Provincia = "RC"
        ElencoComuni(10440).Codice = "H751"
        ElencoComuni(10440).CAP = ""

        ElencoComuni(10441).Comune = "SAMO DI CALABRIA"
        ElencoComuni(10441).Provincia = "RC"
        ElencoComuni(10441).Codice = "H751"
        ElencoComuni(10441).CAP = ""

        ElencoComuni(10442).Comune = "SAMOA"
        ElencoComuni(10442).Provincia = "*"
        ElencoComuni(10442).Codice = "Z726"
        ElencoComuni(10442).CAP = ""

        ' SAMOA AMERICANE (ISOLE) uses Z725 with Provincia "USA", while SAMOA above uses Z726 with
        ' "*". Neighbouring Z codes can differ by one digit and belong to rows with different
        ' Provincia values.
        ElencoComuni(10443).Comune = "SAMOA AMERICANE (ISOLE)"
        ElencoComuni(10443).Provincia = "USA"
        ElencoComuni(10443).Codice = "Z725"
        ElencoComuni(10443).CAP = ""

        ElencoComuni(10444).Comune = "SAMOCLEVO"
        ElencoComuni(10444).Provincia = "TN"
        ElencoComuni(10444).Codice = "H750"
        ElencoComuni(10444).CAP = ""

        ElencoComuni(10445).Comune = "SAMOLACO"
        ElencoComuni(10445).Provincia = "SO"
        ElencoComuni(10445).Codice = "H752"
        ElencoComuni(10445).CAP = ""

        ElencoComuni(10446).Comune = "SAMONE"
        ElencoComuni(10446).Provincia = "TO"
        ElencoComuni(10446).Codice = "H753"
        ElencoComuni(10446).CAP = "10010"

        ' SAMONE appears under TO with H753 and under TN with H754, each with its own CAP. This is
        ' a same-name pair where Provincia alone tells the rows apart.
        ElencoComuni(10447).Comune = "SAMONE"
        ElencoComuni(10447).Provincia = "TN"
        ElencoComuni(10447).Codice = "H754"
        ElencoComuni(10447).CAP = "38059"

        ElencoComuni(10448).Comune = "SAMPEIRE"
        ElencoComuni(10448).Provincia = "CN"
        ElencoComuni(10448).Codice = "H755"
        ElencoComuni(10448).CAP = ""

        ElencoComuni(10449).Comune = "SAMPEYRE"
        ElencoComuni(10449).Provincia = "CN"
        ElencoComuni(10449).Codice = "H755"
        ElencoComuni(10449).CAP = "12020"

        ' Slot 10450 is the highest index this method writes, so the table's upper bound must be
        ' at least 10450. The slot after it is not touched here.
        ElencoComuni(10450).Comune = "SAMUGHEO"
        ElencoComuni(10450).Provincia = "CA"
        ElencoComuni(10450).Codice = "H756"
        ElencoComuni(10450).CAP = ""
    End Sub

End Module
