' Fills slots 2411 to 2611 of ElencoComuni with 201 hard-coded records. Each record holds a Comune
' name, a two-letter Provincia, a four-character Codice and a CAP string. The one Private method
' runs straight through, with no branches, loops or reads, and writes each slot exactly once. The
' result therefore depends only on those slots existing, never on their earlier contents, and
' running it again writes the same values. Within the block the rows follow ascending ordinal
' order of Comune. Codice is neither sorted nor unique, and CAP is often empty, so a lookup here
' has to combine fields rather than trust any single one.
Partial Friend Module CodiciComuni
    ''' <summary>
    ''' ElencoComuni must already accept index 2611 before this runs, or the last assignment fails
    ''' with an out-of-range error. The indices are literals in strict consecutive order (2411,
    ''' 2412, … 2611, one per line). Inserting or removing a row means renumbering every later
    ''' literal by hand, or two rows end up in one slot. Because the method is Private, only code
    ''' inside the CodiciComuni module can call it.
    ''' </summary>
    Private Sub Codici_12()
        ' Each line is one record: four statements joined by ":", always in the order Comune,
        ' Provincia, Codice, CAP. In every row here, CAP is either "" or exactly five digits, and
        ' Codice is one letter followed by three digits. CAP is a String so that leading zeros
        ' survive, as in "03030" at 2422.
        ElencoComuni(2411).Comune = "CARZANO" : ElencoComuni(2411).Provincia = "TN" : ElencoComuni(2411).Codice = "B856" : ElencoComuni(2411).CAP = "38050"
        ' CASABONA appears twice with the same Codice B857, once under CZ with an empty CAP and
        ' once under KR with "88822". A match on Comune and Codice alone returns both rows. Adding
        ' Provincia, or requiring a non-empty CAP, is needed to pick 2413.
        ElencoComuni(2412).Comune = "CASABONA" : ElencoComuni(2412).Provincia = "CZ" : ElencoComuni(2412).Codice = "B857" : ElencoComuni(2412).CAP = ""
        ElencoComuni(2413).Comune = "CASABONA" : ElencoComuni(2413).Provincia = "KR" : ElencoComuni(2413).Codice = "B857" : ElencoComuni(2413).CAP = "88822"
        ElencoComuni(2414).Comune = "CASACALENDA" : ElencoComuni(2414).Provincia = "CB" : ElencoComuni(2414).Codice = "B858" : ElencoComuni(2414).CAP = "86043"
        ElencoComuni(2415).Comune = "CASACANDITELLA" : ElencoComuni(2415).Provincia = "CH" : ElencoComuni(2415).Codice = "B859" : ElencoComuni(2415).CAP = "66010"
        ElencoComuni(2416).Comune = "CASAGIOVE" : ElencoComuni(2416).Provincia = "CE" : ElencoComuni(2416).Codice = "B860" : ElencoComuni(2416).CAP = "81022"
        ' The ordering is ordinal, and a space sorts before any letter. That is why "CASAL
        ' CERMELLI" through "CASAL VELINO" (2417–2420) come before "CASALANGUIDA" at 2421. The
        ' same rule places "CASALE …" names ahead of "CASALECCHIO" and "CASOLA VALSENIO" ahead of
        ' "CASOLATE".
        ElencoComuni(2417).Comune = "CASAL CERMELLI" : ElencoComuni(2417).Provincia = "AL" : ElencoComuni(2417).Codice = "B870" : ElencoComuni(2417).CAP = "15072"
        ElencoComuni(2418).Comune = "CASAL DI PRINCIPE" : ElencoComuni(2418).Provincia = "CE" : ElencoComuni(2418).Codice = "B872" : ElencoComuni(2418).CAP = "81033"
        ' CASAL SER UGO shares Codice B912 with CASALSERUGO at 2493, in the same province. Of the
        ' two, only 2493 carries a CAP ("35020"). Rows with different spellings are connected only
        ' through equal Codice values, never by any reference between slots.
        ElencoComuni(2419).Comune = "CASAL SER UGO" : ElencoComuni(2419).Provincia = "PD" : ElencoComuni(2419).Codice = "B912" : ElencoComuni(2419).CAP = ""
        ' B895 is shared with CASALICCHIO at 2469, also under SA. Both rows have an empty CAP, so
        ' neither of them can supply a postal code for that Codice.
        ElencoComuni(2420).Comune = "CASAL VELINO" : ElencoComuni(2420).Provincia = "SA" : ElencoComuni(2420).Codice = "B895" : ElencoComuni(2420).CAP = ""
        ElencoComuni(2421).Comune = "CASALANGUIDA" : ElencoComuni(2421).Provincia = "CH" : ElencoComuni(2421).Codice = "B861" : ElencoComuni(2421).CAP = "66031"
        ' "03030" keeps its leading zero only because CAP is text. Converting it to a number would
        ' give 3030, a four-digit value, and formatting back would need explicit zero padding to
        ' five places. The same applies to "00010" at 2522, "02030" at 2526, "06043" at 2545 and
        ' "02041" at 2610.
        ElencoComuni(2422).Comune = "CASALATTICO" : ElencoComuni(2422).Provincia = "FR" : ElencoComuni(2422).Codice = "B862" : ElencoComuni(2422).CAP = "03030"
        ' Slots 2423 and 2424 hold identical values in all four fields. Any match on any
        ' combination of fields yields the same data from either slot, and only the index tells
        ' them apart.
        ElencoComuni(2423).Comune = "CASALBA" : ElencoComuni(2423).Provincia = "CE" : ElencoComuni(2423).Codice = "B863" : ElencoComuni(2423).CAP = ""
        ElencoComuni(2424).Comune = "CASALBA" : ElencoComuni(2424).Provincia = "CE" : ElencoComuni(2424).Codice = "B863" : ElencoComuni(2424).CAP = ""
        ElencoComuni(2425).Comune = "CASALBELTRAME" : ElencoComuni(2425).Provincia = "NO" : ElencoComuni(2425).Codice = "B864" : ElencoComuni(2425).CAP = "28060"
        ElencoComuni(2426).Comune = "CASALBORDINO" : ElencoComuni(2426).Provincia = "CH" : ElencoComuni(2426).Codice = "B865" : ElencoComuni(2426).CAP = "66021"
        ElencoComuni(2427).Comune = "CASALBORE" : ElencoComuni(2427).Provincia = "AV" : ElencoComuni(2427).Codice = "B866" : ElencoComuni(2427).CAP = "83034"
        ElencoComuni(2428).Comune = "CASALBORGONE" : ElencoComuni(2428).Provincia = "TO" : ElencoComuni(2428).Codice = "B867" : ElencoComuni(2428).CAP = "10020"
        ElencoComuni(2429).Comune = "CASALBUONO" : ElencoComuni(2429).Provincia = "SA" : ElencoComuni(2429).Codice = "B868" : ElencoComuni(2429).CAP = "84030"
        ElencoComuni(2430).Comune = "CASALBUTTANO" : ElencoComuni(2430).Provincia = "CR" : ElencoComuni(2430).Codice = "B869" : ElencoComuni(2430).CAP = "26011"
        ' CASALBUTTANO ED UNITI and CASALBUTTANO (2430) share B869 in the same province. A lookup
        ' by Codice B869 with a non-empty CAP lands on 2430 ("26011"), since this row's CAP is
        ' empty.
        ElencoComuni(2431).Comune = "CASALBUTTANO ED UNITI" : ElencoComuni(2431).Provincia = "CR" : ElencoComuni(2431).Codice = "B869" : ElencoComuni(2431).CAP = ""
        ElencoComuni(2432).Comune = "CASALCIPRANO" : ElencoComuni(2432).Provincia = "CB" : ElencoComuni(2432).Codice = "B871" : ElencoComuni(2432).CAP = "86010"
        ElencoComuni(2433).Comune = "CASALDUNI" : ElencoComuni(2433).Provincia = "BN" : ElencoComuni(2433).Codice = "B873" : ElencoComuni(2433).CAP = "82027"
        ' CASALE occurs six times (2434–2439), each with a different Provincia and a different
        ' Codice, all with an empty CAP. The name alone is ambiguous here, while name plus
        ' Provincia selects exactly one of the six.
        ElencoComuni(2434).Comune = "CASALE" : ElencoComuni(2434).Provincia = "CR" : ElencoComuni(2434).Codice = "B874" : ElencoComuni(2434).CAP = ""
        ElencoComuni(2435).Comune = "CASALE" : ElencoComuni(2435).Provincia = "MI" : ElencoComuni(2435).Codice = "B875" : ElencoComuni(2435).CAP = ""
        ElencoComuni(2436).Comune = "CASALE" : ElencoComuni(2436).Provincia = "NO" : ElencoComuni(2436).Codice = "B876" : ElencoComuni(2436).CAP = ""
        ElencoComuni(2437).Comune = "CASALE" : ElencoComuni(2437).Provincia = "PD" : ElencoComuni(2437).Codice = "B877" : ElencoComuni(2437).CAP = ""
        ' B878 is used by three rows, all under PI: CASALE (2438), CASALE DI VAL DI CECINA (2445)
        ' and CASALE MARITTIMO (2447). Tracing a lookup of B878 that wants a CAP: 2438 gives "",
        ' 2445 gives "", and 2447 gives "56040", which is the only postal code reachable for that
        ' Codice.
        ElencoComuni(2438).Comune = "CASALE" : ElencoComuni(2438).Provincia = "PI" : ElencoComuni(2438).Codice = "B878" : ElencoComuni(2438).CAP = ""
        ElencoComuni(2439).Comune = "CASALE" : ElencoComuni(2439).Provincia = "TV" : ElencoComuni(2439).Codice = "B879" : ElencoComuni(2439).CAP = ""
        ' B876 appears in three rows: CASALE under NO (2436), this row under NO, and the same name
        ' under VB (2441). Only 2441 has a CAP ("28881"). So one Codice maps to two different
        ' Provincia values, and Provincia cannot be derived from Codice.
        ElencoComuni(2440).Comune = "CASALE CORTE CERRO" : ElencoComuni(2440).Provincia = "NO" : ElencoComuni(2440).Codice = "B876" : ElencoComuni(2440).CAP = ""
        ElencoComuni(2441).Comune = "CASALE CORTE CERRO" : ElencoComuni(2441).Provincia = "VB" : ElencoComuni(2441).Codice = "B876" : ElencoComuni(2441).CAP = "28881"
        ElencoComuni(2442).Comune = "CASALE CREMASCO" : ElencoComuni(2442).Provincia = "CR" : ElencoComuni(2442).Codice = "B874" : ElencoComuni(2442).CAP = ""
        ' The hyphen is part of the stored name, so a comparison must keep it. "CASALE CREMASCO"
        ' at 2442 is a prefix of this name, so a starts-with search for 2442's name also matches
        ' this row. The two rows also differ in Codice (B874 against B881).
        ElencoComuni(2443).Comune = "CASALE CREMASCO-VIDOLASCO" : ElencoComuni(2443).Provincia = "CR" : ElencoComuni(2443).Codice = "B881" : ElencoComuni(2443).CAP = ""
        ElencoComuni(2444).Comune = "CASALE DI SCODOSIA" : ElencoComuni(2444).Provincia = "PD" : ElencoComuni(2444).Codice = "B877" : ElencoComuni(2444).CAP = "35040"
        ElencoComuni(2445).Comune = "CASALE DI VAL DI CECINA" : ElencoComuni(2445).Provincia = "PI" : ElencoComuni(2445).Codice = "B878" : ElencoComuni(2445).CAP = ""
        ' CASALE LITTA under VA reuses B875, the Codice of CASALE under MI at 2435. This is
        ' another case where one Codice spans two provinces.
        ElencoComuni(2446).Comune = "CASALE LITTA" : ElencoComuni(2446).Provincia = "VA" : ElencoComuni(2446).Codice = "B875" : ElencoComuni(2446).CAP = "21020"
        ElencoComuni(2447).Comune = "CASALE MARITTIMO" : ElencoComuni(2447).Provincia = "PI" : ElencoComuni(2447).Codice = "B878" : ElencoComuni(2447).CAP = "56040"
        ElencoComuni(2448).Comune = "CASALE MONFERRATO" : ElencoComuni(2448).Provincia = "AL" : ElencoComuni(2448).Codice = "B885" : ElencoComuni(2448).CAP = "15033"
        ElencoComuni(2449).Comune = "CASALE SUL SILE" : ElencoComuni(2449).Provincia = "TV" : ElencoComuni(2449).Codice = "B879" : ElencoComuni(2449).CAP = "31032"
        ElencoComuni(2450).Comune = "CASALECCHIO DI RENO" : ElencoComuni(2450).Provincia = "BO" : ElencoComuni(2450).Codice = "B880" : ElencoComuni(2450).CAP = "40033"
        ElencoComuni(2451).Comune = "CASALEGGIO" : ElencoComuni(2451).Provincia = "AL" : ElencoComuni(2451).Codice = "B882" : ElencoComuni(2451).CAP = ""
        ElencoComuni(2452).Comune = "CASALEGGIO" : ElencoComuni(2452).Provincia = "NO" : ElencoComuni(2452).Codice = "B883" : ElencoComuni(2452).CAP = ""
        ElencoComuni(2453).Comune = "CASALEGGIO BOIRO" : ElencoComuni(2453).Provincia = "AL" : ElencoComuni(2453).Codice = "B882" : ElencoComuni(2453).CAP = "15070"
        ' Slots 2454 and 2455 are identical in every field, as 2423 and 2424 are. Both carry an
        ' empty CAP, so neither supplies a postal code. That Codice is B884, and no other row in
        ' this block uses it.
        ElencoComuni(2454).Comune = "CASALEGGIO CASTELLAZZO" : ElencoComuni(2454).Provincia = "NO" : ElencoComuni(2454).Codice = "B884" : ElencoComuni(2454).CAP = ""
        ElencoComuni(2455).Comune = "CASALEGGIO CASTELLAZZO" : ElencoComuni(2455).Provincia = "NO" : ElencoComuni(2455).Codice = "B884" : ElencoComuni(2455).CAP = ""
        ElencoComuni(2456).Comune = "CASALEGGIO NOVARA" : ElencoComuni(2456).Provincia = "NO" : ElencoComuni(2456).Codice = "B883" : ElencoComuni(2456).CAP = "28060"
        ElencoComuni(2457).Comune = "CASALEONE" : ElencoComuni(2457).Provincia = "VR" : ElencoComuni(2457).Codice = "B886" : ElencoComuni(2457).CAP = "37052"
        ElencoComuni(2458).Comune = "CASALETTO" : ElencoComuni(2458).Provincia = "MI" : ElencoComuni(2458).Codice = "B887" : ElencoComuni(2458).CAP = ""
        ElencoComuni(2459).Comune = "CASALETTO" : ElencoComuni(2459).Provincia = "SA" : ElencoComuni(2459).Codice = "B888" : ElencoComuni(2459).CAP = ""
        ElencoComuni(2460).Comune = "CASALETTO CEREDANO" : ElencoComuni(2460).Provincia = "CR" : ElencoComuni(2460).Codice = "B889" : ElencoComuni(2460).CAP = "26010"
        ElencoComuni(2461).Comune = "CASALETTO DI SOPRA" : ElencoComuni(2461).Provincia = "CR" : ElencoComuni(2461).Codice = "B890" : ElencoComuni(2461).CAP = "26014"
        ' Rows that share a name are not ordered by Provincia. Here MI comes before LO, and
        ' CASAPINTA at 2524–2525 has VC before BI. Only Comune follows the ascending order, so a
        ' scan over a run of equal names must check every row in the run.
        ElencoComuni(2462).Comune = "CASALETTO LODIGIANO" : ElencoComuni(2462).Provincia = "MI" : ElencoComuni(2462).Codice = "B887" : ElencoComuni(2462).CAP = ""
        ElencoComuni(2463).Comune = "CASALETTO LODIGIANO" : ElencoComuni(2463).Provincia = "LO" : ElencoComuni(2463).Codice = "B887" : ElencoComuni(2463).CAP = "26852"
        ElencoComuni(2464).Comune = "CASALETTO SPARTANO" : ElencoComuni(2464).Provincia = "SA" : ElencoComuni(2464).Codice = "B888" : ElencoComuni(2464).CAP = "84030"
        ElencoComuni(2465).Comune = "CASALETTO VAPRIO" : ElencoComuni(2465).Provincia = "CR" : ElencoComuni(2465).Codice = "B891" : ElencoComuni(2465).CAP = "26010"
        ElencoComuni(2466).Comune = "CASALFIUMANESE" : ElencoComuni(2466).Provincia = "BO" : ElencoComuni(2466).Codice = "B892" : ElencoComuni(2466).CAP = "40020"
        ElencoComuni(2467).Comune = "CASALGRANDE" : ElencoComuni(2467).Provincia = "RE" : ElencoComuni(2467).Codice = "B893" : ElencoComuni(2467).CAP = "42013"
        ElencoComuni(2468).Comune = "CASALGRASSO" : ElencoComuni(2468).Provincia = "CN" : ElencoComuni(2468).Codice = "B894" : ElencoComuni(2468).CAP = "12030"
        ElencoComuni(2469).Comune = "CASALICCHIO" : ElencoComuni(2469).Provincia = "SA" : ElencoComuni(2469).Codice = "B895" : ElencoComuni(2469).CAP = ""
        ElencoComuni(2470).Comune = "CASALINCONTRADA" : ElencoComuni(2470).Provincia = "CH" : ElencoComuni(2470).Codice = "B896" : ElencoComuni(2470).CAP = "66012"
        ElencoComuni(2471).Comune = "CASALINO" : ElencoComuni(2471).Provincia = "NO" : ElencoComuni(2471).Codice = "B897" : ElencoComuni(2471).CAP = "28060"
        ElencoComuni(2472).Comune = "CASALMAGGIORE" : ElencoComuni(2472).Provincia = "CR" : ElencoComuni(2472).Codice = "B898" : ElencoComuni(2472).CAP = "26041"
        ElencoComuni(2473).Comune = "CASALMAIOCCO" : ElencoComuni(2473).Provincia = "MI" : ElencoComuni(2473).Codice = "B899" : ElencoComuni(2473).CAP = ""
        ElencoComuni(2474).Comune = "CASALMAIOCCO" : ElencoComuni(2474).Provincia = "LO" : ElencoComuni(2474).Codice = "B899" : ElencoComuni(2474).CAP = "26831"
        ElencoComuni(2475).Comune = "CASALMORANO" : ElencoComuni(2475).Provincia = "CR" : ElencoComuni(2475).Codice = "B900" : ElencoComuni(2475).CAP = "26020"
        ElencoComuni(2476).Comune = "CASALMORO" : ElencoComuni(2476).Provincia = "MN" : ElencoComuni(2476).Codice = "B901" : ElencoComuni(2476).CAP = "46040"
        ElencoComuni(2477).Comune = "CASALNOCETO" : ElencoComuni(2477).Provincia = "AL" : ElencoComuni(2477).Codice = "B902" : ElencoComuni(2477).CAP = "15052"
        ' CASALNUOVO fills six slots (2478–2483), each with a distinct Provincia and Codice, all
        ' with an empty CAP. Of these six Codice values, only the one for SA is also used by a row
        ' with a different base name (see 2483).
        ElencoComuni(2478).Comune = "CASALNUOVO" : ElencoComuni(2478).Provincia = "CS" : ElencoComuni(2478).Codice = "B903" : ElencoComuni(2478).CAP = ""
        ElencoComuni(2479).Comune = "CASALNUOVO" : ElencoComuni(2479).Provincia = "FG" : ElencoComuni(2479).Codice = "B904" : ElencoComuni(2479).CAP = ""
        ' A698 breaks the B-series sequence around it. Codice is not sorted anywhere in this
        ' block, with A559 at 2547, M224 at 2514 and C026 at 2549 among others. Code that searches
        ' by Codice has to scan rather than rely on position.
        ElencoComuni(2480).Comune = "CASALNUOVO" : ElencoComuni(2480).Provincia = "ME" : ElencoComuni(2480).Codice = "A698" : ElencoComuni(2480).CAP = ""
        ElencoComuni(2481).Comune = "CASALNUOVO" : ElencoComuni(2481).Provincia = "NA" : ElencoComuni(2481).Codice = "B905" : ElencoComuni(2481).CAP = ""
        ElencoComuni(2482).Comune = "CASALNUOVO" : ElencoComuni(2482).Provincia = "PZ" : ElencoComuni(2482).Codice = "B906" : ElencoComuni(2482).CAP = ""
        ' B868 is shared with CASALBUONO at 2429, which has the CAP "84030". A lookup by B868
        ' alone therefore returns two different Comune names in the same province.
        ElencoComuni(2483).Comune = "CASALNUOVO" : ElencoComuni(2483).Provincia = "SA" : ElencoComuni(2483).Codice = "B868" : ElencoComuni(2483).CAP = ""
        ' CASALNUOVO DI NAPOLI and CASALNUOVO under NA (2481) share B905. Only this row carries a
        ' CAP ("80013"), so a Codice-to-CAP lookup must skip the empty 2481.
        ElencoComuni(2484).Comune = "CASALNUOVO DI NAPOLI" : ElencoComuni(2484).Provincia = "NA" : ElencoComuni(2484).Codice = "B905" : ElencoComuni(2484).CAP = "80013"
        ElencoComuni(2485).Comune = "CASALNUOVO LUCANO" : ElencoComuni(2485).Provincia = "PZ" : ElencoComuni(2485).Codice = "B906" : ElencoComuni(2485).CAP = ""
        ElencoComuni(2486).Comune = "CASALNUOVO MONTEROTARO" : ElencoComuni(2486).Provincia = "FG" : ElencoComuni(2486).Codice = "B904" : ElencoComuni(2486).CAP = "71033"
        ElencoComuni(2487).Comune = "CASALOLDO" : ElencoComuni(2487).Provincia = "MN" : ElencoComuni(2487).Codice = "B907" : ElencoComuni(2487).CAP = "46040"
        ElencoComuni(2488).Comune = "CASALORZO GEROLDI" : ElencoComuni(2488).Provincia = "CR" : ElencoComuni(2488).Codice = "B908" : ElencoComuni(2488).CAP = ""
        ElencoComuni(2489).Comune = "CASALPOGLIO" : ElencoComuni(2489).Provincia = "MN" : ElencoComuni(2489).Codice = "B909" : ElencoComuni(2489).CAP = ""
        ElencoComuni(2490).Comune = "CASALPUSTERLENGO" : ElencoComuni(2490).Provincia = "MI" : ElencoComuni(2490).Codice = "B910" : ElencoComuni(2490).CAP = ""
        ElencoComuni(2491).Comune = "CASALPUSTERLENGO" : ElencoComuni(2491).Provincia = "LO" : ElencoComuni(2491).Codice = "B910" : ElencoComuni(2491).CAP = "26841"
        ElencoComuni(2492).Comune = "CASALROMANO" : ElencoComuni(2492).Provincia = "MN" : ElencoComuni(2492).Codice = "B911" : ElencoComuni(2492).CAP = "46040"
        ElencoComuni(2493).Comune = "CASALSERUGO" : ElencoComuni(2493).Provincia = "PD" : ElencoComuni(2493).Codice = "B912" : ElencoComuni(2493).CAP = "35020"
        ElencoComuni(2494).Comune = "CASALSIGONE" : ElencoComuni(2494).Provincia = "CR" : ElencoComuni(2494).Codice = "B913" : ElencoComuni(2494).CAP = "26010"
        ElencoComuni(2495).Comune = "CASALSIGONE ED UNITI" : ElencoComuni(2495).Provincia = "CR" : ElencoComuni(2495).Codice = "B914" : ElencoComuni(2495).CAP = ""
        ElencoComuni(2496).Comune = "CASALTRINITA" : ElencoComuni(2496).Provincia = "FG" : ElencoComuni(2496).Codice = "B915" : ElencoComuni(2496).CAP = ""
        ElencoComuni(2497).Comune = "CASALUCE" : ElencoComuni(2497).Provincia = "CE" : ElencoComuni(2497).Codice = "B916" : ElencoComuni(2497).CAP = "81030"
        ElencoComuni(2498).Comune = "CASALVECCHIO" : ElencoComuni(2498).Provincia = "FG" : ElencoComuni(2498).Codice = "B917" : ElencoComuni(2498).CAP = ""
        ElencoComuni(2499).Comune = "CASALVECCHIO" : ElencoComuni(2499).Provincia = "ME" : ElencoComuni(2499).Codice = "B918" : ElencoComuni(2499).CAP = ""
        ElencoComuni(2500).Comune = "CASALVECCHIO DI PUGLIA" : ElencoComuni(2500).Provincia = "FG" : ElencoComuni(2500).Codice = "B917" : ElencoComuni(2500).CAP = "71030"
        ElencoComuni(2501).Comune = "CASALVECCHIO SICULO" : ElencoComuni(2501).Provincia = "ME" : ElencoComuni(2501).Codice = "B918" : ElencoComuni(2501).CAP = "98032"
        ElencoComuni(2502).Comune = "CASALVIERI" : ElencoComuni(2502).Provincia = "FR" : ElencoComuni(2502).Codice = "B919" : ElencoComuni(2502).CAP = "03034"
        ElencoComuni(2503).Comune = "CASALVOLONE" : ElencoComuni(2503).Provincia = "NO" : ElencoComuni(2503).Codice = "B920" : ElencoComuni(2503).CAP = "28060"
        ElencoComuni(2504).Comune = "CASALZUIGNO" : ElencoComuni(2504).Provincia = "VA" : ElencoComuni(2504).Codice = "B921" : ElencoComuni(2504).CAP = "21030"
        ElencoComuni(2505).Comune = "CASAMARCIANO" : ElencoComuni(2505).Provincia = "NA" : ElencoComuni(2505).Codice = "B922" : ElencoComuni(2505).CAP = "80032"
        ElencoComuni(2506).Comune = "CASAMASSIMA" : ElencoComuni(2506).Provincia = "BA" : ElencoComuni(2506).Codice = "B923" : ElencoComuni(2506).CAP = "70010"
        ' CASAMICCIOLA and CASAMICCIOLA TERME (2508) share B924 under NA. The shorter name is a
        ' prefix of the longer one, so a starts-with match returns both, while an exact match
        ' returns only this row with its empty CAP.
        ElencoComuni(2507).Comune = "CASAMICCIOLA" : ElencoComuni(2507).Provincia = "NA" : ElencoComuni(2507).Codice = "B924" : ElencoComuni(2507).CAP = ""
        ElencoComuni(2508).Comune = "CASAMICCIOLA TERME" : ElencoComuni(2508).Provincia = "NA" : ElencoComuni(2508).Codice = "B924" : ElencoComuni(2508).CAP = "80074"
        ElencoComuni(2509).Comune = "CASANDRINO" : ElencoComuni(2509).Provincia = "NA" : ElencoComuni(2509).Codice = "B925" : ElencoComuni(2509).CAP = "80025"
        ' B860 appears in three rows, all under CE: CASAGIOVE (2416, CAP "81022"), this row (CAP
        ' "81030") and CASANOVA E COCCAGNA (2516, CAP ""). One Codice therefore leads to two
        ' different non-empty postal codes, and a Codice-to-CAP mapping is not single-valued.
        ElencoComuni(2510).Comune = "CASANOVA" : ElencoComuni(2510).Provincia = "CE" : ElencoComuni(2510).Codice = "B860" : ElencoComuni(2510).CAP = "81030"
        ElencoComuni(2511).Comune = "CASANOVA" : ElencoComuni(2511).Provincia = "CO" : ElencoComuni(2511).Codice = "B926" : ElencoComuni(2511).CAP = ""
        ElencoComuni(2512).Comune = "CASANOVA" : ElencoComuni(2512).Provincia = "GE" : ElencoComuni(2512).Codice = "B927" : ElencoComuni(2512).CAP = "16023"
        ' CASANOVA under NO and CASANOVA ELVO under VC (2517) share B928. In the same way,
        ' CASANOVA under GE (2512) and CASANOVA LERRONE under SV (2519) share B927. Both are
        ' further cases of one Codice across two provinces.
        ElencoComuni(2513).Comune = "CASANOVA" : ElencoComuni(2513).Provincia = "NO" : ElencoComuni(2513).Codice = "B928" : ElencoComuni(2513).CAP = ""
        ElencoComuni(2514).Comune = "CASANOVA DEL MORBASCO" : ElencoComuni(2514).Provincia = "CR" : ElencoComuni(2514).Codice = "M224" : ElencoComuni(2514).CAP = ""
        ' B926 is used by three rows, all under CO: CASANOVA (2511), this row and CASANOVA LANZA
        ' (2518). All three have an empty CAP, so a postal code cannot be obtained from this block
        ' for that Codice.
        ElencoComuni(2515).Comune = "CASANOVA DI UGGIATE" : ElencoComuni(2515).Provincia = "CO" : ElencoComuni(2515).Codice = "B926" : ElencoComuni(2515).CAP = ""
        ElencoComuni(2516).Comune = "CASANOVA E COCCAGNA" : ElencoComuni(2516).Provincia = "CE" : ElencoComuni(2516).Codice = "B860" : ElencoComuni(2516).CAP = ""
        ElencoComuni(2517).Comune = "CASANOVA ELVO" : ElencoComuni(2517).Provincia = "VC" : ElencoComuni(2517).Codice = "B928" : ElencoComuni(2517).CAP = "13030"
        ElencoComuni(2518).Comune = "CASANOVA LANZA" : ElencoComuni(2518).Provincia = "CO" : ElencoComuni(2518).Codice = "B926" : ElencoComuni(2518).CAP = ""
        ElencoComuni(2519).Comune = "CASANOVA LERRONE" : ElencoComuni(2519).Provincia = "SV" : ElencoComuni(2519).Codice = "B927" : ElencoComuni(2519).CAP = "17033"
        ElencoComuni(2520).Comune = "CASANOVA LONATI" : ElencoComuni(2520).Provincia = "PV" : ElencoComuni(2520).Codice = "B929" : ElencoComuni(2520).CAP = "27041"
        ElencoComuni(2521).Comune = "CASANUOVA OFFREDI" : ElencoComuni(2521).Provincia = "CR" : ElencoComuni(2521).Codice = "B931" : ElencoComuni(2521).CAP = ""
        ElencoComuni(2522).Comune = "CASAPE" : ElencoComuni(2522).Provincia = "RM" : ElencoComuni(2522).Codice = "B932" : ElencoComuni(2522).CAP = "00010"
        ElencoComuni(2523).Comune = "CASAPESENNA" : ElencoComuni(2523).Provincia = "CE" : ElencoComuni(2523).Codice = "M260" : ElencoComuni(2523).CAP = "81030"
        ElencoComuni(2524).Comune = "CASAPINTA" : ElencoComuni(2524).Provincia = "VC" : ElencoComuni(2524).Codice = "B933" : ElencoComuni(2524).CAP = ""
        ElencoComuni(2525).Comune = "CASAPINTA" : ElencoComuni(2525).Provincia = "BI" : ElencoComuni(2525).Codice = "B933" : ElencoComuni(2525).CAP = "13823"
        ElencoComuni(2526).Comune = "CASAPROTA" : ElencoComuni(2526).Provincia = "RI" : ElencoComuni(2526).Codice = "B934" : ElencoComuni(2526).CAP = "02030"
        ElencoComuni(2527).Comune = "CASAPULLA" : ElencoComuni(2527).Provincia = "CE" : ElencoComuni(2527).Codice = "B935" : ElencoComuni(2527).CAP = "81020"
        ElencoComuni(2528).Comune = "CASARANO" : ElencoComuni(2528).Provincia = "LE" : ElencoComuni(2528).Codice = "B936" : ElencoComuni(2528).CAP = "73042"
        ElencoComuni(2529).Comune = "CASARGO" : ElencoComuni(2529).Provincia = "CO" : ElencoComuni(2529).Codice = "B937" : ElencoComuni(2529).CAP = ""
        ElencoComuni(2530).Comune = "CASARGO" : ElencoComuni(2530).Provincia = "LC" : ElencoComuni(2530).Codice = "B937" : ElencoComuni(2530).CAP = "23831"
        ElencoComuni(2531).Comune = "CASARILE" : ElencoComuni(2531).Provincia = "MI" : ElencoComuni(2531).Codice = "B938" : ElencoComuni(2531).CAP = "20080"
        ' CASARSA under UD, with an empty CAP, and CASARSA DELLA DELIZIA under PN (2533, "33072")
        ' share B940. A lookup by name prefix and one by Codice both reach 2533 for a CAP.
        ElencoComuni(2532).Comune = "CASARSA" : ElencoComuni(2532).Provincia = "UD" : ElencoComuni(2532).Codice = "B940" : ElencoComuni(2532).CAP = ""
        ElencoComuni(2533).Comune = "CASARSA DELLA DELIZIA" : ElencoComuni(2533).Provincia = "PN" : ElencoComuni(2533).Codice = "B940" : ElencoComuni(2533).CAP = "33072"
        ElencoComuni(2534).Comune = "CASARZA" : ElencoComuni(2534).Provincia = "GE" : ElencoComuni(2534).Codice = "B939" : ElencoComuni(2534).CAP = ""
        ElencoComuni(2535).Comune = "CASARZA LIGURE" : ElencoComuni(2535).Provincia = "GE" : ElencoComuni(2535).Codice = "B939" : ElencoComuni(2535).CAP = "16030"
        ElencoComuni(2536).Comune = "CASASCO" : ElencoComuni(2536).Provincia = "AL" : ElencoComuni(2536).Codice = "B941" : ElencoComuni(2536).CAP = "15050"
        ElencoComuni(2537).Comune = "CASASCO" : ElencoComuni(2537).Provincia = "CO" : ElencoComuni(2537).Codice = "B942" : ElencoComuni(2537).CAP = ""
        ElencoComuni(2538).Comune = "CASASCO D'INTELVI" : ElencoComuni(2538).Provincia = "CO" : ElencoComuni(2538).Codice = "B942" : ElencoComuni(2538).CAP = "22022"
        ElencoComuni(2539).Comune = "CASATENOVO" : ElencoComuni(2539).Provincia = "CO" : ElencoComuni(2539).Codice = "B943" : ElencoComuni(2539).CAP = ""
        ElencoComuni(2540).Comune = "CASATENOVO" : ElencoComuni(2540).Provincia = "LC" : ElencoComuni(2540).Codice = "B943" : ElencoComuni(2540).CAP = "23880"
        ElencoComuni(2541).Comune = "CASATICO" : ElencoComuni(2541).Provincia = "PV" : ElencoComuni(2541).Codice = "B944" : ElencoComuni(2541).CAP = ""
        ElencoComuni(2542).Comune = "CASATISMA" : ElencoComuni(2542).Provincia = "PV" : ElencoComuni(2542).Codice = "B945" : ElencoComuni(2542).CAP = "27040"
        ElencoComuni(2543).Comune = "CASAVATORE" : ElencoComuni(2543).Provincia = "NA" : ElencoComuni(2543).Codice = "B946" : ElencoComuni(2543).CAP = "80020"
        ElencoComuni(2544).Comune = "CASAZZA" : ElencoComuni(2544).Provincia = "BG" : ElencoComuni(2544).Codice = "B947" : ElencoComuni(2544).CAP = "24060"
        ElencoComuni(2545).Comune = "CASCIA" : ElencoComuni(2545).Provincia = "PG" : ElencoComuni(2545).Codice = "B948" : ElencoComuni(2545).CAP = "06043"
        ElencoComuni(2546).Comune = "CASCIAGO" : ElencoComuni(2546).Provincia = "VA" : ElencoComuni(2546).Codice = "B949" : ElencoComuni(2546).CAP = "21020"
        ElencoComuni(2547).Comune = "CASCIANA TERME" : ElencoComuni(2547).Provincia = "PI" : ElencoComuni(2547).Codice = "A559" : ElencoComuni(2547).CAP = "56034"
        ElencoComuni(2548).Comune = "CASCINA" : ElencoComuni(2548).Provincia = "PI" : ElencoComuni(2548).Codice = "B950" : ElencoComuni(2548).CAP = "56021"
        ' CASCINE (C026) and CASCINE GANDINI (C029, 2551) share a name prefix but not a Codice. A
        ' common prefix in Comune therefore does not imply a shared Codice, and the reverse holds
        ' too, as with B895 at 2420 and 2469.
        ElencoComuni(2549).Comune = "CASCINE" : ElencoComuni(2549).Provincia = "CR" : ElencoComuni(2549).Codice = "C026" : ElencoComuni(2549).CAP = ""
        ElencoComuni(2550).Comune = "CASCINE DI STRA" : ElencoComuni(2550).Provincia = "VC" : ElencoComuni(2550).Codice = "B951" : ElencoComuni(2550).CAP = ""
        ElencoComuni(2551).Comune = "CASCINE GANDINI" : ElencoComuni(2551).Provincia = "CR" : ElencoComuni(2551).Codice = "C029" : ElencoComuni(2551).CAP = "26020"
        ElencoComuni(2552).Comune = "CASCINE SAN GIACOMO" : ElencoComuni(2552).Provincia = "VC" : ElencoComuni(2552).Codice = "B952" : ElencoComuni(2552).CAP = ""
        ElencoComuni(2553).Comune = "CASCINETTE D'IVREA" : ElencoComuni(2553).Provincia = "TO" : ElencoComuni(2553).Codice = "B953" : ElencoComuni(2553).CAP = "10010"
        ElencoComuni(2554).Comune = "CASEI GEROLA" : ElencoComuni(2554).Provincia = "PV" : ElencoComuni(2554).Codice = "B954" : ElencoComuni(2554).CAP = "27050"
        ElencoComuni(2555).Comune = "CASELETTE" : ElencoComuni(2555).Provincia = "TO" : ElencoComuni(2555).Codice = "B955" : ElencoComuni(2555).CAP = "10040"
        ElencoComuni(2556).Comune = "CASELLA" : ElencoComuni(2556).Provincia = "GE" : ElencoComuni(2556).Codice = "B956" : ElencoComuni(2556).CAP = "16015"
        ' Two CASELLE rows sit under MI, separated only by Codice (B957 here, B958 at 2558). B957
        ' recurs at 2561 and B958 at 2565–2566. The pair with the LO province (2566) is the only
        ' one of these that has a CAP ("26853").
        ElencoComuni(2557).Comune = "CASELLE" : ElencoComuni(2557).Provincia = "MI" : ElencoComuni(2557).Codice = "B957" : ElencoComuni(2557).CAP = ""
        ElencoComuni(2558).Comune = "CASELLE" : ElencoComuni(2558).Provincia = "MI" : ElencoComuni(2558).Codice = "B958" : ElencoComuni(2558).CAP = ""
        ElencoComuni(2559).Comune = "CASELLE" : ElencoComuni(2559).Provincia = "SA" : ElencoComuni(2559).Codice = "B959" : ElencoComuni(2559).CAP = ""
        ' CASELLE under TO shares B960 with CASELLE TORINESE at 2567. Only 2567 has a CAP
        ' ("10072"), so the short name on its own gives no postal code.
        ElencoComuni(2560).Comune = "CASELLE" : ElencoComuni(2560).Provincia = "TO" : ElencoComuni(2560).Codice = "B960" : ElencoComuni(2560).CAP = ""
        ElencoComuni(2561).Comune = "CASELLE D'OZERO" : ElencoComuni(2561).Provincia = "MI" : ElencoComuni(2561).Codice = "B957" : ElencoComuni(2561).CAP = ""
        ElencoComuni(2562).Comune = "CASELLE IN PITTARI" : ElencoComuni(2562).Provincia = "SA" : ElencoComuni(2562).Codice = "B959" : ElencoComuni(2562).CAP = "84030"
        ElencoComuni(2563).Comune = "CASELLE LANDI" : ElencoComuni(2563).Provincia = "MI" : ElencoComuni(2563).Codice = "B961" : ElencoComuni(2563).CAP = ""
        ElencoComuni(2564).Comune = "CASELLE LANDI" : ElencoComuni(2564).Provincia = "LO" : ElencoComuni(2564).Codice = "B961" : ElencoComuni(2564).CAP = "26842"
        ElencoComuni(2565).Comune = "CASELLE LURANI" : ElencoComuni(2565).Provincia = "MI" : ElencoComuni(2565).Codice = "B958" : ElencoComuni(2565).CAP = ""
        ElencoComuni(2566).Comune = "CASELLE LURANI" : ElencoComuni(2566).Provincia = "LO" : ElencoComuni(2566).Codice = "B958" : ElencoComuni(2566).CAP = "26853"
        ElencoComuni(2567).Comune = "CASELLE TORINESE" : ElencoComuni(2567).Provincia = "TO" : ElencoComuni(2567).Codice = "B960" : ElencoComuni(2567).CAP = "10072"
        ElencoComuni(2568).Comune = "CASELLINA E TORRI" : ElencoComuni(2568).Provincia = "FI" : ElencoComuni(2568).Codice = "B962" : ElencoComuni(2568).CAP = ""
        ElencoComuni(2569).Comune = "CASERTA" : ElencoComuni(2569).Provincia = "CE" : ElencoComuni(2569).Codice = "B963" : ElencoComuni(2569).CAP = "81100"
        ElencoComuni(2570).Comune = "CASEZ" : ElencoComuni(2570).Provincia = "TN" : ElencoComuni(2570).Codice = "B964" : ElencoComuni(2570).CAP = "38010"
        ElencoComuni(2571).Comune = "CASIER" : ElencoComuni(2571).Provincia = "TV" : ElencoComuni(2571).Codice = "B965" : ElencoComuni(2571).CAP = "31030"
        ElencoComuni(2572).Comune = "CASIGNANA" : ElencoComuni(2572).Provincia = "RC" : ElencoComuni(2572).Codice = "B966" : ElencoComuni(2572).CAP = "89030"
        ElencoComuni(2573).Comune = "CASINA" : ElencoComuni(2573).Provincia = "RE" : ElencoComuni(2573).Codice = "B967" : ElencoComuni(2573).CAP = "42034"
        ElencoComuni(2574).Comune = "CASINO" : ElencoComuni(2574).Provincia = "CZ" : ElencoComuni(2574).Codice = "B968" : ElencoComuni(2574).CAP = ""
        ElencoComuni(2575).Comune = "CASIO E CASOLA" : ElencoComuni(2575).Provincia = "BO" : ElencoComuni(2575).Codice = "B969" : ElencoComuni(2575).CAP = ""
        ElencoComuni(2576).Comune = "CASIRAGO" : ElencoComuni(2576).Provincia = "CO" : ElencoComuni(2576).Codice = "B970" : ElencoComuni(2576).CAP = ""
        ElencoComuni(2577).Comune = "CASIRATE" : ElencoComuni(2577).Provincia = "BG" : ElencoComuni(2577).Codice = "B971" : ElencoComuni(2577).CAP = ""
        ElencoComuni(2578).Comune = "CASIRATE" : ElencoComuni(2578).Provincia = "MI" : ElencoComuni(2578).Codice = "B972" : ElencoComuni(2578).CAP = ""
        ElencoComuni(2579).Comune = "CASIRATE D'ADDA" : ElencoComuni(2579).Provincia = "BG" : ElencoComuni(2579).Codice = "B971" : ElencoComuni(2579).CAP = "24040"
        ElencoComuni(2580).Comune = "CASIRATE OLONA" : ElencoComuni(2580).Provincia = "MI" : ElencoComuni(2580).Codice = "B972" : ElencoComuni(2580).CAP = ""
        ElencoComuni(2581).Comune = "CASLETTO" : ElencoComuni(2581).Provincia = "CO" : ElencoComuni(2581).Codice = "B973" : ElencoComuni(2581).CAP = ""
        ElencoComuni(2582).Comune = "CASLINO" : ElencoComuni(2582).Provincia = "CO" : ElencoComuni(2582).Codice = "B974" : ElencoComuni(2582).CAP = ""
        ' CASLINO appears twice under CO, with B974 at 2582 and B975 here, so name plus Provincia
        ' is not enough to pick one. B974 is also used by 2585 ("22030") and 2586 (""). B975 is
        ' also used by 2584 ("22070").
        ElencoComuni(2583).Comune = "CASLINO" : ElencoComuni(2583).Provincia = "CO" : ElencoComuni(2583).Codice = "B975" : ElencoComuni(2583).CAP = ""
        ElencoComuni(2584).Comune = "CASLINO AL PIANO" : ElencoComuni(2584).Provincia = "CO" : ElencoComuni(2584).Codice = "B975" : ElencoComuni(2584).CAP = "22070"
        ElencoComuni(2585).Comune = "CASLINO D'ERBA" : ElencoComuni(2585).Provincia = "CO" : ElencoComuni(2585).Codice = "B974" : ElencoComuni(2585).CAP = "22030"
        ElencoComuni(2586).Comune = "CASLINO PIANO D'ERBA" : ElencoComuni(2586).Provincia = "CO" : ElencoComuni(2586).Codice = "B974" : ElencoComuni(2586).CAP = ""
        ElencoComuni(2587).Comune = "CASNATE" : ElencoComuni(2587).Provincia = "CO" : ElencoComuni(2587).Codice = "B976" : ElencoComuni(2587).CAP = "22070"
        ElencoComuni(2588).Comune = "CASNATE CON BERNATE" : ElencoComuni(2588).Provincia = "CO" : ElencoComuni(2588).Codice = "B977" : ElencoComuni(2588).CAP = ""
        ElencoComuni(2589).Comune = "CASNIGO" : ElencoComuni(2589).Provincia = "BG" : ElencoComuni(2589).Codice = "B978" : ElencoComuni(2589).CAP = "24020"
        ElencoComuni(2590).Comune = "CASOLA" : ElencoComuni(2590).Provincia = "MS" : ElencoComuni(2590).Codice = "B979" : ElencoComuni(2590).CAP = ""
        ' B980 is shared with CASOLA DI NAPOLI at 2592. Here the shorter name carries the CAP
        ' "80050" while the longer one is empty, the opposite of pairs such as 2480/2484. So no
        ' rule about which spelling holds the CAP applies across the block.
        ElencoComuni(2591).Comune = "CASOLA" : ElencoComuni(2591).Provincia = "NA" : ElencoComuni(2591).Codice = "B980" : ElencoComuni(2591).CAP = "80050"
        ElencoComuni(2592).Comune = "CASOLA DI NAPOLI" : ElencoComuni(2592).Provincia = "NA" : ElencoComuni(2592).Codice = "B980" : ElencoComuni(2592).CAP = ""
        ElencoComuni(2593).Comune = "CASOLA IN LUNIGIANA" : ElencoComuni(2593).Provincia = "MS" : ElencoComuni(2593).Codice = "B979" : ElencoComuni(2593).CAP = "54014"
        ElencoComuni(2594).Comune = "CASOLA VALSENIO" : ElencoComuni(2594).Provincia = "RA" : ElencoComuni(2594).Codice = "B982" : ElencoComuni(2594).CAP = "48010"
        ElencoComuni(2595).Comune = "CASOLATE" : ElencoComuni(2595).Provincia = "MI" : ElencoComuni(2595).Codice = "B981" : ElencoComuni(2595).CAP = ""
        ElencoComuni(2596).Comune = "CASOLE" : ElencoComuni(2596).Provincia = "CS" : ElencoComuni(2596).Codice = "B983" : ElencoComuni(2596).CAP = ""
        ElencoComuni(2597).Comune = "CASOLE" : ElencoComuni(2597).Provincia = "SI" : ElencoComuni(2597).Codice = "B984" : ElencoComuni(2597).CAP = ""
        ElencoComuni(2598).Comune = "CASOLE BRUZIO" : ElencoComuni(2598).Provincia = "CS" : ElencoComuni(2598).Codice = "B983" : ElencoComuni(2598).CAP = "87050"
        ElencoComuni(2599).Comune = "CASOLE D'ELSA" : ElencoComuni(2599).Provincia = "SI" : ElencoComuni(2599).Codice = "B984" : ElencoComuni(2599).CAP = "53031"
        ElencoComuni(2600).Comune = "CASOLI" : ElencoComuni(2600).Provincia = "CH" : ElencoComuni(2600).Codice = "B985" : ElencoComuni(2600).CAP = "66043"
        ElencoComuni(2601).Comune = "CASONE" : ElencoComuni(2601).Provincia = "MI" : ElencoComuni(2601).Codice = "B986" : ElencoComuni(2601).CAP = ""
        ElencoComuni(2602).Comune = "CASORATE" : ElencoComuni(2602).Provincia = "MI" : ElencoComuni(2602).Codice = "B987" : ElencoComuni(2602).CAP = ""
        ElencoComuni(2603).Comune = "CASORATE" : ElencoComuni(2603).Provincia = "PV" : ElencoComuni(2603).Codice = "B988" : ElencoComuni(2603).CAP = ""
        ElencoComuni(2604).Comune = "CASORATE PRIMO" : ElencoComuni(2604).Provincia = "PV" : ElencoComuni(2604).Codice = "B988" : ElencoComuni(2604).CAP = "27022"
        ' CASORATE SEMPIONE under VA shares B987 with CASORATE under MI (2602). Likewise, CASORATE
        ' PRIMO shares B988 with CASORATE under PV (2603). Only the longer names carry a CAP.
        ElencoComuni(2605).Comune = "CASORATE SEMPIONE" : ElencoComuni(2605).Provincia = "VA" : ElencoComuni(2605).Codice = "B987" : ElencoComuni(2605).CAP = "21011"
        ElencoComuni(2606).Comune = "CASOREZZO" : ElencoComuni(2606).Provincia = "MI" : ElencoComuni(2606).Codice = "B989" : ElencoComuni(2606).CAP = "20010"
        ElencoComuni(2607).Comune = "CASORIA" : ElencoComuni(2607).Provincia = "NA" : ElencoComuni(2607).Codice = "B990" : ElencoComuni(2607).CAP = "80026"
        ElencoComuni(2608).Comune = "CASORZO" : ElencoComuni(2608).Provincia = "AT" : ElencoComuni(2608).Codice = "B991" : ElencoComuni(2608).CAP = "14032"
        ElencoComuni(2609).Comune = "CASOTTO" : ElencoComuni(2609).Provincia = "VI" : ElencoComuni(2609).Codice = "B992" : ElencoComuni(2609).CAP = "36040"
        ' A472 is another Codice outside the surrounding B-series. "02041" is another CAP whose
        ' leading zero survives only because the field is text.
        ElencoComuni(2610).Comune = "CASPERIA" : ElencoComuni(2610).Provincia = "RI" : ElencoComuni(2610).Codice = "A472" : ElencoComuni(2610).CAP = "02041"
        ' Index 2611 is the highest slot this method writes, and CASPOGGIO is the last name in its
        ' ascending run. Any row added after it keeps that order only if its Comune sorts after
        ' "CASPOGGIO".
        ElencoComuni(2611).Comune = "CASPOGGIO" : ElencoComuni(2611).Provincia = "SO" : ElencoComuni(2611).Codice = "B993" : ElencoComuni(2611).CAP = "23020"
    End Sub
End Module
