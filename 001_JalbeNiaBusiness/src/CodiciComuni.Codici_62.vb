' Fills slots 12461 through 12661 of the shared table DF_CodiceFiscale_Funzioni.ElencoComuni with
' fixed place records. Each record holds a name (Comune), a province abbreviation (Provincia), a
' four-character code (Codice) and a postal code string (CAP). Codici_62 only writes string
' literals into existing elements through With blocks and makes no decisions, so every search,
' match or code lookup happens in code that reads ElencoComuni afterwards. Italian places,
' two-language names and foreign territories sit together in one alphabetical run, and many
' records share a code, a name or both. Calling it again rewrites the same slots with the same
' values.
Partial Friend Module CodiciComuni
    ''' <summary>
    ''' Private, so only code in the CodiciComuni module can call it. It takes no arguments and
    ''' returns nothing, and its whole effect is 201 slot writes (12661 − 12461 + 1 = 201). The
    ''' index rises by exactly one per block with no gaps, so a reader walking ElencoComuni from
    ''' 12461 to 12661 finds no slot skipped here. If an exception stops the method partway, slots
    ''' before the failing index keep their new values and later slots keep whatever they held
    ''' before.
    ''' </summary>
    Private Sub Codici_62()
        ' Each With block evaluates ElencoComuni(n) once and sets four fields on that element; any
        ' field not named inside the block keeps its previous value. In this run the slots follow
        ' ascending alphabetical order of Comune, with a space sorting before any letter. So TERME
        ' VIGLIATORE (12481) comes before TERMENAGO (12482), and TERRA DEL SOLE (12496) comes
        ' before TERRACINA (12498). A search that relies on that order has to compare names the
        ' same way.
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12461)
            .Comune = "TENNA"
            .Provincia = "TN"
            .Codice = "L096"
            .CAP = "38050"
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12462)
            .Comune = "TENNO"
            .Provincia = "TN"
            .Codice = "L097"
            .CAP = "38060"
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12463)
            ' A name containing " * " holds two names for one place, joined by a space, an
            ' asterisk and a space, and every such record in this run has Provincia BZ. Comparing
            ' the whole Comune to "DIETENHEIM" alone finds nothing, so a caller that accepts
            ' either name has to split on " * " or match a substring.
            .Comune = "TEODONA * DIETENHEIM"
            .Provincia = "BZ"
            .Codice = "L098"
            ' CAP is the empty string here, as it is for many records in this run, including every
            ' " * " name. Code that shows CAP or builds an address from it has to accept an empty
            ' value rather than assume five digits.
            .CAP = ""
        End With
        ' TEODONE at 12464 carries the same code, L098, as TEODONA at 12463. A lookup from code to
        ' name therefore has two candidates, and the spelling it returns depends on which one the
        ' search meets first.
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12464)
            .Comune = "TEODONE * DIETENHEIM"
            .Provincia = "BZ"
            .Codice = "L098"
            .CAP = ""
        End With
        ' Slots 12465 to 12468 hold four identical records for TEODORANO, FC, L099. A lookup by
        ' name, by code or by both gets the same values from whichever copy it meets first.
        ' Anything that counts matches or lists every hit reports four entries for this one place.
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12465)
            .Comune = "TEODORANO"
            .Provincia = "FC"
            .Codice = "L099"
            .CAP = ""
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12466)
            .Comune = "TEODORANO"
            .Provincia = "FC"
            .Codice = "L099"
            .CAP = ""
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12467)
            .Comune = "TEODORANO"
            .Provincia = "FC"
            .Codice = "L099"
            .CAP = ""
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12468)
            .Comune = "TEODORANO"
            .Provincia = "FC"
            .Codice = "L099"
            .CAP = ""
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12469)
            .Comune = "TEOLO"
            .Provincia = "PD"
            .Codice = "L100"
            .CAP = "35037"
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12470)
            .Comune = "TEOR"
            .Provincia = "UD"
            .Codice = "L101"
            .CAP = "33050"
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12471)
            .Comune = "TEORA"
            .Provincia = "AV"
            .Codice = "L102"
            .CAP = "83056"
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12472)
            .Comune = "TERAMO"
            .Provincia = "TE"
            .Codice = "L103"
            .CAP = "64100"
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12473)
            .Comune = "TERDOBBIATE"
            .Provincia = "NO"
            .Codice = "L104"
            .CAP = "28070"
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12474)
            .Comune = "TERELLE"
            .Provincia = "FR"
            .Codice = "L105"
            ' CAP is a string, so leading zeros survive: "03040" keeps five characters. Turned
            ' into an integer it would become 3040, and a comparison against the stored string
            ' would then fail.
            .CAP = "03040"
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12475)
            .Comune = "TERENTO * TERENTEN"
            .Provincia = "BZ"
            .Codice = "L106"
            .CAP = ""
        End With
        ' TERENZO uses E548 and TERGU, the next record, uses M282, while most neighbours run L096,
        ' L097 and so on in step with the names. TIZZANA (H109), TOMBA DI SENIGALLIA (C071) and
        ' TONEZZA (D717) break the run in the same way. Because the slots are ordered by name and
        ' not by code, a search on Codice cannot binary-search this range and has to scan it.
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12476)
            .Comune = "TERENZO"
            .Provincia = "PR"
            .Codice = "E548"
            .CAP = "43040"
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12477)
            .Comune = "TERGU"
            .Provincia = "SS"
            .Codice = "M282"
            .CAP = "07030"
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12478)
            .Comune = "TERLAGO"
            .Provincia = "TN"
            .Codice = "L107"
            .CAP = "38070"
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12479)
            .Comune = "TERLANO * TERLAN"
            .Provincia = "BZ"
            .Codice = "L108"
            .CAP = ""
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12480)
            .Comune = "TERLIZZI"
            .Provincia = "BA"
            .Codice = "L109"
            .CAP = "70038"
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12481)
            .Comune = "TERME VIGLIATORE"
            .Provincia = "ME"
            .Codice = "M210"
            .CAP = "98050"
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12482)
            .Comune = "TERMENAGO"
            .Provincia = "TN"
            .Codice = "L110"
            .CAP = ""
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12483)
            .Comune = "TERMENO * TRAMIN"
            .Provincia = "BZ"
            .Codice = "L111"
            .CAP = ""
        End With
        ' The short TERMENO * TRAMIN at 12483 and this longer form share L111, so turning the code
        ' back into a name has two valid answers a slot apart. Both records are BZ and both have
        ' an empty CAP, so choosing either gives the same province and postal data.
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12484)
            .Comune = "TERMENO SULLA STRADA DEL VINO * TRAMIN AN DER WEINSTRASSE"
            .Provincia = "BZ"
            .Codice = "L111"
            .CAP = ""
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12485)
            .Comune = "TERMINI"
            .Provincia = "PA"
            .Codice = "L112"
            .CAP = ""
        End With
        ' A short name with an empty CAP followed by a longer name with the same code and a CAP
        ' recurs throughout this run. Examples are TERMINI and TERMINI IMERESE (L112), TERNO and
        ' TERNO D'ISOLA (L118), and TIZZANO and TIZZANO VAL PARMA (L183). A code lookup that scans
        ' upwards from 12461 stops at the short name and returns an empty CAP.
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12486)
            .Comune = "TERMINI IMERESE"
            .Provincia = "PA"
            .Codice = "L112"
            .CAP = "90018"
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12487)
            .Comune = "TERMOLI"
            .Provincia = "CB"
            .Codice = "L113"
            .CAP = "86039"
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12488)
            .Comune = "TERMON"
            .Provincia = "TN"
            .Codice = "L114"
            .CAP = ""
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12489)
            .Comune = "TERNATE"
            .Provincia = "VA"
            .Codice = "L115"
            .CAP = "21020"
        End With
        ' TERNENGO appears under VC at 12490 and under BI at 12491 with one code, L116, and only
        ' the BI record has a CAP. Equal names are not ordered by province here, since VC comes
        ' before BI. The code alone does not fix the province either, so a caller that needs one
        ' record must also filter on Provincia. TOCENO (NO, VB), TOLLEGNO (VC, BI) and TERRALBA
        ' (CA, OR) follow the same pattern.
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12490)
            .Comune = "TERNENGO"
            .Provincia = "VC"
            .Codice = "L116"
            .CAP = ""
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12491)
            .Comune = "TERNENGO"
            .Provincia = "BI"
            .Codice = "L116"
            .CAP = "13844"
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12492)
            .Comune = "TERNI"
            .Provincia = "TR"
            .Codice = "L117"
            .CAP = "05100"
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12493)
            .Comune = "TERNO"
            .Provincia = "BG"
            .Codice = "L118"
            .CAP = ""
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12494)
            .Comune = "TERNO D'ISOLA"
            .Provincia = "BG"
            .Codice = "L118"
            .CAP = "24030"
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12495)
            .Comune = "TERNOVA D'ISONZO"
            .Provincia = "GO"
            .Codice = "L119"
            .CAP = ""
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12496)
            .Comune = "TERRA DEL SOLE"
            .Provincia = "FC"
            .Codice = "C339"
            .CAP = ""
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12497)
            .Comune = "TERRA DEL SOLE E CASTROCARO"
            .Provincia = "FC"
            .Codice = "C339"
            .CAP = ""
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12498)
            .Comune = "TERRACINA"
            .Provincia = "LT"
            .Codice = "L120"
            .CAP = "04019"
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12499)
            .Comune = "TERRAGNOLO"
            .Provincia = "TN"
            .Codice = "L121"
            .CAP = "38060"
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12500)
            .Comune = "TERRALBA"
            .Provincia = "CA"
            .Codice = "L122"
            .CAP = ""
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12501)
            .Comune = "TERRALBA"
            .Provincia = "OR"
            .Codice = "L122"
            .CAP = "09098"
        End With
        ' The seven slots from 12502 to 12508 share the name TERRANOVA, each with its own province
        ' and code: AR L123, CL D960, CS L124, MI L125, PZ L126, RC L127 and SS G015. Matching on
        ' Comune alone returns the AR record for any of them, so name plus Provincia is needed to
        ' choose one. Each of these codes also appears below on a longer name, for example L124 on
        ' TERRANOVA DA SIBARI, CS at 12509.
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12502)
            .Comune = "TERRANOVA"
            .Provincia = "AR"
            .Codice = "L123"
            .CAP = ""
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12503)
            .Comune = "TERRANOVA"
            .Provincia = "CL"
            .Codice = "D960"
            .CAP = ""
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12504)
            .Comune = "TERRANOVA"
            .Provincia = "CS"
            .Codice = "L124"
            .CAP = ""
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12505)
            .Comune = "TERRANOVA"
            .Provincia = "MI"
            .Codice = "L125"
            .CAP = ""
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12506)
            .Comune = "TERRANOVA"
            .Provincia = "PZ"
            .Codice = "L126"
            .CAP = ""
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12507)
            .Comune = "TERRANOVA"
            .Provincia = "RC"
            .Codice = "L127"
            .CAP = ""
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12508)
            .Comune = "TERRANOVA"
            .Provincia = "SS"
            .Codice = "G015"
            .CAP = ""
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12509)
            .Comune = "TERRANOVA DA SIBARI"
            .Provincia = "CS"
            .Codice = "L124"
            .CAP = "87010"
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12510)
            .Comune = "TERRANOVA DEI PASSERINI"
            .Provincia = "MI"
            .Codice = "L125"
            .CAP = ""
        End With
        ' Same name and code, L125, as the MI record at 12510, but under LO and with a CAP. A
        ' search by name and code that does not check Provincia returns the MI record with an
        ' empty CAP.
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12511)
            .Comune = "TERRANOVA DEI PASSERINI"
            .Provincia = "LO"
            .Codice = "L125"
            .CAP = "26827"
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12512)
            .Comune = "TERRANOVA DI BISTERZA"
            .Provincia = "FM"
            .Codice = "L128"
            .CAP = ""
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12513)
            .Comune = "TERRANOVA DI POLLINO"
            .Provincia = "PZ"
            .Codice = "L126"
            .CAP = "85030"
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12514)
            .Comune = "TERRANOVA DI SICILIA"
            .Provincia = "CL"
            .Codice = "D960"
            .CAP = ""
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12515)
            .Comune = "TERRANOVA PAUSANIA"
            .Provincia = "SS"
            .Codice = "G015"
            .CAP = ""
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12516)
            .Comune = "TERRANOVA SAPPO MINULIO"
            .Provincia = "RC"
            .Codice = "L127"
            .CAP = "89010"
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12517)
            .Comune = "TERRANUOVA BRACCIOLINI"
            .Provincia = "AR"
            .Codice = "L123"
            .CAP = "52028"
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12518)
            .Comune = "TERRAROSSA"
            .Provincia = "MS"
            .Codice = "L129"
            .CAP = "54019"
        End With
        ' Slot 12519 repeats 12518 field for field, CAP included. A lookup gets the same data from
        ' either copy, but a list of all matches shows TERRAROSSA twice.
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12519)
            .Comune = "TERRAROSSA"
            .Provincia = "MS"
            .Codice = "L129"
            .CAP = "54019"
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12520)
            .Comune = "TERRASA"
            .Provincia = "PV"
            .Codice = "L130"
            .CAP = ""
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12521)
            .Comune = "TERRASINI"
            .Provincia = "PA"
            .Codice = "L131"
            .CAP = "90049"
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12522)
            .Comune = "TERRASINI FAVAROTTA"
            .Provincia = "PA"
            .Codice = "L131"
            .CAP = ""
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12523)
            .Comune = "TERRASSA"
            .Provincia = "PD"
            .Codice = "L132"
            .CAP = ""
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12524)
            .Comune = "TERRASSA PADOVANA"
            .Provincia = "PD"
            .Codice = "L132"
            .CAP = "35020"
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12525)
            .Comune = "TERRATI"
            .Provincia = "CS"
            .Codice = "L133"
            .CAP = "87030"
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12526)
            .Comune = "TERRAVECCHIA"
            .Provincia = "CS"
            .Codice = "L134"
            .CAP = "87060"
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12527)
            .Comune = "TERRAZZANO"
            .Provincia = "MI"
            .Codice = "L135"
            .CAP = "20017"
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12528)
            .Comune = "TERRAZZO"
            .Provincia = "VR"
            .Codice = "L136"
            .CAP = "37040"
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12529)
            .Comune = "TERRES"
            .Provincia = "TN"
            .Codice = "L137"
            .CAP = "38010"
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12530)
            .Comune = "TERRICCIOLA"
            .Provincia = "PI"
            .Codice = "L138"
            .CAP = "56030"
        End With
        ' Foreign entries share the same alphabetical run and use codes starting with Z, here
        ' Z346. Their Provincia varies: F here, * for THAILANDIA, TOGO and one TONGA record, P for
        ' TIMOR (ISOLA), NZ for TOKELAU and GB for the other TONGA record. A test for Provincia =
        ' "*" finds only three of these seven, while testing the first letter of Codice for Z
        ' finds exactly the seven in this run.
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12531)
            .Comune = "TERRITORIO FRANCESE DEGLI AFAR E DEGLI ISSA"
            .Provincia = "F"
            .Codice = "Z346"
            .CAP = ""
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12532)
            .Comune = "TERRUGGIA"
            .Provincia = "AL"
            .Codice = "L139"
            .CAP = "15030"
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12533)
            .Comune = "TERTENIA"
            .Provincia = "NU"
            .Codice = "L140"
            .CAP = "08047"
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12534)
            .Comune = "TERZANO"
            .Provincia = "BS"
            .Codice = "L141"
            .CAP = ""
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12535)
            .Comune = "TERZIGNO"
            .Provincia = "NA"
            .Codice = "L142"
            .CAP = "80040"
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12536)
            .Comune = "TERZO"
            .Provincia = "AL"
            .Codice = "L143"
            .CAP = "15010"
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12537)
            .Comune = "TERZO"
            .Provincia = "UD"
            .Codice = "L144"
            .CAP = ""
        End With
        ' This record repeats TERZO, AL, L143, 15010 from 12536, with TERZO, UD at 12537 in
        ' between. Identical records are therefore not always adjacent, so removing only repeated
        ' neighbours would keep both AL copies.
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12538)
            .Comune = "TERZO"
            .Provincia = "AL"
            .Codice = "L143"
            .CAP = "15010"
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12539)
            .Comune = "TERZO DI AQUILEIA"
            .Provincia = "UD"
            .Codice = "L144"
            .CAP = "33050"
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12540)
            .Comune = "TERZOLAS"
            .Provincia = "TN"
            .Codice = "L145"
            .CAP = "38027"
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12541)
            .Comune = "TERZORIO"
            .Provincia = "IM"
            .Codice = "L146"
            .CAP = "18010"
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12542)
            .Comune = "TESERO"
            .Provincia = "TN"
            .Codice = "L147"
            .CAP = "38038"
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12543)
            .Comune = "TESIDO * TAISTEN"
            .Provincia = "BZ"
            .Codice = "L148"
            .CAP = ""
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12544)
            .Comune = "TESIMO * TISENS"
            .Provincia = "BZ"
            .Codice = "L149"
            .CAP = ""
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12545)
            .Comune = "TESSENNANO"
            .Provincia = "VT"
            .Codice = "L150"
            .CAP = "01010"
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12546)
            .Comune = "TESTACCIO"
            .Provincia = "NA"
            .Codice = "L151"
            .CAP = ""
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12547)
            .Comune = "TESTACCIO D'ISCHIA"
            .Provincia = "NA"
            .Codice = "L151"
            .CAP = "80070"
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12548)
            .Comune = "TESTICO"
            .Provincia = "SV"
            .Codice = "L152"
            .CAP = "17020"
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12549)
            .Comune = "TETI"
            .Provincia = "NU"
            .Codice = "L153"
            .CAP = "08030"
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12550)
            .Comune = "TEULADA"
            .Provincia = "CA"
            .Codice = "L154"
            .CAP = "09019"
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12551)
            .Comune = "TEVEROLA"
            .Provincia = "CE"
            .Codice = "L155"
            .CAP = "81030"
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12552)
            .Comune = "TEZZE"
            .Provincia = "VI"
            .Codice = "L156"
            .CAP = "36071"
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12553)
            .Comune = "TEZZE SUL BRENTA"
            .Provincia = "VI"
            .Codice = "L156"
            .CAP = "36056"
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12554)
            .Comune = "THAILANDIA"
            .Provincia = "*"
            .Codice = "Z241"
            .CAP = ""
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12555)
            .Comune = "THIENE"
            .Provincia = "VI"
            .Codice = "L157"
            .CAP = "36016"
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12556)
            .Comune = "THIESI"
            .Provincia = "SS"
            .Codice = "L158"
            .CAP = "07047"
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12557)
            .Comune = "THURES"
            .Provincia = "TO"
            .Codice = "L159"
            .CAP = ""
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12558)
            .Comune = "TIANA"
            .Provincia = "NU"
            .Codice = "L160"
            .CAP = "08020"
        End With
        ' TIARNO at 12559 and 12560 are identical, and neither shares a code with the longer
        ' TIARNO DI SOPRA (L162) or TIARNO DI SOTTO (L163) that follow. Unlike TERMINI or TERNO,
        ' the short name cannot be resolved to a longer one by matching Codice.
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12559)
            .Comune = "TIARNO"
            .Provincia = "TN"
            .Codice = "L161"
            .CAP = ""
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12560)
            .Comune = "TIARNO"
            .Provincia = "TN"
            .Codice = "L161"
            .CAP = ""
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12561)
            .Comune = "TIARNO DI SOPRA"
            .Provincia = "TN"
            .Codice = "L162"
            .CAP = "38060"
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12562)
            .Comune = "TIARNO DI SOTTO"
            .Provincia = "TN"
            .Codice = "L163"
            .CAP = "38060"
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12563)
            .Comune = "TICENGO"
            .Provincia = "CR"
            .Codice = "L164"
            .CAP = "26020"
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12564)
            .Comune = "TICINETO"
            .Provincia = "AL"
            .Codice = "L165"
            .CAP = "15040"
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12565)
            .Comune = "TIGGIANO"
            .Provincia = "LE"
            .Codice = "L166"
            .CAP = "73030"
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12566)
            .Comune = "TIGLIETO"
            .Provincia = "GE"
            .Codice = "L167"
            .CAP = "16010"
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12567)
            .Comune = "TIGLIOLE"
            .Provincia = "AT"
            .Codice = "L168"
            .CAP = "14016"
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12568)
            .Comune = "TIGNALE"
            .Provincia = "BS"
            .Codice = "L169"
            .CAP = "25080"
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12569)
            .Comune = "TIGNERONE"
            .Provincia = "TN"
            .Codice = "M247"
            .CAP = ""
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12570)
            .Comune = "TIMOLINE"
            .Provincia = "BS"
            .Codice = "L170"
            .CAP = "25050"
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12571)
            .Comune = "TIMOR (ISOLA)"
            ' Provincia is not always two characters: here it is "P", and elsewhere in this run it
            ' is "F" or "*". Code that slices or pads Provincia to a fixed width must allow
            ' one-character values.
            .Provincia = "P"
            .Codice = "Z242"
            .CAP = ""
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12572)
            .Comune = "TINA"
            .Provincia = "TO"
            .Codice = "L171"
            .CAP = "10030"
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12573)
            .Comune = "TINNURA"
            .Provincia = "NU"
            .Codice = "L172"
            .CAP = "08010"
        End With
        ' TIONE is AQ L173 here and TN L174 in the next slot, and the two codes reappear on TIONE
        ' DEGLI ABRUZZI and TIONE DI TRENTO. A name-only match at 12574 always returns AQ, so TN
        ' needs Provincia in the search.
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12574)
            .Comune = "TIONE"
            .Provincia = "AQ"
            .Codice = "L173"
            .CAP = ""
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12575)
            .Comune = "TIONE"
            .Provincia = "TN"
            .Codice = "L174"
            .CAP = ""
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12576)
            .Comune = "TIONE DEGLI ABRUZZI"
            .Provincia = "AQ"
            .Codice = "L173"
            .CAP = "67020"
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12577)
            .Comune = "TIONE DI TRENTO"
            .Provincia = "TN"
            .Codice = "L174"
            .CAP = "38079"
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12578)
            .Comune = "TIRANO"
            .Provincia = "SO"
            .Codice = "L175"
            .CAP = "23037"
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12579)
            .Comune = "TIRES * TIERS"
            .Provincia = "BZ"
            .Codice = "L176"
            .CAP = ""
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12580)
            .Comune = "TIRIOLO"
            .Provincia = "CZ"
            .Codice = "L177"
            .CAP = "88056"
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12581)
            .Comune = "TIROLO * TIROL"
            .Provincia = "BZ"
            .Codice = "L178"
            .CAP = ""
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12582)
            .Comune = "TISA * TEIS"
            .Provincia = "BZ"
            .Codice = "L179"
            .CAP = ""
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12583)
            .Comune = "TISO * TEIS"
            .Provincia = "BZ"
            .Codice = "L179"
            .CAP = ""
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12584)
            .Comune = "TISSI"
            .Provincia = "SS"
            .Codice = "L180"
            .CAP = "07040"
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12585)
            .Comune = "TITO"
            .Provincia = "PZ"
            .Codice = "L181"
            .CAP = "85050"
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12586)
            .Comune = "TIVOLI"
            .Provincia = "RM"
            .Codice = "L182"
            ' "00019" keeps both leading zeros, whereas a numeric CAP would shrink to 19. Padding
            ' on output cannot recover the zeros if a caller has already parsed the value, so
            ' comparisons should stay on the string.
            .CAP = "00019"
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12587)
            .Comune = "TIZZANA"
            .Provincia = "PT"
            .Codice = "H109"
            .CAP = "51039"
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12588)
            .Comune = "TIZZANO"
            .Provincia = "PR"
            .Codice = "L183"
            .CAP = ""
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12589)
            .Comune = "TIZZANO VAL PARMA"
            .Provincia = "PR"
            .Codice = "L183"
            .CAP = "43028"
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12590)
            .Comune = "TOANO"
            .Provincia = "RE"
            .Codice = "L184"
            .CAP = "42010"
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12591)
            .Comune = "TOCCO"
            .Provincia = "BN"
            .Codice = "L185"
            .CAP = ""
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12592)
            .Comune = "TOCCO"
            .Provincia = "CH"
            .Codice = "L186"
            .CAP = ""
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12593)
            .Comune = "TOCCO CAUDIO"
            .Provincia = "BN"
            .Codice = "L185"
            .CAP = "82030"
        End With
        ' TOCCO DA CASAURIA under PE shares L186 with TOCCO under CH at 12592. A lookup from L186
        ' to a province therefore gives CH or PE depending on which record the search reaches
        ' first, and only this PE record has a longer name.
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12594)
            .Comune = "TOCCO DA CASAURIA"
            .Provincia = "PE"
            .Codice = "L186"
            .CAP = ""
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12595)
            .Comune = "TOCENO"
            .Provincia = "NO"
            .Codice = "L187"
            .CAP = ""
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12596)
            .Comune = "TOCENO"
            .Provincia = "VB"
            .Codice = "L187"
            .CAP = "28858"
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12597)
            .Comune = "TODI"
            .Provincia = "PG"
            .Codice = "L188"
            .CAP = "06059"
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12598)
            .Comune = "TOFFIA"
            .Provincia = "RI"
            .Codice = "L189"
            .CAP = "02039"
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12599)
            .Comune = "TOGO"
            .Provincia = "*"
            .Codice = "Z351"
            .CAP = ""
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12600)
            .Comune = "TOIRANO"
            .Provincia = "SV"
            .Codice = "L190"
            .CAP = "17055"
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12601)
            ' Comune can contain "=", parentheses and apostrophes, as in this name, TIMOR (ISOLA)
            ' and TERNO D'ISOLA. Matching is on the exact stored text, so input that drops or
            ' changes that punctuation will not find these records.
            .Comune = "TOKELAU=ISOLE DELL'UNIONE"
            .Provincia = "NZ"
            .Codice = "Z727"
            .CAP = ""
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12602)
            .Comune = "TOLENTINO"
            .Provincia = "MC"
            .Codice = "L191"
            .CAP = "62029"
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12603)
            .Comune = "TOLFA"
            .Provincia = "RM"
            .Codice = "L192"
            .CAP = "00059"
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12604)
            .Comune = "TOLLEGNO"
            .Provincia = "VC"
            .Codice = "L193"
            .CAP = ""
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12605)
            .Comune = "TOLLEGNO"
            .Provincia = "BI"
            .Codice = "L193"
            .CAP = "13818"
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12606)
            .Comune = "TOLLO"
            .Provincia = "CH"
            .Codice = "L194"
            .CAP = "66010"
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12607)
            .Comune = "TOLMEZZO"
            .Provincia = "UD"
            .Codice = "L195"
            .CAP = "33028"
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12608)
            .Comune = "TOLMINO"
            .Provincia = "GO"
            .Codice = "L196"
            .CAP = ""
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12609)
            .Comune = "TOLVE"
            .Provincia = "PZ"
            .Codice = "L197"
            .CAP = "85017"
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12610)
            .Comune = "TOMADIO"
            .Provincia = "TS"
            .Codice = "L198"
            .CAP = ""
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12611)
            .Comune = "TOMBA DI PESARO"
            .Provincia = "PU"
            .Codice = "L081"
            .CAP = ""
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12612)
            .Comune = "TOMBA DI SENIGALLIA"
            .Provincia = "AN"
            .Codice = "C071"
            .CAP = ""
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12613)
            .Comune = "TOMBOLO"
            .Provincia = "PD"
            .Codice = "L199"
            .CAP = "35019"
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12614)
            .Comune = "TON"
            .Provincia = "TN"
            .Codice = "L200"
            .CAP = "38010"
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12615)
            .Comune = "TONADICO"
            .Provincia = "TN"
            .Codice = "L201"
            .CAP = "38054"
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12616)
            .Comune = "TONARA"
            .Provincia = "NU"
            .Codice = "L202"
            .CAP = "08039"
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12617)
            .Comune = "TONCO"
            .Provincia = "AT"
            .Codice = "L203"
            .CAP = "14039"
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12618)
            .Comune = "TONENGO"
            .Provincia = "AT"
            .Codice = "L204"
            .CAP = "14023"
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12619)
            .Comune = "TONEZZA"
            .Provincia = "VI"
            .Codice = "D717"
            .CAP = ""
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12620)
            .Comune = "TONEZZA DEL CIMONE"
            .Provincia = "VI"
            .Codice = "D717"
            .CAP = "36040"
        End With
        ' TONGA appears twice with the same code, Z728: this record under GB with one wording, and
        ' 12622 under * with the words reordered. A search for Z728 returns whichever it reaches
        ' first, which here is this GB record.
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12621)
            .Comune = "TONGA=DEGLI AMICI (ISOLE)"
            .Provincia = "GB"
            .Codice = "Z728"
            .CAP = ""
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12622)
            .Comune = "TONGA=ISOLE DEGLI AMICI"
            .Provincia = "*"
            .Codice = "Z728"
            .CAP = ""
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12623)
            .Comune = "TORA E PICCILLI"
            .Provincia = "CE"
            .Codice = "L205"
            .CAP = ""
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12624)
            .Comune = "TORANO"
            .Provincia = "CS"
            .Codice = "L206"
            .CAP = ""
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12625)
            .Comune = "TORANO"
            .Provincia = "TE"
            .Codice = "L207"
            .CAP = ""
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12626)
            .Comune = "TORANO CASTELLO"
            .Provincia = "CS"
            .Codice = "L206"
            .CAP = "87010"
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12627)
            .Comune = "TORANO NUOVO"
            .Provincia = "TE"
            .Codice = "L207"
            .CAP = "64010"
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12628)
            .Comune = "TORBA"
            .Provincia = "VA"
            .Codice = "L208"
            .CAP = ""
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12629)
            .Comune = "TORBIATO"
            .Provincia = "BS"
            .Codice = "L209"
            .CAP = ""
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12630)
            .Comune = "TORBOLE"
            .Provincia = "BS"
            .Codice = "L210"
            .CAP = ""
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12631)
            .Comune = "TORBOLE CASAGLIA"
            .Provincia = "BS"
            .Codice = "L210"
            .CAP = "25030"
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12632)
            .Comune = "TORCEGNO"
            .Provincia = "TN"
            .Codice = "L211"
            .CAP = "38050"
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12633)
            .Comune = "TORCHIARA"
            .Provincia = "SA"
            .Codice = "L212"
            .CAP = "84076"
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12634)
            .Comune = "TORCHIAROLO"
            .Provincia = "BR"
            .Codice = "L213"
            .CAP = "72020"
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12635)
            .Comune = "TORELLA"
            .Provincia = "AV"
            .Codice = "L214"
            .CAP = ""
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12636)
            .Comune = "TORELLA"
            .Provincia = "CB"
            .Codice = "L215"
            .CAP = ""
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12637)
            .Comune = "TORELLA DEI LOMBARDI"
            .Provincia = "AV"
            .Codice = "L214"
            .CAP = "83057"
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12638)
            .Comune = "TORELLA DEL SANNIO"
            .Provincia = "CB"
            .Codice = "L215"
            .CAP = "86028"
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12639)
            .Comune = "TORGIANO"
            .Provincia = "PG"
            .Codice = "L216"
            .CAP = "06089"
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12640)
            .Comune = "TORGNON"
            .Provincia = "AO"
            .Codice = "L217"
            .CAP = "11020"
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12641)
            .Comune = "TORGNONE"
            .Provincia = "AO"
            .Codice = "L217"
            .CAP = ""
        End With
        ' TORINO is CH with code L218 at 12642 and TO with code L219 at 12643. A name-only search
        ' that scans upwards returns the CH record with an empty CAP, not the TO record with CAP
        ' 10100, so the province has to take part in the match.
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12642)
            .Comune = "TORINO"
            .Provincia = "CH"
            .Codice = "L218"
            .CAP = ""
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12643)
            .Comune = "TORINO"
            .Provincia = "TO"
            .Codice = "L219"
            .CAP = "10100"
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12644)
            .Comune = "TORINO DI SANGRO"
            .Provincia = "CH"
            .Codice = "L218"
            .CAP = "66020"
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12645)
            .Comune = "TORITTO"
            .Provincia = "BA"
            .Codice = "L220"
            .CAP = "70020"
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12646)
            .Comune = "TORLINO"
            .Provincia = "CR"
            .Codice = "L221"
            .CAP = ""
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12647)
            .Comune = "TORLINO VIMERCATI"
            .Provincia = "CR"
            .Codice = "L221"
            .CAP = "26017"
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12648)
            .Comune = "TORMO"
            .Provincia = "MI"
            .Codice = "L222"
            .CAP = ""
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12649)
            .Comune = "TORNACO"
            .Provincia = "NO"
            .Codice = "L223"
            .CAP = "28070"
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12650)
            .Comune = "TORNARECCIO"
            .Provincia = "CH"
            .Codice = "L224"
            .CAP = "66046"
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12651)
            .Comune = "TORNATA"
            .Provincia = "CR"
            .Codice = "L225"
            .CAP = "26030"
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12652)
            .Comune = "TORNAVENTO"
            .Provincia = "MI"
            .Codice = "L226"
            .CAP = ""
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12653)
            .Comune = "TORNIMPARTE"
            .Provincia = "AQ"
            .Codice = "L227"
            .CAP = "67049"
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12654)
            .Comune = "TORNO"
            .Provincia = "CO"
            .Codice = "L228"
            .CAP = "22020"
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12655)
            .Comune = "TORNOLO"
            .Provincia = "PR"
            .Codice = "L229"
            .CAP = "43059"
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12656)
            .Comune = "TORO"
            .Provincia = "CB"
            .Codice = "L230"
            .CAP = "86018"
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12657)
            ' The trailing apostrophe is an ordinary character inside a VB string literal and is
            ' stored as part of the name. Input that writes the name with an accented final letter
            ' instead will not compare equal to "TORPE'".
            .Comune = "TORPE'"
            .Provincia = "NU"
            .Codice = "L231"
            .CAP = "08020"
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12658)
            .Comune = "TORRA"
            .Provincia = "TN"
            .Codice = "L232"
            .CAP = ""
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12659)
            .Comune = "TORRACA"
            .Provincia = "SA"
            .Codice = "L233"
            .CAP = "84030"
        End With
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12660)
            .Comune = "TORRADELLO"
            .Provincia = "PV"
            .Codice = "L234"
            .CAP = ""
        End With
        ' Slot 12661 is the highest index written, so ElencoComuni must reach at least that index
        ' before the call. If it is shorter, the first block past its end throws, and the blocks
        ' after it never run.
        With DF_CodiceFiscale_Funzioni.ElencoComuni(12661)
            .Comune = "TORRALBA"
            .Provincia = "SS"
            .Codice = "L235"
            .CAP = "07048"
        End With
    End Sub
End Module
