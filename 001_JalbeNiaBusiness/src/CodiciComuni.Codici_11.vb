' Fills slots 2210 through 2410 of the ElencoComuni array, 201 in all. Each slot gets a place
' name, a province field, a four-character code and a postal code, written by four consecutive
' assignments. The single Private sub Codici_11 holds no logic: it writes literal values at fixed
' indices, so the array must already reach index 2410 before it runs. Names run in alphabetical
' order within the range, yet values repeat across slots: one code can serve several names, one
' name several provinces, and some slots hold identical values. Whatever reads ElencoComuni
' afterwards sees these rows exactly as written here.
#Region "Option e Imports"

Option Strict On
Option Explicit On

#End Region

Partial Module CodiciComuni

#Region "Comuni"

    ''' <summary>
    ''' Private limits callers to code inside CodiciComuni. Each call writes the same values into
    ''' the same 201 slots, so a second call changes nothing, and it neither clears nor resizes the
    ''' array, so slots outside 2210..2410 are untouched. If ElencoComuni has fewer than 2411
    ''' elements, the assignment that first passes the bound throws IndexOutOfRangeException; with
    ''' no handler here, the rows written before it stay and the rest keep their old values. If the
    ''' element type is a class, each slot must already hold an instance, or the first field write
    ''' to it throws NullReferenceException.
    ''' </summary>
    Private Sub Codici_11()

        ' Slot 2210 opens the range. Indices are literals rather than a running counter, so
        ' inserting a new place in alphabetical position means renumbering every later slot by
        ' hand. Reusing an index that another assignment already writes would let the later write
        ' silently replace the earlier one.
        ElencoComuni(2210).Comune = "CAPRIATA D'ORBA"
        ElencoComuni(2210).Provincia = "AL"
        ElencoComuni(2210).Codice = "B701"
        ElencoComuni(2210).CAP = "15060"

        ' CAPRIATE and CAPRIATE D'ADDA both get code B702 in BG, while CAPRIATE SAN GERVASIO at
        ' 2213 gets its own code, B703, and the postal code 24042. A lookup from code to name
        ' therefore cannot expect a single row: searching for B702 meets two names in the same
        ' province.
        ElencoComuni(2211).Comune = "CAPRIATE"
        ElencoComuni(2211).Provincia = "BG"
        ElencoComuni(2211).Codice = "B702"
        ' CAP receives a zero-length literal rather than being skipped, so every slot in the range
        ' has all four fields assigned after this call. A test on CAP that only checks for Nothing
        ' treats these rows as having a value; String.IsNullOrEmpty catches both cases.
        ElencoComuni(2211).CAP = ""

        ElencoComuni(2212).Comune = "CAPRIATE D'ADDA"
        ElencoComuni(2212).Provincia = "BG"
        ElencoComuni(2212).Codice = "B702"
        ElencoComuni(2212).CAP = ""

        ElencoComuni(2213).Comune = "CAPRIATE SAN GERVASIO"
        ElencoComuni(2213).Provincia = "BG"
        ElencoComuni(2213).Codice = "B703"
        ElencoComuni(2213).CAP = "24042"

        ' Both CAPRIATI rows share B704 and province CE, and neither carries a postal code. A
        ' caller that looks for the first row of a code with a non-empty CAP finds none for B704
        ' in this range.
        ElencoComuni(2214).Comune = "CAPRIATI"
        ElencoComuni(2214).Provincia = "CE"
        ElencoComuni(2214).Codice = "B704"
        ElencoComuni(2214).CAP = ""

        ElencoComuni(2215).Comune = "CAPRIATI A VOLTURNO"
        ElencoComuni(2215).Provincia = "CE"
        ElencoComuni(2215).Codice = "B704"
        ElencoComuni(2215).CAP = ""

        ElencoComuni(2216).Comune = "CAPRIE"
        ElencoComuni(2216).Provincia = "TO"
        ElencoComuni(2216).Codice = "B705"
        ElencoComuni(2216).CAP = "10040"

        ElencoComuni(2217).Comune = "CAPRIGLIA IRPINA"
        ElencoComuni(2217).Provincia = "AV"
        ElencoComuni(2217).Codice = "B706"
        ElencoComuni(2217).CAP = "83010"

        ElencoComuni(2218).Comune = "CAPRIGLIO"
        ElencoComuni(2218).Provincia = "AT"
        ElencoComuni(2218).Codice = "B707"
        ElencoComuni(2218).CAP = "14022"

        ' CAPRILE appears twice with the same code, B708, under different provinces: VC at 2219
        ' and BI at 2220. Only the BI row has a postal code, 13864. The name alone does not pick
        ' one row here; name plus Provincia does.
        ElencoComuni(2219).Comune = "CAPRILE"
        ElencoComuni(2219).Provincia = "VC"
        ElencoComuni(2219).Codice = "B708"
        ElencoComuni(2219).CAP = ""

        ElencoComuni(2220).Comune = "CAPRILE"
        ElencoComuni(2220).Provincia = "BI"
        ElencoComuni(2220).Codice = "B708"
        ElencoComuni(2220).CAP = "13864"

        ' CAPRINO at 2221 and CAPRINO VERONESE at 2223 share B709 in VR. CAPRINO BERGAMASCO sits
        ' between them at 2222 with B710 in BG, because rows follow name order, not code order. A
        ' scan for B709 has to continue past a non-matching row to reach the second hit.
        ElencoComuni(2221).Comune = "CAPRINO"
        ElencoComuni(2221).Provincia = "VR"
        ElencoComuni(2221).Codice = "B709"
        ElencoComuni(2221).CAP = ""

        ElencoComuni(2222).Comune = "CAPRINO BERGAMASCO"
        ElencoComuni(2222).Provincia = "BG"
        ElencoComuni(2222).Codice = "B710"
        ElencoComuni(2222).CAP = "24030"

        ElencoComuni(2223).Comune = "CAPRINO VERONESE"
        ElencoComuni(2223).Provincia = "VR"
        ElencoComuni(2223).Codice = "B709"
        ElencoComuni(2223).CAP = "37013"

        ElencoComuni(2224).Comune = "CAPRIOLO"
        ElencoComuni(2224).Provincia = "BS"
        ElencoComuni(2224).Codice = "B711"
        ElencoComuni(2224).CAP = "25031"

        ' CAPRIVA, CAPRIVA DEL FRIULI and CAPRIVA DI CORMONS all carry B712 in GO, while CAPRIVA
        ' DEL CARSO at 2226 has B713 in TS. Of the three B712 rows only 2227 has a postal code,
        ' 34070, so a search by code that stops at its first hit returns 2225 with an empty CAP.
        ElencoComuni(2225).Comune = "CAPRIVA"
        ElencoComuni(2225).Provincia = "GO"
        ElencoComuni(2225).Codice = "B712"
        ElencoComuni(2225).CAP = ""

        ElencoComuni(2226).Comune = "CAPRIVA DEL CARSO"
        ElencoComuni(2226).Provincia = "TS"
        ElencoComuni(2226).Codice = "B713"
        ElencoComuni(2226).CAP = ""

        ElencoComuni(2227).Comune = "CAPRIVA DEL FRIULI"
        ElencoComuni(2227).Provincia = "GO"
        ElencoComuni(2227).Codice = "B712"
        ElencoComuni(2227).CAP = "34070"

        ElencoComuni(2228).Comune = "CAPRIVA DI CORMONS"
        ElencoComuni(2228).Provincia = "GO"
        ElencoComuni(2228).Codice = "B712"
        ElencoComuni(2228).CAP = ""

        ElencoComuni(2229).Comune = "CAPRONNO"
        ElencoComuni(2229).Provincia = "VA"
        ElencoComuni(2229).Codice = "B714"
        ElencoComuni(2229).CAP = ""

        ElencoComuni(2230).Comune = "CAPUA"
        ElencoComuni(2230).Provincia = "CE"
        ElencoComuni(2230).Codice = "B715"
        ElencoComuni(2230).CAP = "81043"

        ElencoComuni(2231).Comune = "CAPURSO"
        ElencoComuni(2231).Provincia = "BA"
        ElencoComuni(2231).Codice = "B716"
        ElencoComuni(2231).CAP = "70010"

        ' CARAFFA is repeated with different codes: B717 for CZ and B718 for RC. Each bare-name
        ' row shares its code with a longer name a few slots later (2235 for CZ, 2234 for RC). The
        ' bare-name rows lack a postal code; the longer-name rows carry 88050 and 89030.
        ElencoComuni(2232).Comune = "CARAFFA"
        ElencoComuni(2232).Provincia = "CZ"
        ElencoComuni(2232).Codice = "B717"
        ElencoComuni(2232).CAP = ""

        ElencoComuni(2233).Comune = "CARAFFA"
        ElencoComuni(2233).Provincia = "RC"
        ElencoComuni(2233).Codice = "B718"
        ElencoComuni(2233).CAP = ""

        ElencoComuni(2234).Comune = "CARAFFA DEL BIANCO"
        ElencoComuni(2234).Provincia = "RC"
        ElencoComuni(2234).Codice = "B718"
        ElencoComuni(2234).CAP = "89030"

        ElencoComuni(2235).Comune = "CARAFFA DI CATANZARO"
        ElencoComuni(2235).Provincia = "CZ"
        ElencoComuni(2235).Codice = "B717"
        ElencoComuni(2235).CAP = "88050"

        ElencoComuni(2236).Comune = "CARAGLIO"
        ElencoComuni(2236).Provincia = "CN"
        ElencoComuni(2236).Codice = "B719"
        ElencoComuni(2236).CAP = "12023"

        ' The CARAMAGNA pair repeats that pattern: B720 under CN pairs with CARAMAGNA PIEMONTE at
        ' 2240, and B721 under IM with CARAMAGNA LIGURE at 2239. Because the IM rows sort in
        ' between, the two CN rows with B720 are not adjacent.
        ElencoComuni(2237).Comune = "CARAMAGNA"
        ElencoComuni(2237).Provincia = "CN"
        ElencoComuni(2237).Codice = "B720"
        ElencoComuni(2237).CAP = ""

        ElencoComuni(2238).Comune = "CARAMAGNA"
        ElencoComuni(2238).Provincia = "IM"
        ElencoComuni(2238).Codice = "B721"
        ElencoComuni(2238).CAP = ""

        ElencoComuni(2239).Comune = "CARAMAGNA LIGURE"
        ElencoComuni(2239).Provincia = "IM"
        ElencoComuni(2239).Codice = "B721"
        ElencoComuni(2239).CAP = "18100"

        ElencoComuni(2240).Comune = "CARAMAGNA PIEMONTE"
        ElencoComuni(2240).Provincia = "CN"
        ElencoComuni(2240).Codice = "B720"
        ElencoComuni(2240).CAP = "12030"

        ElencoComuni(2241).Comune = "CARAMANICO"
        ElencoComuni(2241).Provincia = "PE"
        ElencoComuni(2241).Codice = "B722"
        ElencoComuni(2241).CAP = ""

        ElencoComuni(2242).Comune = "CARAMANICO TERME"
        ElencoComuni(2242).Provincia = "PE"
        ElencoComuni(2242).Codice = "B722"
        ElencoComuni(2242).CAP = "65023"

        ElencoComuni(2243).Comune = "CARANO"
        ElencoComuni(2243).Provincia = "TN"
        ElencoComuni(2243).Codice = "B723"
        ElencoComuni(2243).CAP = "38033"

        ' Among equal names the province values follow no fixed order. CARAPELLE lists FG at 2244
        ' before AQ at 2245, whereas CARAFFA above lists CZ before RC. Code that depends on the
        ' order of same-name rows has to sort them itself.
        ElencoComuni(2244).Comune = "CARAPELLE"
        ElencoComuni(2244).Provincia = "FG"
        ElencoComuni(2244).Codice = "B724"
        ElencoComuni(2244).CAP = "71041"

        ElencoComuni(2245).Comune = "CARAPELLE"
        ElencoComuni(2245).Provincia = "AQ"
        ElencoComuni(2245).Codice = "B725"
        ElencoComuni(2245).CAP = ""

        ElencoComuni(2246).Comune = "CARAPELLE CALVISIO"
        ElencoComuni(2246).Provincia = "AQ"
        ElencoComuni(2246).Codice = "B725"
        ElencoComuni(2246).CAP = "67020"

        ElencoComuni(2247).Comune = "CARASCO"
        ElencoComuni(2247).Provincia = "GE"
        ElencoComuni(2247).Codice = "B726"
        ElencoComuni(2247).CAP = "16042"

        ElencoComuni(2248).Comune = "CARASSAI"
        ElencoComuni(2248).Provincia = "AP"
        ElencoComuni(2248).Codice = "B727"
        ElencoComuni(2248).CAP = "63030"

        ' CARATE splits like CARAFFA: B728 in CO continues as CARATE LARIO at 2252, and B729 in MI
        ' as CARATE BRIANZA at 2251. CARATE URIO at 2253 has a code of its own, B730, although it
        ' is also in CO.
        ElencoComuni(2249).Comune = "CARATE"
        ElencoComuni(2249).Provincia = "CO"
        ElencoComuni(2249).Codice = "B728"
        ElencoComuni(2249).CAP = ""

        ElencoComuni(2250).Comune = "CARATE"
        ElencoComuni(2250).Provincia = "MI"
        ElencoComuni(2250).Codice = "B729"
        ElencoComuni(2250).CAP = ""

        ElencoComuni(2251).Comune = "CARATE BRIANZA"
        ElencoComuni(2251).Provincia = "MI"
        ElencoComuni(2251).Codice = "B729"
        ElencoComuni(2251).CAP = "20048"

        ElencoComuni(2252).Comune = "CARATE LARIO"
        ElencoComuni(2252).Provincia = "CO"
        ElencoComuni(2252).Codice = "B728"
        ElencoComuni(2252).CAP = ""

        ElencoComuni(2253).Comune = "CARATE URIO"
        ElencoComuni(2253).Provincia = "CO"
        ElencoComuni(2253).Codice = "B730"
        ElencoComuni(2253).CAP = "22010"

        ElencoComuni(2254).Comune = "CARAVAGGIO"
        ElencoComuni(2254).Provincia = "BG"
        ElencoComuni(2254).Codice = "B731"
        ElencoComuni(2254).CAP = "24043"

        ElencoComuni(2255).Comune = "CARAVATE"
        ElencoComuni(2255).Provincia = "VA"
        ElencoComuni(2255).Codice = "B732"
        ElencoComuni(2255).CAP = "21032"

        ElencoComuni(2256).Comune = "CARAVINO"
        ElencoComuni(2256).Provincia = "TO"
        ElencoComuni(2256).Codice = "B733"
        ElencoComuni(2256).CAP = "10010"

        ElencoComuni(2257).Comune = "CARAVONICA"
        ElencoComuni(2257).Provincia = "IM"
        ElencoComuni(2257).Codice = "B734"
        ElencoComuni(2257).CAP = "18022"

        ' Postal codes are kept as text with their leading zeros. Here 01030 keeps five
        ' characters, while converting it to a number gives 1030, and formatting that back without
        ' padding yields only four digits. The same holds for 09013, 08040, 07030, 09014 and 00032
        ' further down.
        ElencoComuni(2258).Comune = "CARBOGNANO"
        ElencoComuni(2258).Provincia = "VT"
        ElencoComuni(2258).Codice = "B735"
        ElencoComuni(2258).CAP = "01030"

        ' Seven rows named CARBONARA follow, one each for AL, AV, BA, CA, MN, NA and PV, each with
        ' a different code. Five of those codes (B736, B737, B739, B740 and B741) reappear with
        ' longer names, such as CARBONARA SCRIVIA at 2270 or CARBONARA AL TICINO at 2266. For BA
        ' the postal code 70012 sits on the bare-name row 2261 and not on CARBONARA DI BARI at
        ' 2267, the reverse of the other pairs.
        ElencoComuni(2259).Comune = "CARBONARA"
        ElencoComuni(2259).Provincia = "AL"
        ElencoComuni(2259).Codice = "B736"
        ElencoComuni(2259).CAP = ""

        ' Code A347 breaks the rising run of B codes around it. The rows are ordered by name, so
        ' nothing here keeps codes increasing with the index.
        ElencoComuni(2260).Comune = "CARBONARA"
        ElencoComuni(2260).Provincia = "AV"
        ElencoComuni(2260).Codice = "A347"
        ElencoComuni(2260).CAP = ""

        ElencoComuni(2261).Comune = "CARBONARA"
        ElencoComuni(2261).Provincia = "BA"
        ElencoComuni(2261).Codice = "B737"
        ElencoComuni(2261).CAP = "70012"

        ElencoComuni(2262).Comune = "CARBONARA"
        ElencoComuni(2262).Provincia = "CA"
        ElencoComuni(2262).Codice = "B738"
        ElencoComuni(2262).CAP = ""

        ElencoComuni(2263).Comune = "CARBONARA"
        ElencoComuni(2263).Provincia = "MN"
        ElencoComuni(2263).Codice = "B739"
        ElencoComuni(2263).CAP = ""

        ElencoComuni(2264).Comune = "CARBONARA"
        ElencoComuni(2264).Provincia = "NA"
        ElencoComuni(2264).Codice = "B740"
        ElencoComuni(2264).CAP = ""

        ElencoComuni(2265).Comune = "CARBONARA"
        ElencoComuni(2265).Provincia = "PV"
        ElencoComuni(2265).Codice = "B741"
        ElencoComuni(2265).CAP = ""

        ElencoComuni(2266).Comune = "CARBONARA AL TICINO"
        ElencoComuni(2266).Provincia = "PV"
        ElencoComuni(2266).Codice = "B741"
        ElencoComuni(2266).CAP = "27020"

        ElencoComuni(2267).Comune = "CARBONARA DI BARI"
        ElencoComuni(2267).Provincia = "BA"
        ElencoComuni(2267).Codice = "B737"
        ElencoComuni(2267).CAP = ""

        ElencoComuni(2268).Comune = "CARBONARA DI NOLA"
        ElencoComuni(2268).Provincia = "NA"
        ElencoComuni(2268).Codice = "B740"
        ElencoComuni(2268).CAP = "80030"

        ElencoComuni(2269).Comune = "CARBONARA DI PO"
        ElencoComuni(2269).Provincia = "MN"
        ElencoComuni(2269).Codice = "B739"
        ElencoComuni(2269).CAP = "46020"

        ElencoComuni(2270).Comune = "CARBONARA SCRIVIA"
        ElencoComuni(2270).Provincia = "AL"
        ElencoComuni(2270).Codice = "B736"
        ElencoComuni(2270).CAP = "15050"

        ElencoComuni(2271).Comune = "CARBONATE"
        ElencoComuni(2271).Provincia = "CO"
        ElencoComuni(2271).Codice = "B742"
        ElencoComuni(2271).CAP = "22070"

        ElencoComuni(2272).Comune = "CARBONE"
        ElencoComuni(2272).Provincia = "PZ"
        ElencoComuni(2272).Codice = "B743"
        ElencoComuni(2272).CAP = "85030"

        ElencoComuni(2273).Comune = "CARBONERA"
        ElencoComuni(2273).Provincia = "TV"
        ElencoComuni(2273).Codice = "B744"
        ElencoComuni(2273).CAP = "31030"

        ElencoComuni(2274).Comune = "CARBONIA"
        ElencoComuni(2274).Provincia = "CA"
        ElencoComuni(2274).Codice = "B745"
        ElencoComuni(2274).CAP = "09013"

        ElencoComuni(2275).Comune = "CARCACI"
        ElencoComuni(2275).Provincia = "CT"
        ElencoComuni(2275).Codice = "B746"
        ElencoComuni(2275).CAP = ""

        ElencoComuni(2276).Comune = "CARCANO"
        ElencoComuni(2276).Provincia = "CO"
        ElencoComuni(2276).Codice = "B747"
        ElencoComuni(2276).CAP = ""

        ElencoComuni(2277).Comune = "CARCARE"
        ElencoComuni(2277).Provincia = "SV"
        ElencoComuni(2277).Codice = "B748"
        ElencoComuni(2277).CAP = "17043"

        ElencoComuni(2278).Comune = "CARCERI"
        ElencoComuni(2278).Provincia = "PD"
        ElencoComuni(2278).Codice = "B749"
        ElencoComuni(2278).CAP = "35040"

        ElencoComuni(2279).Comune = "CARCIATO"
        ElencoComuni(2279).Provincia = "TN"
        ElencoComuni(2279).Codice = "B750"
        ElencoComuni(2279).CAP = ""

        ElencoComuni(2280).Comune = "CARCINA"
        ElencoComuni(2280).Provincia = "BS"
        ElencoComuni(2280).Codice = "B751"
        ElencoComuni(2280).CAP = "25069"

        ElencoComuni(2281).Comune = "CARCOFORO"
        ElencoComuni(2281).Provincia = "VC"
        ElencoComuni(2281).Codice = "B752"
        ElencoComuni(2281).CAP = "13026"

        ElencoComuni(2282).Comune = "CARDANA"
        ElencoComuni(2282).Provincia = "VA"
        ElencoComuni(2282).Codice = "B753"
        ElencoComuni(2282).CAP = ""

        ElencoComuni(2283).Comune = "CARDANO"
        ElencoComuni(2283).Provincia = "VA"
        ElencoComuni(2283).Codice = "B754"
        ElencoComuni(2283).CAP = ""

        ElencoComuni(2284).Comune = "CARDANO AL CAMPO"
        ElencoComuni(2284).Provincia = "VA"
        ElencoComuni(2284).Codice = "B754"
        ElencoComuni(2284).CAP = "21010"

        ' The apostrophe is an ordinary character inside a VB string literal, since only the
        ' double quote delimits it. In ordinal comparison, an apostrophe (39) sorts below D (68),
        ' which is why CARDE' comes before CARDEDU at 2286.
        ElencoComuni(2285).Comune = "CARDE'"
        ElencoComuni(2285).Provincia = "CN"
        ElencoComuni(2285).Codice = "B755"
        ElencoComuni(2285).CAP = "12030"

        ' CARDEDU carries M285 and CARES at 2300 carries M223, both outside the B7xx and B8xx run
        ' around them, which again shows that rows are placed by name.
        ElencoComuni(2286).Comune = "CARDEDU"
        ElencoComuni(2286).Provincia = "NU"
        ElencoComuni(2286).Codice = "M285"
        ElencoComuni(2286).CAP = "08040"

        ElencoComuni(2287).Comune = "CARDETO"
        ElencoComuni(2287).Provincia = "RC"
        ElencoComuni(2287).Codice = "B756"
        ElencoComuni(2287).CAP = "89060"

        ElencoComuni(2288).Comune = "CARDEZZA"
        ElencoComuni(2288).Provincia = "NO"
        ElencoComuni(2288).Codice = "B757"
        ElencoComuni(2288).CAP = ""

        ElencoComuni(2289).Comune = "CARDINALE"
        ElencoComuni(2289).Provincia = "CZ"
        ElencoComuni(2289).Codice = "B758"
        ElencoComuni(2289).CAP = "88062"

        ElencoComuni(2290).Comune = "CARDITO"
        ElencoComuni(2290).Provincia = "NA"
        ElencoComuni(2290).Codice = "B759"
        ElencoComuni(2290).CAP = "80024"

        ElencoComuni(2291).Comune = "CAREGGINE"
        ElencoComuni(2291).Provincia = "LU"
        ElencoComuni(2291).Codice = "B760"
        ElencoComuni(2291).CAP = "55030"

        ElencoComuni(2292).Comune = "CARELLA CON MARIAGA"
        ElencoComuni(2292).Provincia = "CO"
        ElencoComuni(2292).Codice = "B761"
        ElencoComuni(2292).CAP = ""

        ElencoComuni(2293).Comune = "CAREMA"
        ElencoComuni(2293).Provincia = "TO"
        ElencoComuni(2293).Codice = "B762"
        ElencoComuni(2293).CAP = "10010"

        ElencoComuni(2294).Comune = "CARENNO"
        ElencoComuni(2294).Provincia = "BG"
        ElencoComuni(2294).Codice = "B763"
        ElencoComuni(2294).CAP = ""

        ' CARENNO has the same code, B763, under two provinces: BG at 2294 and LC at 2295, with
        ' the postal code 23802 only on the LC row. CARFIZZI at 2307 and 2308 does the same with
        ' B771 for CZ and KR.
        ElencoComuni(2295).Comune = "CARENNO"
        ElencoComuni(2295).Provincia = "LC"
        ElencoComuni(2295).Codice = "B763"
        ElencoComuni(2295).CAP = "23802"

        ElencoComuni(2296).Comune = "CARENO"
        ElencoComuni(2296).Provincia = "CO"
        ElencoComuni(2296).Codice = "B764"
        ElencoComuni(2296).CAP = ""

        ' Slots 2297 and 2298 receive the same four values, so a search for CARENTINO or B765
        ' yields two equal rows, and any count of matches here is 2 rather than 1.
        ElencoComuni(2297).Comune = "CARENTINO"
        ElencoComuni(2297).Provincia = "AL"
        ElencoComuni(2297).Codice = "B765"
        ElencoComuni(2297).CAP = "15022"

        ElencoComuni(2298).Comune = "CARENTINO"
        ElencoComuni(2298).Provincia = "AL"
        ElencoComuni(2298).Codice = "B765"
        ElencoComuni(2298).CAP = "15022"

        ElencoComuni(2299).Comune = "CARERI"
        ElencoComuni(2299).Provincia = "RC"
        ElencoComuni(2299).Codice = "B766"
        ElencoComuni(2299).CAP = "89030"

        ElencoComuni(2300).Comune = "CARES"
        ElencoComuni(2300).Provincia = "TN"
        ElencoComuni(2300).Codice = "M223"
        ElencoComuni(2300).CAP = ""

        ElencoComuni(2301).Comune = "CARESANA"
        ElencoComuni(2301).Provincia = "VC"
        ElencoComuni(2301).Codice = "B767"
        ElencoComuni(2301).CAP = "13010"

        ElencoComuni(2302).Comune = "CARESANABLOT"
        ElencoComuni(2302).Provincia = "VC"
        ElencoComuni(2302).Codice = "B768"
        ElencoComuni(2302).CAP = "13030"

        ' CAREZZANO, CAREZZANO INFERIORE and CAREZZANO MAGGIORE share B769, yet CAREZZANO
        ' SUPERIORE at 2306 gets B770. Only the plain name carries the postal code, 15051.
        ElencoComuni(2303).Comune = "CAREZZANO"
        ElencoComuni(2303).Provincia = "AL"
        ElencoComuni(2303).Codice = "B769"
        ElencoComuni(2303).CAP = "15051"

        ElencoComuni(2304).Comune = "CAREZZANO INFERIORE"
        ElencoComuni(2304).Provincia = "AL"
        ElencoComuni(2304).Codice = "B769"
        ElencoComuni(2304).CAP = ""

        ElencoComuni(2305).Comune = "CAREZZANO MAGGIORE"
        ElencoComuni(2305).Provincia = "AL"
        ElencoComuni(2305).Codice = "B769"
        ElencoComuni(2305).CAP = ""

        ElencoComuni(2306).Comune = "CAREZZANO SUPERIORE"
        ElencoComuni(2306).Provincia = "AL"
        ElencoComuni(2306).Codice = "B770"
        ElencoComuni(2306).CAP = ""

        ElencoComuni(2307).Comune = "CARFIZZI"
        ElencoComuni(2307).Provincia = "CZ"
        ElencoComuni(2307).Codice = "B771"
        ElencoComuni(2307).CAP = ""

        ElencoComuni(2308).Comune = "CARFIZZI"
        ElencoComuni(2308).Provincia = "KR"
        ElencoComuni(2308).Codice = "B771"
        ElencoComuni(2308).CAP = "88817"

        ElencoComuni(2309).Comune = "CARGEGHE"
        ElencoComuni(2309).Provincia = "SS"
        ElencoComuni(2309).Codice = "B772"
        ElencoComuni(2309).CAP = "07030"

        ElencoComuni(2310).Comune = "CARGIAGO"
        ElencoComuni(2310).Provincia = "NO"
        ElencoComuni(2310).Codice = "B773"
        ElencoComuni(2310).CAP = ""

        ElencoComuni(2311).Comune = "CARIATI"
        ElencoComuni(2311).Provincia = "CS"
        ElencoComuni(2311).Codice = "B774"
        ElencoComuni(2311).CAP = "87062"

        ElencoComuni(2312).Comune = "CARIDA'"
        ElencoComuni(2312).Provincia = "RC"
        ElencoComuni(2312).Codice = "B775"
        ElencoComuni(2312).CAP = ""

        ElencoComuni(2313).Comune = "CARIFE"
        ElencoComuni(2313).Provincia = "AV"
        ElencoComuni(2313).Codice = "B776"
        ElencoComuni(2313).CAP = "83040"

        ElencoComuni(2314).Comune = "CARIGNANO"
        ElencoComuni(2314).Provincia = "TO"
        ElencoComuni(2314).Codice = "B777"
        ElencoComuni(2314).CAP = "10041"

        ElencoComuni(2315).Comune = "CARIMATE"
        ElencoComuni(2315).Provincia = "CO"
        ElencoComuni(2315).Codice = "B778"
        ElencoComuni(2315).CAP = "22060"

        ElencoComuni(2316).Comune = "CARINARO"
        ElencoComuni(2316).Provincia = "CE"
        ElencoComuni(2316).Codice = "B779"
        ElencoComuni(2316).CAP = "81032"

        ElencoComuni(2317).Comune = "CARINI"
        ElencoComuni(2317).Provincia = "PA"
        ElencoComuni(2317).Codice = "B780"
        ElencoComuni(2317).CAP = "90044"

        ElencoComuni(2318).Comune = "CARINOLA"
        ElencoComuni(2318).Provincia = "CE"
        ElencoComuni(2318).Codice = "B781"
        ElencoComuni(2318).CAP = "81030"

        ElencoComuni(2319).Comune = "CARISIO"
        ElencoComuni(2319).Provincia = "VC"
        ElencoComuni(2319).Codice = "B782"
        ElencoComuni(2319).CAP = "13040"

        ElencoComuni(2320).Comune = "CARISOLO"
        ElencoComuni(2320).Provincia = "TN"
        ElencoComuni(2320).Codice = "B783"
        ElencoComuni(2320).CAP = "38080"

        ElencoComuni(2321).Comune = "CARLANTINO"
        ElencoComuni(2321).Provincia = "FG"
        ElencoComuni(2321).Codice = "B784"
        ElencoComuni(2321).CAP = "71030"

        ElencoComuni(2322).Comune = "CARLAZZO"
        ElencoComuni(2322).Provincia = "CO"
        ElencoComuni(2322).Codice = "B785"
        ElencoComuni(2322).CAP = "22010"

        ' CARLAZZO at 2322 (B785, 22010) and CARLAZZO VALSOLDA (B786) have different codes, as do
        ' CAROBBIO and CAROBBIO DEGLI ANGELI at 2338 and 2339. A name that extends another is no
        ' sign that the two share a code.
        ElencoComuni(2323).Comune = "CARLAZZO VALSOLDA"
        ElencoComuni(2323).Provincia = "CO"
        ElencoComuni(2323).Codice = "B786"
        ElencoComuni(2323).CAP = ""

        ElencoComuni(2324).Comune = "CARLENTINI"
        ElencoComuni(2324).Provincia = "SR"
        ElencoComuni(2324).Codice = "B787"
        ElencoComuni(2324).CAP = "96013"

        ElencoComuni(2325).Comune = "CARLINO"
        ElencoComuni(2325).Provincia = "UD"
        ElencoComuni(2325).Codice = "B788"
        ElencoComuni(2325).CAP = "33050"

        ElencoComuni(2326).Comune = "CARLOFORTE"
        ElencoComuni(2326).Provincia = "CA"
        ElencoComuni(2326).Codice = "B789"
        ElencoComuni(2326).CAP = "09014"

        ElencoComuni(2327).Comune = "CARLOPOLI"
        ElencoComuni(2327).Provincia = "CZ"
        ElencoComuni(2327).Codice = "B790"
        ElencoComuni(2327).CAP = "88040"

        ElencoComuni(2328).Comune = "CARMAGNOLA"
        ElencoComuni(2328).Provincia = "TO"
        ElencoComuni(2328).Codice = "B791"
        ElencoComuni(2328).CAP = "10022"

        ElencoComuni(2329).Comune = "CARMIANO"
        ElencoComuni(2329).Provincia = "LE"
        ElencoComuni(2329).Codice = "B792"
        ElencoComuni(2329).CAP = "73041"

        ' CARMIGNANO repeats under FI, PD and PO. The FI and PO rows share B794, and only the PO
        ' row has a postal code, 59015. The PD row's B795 pairs with CARMIGNANO DI BRENTA at 2333,
        ' which carries 35010.
        ElencoComuni(2330).Comune = "CARMIGNANO"
        ElencoComuni(2330).Provincia = "FI"
        ElencoComuni(2330).Codice = "B794"
        ElencoComuni(2330).CAP = ""

        ElencoComuni(2331).Comune = "CARMIGNANO"
        ElencoComuni(2331).Provincia = "PD"
        ElencoComuni(2331).Codice = "B795"
        ElencoComuni(2331).CAP = ""

        ElencoComuni(2332).Comune = "CARMIGNANO"
        ElencoComuni(2332).Provincia = "PO"
        ElencoComuni(2332).Codice = "B794"
        ElencoComuni(2332).CAP = "59015"

        ElencoComuni(2333).Comune = "CARMIGNANO DI BRENTA"
        ElencoComuni(2333).Provincia = "PD"
        ElencoComuni(2333).Codice = "B795"
        ElencoComuni(2333).CAP = "35010"

        ElencoComuni(2334).Comune = "CARNAGO"
        ElencoComuni(2334).Provincia = "VA"
        ElencoComuni(2334).Codice = "B796"
        ElencoComuni(2334).CAP = "21040"

        ElencoComuni(2335).Comune = "CARNAIOLA"
        ElencoComuni(2335).Provincia = "PG"
        ElencoComuni(2335).Codice = "B797"
        ElencoComuni(2335).CAP = ""

        ElencoComuni(2336).Comune = "CARNATE"
        ElencoComuni(2336).Provincia = "MI"
        ElencoComuni(2336).Codice = "B798"
        ElencoComuni(2336).CAP = "20040"

        ' This name holds two forms joined by " * " inside one string. An exact comparison against
        ' either form alone, CARNEDO or KARNEID, does not match, so finding this row takes a
        ' substring search or a split on the separator.
        ElencoComuni(2337).Comune = "CARNEDO * KARNEID"
        ElencoComuni(2337).Provincia = "BZ"
        ElencoComuni(2337).Codice = "B799"
        ElencoComuni(2337).CAP = ""

        ElencoComuni(2338).Comune = "CAROBBIO"
        ElencoComuni(2338).Provincia = "BG"
        ElencoComuni(2338).Codice = "B800"
        ElencoComuni(2338).CAP = ""

        ElencoComuni(2339).Comune = "CAROBBIO DEGLI ANGELI"
        ElencoComuni(2339).Provincia = "BG"
        ElencoComuni(2339).Codice = "B801"
        ElencoComuni(2339).CAP = "24060"

        ElencoComuni(2340).Comune = "CAROLEI"
        ElencoComuni(2340).Provincia = "CS"
        ElencoComuni(2340).Codice = "B802"
        ElencoComuni(2340).CAP = "87030"

        ' Three rows share code Z701 with different name and province text. Two rows have the same
        ' name, one with Provincia USA at 2341 and one with a zero-length Provincia at 2342. The
        ' third name, at 2343, joins two names with "=". USA is the only three-letter Provincia in
        ' this range, so code that assumes a two-character province, for example by taking Left of
        ' two characters, would shorten it.
        ElencoComuni(2341).Comune = "CAROLINE (ISOLE)"
        ElencoComuni(2341).Provincia = "USA"
        ElencoComuni(2341).Codice = "Z701"
        ElencoComuni(2341).CAP = ""

        ElencoComuni(2342).Comune = "CAROLINE (ISOLE)"
        ElencoComuni(2342).Provincia = ""
        ElencoComuni(2342).Codice = "Z701"
        ElencoComuni(2342).CAP = ""

        ElencoComuni(2343).Comune = "CAROLINE (ISOLE)=STATI FEDERATI DI MICRONESIA"
        ElencoComuni(2343).Provincia = "USA"
        ElencoComuni(2343).Codice = "Z701"
        ElencoComuni(2343).CAP = ""

        ElencoComuni(2344).Comune = "CARONA"
        ElencoComuni(2344).Provincia = "BG"
        ElencoComuni(2344).Codice = "B803"
        ElencoComuni(2344).CAP = "24010"

        ElencoComuni(2345).Comune = "CARONIA"
        ElencoComuni(2345).Provincia = "ME"
        ElencoComuni(2345).Codice = "B804"
        ElencoComuni(2345).CAP = "98072"

        ' CARONNO under MI at 2346, and CARONNO MILANESE and CARONNO PERTUSELLA under VA, share
        ' B805, so one code spans two provinces. B807 likewise links CARONNO GHIRINGHELLO at 2348
        ' to CARONNO VARESINO at 2351, with unrelated codes in between.
        ElencoComuni(2346).Comune = "CARONNO"
        ElencoComuni(2346).Provincia = "MI"
        ElencoComuni(2346).Codice = "B805"
        ElencoComuni(2346).CAP = ""

        ElencoComuni(2347).Comune = "CARONNO CORBELLARO"
        ElencoComuni(2347).Provincia = "VA"
        ElencoComuni(2347).Codice = "B806"
        ElencoComuni(2347).CAP = ""

        ElencoComuni(2348).Comune = "CARONNO GHIRINGHELLO"
        ElencoComuni(2348).Provincia = "VA"
        ElencoComuni(2348).Codice = "B807"
        ElencoComuni(2348).CAP = ""

        ElencoComuni(2349).Comune = "CARONNO MILANESE"
        ElencoComuni(2349).Provincia = "VA"
        ElencoComuni(2349).Codice = "B805"
        ElencoComuni(2349).CAP = ""

        ElencoComuni(2350).Comune = "CARONNO PERTUSELLA"
        ElencoComuni(2350).Provincia = "VA"
        ElencoComuni(2350).Codice = "B805"
        ElencoComuni(2350).CAP = "21042"

        ElencoComuni(2351).Comune = "CARONNO VARESINO"
        ElencoComuni(2351).Provincia = "VA"
        ElencoComuni(2351).Codice = "B807"
        ElencoComuni(2351).CAP = "21040"

        ElencoComuni(2352).Comune = "CAROSINO"
        ElencoComuni(2352).Provincia = "TA"
        ElencoComuni(2352).Codice = "B808"
        ElencoComuni(2352).CAP = "74021"

        ElencoComuni(2353).Comune = "CAROVIGNO"
        ElencoComuni(2353).Provincia = "BR"
        ElencoComuni(2353).Codice = "B809"
        ElencoComuni(2353).CAP = "72012"

        ElencoComuni(2354).Comune = "CAROVILLI"
        ElencoComuni(2354).Provincia = "IS"
        ElencoComuni(2354).Codice = "B810"
        ElencoComuni(2354).CAP = "86083"

        ElencoComuni(2355).Comune = "CARPANETA CON DOSIMO"
        ElencoComuni(2355).Provincia = "CR"
        ElencoComuni(2355).Codice = "B811"
        ElencoComuni(2355).CAP = ""

        ' CARPANETO and CARPANETO PIACENTINO share B812 in PC, with the postal code 29013 only on
        ' the longer name.
        ElencoComuni(2356).Comune = "CARPANETO"
        ElencoComuni(2356).Provincia = "PC"
        ElencoComuni(2356).Codice = "B812"
        ElencoComuni(2356).CAP = ""

        ElencoComuni(2357).Comune = "CARPANETO PIACENTINO"
        ElencoComuni(2357).Provincia = "PC"
        ElencoComuni(2357).Codice = "B812"
        ElencoComuni(2357).CAP = "29013"

        ElencoComuni(2358).Comune = "CARPANZANO"
        ElencoComuni(2358).Provincia = "CS"
        ElencoComuni(2358).Codice = "B813"
        ElencoComuni(2358).CAP = "87050"

        ElencoComuni(2359).Comune = "CARPASIO"
        ElencoComuni(2359).Provincia = "IM"
        ElencoComuni(2359).Codice = "B814"
        ElencoComuni(2359).CAP = "18010"

        ElencoComuni(2360).Comune = "CARPE"
        ElencoComuni(2360).Provincia = "GE"
        ElencoComuni(2360).Codice = "B815"
        ElencoComuni(2360).CAP = ""

        ElencoComuni(2361).Comune = "CARPEGNA"
        ElencoComuni(2361).Provincia = "PU"
        ElencoComuni(2361).Codice = "B816"
        ElencoComuni(2361).CAP = ""

        ElencoComuni(2362).Comune = "CARPENEDOLO"
        ElencoComuni(2362).Provincia = "BS"
        ElencoComuni(2362).Codice = "B817"
        ElencoComuni(2362).CAP = "25013"

        ElencoComuni(2363).Comune = "CARPENETO"
        ElencoComuni(2363).Provincia = "AL"
        ElencoComuni(2363).Codice = "B818"
        ElencoComuni(2363).CAP = "15071"

        ElencoComuni(2364).Comune = "CARPI"
        ElencoComuni(2364).Provincia = "MO"
        ElencoComuni(2364).Codice = "B819"
        ElencoComuni(2364).CAP = "41012"

        ElencoComuni(2365).Comune = "CARPIANO"
        ElencoComuni(2365).Provincia = "MI"
        ElencoComuni(2365).Codice = "B820"
        ElencoComuni(2365).CAP = "20080"

        ElencoComuni(2366).Comune = "CARPIGNAGO"
        ElencoComuni(2366).Provincia = "PV"
        ElencoComuni(2366).Codice = "B821"
        ElencoComuni(2366).CAP = ""

        ' Each of the three CARPIGNANO rows (LE, NO and PV) has its own code. B822 pairs with
        ' CARPIGNANO SALENTINO and B823 with CARPIGNANO SESIA, while the PV row's B824 is reused
        ' by no other row in this range.
        ElencoComuni(2367).Comune = "CARPIGNANO"
        ElencoComuni(2367).Provincia = "LE"
        ElencoComuni(2367).Codice = "B822"
        ElencoComuni(2367).CAP = ""

        ElencoComuni(2368).Comune = "CARPIGNANO"
        ElencoComuni(2368).Provincia = "NO"
        ElencoComuni(2368).Codice = "B823"
        ElencoComuni(2368).CAP = ""

        ElencoComuni(2369).Comune = "CARPIGNANO"
        ElencoComuni(2369).Provincia = "PV"
        ElencoComuni(2369).Codice = "B824"
        ElencoComuni(2369).CAP = ""

        ElencoComuni(2370).Comune = "CARPIGNANO SALENTINO"
        ElencoComuni(2370).Provincia = "LE"
        ElencoComuni(2370).Codice = "B822"
        ElencoComuni(2370).CAP = "73020"

        ElencoComuni(2371).Comune = "CARPIGNANO SESIA"
        ElencoComuni(2371).Provincia = "NO"
        ElencoComuni(2371).Codice = "B823"
        ElencoComuni(2371).CAP = "28064"

        ElencoComuni(2372).Comune = "CARPINETI"
        ElencoComuni(2372).Provincia = "RE"
        ElencoComuni(2372).Codice = "B825"
        ElencoComuni(2372).CAP = "42033"

        ' CARPINETO repeats the pattern for CH, PE and RM, but the longer names follow name order,
        ' not province order. CARPINETO DELLA NORA (PE, 2376) and CARPINETO ROMANO (RM, 2377) come
        ' before CARPINETO SINELLO (CH, 2378).
        ElencoComuni(2373).Comune = "CARPINETO"
        ElencoComuni(2373).Provincia = "CH"
        ElencoComuni(2373).Codice = "B826"
        ElencoComuni(2373).CAP = ""

        ElencoComuni(2374).Comune = "CARPINETO"
        ElencoComuni(2374).Provincia = "PE"
        ElencoComuni(2374).Codice = "B827"
        ElencoComuni(2374).CAP = ""

        ElencoComuni(2375).Comune = "CARPINETO"
        ElencoComuni(2375).Provincia = "RM"
        ElencoComuni(2375).Codice = "B828"
        ElencoComuni(2375).CAP = ""

        ElencoComuni(2376).Comune = "CARPINETO DELLA NORA"
        ElencoComuni(2376).Provincia = "PE"
        ElencoComuni(2376).Codice = "B827"
        ElencoComuni(2376).CAP = "65010"

        ElencoComuni(2377).Comune = "CARPINETO ROMANO"
        ElencoComuni(2377).Provincia = "RM"
        ElencoComuni(2377).Codice = "B828"
        ElencoComuni(2377).CAP = "00032"

        ElencoComuni(2378).Comune = "CARPINETO SINELLO"
        ElencoComuni(2378).Provincia = "CH"
        ElencoComuni(2378).Codice = "B826"
        ElencoComuni(2378).CAP = "66030"

        ElencoComuni(2379).Comune = "CARPINO"
        ElencoComuni(2379).Provincia = "FG"
        ElencoComuni(2379).Codice = "B829"
        ElencoComuni(2379).CAP = "71010"

        ElencoComuni(2380).Comune = "CARPINONE"
        ElencoComuni(2380).Provincia = "IS"
        ElencoComuni(2380).Codice = "B830"
        ElencoComuni(2380).CAP = "86093"

        ElencoComuni(2381).Comune = "CARPUGNINO"
        ElencoComuni(2381).Provincia = "NO"
        ElencoComuni(2381).Codice = "B831"
        ElencoComuni(2381).CAP = ""

        ElencoComuni(2382).Comune = "CARRARA"
        ElencoComuni(2382).Provincia = "MS"
        ElencoComuni(2382).Codice = "B832"
        ElencoComuni(2382).CAP = "54033"

        ' CARRARA SAN GIORGIO and CARRARA SANTO STEFANO share the postal code 35020 but have the
        ' codes B833 and B834, so CAP is not a key either. Other postal codes repeat too: 15060
        ' appears at 2210, 2386 and 2390, and 10010 at 2256 and 2293.
        ElencoComuni(2383).Comune = "CARRARA SAN GIORGIO"
        ElencoComuni(2383).Provincia = "PD"
        ElencoComuni(2383).Codice = "B833"
        ElencoComuni(2383).CAP = "35020"

        ElencoComuni(2384).Comune = "CARRARA SANTO STEFANO"
        ElencoComuni(2384).Provincia = "PD"
        ElencoComuni(2384).Codice = "B834"
        ElencoComuni(2384).CAP = "35020"

        ElencoComuni(2385).Comune = "CARRE'"
        ElencoComuni(2385).Provincia = "VI"
        ElencoComuni(2385).Codice = "B835"
        ElencoComuni(2385).CAP = "36010"

        ElencoComuni(2386).Comune = "CARREGA LIGURE"
        ElencoComuni(2386).Provincia = "AL"
        ElencoComuni(2386).Codice = "B836"
        ElencoComuni(2386).CAP = "15060"

        ElencoComuni(2387).Comune = "CARRETTO"
        ElencoComuni(2387).Provincia = "GE"
        ElencoComuni(2387).Codice = "B837"
        ElencoComuni(2387).CAP = ""

        ElencoComuni(2388).Comune = "CARRO"
        ElencoComuni(2388).Provincia = "SP"
        ElencoComuni(2388).Codice = "B838"
        ElencoComuni(2388).CAP = "19012"

        ElencoComuni(2389).Comune = "CARRODANO"
        ElencoComuni(2389).Provincia = "SP"
        ElencoComuni(2389).Codice = "B839"
        ElencoComuni(2389).CAP = "19020"

        ElencoComuni(2390).Comune = "CARROSIO"
        ElencoComuni(2390).Provincia = "AL"
        ElencoComuni(2390).Codice = "B840"
        ElencoComuni(2390).CAP = "15060"

        ' CARRU' ends in an apostrophe, like CARDE', CARIDA' and CARRE'. The mark is part of the
        ' stored name, so a search written with an accented letter instead finds none of these
        ' rows.
        ElencoComuni(2391).Comune = "CARRU'"
        ElencoComuni(2391).Provincia = "CN"
        ElencoComuni(2391).Codice = "B841"
        ElencoComuni(2391).CAP = "12061"

        ElencoComuni(2392).Comune = "CARSOLI"
        ElencoComuni(2392).Provincia = "AQ"
        ElencoComuni(2392).Codice = "B842"
        ElencoComuni(2392).CAP = "67061"

        ' Slots 2393, 2394 and 2395 hold identical values: three copies of CARTARI E CALDERARA
        ' with B843 in IM and no postal code. Even name plus province matches three rows here.
        ElencoComuni(2393).Comune = "CARTARI E CALDERARA"
        ElencoComuni(2393).Provincia = "IM"
        ElencoComuni(2393).Codice = "B843"
        ElencoComuni(2393).CAP = ""

        ElencoComuni(2394).Comune = "CARTARI E CALDERARA"
        ElencoComuni(2394).Provincia = "IM"
        ElencoComuni(2394).Codice = "B843"
        ElencoComuni(2394).CAP = ""

        ElencoComuni(2395).Comune = "CARTARI E CALDERARA"
        ElencoComuni(2395).Provincia = "IM"
        ElencoComuni(2395).Codice = "B843"
        ElencoComuni(2395).CAP = ""

        ElencoComuni(2396).Comune = "CARTIGLIANO"
        ElencoComuni(2396).Provincia = "VI"
        ElencoComuni(2396).Codice = "B844"
        ElencoComuni(2396).CAP = "36050"

        ElencoComuni(2397).Comune = "CARTIGNANO"
        ElencoComuni(2397).Provincia = "CN"
        ElencoComuni(2397).Codice = "B845"
        ElencoComuni(2397).CAP = "12020"

        ElencoComuni(2398).Comune = "CARTOCETO"
        ElencoComuni(2398).Provincia = "PU"
        ElencoComuni(2398).Codice = "B846"
        ElencoComuni(2398).CAP = ""

        ElencoComuni(2399).Comune = "CARTOSIO"
        ElencoComuni(2399).Provincia = "AL"
        ElencoComuni(2399).Codice = "B847"
        ElencoComuni(2399).CAP = "15015"

        ElencoComuni(2400).Comune = "CARTURA"
        ElencoComuni(2400).Provincia = "PD"
        ElencoComuni(2400).Codice = "B848"
        ElencoComuni(2400).CAP = "35025"

        ElencoComuni(2401).Comune = "CARUBERTO"
        ElencoComuni(2401).Provincia = "CR"
        ElencoComuni(2401).Codice = "B849"
        ElencoComuni(2401).CAP = ""

        ElencoComuni(2402).Comune = "CARUGATE"
        ElencoComuni(2402).Provincia = "MI"
        ElencoComuni(2402).Codice = "B850"
        ElencoComuni(2402).CAP = "20061"

        ElencoComuni(2403).Comune = "CARUGO"
        ElencoComuni(2403).Provincia = "CO"
        ElencoComuni(2403).Codice = "B851"
        ElencoComuni(2403).CAP = "22060"

        ' CARUGO AROSIO is written twice, at 2404 and 2405, and CARUGO CON AROSIO at 2406 shares
        ' its code, B852, whereas CARUGO at 2403 has B851. Three rows resolve to B852.
        ElencoComuni(2404).Comune = "CARUGO AROSIO"
        ElencoComuni(2404).Provincia = "CO"
        ElencoComuni(2404).Codice = "B852"
        ElencoComuni(2404).CAP = ""

        ElencoComuni(2405).Comune = "CARUGO AROSIO"
        ElencoComuni(2405).Provincia = "CO"
        ElencoComuni(2405).Codice = "B852"
        ElencoComuni(2405).CAP = ""

        ElencoComuni(2406).Comune = "CARUGO CON AROSIO"
        ElencoComuni(2406).Provincia = "CO"
        ElencoComuni(2406).Codice = "B852"
        ElencoComuni(2406).CAP = ""

        ElencoComuni(2407).Comune = "CARUNCHIO"
        ElencoComuni(2407).Provincia = "CH"
        ElencoComuni(2407).Codice = "B853"
        ElencoComuni(2407).CAP = "66050"

        ElencoComuni(2408).Comune = "CARVICO"
        ElencoComuni(2408).Provincia = "BG"
        ElencoComuni(2408).Codice = "B854"
        ElencoComuni(2408).CAP = "24030"

        ElencoComuni(2409).Comune = "CARZAGO"
        ElencoComuni(2409).Provincia = "BS"
        ElencoComuni(2409).Codice = "B855"
        ElencoComuni(2409).CAP = ""

        ' Slot 2410 is the last one written in the range. CARZAGO at 2409 and CARZAGO DELLA
        ' RIVIERA here share B855 in BS, with the longer name carrying the postal code 25080.
        ElencoComuni(2410).Comune = "CARZAGO DELLA RIVIERA"
        ElencoComuni(2410).Provincia = "BS"
        ElencoComuni(2410).Codice = "B855"
        ElencoComuni(2410).CAP = "25080"

    End Sub

#End Region

End Module
