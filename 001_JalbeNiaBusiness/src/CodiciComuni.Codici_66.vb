' Fills slots 13265 through 13465 of the shared ElencoComuni array, 201 consecutive elements, with
' fixed string literals in four fields: a place name in Comune, a province or country tag in
' Provincia, a four-character Codice and a postal code in CAP. Codici_66 is a Private routine of a
' Partial Module, so only code inside CodiciComuni can call it; it takes no arguments, returns
' nothing and only writes, never reads, the array. ElencoComuni must already be dimensioned with
' an upper bound of at least 13465 before this runs. If its element type is a reference type, each
' slot must also already hold an object, or the first assignment throws a NullReferenceException.
' Running it twice writes the same values again, so repeated calls leave the block unchanged.
Partial Module CodiciComuni

    ''' <summary>
    ''' Each index from 13265 to 13465 is assigned in one block of four statements, and no index is
    ''' written twice. If an exception stops the routine partway, the rows before that point stay
    ''' filled and the rows after it keep whatever they held before.
    ''' </summary>
    Private Sub Codici_66()
        
        ' Within this routine the rows follow ascending ordinal order of Comune, from VALSTAGNA to
        ' VERTEMATE. Rows that share a Comune are not ordered by Provincia: VEGLIO has VC at 13354
        ' before BI at 13355, and VELO has VR at 13371 before VI at 13372. Code that
        ' binary-searches the array by name therefore finds the right name range, but must still
        ' scan neighbouring rows to pick a province.
        ElencoComuni(13265).Comune = "VALSTAGNA"
        ElencoComuni(13265).Provincia = "VI"
        ElencoComuni(13265).Codice = "L650"
        ElencoComuni(13265).CAP = "36020"
        
        ElencoComuni(13266).Comune = "VALSTRONA"
        ElencoComuni(13266).Provincia = "NO"
        ElencoComuni(13266).Codice = "L651"
        ' An empty CAP is stored as an empty string, not Nothing. VALSTRONA appears twice with the
        ' same Codice L651: under NO with CAP "" here, and under VB with 28897 in the next row. A
        ' lookup by Codice or by Comune alone returns both rows, and only the VB row yields a
        ' postal code.
        ElencoComuni(13266).CAP = ""
        
        ElencoComuni(13267).Comune = "VALSTRONA"
        ElencoComuni(13267).Provincia = "VB"
        ElencoComuni(13267).Codice = "L651"
        ElencoComuni(13267).CAP = "28897"
        
        ElencoComuni(13268).Comune = "VALTESSE"
        ElencoComuni(13268).Provincia = "BG"
        ElencoComuni(13268).Codice = "L652"
        ElencoComuni(13268).CAP = "24123"
        
        ElencoComuni(13269).Comune = "VALTOPINA"
        ElencoComuni(13269).Provincia = "PG"
        ElencoComuni(13269).Codice = "L653"
        ' CAP is held as a String so leading zeros are kept. Converting "06030" to an Integer
        ' gives 6030, which no longer compares equal to a five-character code. The same holds for
        ' "01030" (VASANELLO), "00049" (VELLETRI) and "04020" (VENTOTENE) further down.
        ElencoComuni(13269).CAP = "06030"
        
        ElencoComuni(13270).Comune = "VALTORNENZA"
        ElencoComuni(13270).Provincia = "AO"
        ElencoComuni(13270).Codice = "L654"
        ElencoComuni(13270).CAP = ""
        
        ElencoComuni(13271).Comune = "VALTORTA"
        ElencoComuni(13271).Provincia = "BG"
        ElencoComuni(13271).Codice = "L655"
        ElencoComuni(13271).CAP = "24010"
        
        ' Codice is not a unique key. L654 is shared by VALTORNENZA at 13270, VALTOURNANCHE here
        ' and VALTOURNENCHE at 13273, all under AO. Only the last of the three carries a CAP
        ' (11028), so a Codice lookup that wants a postal code has to pass over the two empty
        ' ones.
        ElencoComuni(13272).Comune = "VALTOURNANCHE"
        ElencoComuni(13272).Provincia = "AO"
        ElencoComuni(13272).Codice = "L654"
        ElencoComuni(13272).CAP = ""
        
        ElencoComuni(13273).Comune = "VALTOURNENCHE"
        ElencoComuni(13273).Provincia = "AO"
        ElencoComuni(13273).Codice = "L654"
        ElencoComuni(13273).CAP = "11028"
        
        ElencoComuni(13274).Comune = "VALVA"
        ElencoComuni(13274).Provincia = "SA"
        ElencoComuni(13274).Codice = "L656"
        ElencoComuni(13274).CAP = "84020"
        
        ElencoComuni(13275).Comune = "VALVASONE"
        ElencoComuni(13275).Provincia = "PN"
        ElencoComuni(13275).Codice = "L657"
        ElencoComuni(13275).CAP = "33098"
        
        ElencoComuni(13276).Comune = "VALVERDE"
        ElencoComuni(13276).Provincia = "CT"
        ElencoComuni(13276).Codice = "L658"
        ElencoComuni(13276).CAP = "95028"
        
        ElencoComuni(13277).Comune = "VALVERDE"
        ElencoComuni(13277).Provincia = "PV"
        ElencoComuni(13277).Codice = "L659"
        ElencoComuni(13277).CAP = "27050"
        
        ' This row matches 13277 in all four fields. The same holds for VANZAGHELLO (13285 and
        ' 13286), VELLEGO (13365 and 13366), VENEGONO (13386 and 13387) and VERDERIO (13414 and
        ' 13415). A search that stops at the first match returns the lower index, while code that
        ' counts matches for VALVERDE under PV gets 2 rather than 1.
        ElencoComuni(13278).Comune = "VALVERDE"
        ElencoComuni(13278).Provincia = "PV"
        ElencoComuni(13278).Codice = "L659"
        ElencoComuni(13278).CAP = "27050"
        
        ElencoComuni(13279).Comune = "VALVESTINO"
        ElencoComuni(13279).Provincia = "BS"
        ElencoComuni(13279).Codice = "L468"
        ElencoComuni(13279).CAP = "25080"
        
        ' Some Comune strings hold two forms of a name joined by " * ", as VANDOIES and VINTL are
        ' here. An equality test against just one form does not match this row, so such a search
        ' needs a split on " * " or a substring test. Because '*' (code 42) sorts before any
        ' letter, this row comes before VANDOIES DI SOPRA.
        ElencoComuni(13280).Comune = "VANDOIES * VINTL"
        ElencoComuni(13280).Provincia = "BZ"
        ElencoComuni(13280).Codice = "L660"
        ElencoComuni(13280).CAP = ""
        
        ElencoComuni(13281).Comune = "VANDOIES DI SOPRA * OBERVINTL"
        ElencoComuni(13281).Provincia = "BZ"
        ElencoComuni(13281).Codice = "L661"
        ElencoComuni(13281).CAP = ""
        
        ElencoComuni(13282).Comune = "VANDOIES DI SOTTO * NIEDERVINTL"
        ElencoComuni(13282).Provincia = "BZ"
        ElencoComuni(13282).Codice = "L662"
        ElencoComuni(13282).CAP = ""
        
        ElencoComuni(13283).Comune = "VANGA * WANGEN"
        ElencoComuni(13283).Provincia = "BZ"
        ElencoComuni(13283).Codice = "L663"
        ElencoComuni(13283).CAP = ""
        
        ' Rows whose Provincia is "*" have a Codice starting with Z and an empty CAP, as VANUATU
        ' does here and VENDA and VENEZUELA do below. Code that treats Provincia as a two-letter
        ' tag must allow for this one-character value.
        ElencoComuni(13284).Comune = "VANUATU"
        ElencoComuni(13284).Provincia = "*"
        ElencoComuni(13284).Codice = "Z733"
        ElencoComuni(13284).CAP = ""
        
        ElencoComuni(13285).Comune = "VANZAGHELLO"
        ElencoComuni(13285).Provincia = "MI"
        ElencoComuni(13285).Codice = "L664"
        ElencoComuni(13285).CAP = "20020"
        
        ElencoComuni(13286).Comune = "VANZAGHELLO"
        ElencoComuni(13286).Provincia = "MI"
        ElencoComuni(13286).Codice = "L664"
        ElencoComuni(13286).CAP = "20020"
        
        ElencoComuni(13287).Comune = "VANZAGO"
        ElencoComuni(13287).Provincia = "MI"
        ElencoComuni(13287).Codice = "L665"
        ElencoComuni(13287).CAP = "20010"
        
        ' Three rows share L666: VANZONE and VANZONE CON SAN CARLO under NO, both with an empty
        ' CAP, and VANZONE CON SAN CARLO under VB with CAP 28879. A Codice lookup therefore
        ' returns three candidates, and only one of them has a postal code.
        ElencoComuni(13288).Comune = "VANZONE"
        ElencoComuni(13288).Provincia = "NO"
        ElencoComuni(13288).Codice = "L666"
        ElencoComuni(13288).CAP = ""
        
        ElencoComuni(13289).Comune = "VANZONE CON SAN CARLO"
        ElencoComuni(13289).Provincia = "NO"
        ElencoComuni(13289).Codice = "L666"
        ElencoComuni(13289).CAP = ""
        
        ElencoComuni(13290).Comune = "VANZONE CON SAN CARLO"
        ElencoComuni(13290).Provincia = "VB"
        ElencoComuni(13290).Codice = "L666"
        ElencoComuni(13290).CAP = "28879"
        
        ' The bare name VAPRIO appears under MI with L667 and under NO with L668. Each code turns
        ' up again on a longer name that has a CAP: VAPRIO D'ADDA (20069) and VAPRIO D'AGOGNA
        ' (28010). Comparing the name alone cannot pick a single row, so Provincia or Codice has
        ' to be compared as well.
        ElencoComuni(13291).Comune = "VAPRIO"
        ElencoComuni(13291).Provincia = "MI"
        ElencoComuni(13291).Codice = "L667"
        ElencoComuni(13291).CAP = ""
        
        ElencoComuni(13292).Comune = "VAPRIO"
        ElencoComuni(13292).Provincia = "NO"
        ElencoComuni(13292).Codice = "L668"
        ElencoComuni(13292).CAP = ""
        
        ' The apostrophe is an ordinary character inside a Visual Basic string literal; only a
        ' double quote would need doubling.
        ElencoComuni(13293).Comune = "VAPRIO D'ADDA"
        ElencoComuni(13293).Provincia = "MI"
        ElencoComuni(13293).Codice = "L667"
        ElencoComuni(13293).CAP = "20069"
        
        ElencoComuni(13294).Comune = "VAPRIO D'AGOGNA"
        ElencoComuni(13294).Provincia = "NO"
        ElencoComuni(13294).Codice = "L668"
        ElencoComuni(13294).CAP = "28010"
        
        ElencoComuni(13295).Comune = "VARALLO"
        ElencoComuni(13295).Provincia = "VC"
        ElencoComuni(13295).Codice = "L669"
        ElencoComuni(13295).CAP = "13019"
        
        ElencoComuni(13296).Comune = "VARALLO POMBIA"
        ElencoComuni(13296).Provincia = "NO"
        ElencoComuni(13296).Codice = "L670"
        ElencoComuni(13296).CAP = "28040"
        
        ' VARANO under CO shares L671 with VARANO BORGHI under VA, so one Codice can appear under
        ' two different Provincia values. VARANO under TN in the next row carries M248, which is
        ' out of step with the surrounding L codes.
        ElencoComuni(13297).Comune = "VARANO"
        ElencoComuni(13297).Provincia = "CO"
        ElencoComuni(13297).Codice = "L671"
        ElencoComuni(13297).CAP = ""
        
        ElencoComuni(13298).Comune = "VARANO"
        ElencoComuni(13298).Provincia = "TN"
        ElencoComuni(13298).Codice = "M248"
        ElencoComuni(13298).CAP = ""
        
        ElencoComuni(13299).Comune = "VARANO BORGHI"
        ElencoComuni(13299).Provincia = "VA"
        ElencoComuni(13299).Codice = "L671"
        ElencoComuni(13299).CAP = "21020"
        
        ElencoComuni(13300).Comune = "VARANO DE' MELEGARI"
        ElencoComuni(13300).Provincia = "PR"
        ElencoComuni(13300).Codice = "L672"
        ElencoComuni(13300).CAP = "43040"
        
        ElencoComuni(13301).Comune = "VARAPODIO"
        ElencoComuni(13301).Provincia = "RC"
        ElencoComuni(13301).Codice = "L673"
        ElencoComuni(13301).CAP = "89010"
        
        ElencoComuni(13302).Comune = "VARARO"
        ElencoComuni(13302).Provincia = "VA"
        ElencoComuni(13302).Codice = "L674"
        ElencoComuni(13302).CAP = ""
        
        ElencoComuni(13303).Comune = "VARAZZE"
        ElencoComuni(13303).Provincia = "SV"
        ElencoComuni(13303).Codice = "L675"
        ElencoComuni(13303).CAP = "17019"
        
        ElencoComuni(13304).Comune = "VARCO"
        ElencoComuni(13304).Provincia = "PG"
        ElencoComuni(13304).Codice = "L676"
        ElencoComuni(13304).CAP = ""
        
        ' VARCO under PG and VARCO SABINO under RI both use L676, the same pattern as VARESE under
        ' GE and VARESE LIGURE under SP with L681 below. The row with the longer name is the only
        ' one of each pair with a CAP.
        ElencoComuni(13305).Comune = "VARCO SABINO"
        ElencoComuni(13305).Provincia = "RI"
        ElencoComuni(13305).Codice = "L676"
        ElencoComuni(13305).CAP = "02020"
        
        ElencoComuni(13306).Comune = "VAREDO"
        ElencoComuni(13306).Provincia = "MI"
        ElencoComuni(13306).Codice = "L677"
        ElencoComuni(13306).CAP = "20039"
        
        ElencoComuni(13307).Comune = "VARENA"
        ElencoComuni(13307).Provincia = "TN"
        ElencoComuni(13307).Codice = "L678"
        ElencoComuni(13307).CAP = "38030"
        
        ElencoComuni(13308).Comune = "VARENGO"
        ElencoComuni(13308).Provincia = "AL"
        ElencoComuni(13308).Codice = "L679"
        ElencoComuni(13308).CAP = "15020"
        
        ElencoComuni(13309).Comune = "VARENNA"
        ElencoComuni(13309).Provincia = "CO"
        ElencoComuni(13309).Codice = "L680"
        ElencoComuni(13309).CAP = ""
        
        ElencoComuni(13310).Comune = "VARENNA"
        ElencoComuni(13310).Provincia = "LC"
        ElencoComuni(13310).Codice = "L680"
        ElencoComuni(13310).CAP = "23829"
        
        ElencoComuni(13311).Comune = "VARESE"
        ElencoComuni(13311).Provincia = "GE"
        ElencoComuni(13311).Codice = "L681"
        ElencoComuni(13311).CAP = ""
        
        ElencoComuni(13312).Comune = "VARESE"
        ElencoComuni(13312).Provincia = "VA"
        ElencoComuni(13312).Codice = "L682"
        ElencoComuni(13312).CAP = "21100"
        
        ElencoComuni(13313).Comune = "VARESE LIGURE"
        ElencoComuni(13313).Provincia = "SP"
        ElencoComuni(13313).Codice = "L681"
        ElencoComuni(13313).CAP = "19028"
        
        ElencoComuni(13314).Comune = "VARGO"
        ElencoComuni(13314).Provincia = "AL"
        ElencoComuni(13314).Codice = "L683"
        ElencoComuni(13314).CAP = ""
        
        ElencoComuni(13315).Comune = "VARIGOTTI"
        ElencoComuni(13315).Provincia = "GE"
        ElencoComuni(13315).Codice = "L684"
        ElencoComuni(13315).CAP = ""
        
        ElencoComuni(13316).Comune = "VARISELLA"
        ElencoComuni(13316).Provincia = "TO"
        ElencoComuni(13316).Codice = "L685"
        ElencoComuni(13316).CAP = "10070"
        
        ElencoComuni(13317).Comune = "VARMO"
        ElencoComuni(13317).Provincia = "UD"
        ElencoComuni(13317).Codice = "L686"
        ElencoComuni(13317).CAP = "33030"
        
        ElencoComuni(13318).Comune = "VARNA * VAHRN"
        ElencoComuni(13318).Provincia = "BZ"
        ElencoComuni(13318).Codice = "L687"
        ElencoComuni(13318).CAP = ""
        
        ElencoComuni(13319).Comune = "VARONI"
        ElencoComuni(13319).Provincia = "BN"
        ElencoComuni(13319).Codice = "L688"
        ElencoComuni(13319).CAP = "82016"
        
        ElencoComuni(13320).Comune = "VARSI"
        ElencoComuni(13320).Provincia = "PR"
        ElencoComuni(13320).Codice = "L689"
        ElencoComuni(13320).CAP = "43049"
        
        ElencoComuni(13321).Comune = "VARZI"
        ElencoComuni(13321).Provincia = "PV"
        ElencoComuni(13321).Codice = "L690"
        ElencoComuni(13321).CAP = "27057"
        
        ElencoComuni(13322).Comune = "VARZO"
        ElencoComuni(13322).Provincia = "NO"
        ElencoComuni(13322).Codice = "L691"
        ElencoComuni(13322).CAP = ""
        
        ElencoComuni(13323).Comune = "VARZO"
        ElencoComuni(13323).Provincia = "VB"
        ElencoComuni(13323).Codice = "L691"
        ElencoComuni(13323).CAP = "28868"
        
        ElencoComuni(13324).Comune = "VAS"
        ElencoComuni(13324).Provincia = "BL"
        ElencoComuni(13324).Codice = "L692"
        ElencoComuni(13324).CAP = "32030"
        
        ' Codice values do not follow the alphabetical order of the rows. VASANELLO carries A701
        ' between L692 and L693, and VASTO, VAZIA, VERONELLA, VERRES and VERRINO below carry E372,
        ' E728, D193, C282 and C200. No code can be worked out from a row's index or from its
        ' neighbours.
        ElencoComuni(13325).Comune = "VASANELLO"
        ElencoComuni(13325).Provincia = "VT"
        ElencoComuni(13325).Codice = "A701"
        ElencoComuni(13325).CAP = "01030"
        
        ElencoComuni(13326).Comune = "VASIA"
        ElencoComuni(13326).Provincia = "IM"
        ElencoComuni(13326).Codice = "L693"
        ElencoComuni(13326).CAP = "18100"
        
        ElencoComuni(13327).Comune = "VASIO"
        ElencoComuni(13327).Provincia = "TN"
        ElencoComuni(13327).Codice = "L694"
        ElencoComuni(13327).CAP = "38013"
        
        ElencoComuni(13328).Comune = "VASSENA"
        ElencoComuni(13328).Provincia = "CO"
        ElencoComuni(13328).Codice = "L695"
        ElencoComuni(13328).CAP = ""
        
        ElencoComuni(13329).Comune = "VASTO"
        ElencoComuni(13329).Provincia = "CH"
        ElencoComuni(13329).Codice = "E372"
        ElencoComuni(13329).CAP = "66054"
        
        ElencoComuni(13330).Comune = "VASTOGIRARDI"
        ElencoComuni(13330).Provincia = "IS"
        ElencoComuni(13330).Codice = "L696"
        ElencoComuni(13330).CAP = "86089"
        
        ElencoComuni(13331).Comune = "VATTARO"
        ElencoComuni(13331).Provincia = "TN"
        ElencoComuni(13331).Codice = "L697"
        ElencoComuni(13331).CAP = "38049"
        
        ElencoComuni(13332).Comune = "VAUDA CANAVESE"
        ElencoComuni(13332).Provincia = "TO"
        ElencoComuni(13332).Codice = "L698"
        ElencoComuni(13332).CAP = "10070"
        
        ' VAUDA DI FRONT shares L698 with VAUDA CANAVESE, but only the Canavese row has a CAP
        ' (10070). VAUDA SAN MORIZIO in the next row uses H847, so names with a common prefix do
        ' not imply a common code.
        ElencoComuni(13333).Comune = "VAUDA DI FRONT"
        ElencoComuni(13333).Provincia = "TO"
        ElencoComuni(13333).Codice = "L698"
        ElencoComuni(13333).CAP = ""
        
        ElencoComuni(13334).Comune = "VAUDA SAN MORIZIO"
        ElencoComuni(13334).Provincia = "TO"
        ElencoComuni(13334).Codice = "H847"
        ElencoComuni(13334).CAP = ""
        
        ElencoComuni(13335).Comune = "VAYES"
        ElencoComuni(13335).Provincia = "TO"
        ElencoComuni(13335).Codice = "L538"
        ElencoComuni(13335).CAP = ""
        
        ElencoComuni(13336).Comune = "VAZIA"
        ElencoComuni(13336).Provincia = "RI"
        ElencoComuni(13336).Codice = "E728"
        ElencoComuni(13336).CAP = "02010"
        
        ElencoComuni(13337).Comune = "VAZZANO"
        ElencoComuni(13337).Provincia = "CZ"
        ElencoComuni(13337).Codice = "L699"
        ElencoComuni(13337).CAP = ""
        
        ElencoComuni(13338).Comune = "VAZZANO"
        ElencoComuni(13338).Provincia = "VV"
        ElencoComuni(13338).Codice = "L699"
        ElencoComuni(13338).CAP = "89834"
        
        ElencoComuni(13339).Comune = "VAZZOLA"
        ElencoComuni(13339).Provincia = "TV"
        ElencoComuni(13339).Codice = "L700"
        ElencoComuni(13339).CAP = "31028"
        
        ElencoComuni(13340).Comune = "VECCANA"
        ElencoComuni(13340).Provincia = "VA"
        ElencoComuni(13340).Codice = "L701"
        ElencoComuni(13340).CAP = ""
        
        ElencoComuni(13341).Comune = "VECCHIANO"
        ElencoComuni(13341).Provincia = "PI"
        ElencoComuni(13341).Codice = "L702"
        ElencoComuni(13341).CAP = "56019"
        
        ' The two bare VEDANO rows split by province: CO with L703 and MI with L704. Each code
        ' reappears on a longer name, VEDANO OLONA under VA and VEDANO AL LAMBRO under MI. For the
        ' CO/L703 pair the longer name sits under a different province, so matching Codice and
        ' Provincia together misses it.
        ElencoComuni(13342).Comune = "VEDANO"
        ElencoComuni(13342).Provincia = "CO"
        ElencoComuni(13342).Codice = "L703"
        ElencoComuni(13342).CAP = ""
        
        ElencoComuni(13343).Comune = "VEDANO"
        ElencoComuni(13343).Provincia = "MI"
        ElencoComuni(13343).Codice = "L704"
        ElencoComuni(13343).CAP = ""
        
        ElencoComuni(13344).Comune = "VEDANO AL LAMBRO"
        ElencoComuni(13344).Provincia = "MI"
        ElencoComuni(13344).Codice = "L704"
        ElencoComuni(13344).CAP = "20057"
        
        ElencoComuni(13345).Comune = "VEDANO OLONA"
        ElencoComuni(13345).Provincia = "VA"
        ElencoComuni(13345).Codice = "L703"
        ElencoComuni(13345).CAP = "21040"
        
        ElencoComuni(13346).Comune = "VEDDASCA"
        ElencoComuni(13346).Provincia = "VA"
        ElencoComuni(13346).Codice = "L705"
        ElencoComuni(13346).CAP = "21010"
        
        ElencoComuni(13347).Comune = "VEDELAGO"
        ElencoComuni(13347).Provincia = "TV"
        ElencoComuni(13347).Codice = "L706"
        ElencoComuni(13347).CAP = "31050"
        
        ElencoComuni(13348).Comune = "VEDESETA"
        ElencoComuni(13348).Provincia = "BG"
        ElencoComuni(13348).Codice = "L707"
        ElencoComuni(13348).CAP = "24010"
        
        ElencoComuni(13349).Comune = "VEDUGGIO"
        ElencoComuni(13349).Provincia = "MI"
        ElencoComuni(13349).Codice = "L708"
        ElencoComuni(13349).CAP = ""
        
        ' VEDUGGIO above has L708, while VEDUGGIO CON COLZANO here has L709. A prefix match on
        ' Comune does not reliably lead to the matching Codice.
        ElencoComuni(13350).Comune = "VEDUGGIO CON COLZANO"
        ElencoComuni(13350).Provincia = "MI"
        ElencoComuni(13350).Codice = "L709"
        ElencoComuni(13350).CAP = "20050"
        
        ElencoComuni(13351).Comune = "VEGGIANO"
        ElencoComuni(13351).Provincia = "PD"
        ElencoComuni(13351).Codice = "L710"
        ElencoComuni(13351).CAP = "35030"
        
        ' Provincia here is FM and Codice is M293, and CAP is empty. Provincia values are compared
        ' as plain strings and are not checked against any list in this routine.
        ElencoComuni(13352).Comune = "VEGLIA"
        ElencoComuni(13352).Provincia = "FM"
        ElencoComuni(13352).Codice = "M293"
        ElencoComuni(13352).CAP = ""
        
        ElencoComuni(13353).Comune = "VEGLIE"
        ElencoComuni(13353).Provincia = "LE"
        ElencoComuni(13353).Codice = "L711"
        ElencoComuni(13353).CAP = "73010"
        
        ElencoComuni(13354).Comune = "VEGLIO"
        ElencoComuni(13354).Provincia = "VC"
        ElencoComuni(13354).Codice = "L712"
        ElencoComuni(13354).CAP = ""
        
        ElencoComuni(13355).Comune = "VEGLIO"
        ElencoComuni(13355).Provincia = "BI"
        ElencoComuni(13355).Codice = "L712"
        ElencoComuni(13355).CAP = "13824"
        
        ElencoComuni(13356).Comune = "VEJANO"
        ElencoComuni(13356).Provincia = "VT"
        ElencoComuni(13356).Codice = "L713"
        ElencoComuni(13356).CAP = "01010"
        
        ElencoComuni(13357).Comune = "VELASIO * FLAAS"
        ElencoComuni(13357).Provincia = "BZ"
        ElencoComuni(13357).Codice = "L543"
        ElencoComuni(13357).CAP = ""
        
        ' VELATE appears under MI with L511 and under VA with L714. VELATE MILANESE under MI
        ' reuses L511 and is the only one of the three with a CAP (20040).
        ElencoComuni(13358).Comune = "VELATE"
        ElencoComuni(13358).Provincia = "MI"
        ElencoComuni(13358).Codice = "L511"
        ElencoComuni(13358).CAP = ""
        
        ElencoComuni(13359).Comune = "VELATE"
        ElencoComuni(13359).Provincia = "VA"
        ElencoComuni(13359).Codice = "L714"
        ElencoComuni(13359).CAP = ""
        
        ElencoComuni(13360).Comune = "VELATE MILANESE"
        ElencoComuni(13360).Provincia = "MI"
        ElencoComuni(13360).Codice = "L511"
        ElencoComuni(13360).CAP = "20040"
        
        ElencoComuni(13361).Comune = "VELESO"
        ElencoComuni(13361).Provincia = "CO"
        ElencoComuni(13361).Codice = "L715"
        ElencoComuni(13361).CAP = "22020"
        
        ElencoComuni(13362).Comune = "VELEZZO"
        ElencoComuni(13362).Provincia = "PV"
        ElencoComuni(13362).Codice = "L716"
        ElencoComuni(13362).CAP = ""
        
        ElencoComuni(13363).Comune = "VELEZZO LOMELLINA"
        ElencoComuni(13363).Provincia = "PV"
        ElencoComuni(13363).Codice = "L716"
        ElencoComuni(13363).CAP = "27020"
        
        ElencoComuni(13364).Comune = "VELLANO"
        ElencoComuni(13364).Provincia = "PT"
        ElencoComuni(13364).Codice = "L717"
        ElencoComuni(13364).CAP = "51010"
        
        ElencoComuni(13365).Comune = "VELLEGO"
        ElencoComuni(13365).Provincia = "SV"
        ElencoComuni(13365).Codice = "L718"
        ElencoComuni(13365).CAP = ""
        
        ElencoComuni(13366).Comune = "VELLEGO"
        ElencoComuni(13366).Provincia = "SV"
        ElencoComuni(13366).Codice = "L718"
        ElencoComuni(13366).CAP = ""
        
        ElencoComuni(13367).Comune = "VELLETRI"
        ElencoComuni(13367).Provincia = "RM"
        ElencoComuni(13367).Codice = "L719"
        ElencoComuni(13367).CAP = "00049"
        
        ElencoComuni(13368).Comune = "VELLEZZO"
        ElencoComuni(13368).Provincia = "PV"
        ElencoComuni(13368).Codice = "L720"
        ElencoComuni(13368).CAP = ""
        
        ElencoComuni(13369).Comune = "VELLEZZO BELLINI"
        ElencoComuni(13369).Provincia = "PV"
        ElencoComuni(13369).Codice = "L720"
        ElencoComuni(13369).CAP = "27010"
        
        ElencoComuni(13370).Comune = "VELLO"
        ElencoComuni(13370).Provincia = "BS"
        ElencoComuni(13370).Codice = "L721"
        ElencoComuni(13370).CAP = ""
        
        ElencoComuni(13371).Comune = "VELO"
        ElencoComuni(13371).Provincia = "VR"
        ElencoComuni(13371).Codice = "L722"
        ElencoComuni(13371).CAP = ""
        
        ElencoComuni(13372).Comune = "VELO"
        ElencoComuni(13372).Provincia = "VI"
        ElencoComuni(13372).Codice = "L723"
        ElencoComuni(13372).CAP = ""
        
        ElencoComuni(13373).Comune = "VELO D'ASTICO"
        ElencoComuni(13373).Provincia = "VI"
        ElencoComuni(13373).Codice = "L723"
        ElencoComuni(13373).CAP = "36010"
        
        ElencoComuni(13374).Comune = "VELO VERONESE"
        ElencoComuni(13374).Provincia = "VR"
        ElencoComuni(13374).Codice = "L722"
        ElencoComuni(13374).CAP = "37030"
        
        ElencoComuni(13375).Comune = "VELTURNO * FELDTHURNS"
        ElencoComuni(13375).Provincia = "BZ"
        ElencoComuni(13375).Codice = "L724"
        ElencoComuni(13375).CAP = ""
        
        ElencoComuni(13376).Comune = "VENAFRO"
        ElencoComuni(13376).Provincia = "IS"
        ElencoComuni(13376).Codice = "L725"
        ElencoComuni(13376).CAP = "86079"
        
        ElencoComuni(13377).Comune = "VENALZIO"
        ElencoComuni(13377).Provincia = "TO"
        ElencoComuni(13377).Codice = "L726"
        ElencoComuni(13377).CAP = "10050"
        
        ' VENARIA REALE occurs only once in this routine, yet its CAP is empty. An empty CAP
        ' therefore does not always mean that another row with the same name holds the postal
        ' code.
        ElencoComuni(13378).Comune = "VENARIA REALE"
        ElencoComuni(13378).Provincia = "TO"
        ElencoComuni(13378).Codice = "L727"
        ElencoComuni(13378).CAP = ""
        
        ElencoComuni(13379).Comune = "VENAROTTA"
        ElencoComuni(13379).Provincia = "AP"
        ElencoComuni(13379).Codice = "L728"
        ElencoComuni(13379).CAP = "63040"
        
        ElencoComuni(13380).Comune = "VENASCA"
        ElencoComuni(13380).Provincia = "CN"
        ElencoComuni(13380).Codice = "L729"
        ElencoComuni(13380).CAP = "12020"
        
        ' VENAUS shares both Codice L726 and CAP 10050 with VENALZIO at 13377, both under TO.
        ' Neither field alone tells the two rows apart; only Comune does.
        ElencoComuni(13381).Comune = "VENAUS"
        ElencoComuni(13381).Provincia = "TO"
        ElencoComuni(13381).Codice = "L726"
        ElencoComuni(13381).CAP = "10050"
        
        ElencoComuni(13382).Comune = "VENDA"
        ElencoComuni(13382).Provincia = "*"
        ElencoComuni(13382).Codice = "Z366"
        ElencoComuni(13382).CAP = ""
        
        ElencoComuni(13383).Comune = "VENDONE"
        ElencoComuni(13383).Provincia = "SV"
        ElencoComuni(13383).Codice = "L730"
        ElencoComuni(13383).CAP = "17032"
        
        ElencoComuni(13384).Comune = "VENDROGNO"
        ElencoComuni(13384).Provincia = "CO"
        ElencoComuni(13384).Codice = "L731"
        ElencoComuni(13384).CAP = ""
        
        ElencoComuni(13385).Comune = "VENDROGNO"
        ElencoComuni(13385).Provincia = "LC"
        ElencoComuni(13385).Codice = "L731"
        ElencoComuni(13385).CAP = "23838"
        
        ElencoComuni(13386).Comune = "VENEGONO"
        ElencoComuni(13386).Provincia = "VA"
        ElencoComuni(13386).Codice = "L732"
        ElencoComuni(13386).CAP = ""
        
        ElencoComuni(13387).Comune = "VENEGONO"
        ElencoComuni(13387).Provincia = "VA"
        ElencoComuni(13387).Codice = "L732"
        ElencoComuni(13387).CAP = ""
        
        ElencoComuni(13388).Comune = "VENEGONO INFERIORE"
        ElencoComuni(13388).Provincia = "VA"
        ElencoComuni(13388).Codice = "L733"
        ElencoComuni(13388).CAP = "21040"
        
        ElencoComuni(13389).Comune = "VENEGONO SUPERIORE"
        ElencoComuni(13389).Provincia = "VA"
        ElencoComuni(13389).Codice = "L734"
        ElencoComuni(13389).CAP = "21040"
        
        ElencoComuni(13390).Comune = "VENETICO"
        ElencoComuni(13390).Provincia = "ME"
        ElencoComuni(13390).Codice = "L735"
        ElencoComuni(13390).CAP = "98040"
        
        ElencoComuni(13391).Comune = "VENEZIA"
        ElencoComuni(13391).Provincia = "VE"
        ElencoComuni(13391).Codice = "L736"
        ElencoComuni(13391).CAP = "30100"
        
        ElencoComuni(13392).Comune = "VENEZUELA"
        ElencoComuni(13392).Provincia = "*"
        ElencoComuni(13392).Codice = "Z614"
        ElencoComuni(13392).CAP = ""
        
        ElencoComuni(13393).Comune = "VENIANO"
        ElencoComuni(13393).Provincia = "CO"
        ElencoComuni(13393).Codice = "L737"
        ElencoComuni(13393).CAP = "22070"
        
        ElencoComuni(13394).Comune = "VENOSA"
        ElencoComuni(13394).Provincia = "PZ"
        ElencoComuni(13394).Codice = "L738"
        ElencoComuni(13394).CAP = "85029"
        
        ElencoComuni(13395).Comune = "VENTICANO"
        ElencoComuni(13395).Provincia = "AV"
        ElencoComuni(13395).Codice = "L739"
        ElencoComuni(13395).CAP = "83030"
        
        ' VENTIMIGLIA appears under PA with L740 and under IM with L741. VENTIMIGLIA DI SICILIA
        ' under PA reuses L740 with CAP 90020, while the IM row has its own CAP 18039.
        ElencoComuni(13396).Comune = "VENTIMIGLIA"
        ElencoComuni(13396).Provincia = "PA"
        ElencoComuni(13396).Codice = "L740"
        ElencoComuni(13396).CAP = ""
        
        ElencoComuni(13397).Comune = "VENTIMIGLIA"
        ElencoComuni(13397).Provincia = "IM"
        ElencoComuni(13397).Codice = "L741"
        ElencoComuni(13397).CAP = "18039"
        
        ElencoComuni(13398).Comune = "VENTIMIGLIA DI SICILIA"
        ElencoComuni(13398).Provincia = "PA"
        ElencoComuni(13398).Codice = "L740"
        ElencoComuni(13398).CAP = "90020"
        
        ElencoComuni(13399).Comune = "VENTOTENE"
        ElencoComuni(13399).Provincia = "LT"
        ElencoComuni(13399).Codice = "L742"
        ElencoComuni(13399).CAP = "04020"
        
        ElencoComuni(13400).Comune = "VENZONE"
        ElencoComuni(13400).Provincia = "UD"
        ElencoComuni(13400).Codice = "L743"
        ElencoComuni(13400).CAP = "33010"
        
        ElencoComuni(13401).Comune = "VERANO"
        ElencoComuni(13401).Provincia = "MI"
        ElencoComuni(13401).Codice = "L744"
        ElencoComuni(13401).CAP = ""
        
        ' This row sorts between VERANO and VERANO BRIANZA because, after the shared "VERANO "
        ' prefix, '*' compares lower than 'B'. The MI pair still shares L744, while this BZ row
        ' has L745.
        ElencoComuni(13402).Comune = "VERANO * VOERAN"
        ElencoComuni(13402).Provincia = "BZ"
        ElencoComuni(13402).Codice = "L745"
        ElencoComuni(13402).CAP = ""
        
        ElencoComuni(13403).Comune = "VERANO BRIANZA"
        ElencoComuni(13403).Provincia = "MI"
        ElencoComuni(13403).Codice = "L744"
        ElencoComuni(13403).CAP = "20050"
        
        ElencoComuni(13404).Comune = "VERBANIA"
        ElencoComuni(13404).Provincia = "NO"
        ElencoComuni(13404).Codice = "L746"
        ElencoComuni(13404).CAP = ""
        
        ElencoComuni(13405).Comune = "VERBANIA"
        ElencoComuni(13405).Provincia = "VB"
        ElencoComuni(13405).Codice = "L746"
        ElencoComuni(13405).CAP = "28900"
        
        ElencoComuni(13406).Comune = "VERBICARO"
        ElencoComuni(13406).Provincia = "CS"
        ElencoComuni(13406).Codice = "L747"
        ElencoComuni(13406).CAP = "87020"
        
        ElencoComuni(13407).Comune = "VERCANA"
        ElencoComuni(13407).Provincia = "CO"
        ElencoComuni(13407).Codice = "L748"
        ElencoComuni(13407).CAP = "22013"
        
        ElencoComuni(13408).Comune = "VERCEIA"
        ElencoComuni(13408).Provincia = "SO"
        ElencoComuni(13408).Codice = "L749"
        ElencoComuni(13408).CAP = "23020"
        
        ElencoComuni(13409).Comune = "VERCELLI"
        ElencoComuni(13409).Provincia = "VC"
        ElencoComuni(13409).Codice = "L750"
        ElencoComuni(13409).CAP = "13100"
        
        ElencoComuni(13410).Comune = "VERCURAGO"
        ElencoComuni(13410).Provincia = "BG"
        ElencoComuni(13410).Codice = "L751"
        ElencoComuni(13410).CAP = ""
        
        ElencoComuni(13411).Comune = "VERCURAGO"
        ElencoComuni(13411).Provincia = "LC"
        ElencoComuni(13411).Codice = "L751"
        ElencoComuni(13411).CAP = "23808"
        
        ElencoComuni(13412).Comune = "VERDELLINO"
        ElencoComuni(13412).Provincia = "BG"
        ElencoComuni(13412).Codice = "L752"
        ElencoComuni(13412).CAP = "24049"
        
        ' VERDELLINO and VERDELLO both have CAP 24049 under BG, but their Codice values differ
        ' (L752 and L753). CAP cannot serve as a key for a single row either.
        ElencoComuni(13413).Comune = "VERDELLO"
        ElencoComuni(13413).Provincia = "BG"
        ElencoComuni(13413).Codice = "L753"
        ElencoComuni(13413).CAP = "24049"
        
        ElencoComuni(13414).Comune = "VERDERIO"
        ElencoComuni(13414).Provincia = "CO"
        ElencoComuni(13414).Codice = "L754"
        ElencoComuni(13414).CAP = ""
        
        ElencoComuni(13415).Comune = "VERDERIO"
        ElencoComuni(13415).Provincia = "CO"
        ElencoComuni(13415).Codice = "L754"
        ElencoComuni(13415).CAP = ""
        
        ' VERDERIO INFERIORE and VERDERIO SUPERIORE each appear under CO with an empty CAP and
        ' under LC with a CAP (23879 and 23878). A row with a postal code exists only for the LC
        ' rows.
        ElencoComuni(13416).Comune = "VERDERIO INFERIORE"
        ElencoComuni(13416).Provincia = "CO"
        ElencoComuni(13416).Codice = "L755"
        ElencoComuni(13416).CAP = ""
        
        ElencoComuni(13417).Comune = "VERDERIO INFERIORE"
        ElencoComuni(13417).Provincia = "LC"
        ElencoComuni(13417).Codice = "L755"
        ElencoComuni(13417).CAP = "23879"
        
        ElencoComuni(13418).Comune = "VERDERIO SUPERIORE"
        ElencoComuni(13418).Provincia = "CO"
        ElencoComuni(13418).Codice = "L756"
        ElencoComuni(13418).CAP = ""
        
        ElencoComuni(13419).Comune = "VERDERIO SUPERIORE"
        ElencoComuni(13419).Provincia = "LC"
        ElencoComuni(13419).Codice = "L756"
        ElencoComuni(13419).CAP = "23878"
        
        ElencoComuni(13420).Comune = "VERDESINA"
        ElencoComuni(13420).Provincia = "TN"
        ElencoComuni(13420).Codice = "L757"
        ElencoComuni(13420).CAP = "38080"
        
        ElencoComuni(13421).Comune = "VERDUNO"
        ElencoComuni(13421).Provincia = "CN"
        ElencoComuni(13421).Codice = "L758"
        ElencoComuni(13421).CAP = "12060"
        
        ElencoComuni(13422).Comune = "VEREZZI"
        ElencoComuni(13422).Provincia = "SV"
        ElencoComuni(13422).Codice = "L759"
        ElencoComuni(13422).CAP = ""
        
        ElencoComuni(13423).Comune = "VERGANO"
        ElencoComuni(13423).Provincia = "CO"
        ElencoComuni(13423).Codice = "L760"
        ElencoComuni(13423).CAP = ""
        
        ElencoComuni(13424).Comune = "VERGANO"
        ElencoComuni(13424).Provincia = "NO"
        ElencoComuni(13424).Codice = "L761"
        ElencoComuni(13424).CAP = ""
        
        ' VERGANO NOVARESE shares L761 with the bare VERGANO under NO, and both have an empty CAP.
        ' A lookup by this code never yields a postal code.
        ElencoComuni(13425).Comune = "VERGANO NOVARESE"
        ElencoComuni(13425).Provincia = "NO"
        ElencoComuni(13425).Codice = "L761"
        ElencoComuni(13425).CAP = ""
        
        ElencoComuni(13426).Comune = "VERGATO"
        ElencoComuni(13426).Provincia = "BO"
        ElencoComuni(13426).Codice = "L762"
        ElencoComuni(13426).CAP = "40038"
        
        ElencoComuni(13427).Comune = "VERGEMOLI"
        ElencoComuni(13427).Provincia = "LU"
        ElencoComuni(13427).Codice = "L763"
        ElencoComuni(13427).CAP = "55020"
        
        ElencoComuni(13428).Comune = "VERGHERETO"
        ElencoComuni(13428).Provincia = "FC"
        ElencoComuni(13428).Codice = "L764"
        ElencoComuni(13428).CAP = ""
        
        ElencoComuni(13429).Comune = "VERGIATE"
        ElencoComuni(13429).Provincia = "VA"
        ElencoComuni(13429).Codice = "L765"
        ElencoComuni(13429).CAP = "21029"
        
        ' Provincia can be longer than two characters: this row stores "USA" and the next stores
        ' "GB", both with a Z Codice. Code that expects either a two-letter tag or "*" on every Z
        ' row has to handle these values as well.
        ElencoComuni(13430).Comune = "VERGINI AMERICANE (ISOLE)"
        ElencoComuni(13430).Provincia = "USA"
        ElencoComuni(13430).Codice = "Z520"
        ElencoComuni(13430).CAP = ""
        
        ElencoComuni(13431).Comune = "VERGINI BRITANNICHE (ISOLE)"
        ElencoComuni(13431).Provincia = "GB"
        ElencoComuni(13431).Codice = "Z525"
        ElencoComuni(13431).CAP = ""
        
        ElencoComuni(13432).Comune = "VERGO"
        ElencoComuni(13432).Provincia = "MI"
        ElencoComuni(13432).Codice = "L766"
        ElencoComuni(13432).CAP = ""
        
        ElencoComuni(13433).Comune = "VERGOBBIO"
        ElencoComuni(13433).Provincia = "VA"
        ElencoComuni(13433).Codice = "L767"
        ElencoComuni(13433).CAP = ""
        
        ElencoComuni(13434).Comune = "VERGOSA"
        ElencoComuni(13434).Provincia = "CO"
        ElencoComuni(13434).Codice = "H840"
        ElencoComuni(13434).CAP = ""
        
        ElencoComuni(13435).Comune = "VERMEZZO"
        ElencoComuni(13435).Provincia = "MI"
        ElencoComuni(13435).Codice = "L768"
        ElencoComuni(13435).CAP = "20080"
        
        ElencoComuni(13436).Comune = "VERMIGLIO"
        ElencoComuni(13436).Provincia = "TN"
        ElencoComuni(13436).Codice = "L769"
        ElencoComuni(13436).CAP = "38029"
        
        ElencoComuni(13437).Comune = "VERNA"
        ElencoComuni(13437).Provincia = "CO"
        ElencoComuni(13437).Codice = "L770"
        ElencoComuni(13437).CAP = ""
        
        ElencoComuni(13438).Comune = "VERNANTE"
        ElencoComuni(13438).Provincia = "CN"
        ElencoComuni(13438).Codice = "L771"
        ElencoComuni(13438).CAP = "12019"
        
        ElencoComuni(13439).Comune = "VERNASCA"
        ElencoComuni(13439).Provincia = "PC"
        ElencoComuni(13439).Codice = "L772"
        ElencoComuni(13439).CAP = "29010"
        
        ElencoComuni(13440).Comune = "VERNATE"
        ElencoComuni(13440).Provincia = "MI"
        ElencoComuni(13440).Codice = "L773"
        ElencoComuni(13440).CAP = "20080"
        
        ElencoComuni(13441).Comune = "VERNAZZA"
        ElencoComuni(13441).Provincia = "SP"
        ElencoComuni(13441).Codice = "L774"
        ElencoComuni(13441).CAP = "19018"
        
        ElencoComuni(13442).Comune = "VERNIO"
        ElencoComuni(13442).Provincia = "FI"
        ElencoComuni(13442).Codice = "L775"
        ElencoComuni(13442).CAP = ""
        
        ElencoComuni(13443).Comune = "VERNIO"
        ElencoComuni(13443).Provincia = "PO"
        ElencoComuni(13443).Codice = "L775"
        ElencoComuni(13443).CAP = "59024"
        
        ElencoComuni(13444).Comune = "VERNOLE"
        ElencoComuni(13444).Provincia = "LE"
        ElencoComuni(13444).Codice = "L776"
        ElencoComuni(13444).CAP = "73029"
        
        ElencoComuni(13445).Comune = "VEROLANUOVA"
        ElencoComuni(13445).Provincia = "BS"
        ElencoComuni(13445).Codice = "L777"
        ElencoComuni(13445).CAP = "25028"
        
        ElencoComuni(13446).Comune = "VEROLAVECCHIA"
        ElencoComuni(13446).Provincia = "BS"
        ElencoComuni(13446).Codice = "L778"
        ElencoComuni(13446).CAP = "25029"
        
        ElencoComuni(13447).Comune = "VEROLENGO"
        ElencoComuni(13447).Provincia = "TO"
        ElencoComuni(13447).Codice = "L779"
        ElencoComuni(13447).CAP = "10038"
        
        ElencoComuni(13448).Comune = "VEROLI"
        ElencoComuni(13448).Provincia = "FR"
        ElencoComuni(13448).Codice = "L780"
        ElencoComuni(13448).CAP = "03029"
        
        ElencoComuni(13449).Comune = "VERONA"
        ElencoComuni(13449).Provincia = "VR"
        ElencoComuni(13449).Codice = "L781"
        ElencoComuni(13449).CAP = "37100"
        
        ElencoComuni(13450).Comune = "VERONELLA"
        ElencoComuni(13450).Provincia = "VR"
        ElencoComuni(13450).Codice = "D193"
        ElencoComuni(13450).CAP = "37040"
        
        ElencoComuni(13451).Comune = "VERPOGLIANO"
        ElencoComuni(13451).Provincia = "GO"
        ElencoComuni(13451).Codice = "L782"
        ElencoComuni(13451).CAP = ""
        
        ElencoComuni(13452).Comune = "VERRAYES"
        ElencoComuni(13452).Provincia = "AO"
        ElencoComuni(13452).Codice = "L783"
        ElencoComuni(13452).CAP = "11020"
        
        ElencoComuni(13453).Comune = "VERRES"
        ElencoComuni(13453).Provincia = "AO"
        ElencoComuni(13453).Codice = "C282"
        ElencoComuni(13453).CAP = "11029"
        
        ElencoComuni(13454).Comune = "VERRETTO"
        ElencoComuni(13454).Provincia = "PV"
        ElencoComuni(13454).Codice = "L784"
        ElencoComuni(13454).CAP = "27053"
        
        ElencoComuni(13455).Comune = "VERRINO"
        ElencoComuni(13455).Provincia = "CB"
        ElencoComuni(13455).Codice = "C200"
        ElencoComuni(13455).CAP = ""
        
        ElencoComuni(13456).Comune = "VERRONE"
        ElencoComuni(13456).Provincia = "VC"
        ElencoComuni(13456).Codice = "L785"
        ElencoComuni(13456).CAP = ""
        
        ElencoComuni(13457).Comune = "VERRONE"
        ElencoComuni(13457).Provincia = "BI"
        ElencoComuni(13457).Codice = "L785"
        ElencoComuni(13457).CAP = "13871"
        
        ' VERRUA appears under PV with L786 and under TO with L787. VERRUA SICCOMARIO under PV
        ' reuses L786 and VERRUA SAVOIA under TO reuses L787, while VERRUA PO, also under PV, has
        ' its own L788. The same name stem and province can therefore lead to different codes.
        ElencoComuni(13458).Comune = "VERRUA"
        ElencoComuni(13458).Provincia = "PV"
        ElencoComuni(13458).Codice = "L786"
        ElencoComuni(13458).CAP = ""
        
        ElencoComuni(13459).Comune = "VERRUA"
        ElencoComuni(13459).Provincia = "TO"
        ElencoComuni(13459).Codice = "L787"
        ElencoComuni(13459).CAP = ""
        
        ElencoComuni(13460).Comune = "VERRUA PO"
        ElencoComuni(13460).Provincia = "PV"
        ElencoComuni(13460).Codice = "L788"
        ElencoComuni(13460).CAP = "27040"
        
        ElencoComuni(13461).Comune = "VERRUA SAVOIA"
        ElencoComuni(13461).Provincia = "TO"
        ElencoComuni(13461).Codice = "L787"
        ElencoComuni(13461).CAP = "10020"
        
        ElencoComuni(13462).Comune = "VERRUA SICCOMARIO"
        ElencoComuni(13462).Provincia = "PV"
        ElencoComuni(13462).Codice = "L786"
        ElencoComuni(13462).CAP = ""
        
        ElencoComuni(13463).Comune = "VERSA"
        ElencoComuni(13463).Provincia = "GO"
        ElencoComuni(13463).Codice = "L789"
        ElencoComuni(13463).CAP = "34076"
        
        ' Another two-form Comune joined by " * ". As with the other BZ rows in this routine, its
        ' CAP is empty.
        ElencoComuni(13464).Comune = "VERSCIAGO * VIERSCHACH"
        ElencoComuni(13464).Provincia = "BZ"
        ElencoComuni(13464).Codice = "L790"
        ElencoComuni(13464).CAP = ""
        
        ' Index 13465 is the highest one written here, so the Sub completes only if the upper
        ' bound of ElencoComuni is at least 13465.
        ElencoComuni(13465).Comune = "VERTEMATE"
        ElencoComuni(13465).Provincia = "CO"
        ElencoComuni(13465).Codice = "L791"
        ElencoComuni(13465).CAP = ""
        
    End Sub
  
End Module
