Partial Module CodiciComuni

    ''' <summary>
    ''' Fills indices 2612 to 2812 of ElencoComuni, 201 consecutive rows, and sets all four fields
    ''' on each. The indices are literal, so ElencoComuni must already reach at least 2812 before
    ''' this runs, or an IndexOutOfRangeException is thrown partway through. Running it again writes
    ''' the same values into the same slots and appends nothing. Every row in this block sets CAP,
    ''' using "" where there is no postal code, so CAP is never Nothing here.
    ''' </summary>
    Private Sub Codici_13()

        ' Rows run with no gaps, each index used once. Inserting a town means renumbering every
        ' later literal index, not just adding a row.
        ElencoComuni(2612).Comune = "CASSACCO"
        ' Each statement writes one field of the element at a literal index. If the element type
        ' is a class rather than a structure, every slot in this range must already hold an
        ' instance, or the first field write to an empty slot throws NullReferenceException.
        ElencoComuni(2612).Provincia = "UD"
        ' Every Codice in this block is one capital letter followed by three digits, such as B994
        ' here or C135 at the end. The codes mostly climb from B994 upward, but B494, B969 and
        ' C183 further down show they do not rise steadily with the index.
        ElencoComuni(2612).Codice = "B994"
        ' A non-empty CAP in this block is always exactly five digit characters. A length test of
        ' 0 or 5 therefore covers both forms written here, and nothing shorter or longer occurs.
        ElencoComuni(2612).CAP = "33010"

        ' An empty CAP is common in this table. Anything that reads CAP has to handle a blank
        ' value, not just a five-digit one.
        ElencoComuni(2613).Comune = "CASSAGO"
        ' Provincia is two capital letters in every row here, and Comune is entirely upper case.
        ' Comparing against mixed-case input therefore needs case folding before an ordinal
        ' equality test.
        ElencoComuni(2613).Provincia = "CO"
        ' No other row in this block uses B995, so a code search for it finds a single match,
        ' unlike B996 just below.
        ElencoComuni(2613).Codice = "B995"
        ElencoComuni(2613).CAP = ""

        ' The same name and code appear on two rows that differ only in province, CO here and LC
        ' at 2615. A lookup by name or by code alone returns both, and only the LC row carries a
        ' CAP.
        ElencoComuni(2614).Comune = "CASSAGO BRIANZA"
        ElencoComuni(2614).Provincia = "CO"
        ElencoComuni(2614).Codice = "B996"
        ElencoComuni(2614).CAP = ""

        ElencoComuni(2615).Comune = "CASSAGO BRIANZA"
        ElencoComuni(2615).Provincia = "LC"
        ' Because B996 repeats, building a Dictionary keyed on Codice from these rows with Add
        ' throws ArgumentException at 2615. Assigning through the indexer instead keeps whichever
        ' row is written last, here the LC one.
        ElencoComuni(2615).Codice = "B996"
        ElencoComuni(2615).CAP = "23893"

        ' CASSANO spans rows 2616 to 2620, each with a different province or code. Every one of
        ' those codes reappears on a longer name below: B997 at 2625, B998 at 2624, B999 at 2628,
        ' C001 at 2621 and C002 at 2622.
        ElencoComuni(2616).Comune = "CASSANO"
        ' Of the five CASSANO rows, this AV row matches CASSANO IRPINO at 2625 on both code and
        ' province, and it is that longer-named row that holds CAP 83040.
        ElencoComuni(2616).Provincia = "AV"
        ElencoComuni(2616).Codice = "B997"
        ElencoComuni(2616).CAP = ""

        ElencoComuni(2617).Comune = "CASSANO"
        ElencoComuni(2617).Provincia = "BA"
        ' B998 and BA together also match CASSANO DELLE MURGE at 2624, so even code plus province
        ' returns two rows, 2617 and 2624. Only 2624 has a CAP, 70020.
        ElencoComuni(2617).Codice = "B998"
        ElencoComuni(2617).CAP = ""

        ElencoComuni(2618).Comune = "CASSANO"
        ElencoComuni(2618).Provincia = "CO"
        ElencoComuni(2618).Codice = "B999"
        ElencoComuni(2618).CAP = ""

        ' This row has the same name and province as 2618 but a different code, B999 against C001.
        ' Name plus province therefore does not pin down a single code.
        ElencoComuni(2619).Comune = "CASSANO"
        ElencoComuni(2619).Provincia = "CO"
        ElencoComuni(2619).Codice = "C001"
        ElencoComuni(2619).CAP = ""

        ElencoComuni(2620).Comune = "CASSANO"
        ElencoComuni(2620).Provincia = "CS"
        ' C002 under CS pairs with CASSANO ALLO IONIO at 2622, and neither row has a CAP.
        ' Resolving a CAP through this code gives an empty string whichever of the two is found.
        ElencoComuni(2620).Codice = "C002"
        ElencoComuni(2620).CAP = ""

        ' C001 is shared with CASSANO/CO at 2619. Here the longer name keeps the same province.
        ElencoComuni(2621).Comune = "CASSANO ALBESE"
        ElencoComuni(2621).Provincia = "CO"
        ElencoComuni(2621).Codice = "C001"
        ElencoComuni(2621).CAP = ""

        ElencoComuni(2622).Comune = "CASSANO ALLO IONIO"
        ElencoComuni(2622).Provincia = "CS"
        ElencoComuni(2622).Codice = "C002"
        ElencoComuni(2622).CAP = ""

        ElencoComuni(2623).Comune = "CASSANO D'ADDA"
        ElencoComuni(2623).Provincia = "MI"
        ElencoComuni(2623).Codice = "C003"
        ' From CASSANO D'ADDA through CASSANO VALCUVIA, 2623 to 2628, every row has a CAP. The
        ' five bare CASSANO rows and the two at 2621 and 2622 have none.
        ElencoComuni(2623).CAP = "20062"

        ElencoComuni(2624).Comune = "CASSANO DELLE MURGE"
        ElencoComuni(2624).Provincia = "BA"
        ElencoComuni(2624).Codice = "B998"
        ElencoComuni(2624).CAP = "70020"

        ElencoComuni(2625).Comune = "CASSANO IRPINO"
        ElencoComuni(2625).Provincia = "AV"
        ElencoComuni(2625).Codice = "B997"
        ElencoComuni(2625).CAP = "83040"

        ElencoComuni(2626).Comune = "CASSANO MAGNAGO"
        ElencoComuni(2626).Provincia = "VA"
        ElencoComuni(2626).Codice = "C004"
        ElencoComuni(2626).CAP = "21012"

        ElencoComuni(2627).Comune = "CASSANO SPINOLA"
        ElencoComuni(2627).Provincia = "AL"
        ElencoComuni(2627).Codice = "C005"
        ElencoComuni(2627).CAP = "15063"

        ' B999 is also on CASSANO at 2618, but under CO, not VA. A shared code does not imply a
        ' shared province.
        ElencoComuni(2628).Comune = "CASSANO VALCUVIA"
        ElencoComuni(2628).Provincia = "VA"
        ElencoComuni(2628).Codice = "B999"
        ElencoComuni(2628).CAP = "21030"

        ElencoComuni(2629).Comune = "CASSARO"
        ElencoComuni(2629).Provincia = "SR"
        ElencoComuni(2629).Codice = "C006"
        ElencoComuni(2629).CAP = "96010"

        ElencoComuni(2630).Comune = "CASSIGLIO"
        ElencoComuni(2630).Provincia = "BG"
        ElencoComuni(2630).Codice = "C007"
        ElencoComuni(2630).CAP = "24010"

        ElencoComuni(2631).Comune = "CASSINA ALIPRANDI"
        ' The CASSINA rows fill 2631 to 2648, eighteen in all. Only 2636, 2640, 2643, 2644 and
        ' 2647 carry a CAP, and the other thirteen store an empty string.
        ElencoComuni(2631).Provincia = "MI"
        ElencoComuni(2631).Codice = "C008"
        ElencoComuni(2631).CAP = ""

        ElencoComuni(2632).Comune = "CASSINA AMATA"
        ElencoComuni(2632).Provincia = "MI"
        ElencoComuni(2632).Codice = "C009"
        ElencoComuni(2632).CAP = ""

        ElencoComuni(2633).Comune = "CASSINA BARAGGIA"
        ElencoComuni(2633).Provincia = "MI"
        ElencoComuni(2633).Codice = "C010"
        ElencoComuni(2633).CAP = ""

        ' Names keep the apostrophe exactly as typed, as in "DE' ". A search string has to include
        ' it to match character for character.
        ElencoComuni(2634).Comune = "CASSINA DE' BRACCHI"
        ElencoComuni(2634).Provincia = "CO"
        ElencoComuni(2634).Codice = "C011"
        ElencoComuni(2634).CAP = ""

        ElencoComuni(2635).Comune = "CASSINA DE' GATTI"
        ElencoComuni(2635).Provincia = "MI"
        ElencoComuni(2635).Codice = "C012"
        ElencoComuni(2635).CAP = ""

        ' C014 sits before C013 because rows follow the name, not the code. Code order cannot be
        ' used to locate a row.
        ElencoComuni(2636).Comune = "CASSINA DE' PECCHI"
        ElencoComuni(2636).Provincia = "MI"
        ElencoComuni(2636).Codice = "C014"
        ElencoComuni(2636).CAP = "20060"

        ElencoComuni(2637).Comune = "CASSINA DEL PERO"
        ElencoComuni(2637).Provincia = "MI"
        ElencoComuni(2637).Codice = "C013"
        ElencoComuni(2637).CAP = ""

        ElencoComuni(2638).Comune = "CASSINA FERRARA"
        ElencoComuni(2638).Provincia = "MI"
        ElencoComuni(2638).Codice = "C015"
        ElencoComuni(2638).CAP = ""

        ElencoComuni(2639).Comune = "CASSINA MARIAGA"
        ' The province switches between MI and CO inside the CASSINA run. Filtering on one
        ' province therefore picks rows scattered through the range, not a contiguous slice.
        ElencoComuni(2639).Provincia = "CO"
        ElencoComuni(2639).Codice = "C016"
        ElencoComuni(2639).CAP = ""

        ElencoComuni(2640).Comune = "CASSINA NUOVA"
        ElencoComuni(2640).Provincia = "MI"
        ElencoComuni(2640).Codice = "C017"
        ElencoComuni(2640).CAP = "20021"

        ElencoComuni(2641).Comune = "CASSINA PERTUSELLA"
        ElencoComuni(2641).Provincia = "MI"
        ElencoComuni(2641).Codice = "C018"
        ElencoComuni(2641).CAP = ""

        ElencoComuni(2642).Comune = "CASSINA POBBIA"
        ElencoComuni(2642).Provincia = "MI"
        ElencoComuni(2642).Codice = "C019"
        ElencoComuni(2642).CAP = ""

        ElencoComuni(2643).Comune = "CASSINA RIZZARDI"
        ElencoComuni(2643).Provincia = "CO"
        ElencoComuni(2643).Codice = "C020"
        ElencoComuni(2643).CAP = "22070"

        ElencoComuni(2644).Comune = "CASSINA SAVINA"
        ElencoComuni(2644).Provincia = "MI"
        ElencoComuni(2644).Codice = "C021"
        ElencoComuni(2644).CAP = "20030"

        ElencoComuni(2645).Comune = "CASSINA TRIULZA"
        ElencoComuni(2645).Provincia = "MI"
        ' Codes step from C021 to C023 here. C022 is still present, on CASSINASCO at 2649 after
        ' C024 and C025, so a scan that stops once a code exceeds its target would miss it.
        ElencoComuni(2645).Codice = "C023"
        ElencoComuni(2645).CAP = ""

        ElencoComuni(2646).Comune = "CASSINA VALSASSINA"
        ElencoComuni(2646).Provincia = "CO"
        ElencoComuni(2646).Codice = "C024"
        ElencoComuni(2646).CAP = ""

        ElencoComuni(2647).Comune = "CASSINA VALSASSINA"
        ' This follows the CASSAGO BRIANZA split: one name and one code, C024, under CO and under
        ' LC, with only the LC row carrying a CAP, 23814.
        ElencoComuni(2647).Provincia = "LC"
        ElencoComuni(2647).Codice = "C024"
        ElencoComuni(2647).CAP = "23814"

        ElencoComuni(2648).Comune = "CASSINA VERGHERA"
        ElencoComuni(2648).Provincia = "MI"
        ElencoComuni(2648).Codice = "C025"
        ElencoComuni(2648).CAP = ""

        ElencoComuni(2649).Comune = "CASSINASCO"
        ElencoComuni(2649).Provincia = "AT"
        ElencoComuni(2649).Codice = "C022"
        ElencoComuni(2649).CAP = "14050"

        ElencoComuni(2650).Comune = "CASSINE"
        ElencoComuni(2650).Provincia = "AL"
        ' No row in this block uses C026. The indices stay consecutive while the codes skip
        ' values, so a gap in the codes is not a missing row.
        ElencoComuni(2650).Codice = "C027"
        ElencoComuni(2650).CAP = "15016"

        ElencoComuni(2651).Comune = "CASSINE CALDERARI"
        ElencoComuni(2651).Provincia = "PV"
        ElencoComuni(2651).Codice = "C028"
        ElencoComuni(2651).CAP = ""

        ElencoComuni(2652).Comune = "CASSINE SIRIGARI"
        ElencoComuni(2652).Provincia = "PV"
        ' C031 and C032 come before C030 at 2654 because rows follow the names, and CASSINE
        ' followed by another word is listed before CASSINELLE.
        ElencoComuni(2652).Codice = "C031"
        ElencoComuni(2652).CAP = ""

        ElencoComuni(2653).Comune = "CASSINE TOLENTINE"
        ElencoComuni(2653).Provincia = "PV"
        ElencoComuni(2653).Codice = "C032"
        ElencoComuni(2653).CAP = ""

        ElencoComuni(2654).Comune = "CASSINELLE"
        ElencoComuni(2654).Provincia = "AL"
        ElencoComuni(2654).Codice = "C030"
        ElencoComuni(2654).CAP = "15070"

        ElencoComuni(2655).Comune = "CASSINETTA DI LUGAGNANO"
        ElencoComuni(2655).Provincia = "MI"
        ElencoComuni(2655).Codice = "C033"
        ElencoComuni(2655).CAP = "20081"

        ElencoComuni(2656).Comune = "CASSINO"
        ElencoComuni(2656).Provincia = "FR"
        ElencoComuni(2656).Codice = "C034"
        ' CAP is a String so the leading zero survives. Converting "03043" to a number would give
        ' 3043, which has only four digits.
        ElencoComuni(2656).CAP = "03043"

        ElencoComuni(2657).Comune = "CASSINO"
        ElencoComuni(2657).Provincia = "PV"
        ElencoComuni(2657).Codice = "C035"
        ElencoComuni(2657).CAP = ""

        ElencoComuni(2658).Comune = "CASSINO D'ALBERI"
        ElencoComuni(2658).Provincia = "MI"
        ElencoComuni(2658).Codice = "C036"
        ElencoComuni(2658).CAP = ""

        ElencoComuni(2659).Comune = "CASSINO PO"
        ElencoComuni(2659).Provincia = "PV"
        ' C035 also labels CASSINO under PV at 2657, in the same province. Both rows have an empty
        ' CAP, so this block gives no CAP for this code.
        ElencoComuni(2659).Codice = "C035"
        ElencoComuni(2659).CAP = ""

        ElencoComuni(2660).Comune = "CASSOLA"
        ElencoComuni(2660).Provincia = "VI"
        ElencoComuni(2660).Codice = "C037"
        ElencoComuni(2660).CAP = "36022"

        ElencoComuni(2661).Comune = "CASSOLNOVO"
        ElencoComuni(2661).Provincia = "PV"
        ElencoComuni(2661).Codice = "C038"
        ElencoComuni(2661).CAP = "27023"

        ElencoComuni(2662).Comune = "CASTAGNA"
        ElencoComuni(2662).Provincia = "CZ"
        ' CASTAGNA appears under CZ and under TE with different codes, C039 and C040. Only the CZ
        ' row has a CAP, 88040. The TE code gets its CAP through CASTEL CASTAGNA at 2691.
        ElencoComuni(2662).Codice = "C039"
        ElencoComuni(2662).CAP = "88040"

        ElencoComuni(2663).Comune = "CASTAGNA"
        ElencoComuni(2663).Provincia = "TE"
        ElencoComuni(2663).Codice = "C040"
        ElencoComuni(2663).CAP = ""

        ElencoComuni(2664).Comune = "CASTAGNARO"
        ElencoComuni(2664).Provincia = "VR"
        ElencoComuni(2664).Codice = "C041"
        ElencoComuni(2664).CAP = "37043"

        ElencoComuni(2665).Comune = "CASTAGNATE OLONA"
        ElencoComuni(2665).Provincia = "MI"
        ' This name differs by one letter from CASTEGNATE OLONA at 2684, which has code C054.
        ' Loose or similarity-based name matching could join the two rows even though their codes
        ' differ.
        ElencoComuni(2665).Codice = "C042"
        ElencoComuni(2665).CAP = ""

        ' The trailing apostrophe is part of the stored name and must be kept for an exact match.
        ElencoComuni(2666).Comune = "CASTAGNE'"
        ElencoComuni(2666).Provincia = "TN"
        ElencoComuni(2666).Codice = "C043"
        ElencoComuni(2666).CAP = ""

        ' C044 appears at 2667 under PI, at 2669 under LI and at 2670 under PI. Only the LI row
        ' has a CAP.
        ElencoComuni(2667).Comune = "CASTAGNETO"
        ElencoComuni(2667).Provincia = "PI"
        ElencoComuni(2667).Codice = "C044"
        ElencoComuni(2667).CAP = ""

        ElencoComuni(2668).Comune = "CASTAGNETO"
        ElencoComuni(2668).Provincia = "TO"
        ' C045 links this row to CASTAGNETO PO at 2671 in the same province, TO. That row carries
        ' CAP 10090, and this one has none.
        ElencoComuni(2668).Codice = "C045"
        ElencoComuni(2668).CAP = ""

        ' This row shares C044 with the PI rows at 2667 and 2670 even though its province differs.
        ElencoComuni(2669).Comune = "CASTAGNETO CARDUCCI"
        ElencoComuni(2669).Provincia = "LI"
        ElencoComuni(2669).Codice = "C044"
        ElencoComuni(2669).CAP = "57022"

        ElencoComuni(2670).Comune = "CASTAGNETO MARITTIMO"
        ElencoComuni(2670).Provincia = "PI"
        ElencoComuni(2670).Codice = "C044"
        ElencoComuni(2670).CAP = ""

        ElencoComuni(2671).Comune = "CASTAGNETO PO"
        ElencoComuni(2671).Provincia = "TO"
        ElencoComuni(2671).Codice = "C045"
        ElencoComuni(2671).CAP = "10090"

        ElencoComuni(2672).Comune = "CASTAGNITO"
        ElencoComuni(2672).Provincia = "CN"
        ElencoComuni(2672).Codice = "C046"
        ElencoComuni(2672).CAP = "12050"

        ' CASTAGNOLE/AL uses C047 and CASTAGNOLE/TO uses C048. Each code returns with a longer
        ' name and a CAP at 2676 and 2677, under AT and TO.
        ElencoComuni(2673).Comune = "CASTAGNOLE"
        ElencoComuni(2673).Provincia = "AL"
        ElencoComuni(2673).Codice = "C047"
        ElencoComuni(2673).CAP = ""

        ElencoComuni(2674).Comune = "CASTAGNOLE"
        ElencoComuni(2674).Provincia = "TO"
        ElencoComuni(2674).Codice = "C048"
        ElencoComuni(2674).CAP = ""

        ElencoComuni(2675).Comune = "CASTAGNOLE DELLE LANZE"
        ElencoComuni(2675).Provincia = "AT"
        ' This row shares the stem CASTAGNOLE and the province AT with 2676, yet it has its own
        ' code, C049, and no CAP. A common stem and province do not imply a common code.
        ElencoComuni(2675).Codice = "C049"
        ElencoComuni(2675).CAP = ""

        ElencoComuni(2676).Comune = "CASTAGNOLE MONFERRATO"
        ElencoComuni(2676).Provincia = "AT"
        ElencoComuni(2676).Codice = "C047"
        ElencoComuni(2676).CAP = "14030"

        ElencoComuni(2677).Comune = "CASTAGNOLE PIEMONTE"
        ElencoComuni(2677).Provincia = "TO"
        ElencoComuni(2677).Codice = "C048"
        ElencoComuni(2677).CAP = "10060"

        ElencoComuni(2678).Comune = "CASTANA"
        ElencoComuni(2678).Provincia = "PV"
        ElencoComuni(2678).Codice = "C050"
        ElencoComuni(2678).CAP = "27040"

        ElencoComuni(2679).Comune = "CASTANIA"
        ElencoComuni(2679).Provincia = "ME"
        ElencoComuni(2679).Codice = "C051"
        ElencoComuni(2679).CAP = ""

        ' Same pattern as above: the short name has an empty CAP, and the longer name at 2681 with
        ' the same code has one.
        ElencoComuni(2680).Comune = "CASTANO"
        ElencoComuni(2680).Provincia = "MI"
        ElencoComuni(2680).Codice = "C052"
        ElencoComuni(2680).CAP = ""

        ElencoComuni(2681).Comune = "CASTANO PRIMO"
        ElencoComuni(2681).Provincia = "MI"
        ElencoComuni(2681).Codice = "C052"
        ElencoComuni(2681).CAP = "20022"

        ElencoComuni(2682).Comune = "CASTEGGIO"
        ElencoComuni(2682).Provincia = "PV"
        ElencoComuni(2682).Codice = "C053"
        ElencoComuni(2682).CAP = "27045"

        ElencoComuni(2683).Comune = "CASTEGNATE"
        ElencoComuni(2683).Provincia = "MI"
        ElencoComuni(2683).Codice = "C054"
        ElencoComuni(2683).CAP = ""

        ElencoComuni(2684).Comune = "CASTEGNATE OLONA"
        ElencoComuni(2684).Provincia = "MI"
        ' CASTEGNATE at 2683 and CASTEGNATE OLONA here share C054 and MI, and both have an empty
        ' CAP. Neither row supplies a postal code for this code.
        ElencoComuni(2684).Codice = "C054"
        ElencoComuni(2684).CAP = ""

        ElencoComuni(2685).Comune = "CASTEGNATO"
        ElencoComuni(2685).Provincia = "BS"
        ElencoComuni(2685).Codice = "C055"
        ElencoComuni(2685).CAP = "25045"

        ElencoComuni(2686).Comune = "CASTEGNERO"
        ElencoComuni(2686).Provincia = "VI"
        ElencoComuni(2686).Codice = "C056"
        ElencoComuni(2686).CAP = "36020"

        ElencoComuni(2687).Comune = "CASTEL BARONIA"
        ElencoComuni(2687).Provincia = "AV"
        ElencoComuni(2687).Codice = "C058"
        ElencoComuni(2687).CAP = "83040"

        ElencoComuni(2688).Comune = "CASTEL BOGLIONE"
        ElencoComuni(2688).Provincia = "AT"
        ' Codes jump from C058 to C064 here. C057 and C059 to C063 belong to CASTELBALDO through
        ' CASTELBIANCO at 2761 to 2766, whose names join CASTEL to the next word without a space.
        ElencoComuni(2688).Codice = "C064"
        ElencoComuni(2688).CAP = "14040"

        ElencoComuni(2689).Comune = "CASTEL BOLOGNESE"
        ElencoComuni(2689).Provincia = "RA"
        ElencoComuni(2689).Codice = "C065"
        ElencoComuni(2689).CAP = "48014"

        ' B494 breaks the run of C codes around it. Codice is not derived from the name or its
        ' position, so each one has to be entered as given.
        ElencoComuni(2690).Comune = "CASTEL CAMPAGNANO"
        ElencoComuni(2690).Provincia = "CE"
        ElencoComuni(2690).Codice = "B494"
        ElencoComuni(2690).CAP = "81010"

        ' C040 is also on CASTAGNA/TE at 2663. Only this row has a CAP.
        ElencoComuni(2691).Comune = "CASTEL CASTAGNA"
        ElencoComuni(2691).Provincia = "TE"
        ElencoComuni(2691).Codice = "C040"
        ElencoComuni(2691).CAP = "64030"

        ElencoComuni(2692).Comune = "CASTEL CELLESI"
        ElencoComuni(2692).Provincia = "VT"
        ElencoComuni(2692).Codice = "C068"
        ElencoComuni(2692).CAP = "01020"

        ElencoComuni(2693).Comune = "CASTEL CLEMENTINO"
        ElencoComuni(2693).Provincia = "AP"
        ElencoComuni(2693).Codice = "C070"
        ElencoComuni(2693).CAP = ""

        ElencoComuni(2694).Comune = "CASTEL COLONNA"
        ElencoComuni(2694).Provincia = "AN"
        ElencoComuni(2694).Codice = "C071"
        ElencoComuni(2694).CAP = "60010"

        ElencoComuni(2695).Comune = "CASTEL CONDINO"
        ElencoComuni(2695).Provincia = "TN"
        ' C183 lies well above the C07x and C08x codes on the surrounding rows. As with B494
        ' above, it cannot be predicted from its neighbours.
        ElencoComuni(2695).Codice = "C183"
        ElencoComuni(2695).CAP = "38082"

        ElencoComuni(2696).Comune = "CASTEL D'AIANO"
        ' The D' names at 2696 to 2698 have no space after the apostrophe, while the DE' names at
        ' 2699 and 2700 have one. A search string must reproduce each spacing exactly.
        ElencoComuni(2696).Provincia = "BO"
        ElencoComuni(2696).Codice = "C075"
        ElencoComuni(2696).CAP = "40034"

        ElencoComuni(2697).Comune = "CASTEL D'ARIO"
        ElencoComuni(2697).Provincia = "MN"
        ElencoComuni(2697).Codice = "C076"
        ElencoComuni(2697).CAP = "46033"

        ElencoComuni(2698).Comune = "CASTEL D'AZZANO"
        ElencoComuni(2698).Provincia = "VR"
        ElencoComuni(2698).Codice = "C078"
        ElencoComuni(2698).CAP = "37060"

        ElencoComuni(2699).Comune = "CASTEL DE' CONTI"
        ElencoComuni(2699).Provincia = "BG"
        ElencoComuni(2699).Codice = "C079"
        ElencoComuni(2699).CAP = "24060"

        ElencoComuni(2700).Comune = "CASTEL DE' RATTI"
        ElencoComuni(2700).Provincia = "AL"
        ' C087 sits before C082 to C086 on the following rows because DE' RATTI comes before the
        ' DEL names in the row order.
        ElencoComuni(2700).Codice = "C087"
        ElencoComuni(2700).CAP = ""

        ElencoComuni(2701).Comune = "CASTEL DEL GIUDICE"
        ElencoComuni(2701).Provincia = "IS"
        ElencoComuni(2701).Codice = "C082"
        ElencoComuni(2701).CAP = "86080"

        ElencoComuni(2702).Comune = "CASTEL DEL MONTE"
        ElencoComuni(2702).Provincia = "AQ"
        ElencoComuni(2702).Codice = "C083"
        ElencoComuni(2702).CAP = "67023"

        ElencoComuni(2703).Comune = "CASTEL DEL MONTE UDINESE"
        ElencoComuni(2703).Provincia = "UD"
        ' CASTEL DEL MONTE at 2702 is a prefix of this name, but this is a separate row with code
        ' C084 under UD. A starts-with search for the shorter name returns both rows.
        ElencoComuni(2703).Codice = "C084"
        ElencoComuni(2703).CAP = ""

        ElencoComuni(2704).Comune = "CASTEL DEL PIANO"
        ElencoComuni(2704).Provincia = "GR"
        ElencoComuni(2704).Codice = "C085"
        ElencoComuni(2704).CAP = "58033"

        ElencoComuni(2705).Comune = "CASTEL DEL RIO"
        ElencoComuni(2705).Provincia = "BO"
        ElencoComuni(2705).Codice = "C086"
        ElencoComuni(2705).CAP = "40022"

        ElencoComuni(2706).Comune = "CASTEL DI CASIO"
        ElencoComuni(2706).Provincia = "BO"
        ' B969, like B494 at 2690, is a B code among C codes, and both rows have a CAP. The format
        ' of a code says nothing about whether a CAP is present.
        ElencoComuni(2706).Codice = "B969"
        ElencoComuni(2706).CAP = "40030"

        ElencoComuni(2707).Comune = "CASTEL DI CROCE"
        ElencoComuni(2707).Provincia = "AP"
        ElencoComuni(2707).Codice = "C088"
        ElencoComuni(2707).CAP = "63030"

        ElencoComuni(2708).Comune = "CASTEL DI IERI"
        ElencoComuni(2708).Provincia = "AQ"
        ' Codes skip C089 between 2707 and 2708, and C095 between 2712 and 2713. Those two codes
        ' sit on CASTELDIDONE at 2776 and CASTELDIMEZZO at 2777.
        ElencoComuni(2708).Codice = "C090"
        ElencoComuni(2708).CAP = "67020"

        ElencoComuni(2709).Comune = "CASTEL DI IUDICA"
        ElencoComuni(2709).Provincia = "CT"
        ElencoComuni(2709).Codice = "C091"
        ElencoComuni(2709).CAP = ""

        ElencoComuni(2710).Comune = "CASTEL DI LAGO"
        ElencoComuni(2710).Provincia = "PG"
        ElencoComuni(2710).Codice = "C092"
        ElencoComuni(2710).CAP = ""

        ElencoComuni(2711).Comune = "CASTEL DI LAMA"
        ElencoComuni(2711).Provincia = "AP"
        ElencoComuni(2711).Codice = "C093"
        ElencoComuni(2711).CAP = ""

        ElencoComuni(2712).Comune = "CASTEL DI LUCIO"
        ElencoComuni(2712).Provincia = "ME"
        ElencoComuni(2712).Codice = "C094"
        ElencoComuni(2712).CAP = "98070"

        ElencoComuni(2713).Comune = "CASTEL DI SANGRO"
        ElencoComuni(2713).Provincia = "AQ"
        ElencoComuni(2713).Codice = "C096"
        ElencoComuni(2713).CAP = "67031"

        ElencoComuni(2714).Comune = "CASTEL DI SASSO"
        ElencoComuni(2714).Provincia = "CE"
        ElencoComuni(2714).Codice = "C097"
        ElencoComuni(2714).CAP = "81040"

        ElencoComuni(2715).Comune = "CASTEL DI TORA"
        ElencoComuni(2715).Provincia = "RI"
        ElencoComuni(2715).Codice = "C098"
        ElencoComuni(2715).CAP = "02020"

        ElencoComuni(2716).Comune = "CASTEL DOBRA"
        ElencoComuni(2716).Provincia = "GO"
        ElencoComuni(2716).Codice = "C099"
        ElencoComuni(2716).CAP = ""

        ElencoComuni(2717).Comune = "CASTEL DOBRA"
        ' Rows 2716 and 2717 are identical in all four fields. Any lookup by name, province or
        ' code for CASTEL DOBRA returns two equal rows, and a count of rows per code gives 2 for
        ' C099.
        ElencoComuni(2717).Provincia = "GO"
        ElencoComuni(2717).Codice = "C099"
        ElencoComuni(2717).CAP = ""

        ElencoComuni(2718).Comune = "CASTEL FOCOGNANO"
        ElencoComuni(2718).Provincia = "AR"
        ElencoComuni(2718).Codice = "C102"
        ElencoComuni(2718).CAP = "52016"

        ElencoComuni(2719).Comune = "CASTEL FRENTANO"
        ElencoComuni(2719).Provincia = "CH"
        ' The step from C102 to C114 is filled by CASTELFONDO through CASTELFRANCO DI SOTTO at
        ' 2780 to 2790, which use C103 to C113 in order.
        ElencoComuni(2719).Codice = "C114"
        ElencoComuni(2719).CAP = "66032"

        ElencoComuni(2720).Comune = "CASTEL GABBIANO"
        ElencoComuni(2720).Provincia = "CR"
        ElencoComuni(2720).Codice = "C115"
        ElencoComuni(2720).CAP = "26010"

        ' Two leading zeros. Padding or trimming this field would change the value.
        ElencoComuni(2721).Comune = "CASTEL GANDOLFO"
        ElencoComuni(2721).Provincia = "RM"
        ElencoComuni(2721).Codice = "C116"
        ElencoComuni(2721).CAP = "00040"

        ElencoComuni(2722).Comune = "CASTEL GIORGIO"
        ElencoComuni(2722).Provincia = "TR"
        ElencoComuni(2722).Codice = "C117"
        ElencoComuni(2722).CAP = "05013"

        ElencoComuni(2723).Comune = "CASTEL GOFFREDO"
        ElencoComuni(2723).Provincia = "MN"
        ElencoComuni(2723).Codice = "C118"
        ElencoComuni(2723).CAP = "46042"

        ElencoComuni(2724).Comune = "CASTEL GUELFO"
        ElencoComuni(2724).Provincia = "BO"
        ' C119 and C120 are skipped between 2723 and 2724 and appear on CASTELGOMBERTO and
        ' CASTELGRANDE at 2796 and 2797. C122 and C123 follow there too, at 2798 and 2799.
        ElencoComuni(2724).Codice = "C121"
        ElencoComuni(2724).CAP = ""

        ElencoComuni(2725).Comune = "CASTEL GUELFO DI BOLOGNA"
        ElencoComuni(2725).Provincia = "BO"
        ' This row has the same code, C121, and the same province, BO, as CASTEL GUELFO at 2724.
        ' Only this longer name has a CAP, 40023.
        ElencoComuni(2725).Codice = "C121"
        ElencoComuni(2725).CAP = "40023"

        ElencoComuni(2726).Comune = "CASTEL IABLANIZZA"
        ElencoComuni(2726).Provincia = "FM"
        ElencoComuni(2726).Codice = "C124"
        ElencoComuni(2726).CAP = ""

        ElencoComuni(2727).Comune = "CASTEL LAMBRO"
        ElencoComuni(2727).Provincia = "PV"
        ' C125 to C130, the codes between C124 above and C131 here, are on the CASTELLABATE to
        ' CASTELLAMMARE rows at 2800 to 2808.
        ElencoComuni(2727).Codice = "C131"
        ElencoComuni(2727).CAP = ""

        ElencoComuni(2728).Comune = "CASTEL MADAMA"
        ElencoComuni(2728).Provincia = "RM"
        ' From here the codes run C203, C204, C208, C210, C211 and then C252. Neighbouring codes
        ' give no way to infer a code that does not appear in the list.
        ElencoComuni(2728).Codice = "C203"
        ElencoComuni(2728).CAP = "00024"

        ElencoComuni(2729).Comune = "CASTEL MAGGIORE"
        ElencoComuni(2729).Provincia = "BO"
        ElencoComuni(2729).Codice = "C204"
        ElencoComuni(2729).CAP = "40013"

        ElencoComuni(2730).Comune = "CASTEL MELLA"
        ElencoComuni(2730).Provincia = "BS"
        ElencoComuni(2730).Codice = "C208"
        ElencoComuni(2730).CAP = ""

        ElencoComuni(2731).Comune = "CASTEL MOLA"
        ElencoComuni(2731).Provincia = "ME"
        ElencoComuni(2731).Codice = "C210"
        ElencoComuni(2731).CAP = ""

        ElencoComuni(2732).Comune = "CASTEL MORRONE"
        ElencoComuni(2732).Provincia = "CE"
        ElencoComuni(2732).Codice = "C211"
        ElencoComuni(2732).CAP = "81020"

        ElencoComuni(2733).Comune = "CASTEL RITALDI"
        ElencoComuni(2733).Provincia = "PG"
        ElencoComuni(2733).Codice = "C252"
        ElencoComuni(2733).CAP = "06044"

        ' Shares C252 with 2733. Here the shorter name carries the CAP, so which row of a shared
        ' code has a CAP does not follow from name length.
        ElencoComuni(2734).Comune = "CASTEL RITALDI E SAN GIOVANNI"
        ElencoComuni(2734).Provincia = "PG"
        ElencoComuni(2734).Codice = "C252"
        ElencoComuni(2734).CAP = ""

        ElencoComuni(2735).Comune = "CASTEL ROCCHERO"
        ElencoComuni(2735).Provincia = "AT"
        ElencoComuni(2735).Codice = "C253"
        ElencoComuni(2735).CAP = "14044"

        ElencoComuni(2736).Comune = "CASTEL ROZZONE"
        ElencoComuni(2736).Provincia = "BG"
        ElencoComuni(2736).Codice = "C255"
        ElencoComuni(2736).CAP = "24040"

        ElencoComuni(2737).Comune = "CASTEL RUGGERO"
        ElencoComuni(2737).Provincia = "SA"
        ElencoComuni(2737).Codice = "C256"
        ElencoComuni(2737).CAP = "84040"

        ElencoComuni(2738).Comune = "CASTEL SAN BENEDETTO REATINO"
        ElencoComuni(2738).Provincia = "PG"
        ' CASTEL SAN BENEDETTO REATINO, CASTEL SAN FELICE and both CASTEL SAN GIOVANNI rows under
        ' PG have an empty CAP. The SA rows mixed in among them at 2737, 2740 and 2744 each have
        ' one.
        ElencoComuni(2738).Codice = "C257"
        ElencoComuni(2738).CAP = ""

        ElencoComuni(2739).Comune = "CASTEL SAN FELICE"
        ElencoComuni(2739).Provincia = "PG"
        ElencoComuni(2739).Codice = "C258"
        ElencoComuni(2739).CAP = ""

        ElencoComuni(2740).Comune = "CASTEL SAN GIORGIO"
        ElencoComuni(2740).Provincia = "SA"
        ElencoComuni(2740).Codice = "C259"
        ElencoComuni(2740).CAP = "84083"

        ElencoComuni(2741).Comune = "CASTEL SAN GIOVANNI"
        ElencoComuni(2741).Provincia = "PG"
        ElencoComuni(2741).Codice = "C260"
        ElencoComuni(2741).CAP = ""

        ElencoComuni(2742).Comune = "CASTEL SAN GIOVANNI"
        ' The name matches 2741, but this row is under PC with code C261. Of the three rows whose
        ' name begins CASTEL SAN GIOVANNI, only this one has a CAP, 29015.
        ElencoComuni(2742).Provincia = "PC"
        ElencoComuni(2742).Codice = "C261"
        ElencoComuni(2742).CAP = "29015"

        ElencoComuni(2743).Comune = "CASTEL SAN GIOVANNI DI SPOLETO"
        ElencoComuni(2743).Provincia = "PG"
        ' C260 and PG match 2741, and neither row has a CAP, so a CAP lookup by this code and
        ' province yields an empty string.
        ElencoComuni(2743).Codice = "C260"
        ElencoComuni(2743).CAP = ""

        ElencoComuni(2744).Comune = "CASTEL SAN LORENZO"
        ElencoComuni(2744).Provincia = "SA"
        ElencoComuni(2744).Codice = "C262"
        ElencoComuni(2744).CAP = "84049"

        ElencoComuni(2745).Comune = "CASTEL SAN NICCOLO'"
        ElencoComuni(2745).Provincia = "AR"
        ElencoComuni(2745).Codice = "C263"
        ElencoComuni(2745).CAP = "52018"

        ' CASTEL SAN PIETRO takes three rows for AL, BO and RM, with codes C264, C265 and C266.
        ' Each code comes back on longer names at 2749 to 2752. C265 is on three rows, 2747, 2750
        ' and 2752, and only 2752 has a CAP.
        ElencoComuni(2746).Comune = "CASTEL SAN PIETRO"
        ElencoComuni(2746).Provincia = "AL"
        ElencoComuni(2746).Codice = "C264"
        ElencoComuni(2746).CAP = ""

        ElencoComuni(2747).Comune = "CASTEL SAN PIETRO"
        ElencoComuni(2747).Provincia = "BO"
        ElencoComuni(2747).Codice = "C265"
        ElencoComuni(2747).CAP = ""

        ElencoComuni(2748).Comune = "CASTEL SAN PIETRO"
        ElencoComuni(2748).Provincia = "RM"
        ElencoComuni(2748).Codice = "C266"
        ElencoComuni(2748).CAP = ""

        ElencoComuni(2749).Comune = "CASTEL SAN PIETRO MONFERRATO"
        ElencoComuni(2749).Provincia = "AL"
        ElencoComuni(2749).Codice = "C264"
        ElencoComuni(2749).CAP = "15020"

        ElencoComuni(2750).Comune = "CASTEL SAN PIETRO NELL'EMILIA"
        ElencoComuni(2750).Provincia = "BO"
        ElencoComuni(2750).Codice = "C265"
        ElencoComuni(2750).CAP = ""

        ElencoComuni(2751).Comune = "CASTEL SAN PIETRO ROMANO"
        ElencoComuni(2751).Provincia = "RM"
        ElencoComuni(2751).Codice = "C266"
        ElencoComuni(2751).CAP = "00030"

        ElencoComuni(2752).Comune = "CASTEL SAN PIETRO TERME"
        ElencoComuni(2752).Provincia = "BO"
        ElencoComuni(2752).Codice = "C265"
        ElencoComuni(2752).CAP = "40024"

        ElencoComuni(2753).Comune = "CASTEL SAN VINCENZO"
        ElencoComuni(2753).Provincia = "IS"
        ' C270 comes before C268 and C269 on the next two rows because SAN VINCENZO is listed
        ' ahead of the SANT' names.
        ElencoComuni(2753).Codice = "C270"
        ElencoComuni(2753).CAP = "86071"

        ElencoComuni(2754).Comune = "CASTEL SANT'ANGELO"
        ' SANT' is joined to the next word with no space, so SANT'ANGELO and SANT'ELIA are single
        ' tokens. Splitting the name on spaces leaves the apostrophe inside them.
        ElencoComuni(2754).Provincia = "RI"
        ElencoComuni(2754).Codice = "C268"
        ElencoComuni(2754).CAP = "02010"

        ElencoComuni(2755).Comune = "CASTEL SANT'ELIA"
        ElencoComuni(2755).Provincia = "VT"
        ElencoComuni(2755).Codice = "C269"
        ElencoComuni(2755).CAP = "01030"

        ' C114 matches CASTEL FRENTANO at 2719, in the same province. Two different names map to
        ' one code.
        ElencoComuni(2756).Comune = "CASTEL TRENTANO"
        ElencoComuni(2756).Provincia = "CH"
        ElencoComuni(2756).Codice = "C114"
        ElencoComuni(2756).CAP = ""

        ElencoComuni(2757).Comune = "CASTEL VERRES"
        ElencoComuni(2757).Provincia = "AO"
        ElencoComuni(2757).Codice = "C282"
        ElencoComuni(2757).CAP = ""

        ElencoComuni(2758).Comune = "CASTEL VISCARDO"
        ElencoComuni(2758).Provincia = "TR"
        ElencoComuni(2758).Codice = "C289"
        ' Twelve CAP values in this block start with 0, from 03043 at 2656 to 04021 at 2781. Each
        ' one keeps its first digit only because it stays a five-character string.
        ElencoComuni(2758).CAP = "05014"

        ' C110 is also on CASTELFRANCO/IM at 2787. The names sharing it have no common stem, so a
        ' code cannot be checked against the name.
        ElencoComuni(2759).Comune = "CASTEL VITTORIO"
        ElencoComuni(2759).Provincia = "IM"
        ElencoComuni(2759).Codice = "C110"
        ElencoComuni(2759).CAP = "18037"

        ElencoComuni(2760).Comune = "CASTEL VOLTURNO"
        ElencoComuni(2760).Provincia = "CE"
        ElencoComuni(2760).Codice = "C291"
        ElencoComuni(2760).CAP = "81030"

        ElencoComuni(2761).Comune = "CASTELBALDO"
        ' From here the names join CASTEL directly to the next word, and the codes fall back to
        ' C057, below the C064 to C291 used by the spaced names above. Many codes in this stretch
        ' follow the names as if the space after CASTEL were ignored: C057 CASTELBALDO, C058
        ' CASTEL BARONIA at 2687, C059 CASTELBELFORTE.
        ElencoComuni(2761).Provincia = "PD"
        ElencoComuni(2761).Codice = "C057"
        ElencoComuni(2761).CAP = "35040"

        ElencoComuni(2762).Comune = "CASTELBELFORTE"
        ElencoComuni(2762).Provincia = "MN"
        ElencoComuni(2762).Codice = "C059"
        ElencoComuni(2762).CAP = "46032"

        ElencoComuni(2763).Comune = "CASTELBELLINO"
        ElencoComuni(2763).Provincia = "AN"
        ElencoComuni(2763).Codice = "C060"
        ElencoComuni(2763).CAP = "60030"

        ' The name field holds two forms joined by " * " with spaces. A comparison against one
        ' form alone will not equal the stored string.
        ElencoComuni(2764).Comune = "CASTELBELLO * KASTELBELL"
        ' Every bilingual row in this block, 2764, 2765 and CASTELDARNE at 2773, is under BZ and
        ' has an empty CAP.
        ElencoComuni(2764).Provincia = "BZ"
        ElencoComuni(2764).Codice = "C061"
        ElencoComuni(2764).CAP = ""

        ' Hyphens sit inside both halves. Only " * " separates the two forms, so splitting on "-"
        ' would cut a name in the wrong place.
        ElencoComuni(2765).Comune = "CASTELBELLO-CIARDES * KASTELBELL-TSCHARS"
        ElencoComuni(2765).Provincia = "BZ"
        ElencoComuni(2765).Codice = "C062"
        ElencoComuni(2765).CAP = ""

        ElencoComuni(2766).Comune = "CASTELBIANCO"
        ElencoComuni(2766).Provincia = "SV"
        ElencoComuni(2766).Codice = "C063"
        ElencoComuni(2766).CAP = "17030"

        ElencoComuni(2767).Comune = "CASTELBOTTACCIO"
        ElencoComuni(2767).Provincia = "CB"
        ElencoComuni(2767).Codice = "C066"
        ElencoComuni(2767).CAP = "86030"

        ElencoComuni(2768).Comune = "CASTELBUONO"
        ElencoComuni(2768).Provincia = "PA"
        ElencoComuni(2768).Codice = "C067"
        ElencoComuni(2768).CAP = "90013"

        ElencoComuni(2769).Comune = "CASTELCIVITA"
        ElencoComuni(2769).Provincia = "SA"
        ElencoComuni(2769).Codice = "C069"
        ElencoComuni(2769).CAP = "84020"

        ElencoComuni(2770).Comune = "CASTELCOVATI"
        ElencoComuni(2770).Provincia = "BS"
        ElencoComuni(2770).Codice = "C072"
        ElencoComuni(2770).CAP = "25030"

        ElencoComuni(2771).Comune = "CASTELCUCCO"
        ElencoComuni(2771).Provincia = "TV"
        ElencoComuni(2771).Codice = "C073"
        ElencoComuni(2771).CAP = "31030"

        ElencoComuni(2772).Comune = "CASTELDACCIA"
        ElencoComuni(2772).Provincia = "PA"
        ElencoComuni(2772).Codice = "C074"
        ElencoComuni(2772).CAP = "90014"

        ElencoComuni(2773).Comune = "CASTELDARNE * EHRENBURG"
        ElencoComuni(2773).Provincia = "BZ"
        ElencoComuni(2773).Codice = "C077"
        ElencoComuni(2773).CAP = ""

        ElencoComuni(2774).Comune = "CASTELDELCI"
        ElencoComuni(2774).Provincia = "PU"
        ' C080 here and C081 at 2775 fill the gap between C079 at 2699 and C082 at 2701 in the
        ' CASTEL DE' and CASTEL DEL rows above.
        ElencoComuni(2774).Codice = "C080"
        ElencoComuni(2774).CAP = ""

        ElencoComuni(2775).Comune = "CASTELDELFINO"
        ElencoComuni(2775).Provincia = "CN"
        ElencoComuni(2775).Codice = "C081"
        ElencoComuni(2775).CAP = "12020"

        ElencoComuni(2776).Comune = "CASTELDIDONE"
        ElencoComuni(2776).Provincia = "CR"
        ElencoComuni(2776).Codice = "C089"
        ElencoComuni(2776).CAP = "26030"

        ElencoComuni(2777).Comune = "CASTELDIMEZZO"
        ElencoComuni(2777).Provincia = "PU"
        ElencoComuni(2777).Codice = "C095"
        ElencoComuni(2777).CAP = ""

        ElencoComuni(2778).Comune = "CASTELFIDARDO"
        ElencoComuni(2778).Provincia = "AN"
        ElencoComuni(2778).Codice = "C100"
        ElencoComuni(2778).CAP = "60022"

        ElencoComuni(2779).Comune = "CASTELFIORENTINO"
        ElencoComuni(2779).Provincia = "FI"
        ElencoComuni(2779).Codice = "C101"
        ElencoComuni(2779).CAP = "50051"

        ElencoComuni(2780).Comune = "CASTELFONDO"
        ElencoComuni(2780).Provincia = "TN"
        ElencoComuni(2780).Codice = "C103"
        ElencoComuni(2780).CAP = "38020"

        ElencoComuni(2781).Comune = "CASTELFORTE"
        ElencoComuni(2781).Provincia = "LT"
        ElencoComuni(2781).Codice = "C104"
        ElencoComuni(2781).CAP = "04021"

        ' CAP 83040 also appears at 2625 and 2687. A postal code can map to several towns, so CAP
        ' cannot serve as a key.
        ElencoComuni(2782).Comune = "CASTELFRANCI"
        ElencoComuni(2782).Provincia = "AV"
        ElencoComuni(2782).Codice = "C105"
        ElencoComuni(2782).CAP = "83040"

        ' CASTELFRANCO takes six rows, 2783 to 2788, under six provinces. C107 is under BO here
        ' and under MO at 2792 and 2794.
        ElencoComuni(2783).Comune = "CASTELFRANCO"
        ElencoComuni(2783).Provincia = "BN"
        ElencoComuni(2783).Codice = "C106"
        ElencoComuni(2783).CAP = ""

        ElencoComuni(2784).Comune = "CASTELFRANCO"
        ElencoComuni(2784).Provincia = "BO"
        ElencoComuni(2784).Codice = "C107"
        ElencoComuni(2784).CAP = ""

        ElencoComuni(2785).Comune = "CASTELFRANCO"
        ElencoComuni(2785).Provincia = "CS"
        ' C108 under CS and C110 under IM are the only CASTELFRANCO codes that no longer
        ' CASTELFRANCO name reuses in this block. All six plain rows from 2783 to 2788 have an
        ' empty CAP.
        ElencoComuni(2785).Codice = "C108"
        ElencoComuni(2785).CAP = ""

        ElencoComuni(2786).Comune = "CASTELFRANCO"
        ElencoComuni(2786).Provincia = "CR"
        ElencoComuni(2786).Codice = "C109"
        ElencoComuni(2786).CAP = ""

        ElencoComuni(2787).Comune = "CASTELFRANCO"
        ElencoComuni(2787).Provincia = "IM"
        ElencoComuni(2787).Codice = "C110"
        ElencoComuni(2787).CAP = ""

        ElencoComuni(2788).Comune = "CASTELFRANCO"
        ElencoComuni(2788).Provincia = "TV"
        ElencoComuni(2788).Codice = "C111"
        ElencoComuni(2788).CAP = ""

        ElencoComuni(2789).Comune = "CASTELFRANCO DI SOPRA"
        ElencoComuni(2789).Provincia = "AR"
        ' Unlike the six plain rows above, DI SOPRA and DI SOTTO have codes of their own, C112 and
        ' C113, and each has a CAP.
        ElencoComuni(2789).Codice = "C112"
        ElencoComuni(2789).CAP = "52020"

        ElencoComuni(2790).Comune = "CASTELFRANCO DI SOTTO"
        ElencoComuni(2790).Provincia = "PI"
        ElencoComuni(2790).Codice = "C113"
        ElencoComuni(2790).CAP = "56022"

        ' "D'OGLIO" comes after "DI SOTTO", and at 960 "CASTELL'ALFERO" sits between
        ' "CASTELLAFIUME" and "CASTELLALTO". Rows are not in ordinal string order, where the
        ' apostrophe sorts before letters, so they cannot be searched as if they were.
        ElencoComuni(2791).Comune = "CASTELFRANCO D'OGLIO"
        ElencoComuni(2791).Provincia = "CR"
        ' C109 and CR match the plain CASTELFRANCO row at 2786, and neither row has a CAP.
        ElencoComuni(2791).Codice = "C109"
        ElencoComuni(2791).CAP = ""

        ElencoComuni(2792).Comune = "CASTELFRANCO EMILIA"
        ElencoComuni(2792).Provincia = "MO"
        ElencoComuni(2792).Codice = "C107"
        ElencoComuni(2792).CAP = "41013"

        ElencoComuni(2793).Comune = "CASTELFRANCO IN MISCANO"
        ElencoComuni(2793).Provincia = "BN"
        ' The BN code C106 from 2783 reappears here, and this row supplies its CAP, 82022.
        ElencoComuni(2793).Codice = "C106"
        ElencoComuni(2793).CAP = "82022"

        ElencoComuni(2794).Comune = "CASTELFRANCO NELL'EMILIA"
        ElencoComuni(2794).Provincia = "MO"
        ' The two MO rows with C107 differ only by NELL' in the name. CAP 41013 is stored on 2792
        ' alone, so three rows carry C107 and only one of them has a CAP.
        ElencoComuni(2794).Codice = "C107"
        ElencoComuni(2794).CAP = ""

        ElencoComuni(2795).Comune = "CASTELFRANCO VENETO"
        ElencoComuni(2795).Provincia = "TV"
        ' C111 under TV has no CAP at 2788 and gets CAP 31033 on this row.
        ElencoComuni(2795).Codice = "C111"
        ElencoComuni(2795).CAP = "31033"

        ElencoComuni(2796).Comune = "CASTELGOMBERTO"
        ElencoComuni(2796).Provincia = "VI"
        ElencoComuni(2796).Codice = "C119"
        ElencoComuni(2796).CAP = "36070"

        ElencoComuni(2797).Comune = "CASTELGRANDE"
        ElencoComuni(2797).Provincia = "PZ"
        ElencoComuni(2797).Codice = "C120"
        ElencoComuni(2797).CAP = "85050"

        ElencoComuni(2798).Comune = "CASTELGUGLIELMO"
        ElencoComuni(2798).Provincia = "RO"
        ElencoComuni(2798).Codice = "C122"
        ElencoComuni(2798).CAP = "45020"

        ElencoComuni(2799).Comune = "CASTELGUIDONE"
        ElencoComuni(2799).Provincia = "CH"
        ElencoComuni(2799).Codice = "C123"
        ElencoComuni(2799).CAP = "66040"

        ElencoComuni(2800).Comune = "CASTELLABATE"
        ElencoComuni(2800).Provincia = "SA"
        ElencoComuni(2800).Codice = "C125"
        ElencoComuni(2800).CAP = "84048"

        ElencoComuni(2801).Comune = "CASTELLAFIUME"
        ElencoComuni(2801).Provincia = "AQ"
        ElencoComuni(2801).Codice = "C126"
        ElencoComuni(2801).CAP = "67050"

        ElencoComuni(2802).Comune = "CASTELL'ALFERO"
        ElencoComuni(2802).Provincia = "AT"
        ElencoComuni(2802).Codice = "C127"
        ElencoComuni(2802).CAP = "14033"

        ElencoComuni(2803).Comune = "CASTELLALTO"
        ElencoComuni(2803).Provincia = "TE"
        ElencoComuni(2803).Codice = "C128"
        ElencoComuni(2803).CAP = "64020"

        ' The spelling with one M differs from the rows at 975 and 980. An exact-match search on
        ' one spelling misses the other. C129 also appears at 2808 with a CAP.
        ElencoComuni(2804).Comune = "CASTELLAMARE"
        ElencoComuni(2804).Provincia = "NA"
        ElencoComuni(2804).Codice = "C129"
        ElencoComuni(2804).CAP = ""

        ElencoComuni(2805).Comune = "CASTELLAMMARE"
        ElencoComuni(2805).Provincia = "PE"
        ElencoComuni(2805).Codice = "C132"
        ElencoComuni(2805).CAP = ""

        ElencoComuni(2806).Comune = "CASTELLAMMARE ADRIATICO"
        ElencoComuni(2806).Provincia = "PE"
        ' CASTELLAMMARE and CASTELLAMMARE ADRIATICO share C132 and PE, and both have an empty CAP.
        ElencoComuni(2806).Codice = "C132"
        ElencoComuni(2806).CAP = ""

        ElencoComuni(2807).Comune = "CASTELLAMMARE DEL GOLFO"
        ' Across the CASTELLAMMARE rows the codes run C132, C132, C130, C129, so they fall while
        ' the names rise.
        ElencoComuni(2807).Provincia = "TP"
        ElencoComuni(2807).Codice = "C130"
        ElencoComuni(2807).CAP = "91014"

        ElencoComuni(2808).Comune = "CASTELLAMMARE DI STABIA"
        ElencoComuni(2808).Provincia = "NA"
        ElencoComuni(2808).Codice = "C129"
        ElencoComuni(2808).CAP = "80053"

        ElencoComuni(2809).Comune = "CASTELLAMONTE"
        ElencoComuni(2809).Provincia = "TO"
        ElencoComuni(2809).Codice = "C133"
        ElencoComuni(2809).CAP = "10081"

        ElencoComuni(2810).Comune = "CASTELLANA"
        ElencoComuni(2810).Provincia = "BA"
        ElencoComuni(2810).Codice = "C134"
        ElencoComuni(2810).CAP = ""

        ElencoComuni(2811).Comune = "CASTELLANA GROTTE"
        ' CASTELLANA and CASTELLANA GROTTE share C134 and BA. The longer name holds CAP 70013, and
        ' the shorter one an empty string.
        ElencoComuni(2811).Provincia = "BA"
        ElencoComuni(2811).Codice = "C134"
        ElencoComuni(2811).CAP = "70013"

        ' 2812 is the last index written here.
        ElencoComuni(2812).Comune = "CASTELLANA SICULA"
        ' Like every row, this one is written by four statements that each repeat the literal
        ' index. Changing the index on only some of them would split one town's fields across two
        ' slots.
        ElencoComuni(2812).Provincia = "PA"
        ElencoComuni(2812).Codice = "C135"
        ElencoComuni(2812).CAP = "90020"

    End Sub

End Module
