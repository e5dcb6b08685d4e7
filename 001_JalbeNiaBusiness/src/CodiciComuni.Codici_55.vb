Partial Module CodiciComuni

    ''' <summary>
    ''' Fills slots 11054 through 11254 of ElencoComuni: 201 rows with no gaps, each giving Comune,
    ''' Provincia, Codice and CAP. The table must already reach index 11254 before this runs.
    ''' Otherwise the first index out of range throws, and every row from there on stays unset. Each
    ''' index is written once here; writing the same index again would keep only the last values,
    ''' with no error.
    ''' </summary>
    Private Sub Codici_55()
        ' Within this method rows run in ordinal order of Comune, where a space or '*' sorts
        ' before any letter. That is why "SAN ZENONE DEGLI EZZELINI" comes before "SANARICA" and
        ' "SAN VALENTINO * SANKT VALENTIN" before "SAN VALENTINO AL BRENNERO". A row added here
        ' goes in its sorted place, and every index after it moves up by one.
        ElencoComuni(11054).Comune = "SAN PONZO"
        ElencoComuni(11054).Provincia = "PV"
        ElencoComuni(11054).Codice = "I127"
        ' CAP is "" wherever no postal code is known, as for SAN PONZO. Every row sets it
        ' explicitly, so no slot in this block is left with CAP as Nothing. A test for an unknown
        ' postal code here must check for the empty string.
        ElencoComuni(11054).CAP = ""

        ' SAN PONZO and SAN PONZO SEMOLA share Codice "I127". A cadastral code can belong to
        ' several rows, so a search from Codice back to a name can return more than one match.
        ElencoComuni(11055).Comune = "SAN PONZO SEMOLA"
        ElencoComuni(11055).Provincia = "PV"
        ElencoComuni(11055).Codice = "I127"
        ElencoComuni(11055).CAP = ""

        ' SAN POSSIDONIO and SAN PROSPERO are both under MO, yet only the first has a CAP. Nothing
        ' in this method copies a CAP from one row to another, not even between rows that share a
        ' province or a Codice. Each row keeps exactly the four values written for it.
        ElencoComuni(11056).Comune = "SAN POSSIDONIO"
        ElencoComuni(11056).Provincia = "MO"
        ElencoComuni(11056).Codice = "I128"
        ElencoComuni(11056).CAP = "41039"

        ' SAN POTITO appears twice, with different provinces and codes (AV "I129", CE "I130"). The
        ' name alone does not pick a row; the province is needed as well.
        ElencoComuni(11057).Comune = "SAN POTITO"
        ' This AV row keeps CAP "" even though SAN POTITO ULTRA, further down, holds the same
        ' "I129" under AV and has "83050". A caller that wants a postal code for an empty row has
        ' to search for a partner row itself.
        ElencoComuni(11057).Provincia = "AV"
        ElencoComuni(11057).Codice = "I129"
        ElencoComuni(11057).CAP = ""

        ' Wherever rows here share a Comune but differ in Codice, they run by rising Codice, not
        ' by Provincia: here I129 (AV), then I130 (CE). SAN VINCENZO shows the difference, since
        ' AQ follows CS there because I389 follows I388.
        ElencoComuni(11058).Comune = "SAN POTITO"
        ElencoComuni(11058).Provincia = "CE"
        ElencoComuni(11058).Codice = "I130"
        ElencoComuni(11058).CAP = ""

        ' SAN POTITO SANNITICO reuses "I130" from the CE row just above, so a Codice search for
        ' "I130" yields two names. Only the longer name has a CAP.
        ElencoComuni(11059).Comune = "SAN POTITO SANNITICO"
        ElencoComuni(11059).Provincia = "CE"
        ElencoComuni(11059).Codice = "I130"
        ElencoComuni(11059).CAP = "81016"

        ' SAN POTITO ULTRA takes "I129" from the AV row two places up, not the CE code of the row
        ' just above it. Related names are paired by province and code, not by nearness in the
        ' list.
        ElencoComuni(11060).Comune = "SAN POTITO ULTRA"
        ElencoComuni(11060).Provincia = "AV"
        ElencoComuni(11060).Codice = "I129"
        ' CAP "83050" is also on SAN SOSSIO BARONIA, and "05010" is on both SAN VENANZO and SAN
        ' VITO IN MONTE. A postal code can belong to more than one municipality, so it cannot key
        ' a lookup.
        ElencoComuni(11060).CAP = "83050"

        ' SAN PRISCO, SAN PROCOPIO and SAN PROSPERO each hold a code that no other row in this
        ' block uses (I131, I132, I133). A Codice search within this block finds exactly one row
        ' for each of them.
        ElencoComuni(11061).Comune = "SAN PRISCO"
        ElencoComuni(11061).Provincia = "CE"
        ElencoComuni(11061).Codice = "I131"
        ElencoComuni(11061).CAP = "81054"

        ElencoComuni(11062).Comune = "SAN PROCOPIO"
        ElencoComuni(11062).Provincia = "RC"
        ElencoComuni(11062).Codice = "I132"
        ElencoComuni(11062).CAP = "89020"

        ElencoComuni(11063).Comune = "SAN PROSPERO"
        ElencoComuni(11063).Provincia = "MO"
        ElencoComuni(11063).Codice = "I133"
        ElencoComuni(11063).CAP = ""

        ' The GE code "I134" comes back only on SAN QUIRICO IN VAL DI POLCEVERA, which also has
        ' CAP "". No row in this block links "I134" to a postal code. The same is true of I152
        ' (TO), I393 (CZ), I395 (CR), I397 (MI) and I399 (PU).
        ElencoComuni(11064).Comune = "SAN QUIRICO"
        ElencoComuni(11064).Provincia = "GE"
        ElencoComuni(11064).Codice = "I134"
        ElencoComuni(11064).CAP = ""

        ElencoComuni(11065).Comune = "SAN QUIRICO"
        ElencoComuni(11065).Provincia = "SI"
        ElencoComuni(11065).Codice = "I135"
        ElencoComuni(11065).CAP = ""

        ' The apostrophe in "D'ORCIA" is stored as a plain character within the name. Text built
        ' from Comune carries it unchanged.
        ElencoComuni(11066).Comune = "SAN QUIRICO D'ORCIA"
        ElencoComuni(11066).Provincia = "SI"
        ElencoComuni(11066).Codice = "I135"
        ElencoComuni(11066).CAP = "53027"

        ' This name sorts after SAN QUIRICO D'ORCIA because, after the shared "SAN QUIRICO ", its
        ' thirteenth character 'I' follows 'D'. The apostrophe comes later in the string and plays
        ' no part in that comparison.
        ElencoComuni(11067).Comune = "SAN QUIRICO IN VAL DI POLCEVERA"
        ElencoComuni(11067).Provincia = "GE"
        ElencoComuni(11067).Codice = "I134"
        ElencoComuni(11067).CAP = ""

        ElencoComuni(11068).Comune = "SAN QUIRINO"
        ElencoComuni(11068).Provincia = "PN"
        ElencoComuni(11068).Codice = "I136"
        ElencoComuni(11068).CAP = "33080"

        ' CAP "10090" is on SAN RAFFAELE CIMENA and also on SANGANO, both under TO. A search by
        ' this CAP returns two rows even with the province fixed.
        ElencoComuni(11069).Comune = "SAN RAFFAELE CIMENA"
        ElencoComuni(11069).Provincia = "TO"
        ElencoComuni(11069).Codice = "I137"
        ElencoComuni(11069).CAP = "10090"

        ' SAN REMIGIO and SAN VINCENZO DELLA FONTE are the only AO rows in this block. They carry
        ' H675 and H676, and both have CAP "".
        ElencoComuni(11070).Comune = "SAN REMIGIO"
        ElencoComuni(11070).Provincia = "AO"
        ' Codice order does not follow name order: "H675" sits between "I137" and "I138". Sorting
        ' this block by name says nothing about the order of its codes.
        ElencoComuni(11070).Codice = "H675"
        ElencoComuni(11070).CAP = ""

        ' SAN REMO follows SAN REMIGIO because the eighth character 'O' comes after 'I'. Name
        ' length has no bearing on the order here, since the two names already differ before the
        ' shorter one ends.
        ElencoComuni(11071).Comune = "SAN REMO"
        ElencoComuni(11071).Provincia = "IM"
        ElencoComuni(11071).Codice = "I138"
        ElencoComuni(11071).CAP = "18038"

        ElencoComuni(11072).Comune = "SAN ROBERTO"
        ElencoComuni(11072).Provincia = "RC"
        ElencoComuni(11072).Codice = "I139"
        ElencoComuni(11072).CAP = "89050"

        ' SAN ROCCO AL PORTO appears under MI and under LO with the same code "I140", and only the
        ' LO row has a CAP. Neither Comune nor Codice alone settles the province here.
        ElencoComuni(11073).Comune = "SAN ROCCO AL PORTO"
        ElencoComuni(11073).Provincia = "MI"
        ElencoComuni(11073).Codice = "I140"
        ElencoComuni(11073).CAP = ""

        ' The two SAN ROCCO AL PORTO rows match in both Comune and Codice, so neither field fixes
        ' their order; here MI simply comes before LO. The same holds for SAN VERO MILIS (CA, OR),
        ' SANDIGLIANO (VC, BI) and SANTA GIUSTA (CA, OR).
        ElencoComuni(11074).Comune = "SAN ROCCO AL PORTO"
        ElencoComuni(11074).Provincia = "LO"
        ElencoComuni(11074).Codice = "I140"
        ElencoComuni(11074).CAP = "26865"

        ElencoComuni(11075).Comune = "SAN ROMANO IN GARFAGNANA"
        ElencoComuni(11075).Provincia = "LU"
        ElencoComuni(11075).Codice = "I142"
        ElencoComuni(11075).CAP = "55038"

        ' SAN RUFINO under GE carries "E519". Codes in this block begin with E, F, H or I, so code
        ' handling cannot assume one leading letter, even among names that sort next to each
        ' other.
        ElencoComuni(11076).Comune = "SAN RUFINO"
        ElencoComuni(11076).Provincia = "GE"
        ElencoComuni(11076).Codice = "E519"
        ElencoComuni(11076).CAP = ""

        ElencoComuni(11077).Comune = "SAN RUFO"
        ElencoComuni(11077).Provincia = "SA"
        ElencoComuni(11077).Codice = "I143"
        ElencoComuni(11077).CAP = "84030"

        ' SAN SALVATORE appears under four provinces, with codes I144 to I147. Three of those
        ' codes come back later on a longer name in the same province, such as "I144" on SAN
        ' SALVATORE MONFERRATO under AL.
        ElencoComuni(11078).Comune = "SAN SALVATORE"
        ElencoComuni(11078).Provincia = "AL"
        ElencoComuni(11078).Codice = "I144"
        ElencoComuni(11078).CAP = ""

        ElencoComuni(11079).Comune = "SAN SALVATORE"
        ElencoComuni(11079).Provincia = "BN"
        ElencoComuni(11079).Codice = "I145"
        ElencoComuni(11079).CAP = ""

        ' Of the four SAN SALVATORE codes, "I146" under CR is the one that never returns on a
        ' longer name. With CAP "" as well, this row has no partner and no postal code in this
        ' block.
        ElencoComuni(11080).Comune = "SAN SALVATORE"
        ElencoComuni(11080).Provincia = "CR"
        ElencoComuni(11080).Codice = "I146"
        ElencoComuni(11080).CAP = ""

        ElencoComuni(11081).Comune = "SAN SALVATORE"
        ElencoComuni(11081).Provincia = "ME"
        ElencoComuni(11081).Codice = "I147"
        ElencoComuni(11081).CAP = ""

        ' The longer SAN SALVATORE names come only after all four short rows, ordered by name
        ' rather than beside their code. The ME partner "I147" comes first because "DI" sorts
        ' before "MONFERRATO" and "TELESINO". Finding a short row's partner takes a search, not a
        ' step to the next index.
        ElencoComuni(11082).Comune = "SAN SALVATORE DI FITALIA"
        ElencoComuni(11082).Provincia = "ME"
        ElencoComuni(11082).Codice = "I147"
        ElencoComuni(11082).CAP = "98070"

        ElencoComuni(11083).Comune = "SAN SALVATORE MONFERRATO"
        ElencoComuni(11083).Provincia = "AL"
        ElencoComuni(11083).Codice = "I144"
        ElencoComuni(11083).CAP = "15046"

        ElencoComuni(11084).Comune = "SAN SALVATORE TELESINO"
        ElencoComuni(11084).Provincia = "BN"
        ElencoComuni(11084).Codice = "I145"
        ElencoComuni(11084).CAP = "82030"

        ' SAN SALVO follows SAN SALVATORE TELESINO because its ninth character 'O' comes after
        ' 'A'. Its code "I148" appears on no other row.
        ElencoComuni(11085).Comune = "SAN SALVO"
        ElencoComuni(11085).Provincia = "CH"
        ElencoComuni(11085).Codice = "I148"
        ElencoComuni(11085).CAP = "66050"

        ' SAN SAVINO (CR, "I149") has no other row with its code and an empty CAP, so a search
        ' from it in this block finds neither a second name nor a postal code. SAN VARESE (PV,
        ' "I380") is in the same position.
        ElencoComuni(11086).Comune = "SAN SAVINO"
        ElencoComuni(11086).Provincia = "CR"
        ElencoComuni(11086).Codice = "I149"
        ElencoComuni(11086).CAP = ""

        ' SAN SEBASTIANO appears under AL, NA and TO. Each of its codes returns on exactly one
        ' longer name in the same province: AL with CURONE, NA with AL VESUVIO and TO with DA PO.
        ElencoComuni(11087).Comune = "SAN SEBASTIANO"
        ElencoComuni(11087).Provincia = "AL"
        ElencoComuni(11087).Codice = "I150"
        ElencoComuni(11087).CAP = ""

        ElencoComuni(11088).Comune = "SAN SEBASTIANO"
        ElencoComuni(11088).Provincia = "NA"
        ElencoComuni(11088).Codice = "I151"
        ElencoComuni(11088).CAP = ""

        ElencoComuni(11089).Comune = "SAN SEBASTIANO"
        ElencoComuni(11089).Provincia = "TO"
        ElencoComuni(11089).Codice = "I152"
        ElencoComuni(11089).CAP = ""

        ' The longer SAN SEBASTIANO names run NA, AL, TO, while the short ones ran AL, NA, TO. So
        ' the gap in index between a short row and its partner differs from pair to pair: 3, 1 and
        ' 3 here.
        ElencoComuni(11090).Comune = "SAN SEBASTIANO AL VESUVIO"
        ElencoComuni(11090).Provincia = "NA"
        ElencoComuni(11090).Codice = "I151"
        ElencoComuni(11090).CAP = "80040"

        ElencoComuni(11091).Comune = "SAN SEBASTIANO CURONE"
        ElencoComuni(11091).Provincia = "AL"
        ElencoComuni(11091).Codice = "I150"
        ElencoComuni(11091).CAP = "15056"

        ElencoComuni(11092).Comune = "SAN SEBASTIANO DA PO"
        ElencoComuni(11092).Provincia = "TO"
        ElencoComuni(11092).Codice = "I152"
        ElencoComuni(11092).CAP = ""

        ' SAN SECONDO pairs cross over as well. PR's "I153" reappears on SAN SECONDO PARMENSE, the
        ' last of these four rows, while TO's "I154" sits on SAN SECONDO DI PINEROLO just before
        ' it.
        ElencoComuni(11093).Comune = "SAN SECONDO"
        ElencoComuni(11093).Provincia = "PR"
        ElencoComuni(11093).Codice = "I153"
        ElencoComuni(11093).CAP = ""

        ElencoComuni(11094).Comune = "SAN SECONDO"
        ElencoComuni(11094).Provincia = "TO"
        ElencoComuni(11094).Codice = "I154"
        ElencoComuni(11094).CAP = ""

        ElencoComuni(11095).Comune = "SAN SECONDO DI PINEROLO"
        ElencoComuni(11095).Provincia = "TO"
        ElencoComuni(11095).Codice = "I154"
        ElencoComuni(11095).CAP = "10060"

        ElencoComuni(11096).Comune = "SAN SECONDO PARMENSE"
        ElencoComuni(11096).Provincia = "PR"
        ElencoComuni(11096).Codice = "I153"
        ElencoComuni(11096).CAP = "43017"

        ElencoComuni(11097).Comune = "SAN SEVERINO"
        ElencoComuni(11097).Provincia = "MC"
        ElencoComuni(11097).Codice = "I156"
        ElencoComuni(11097).CAP = ""

        ElencoComuni(11098).Comune = "SAN SEVERINO"
        ElencoComuni(11098).Provincia = "PZ"
        ElencoComuni(11098).Codice = "I157"
        ElencoComuni(11098).CAP = ""

        ElencoComuni(11099).Comune = "SAN SEVERINO LUCANO"
        ElencoComuni(11099).Provincia = "PZ"
        ElencoComuni(11099).Codice = "I157"
        ElencoComuni(11099).CAP = "85030"

        ElencoComuni(11100).Comune = "SAN SEVERINO MARCHE"
        ElencoComuni(11100).Provincia = "MC"
        ElencoComuni(11100).Codice = "I156"
        ElencoComuni(11100).CAP = "62027"

        ' SAN SEVERINO ROTA starts like both SAN SEVERINO rows, but it is under SA with "F138",
        ' matching neither of them. A shared start of name does not mean a shared Codice.
        ElencoComuni(11101).Comune = "SAN SEVERINO ROTA"
        ElencoComuni(11101).Provincia = "SA"
        ElencoComuni(11101).Codice = "F138"
        ElencoComuni(11101).CAP = ""

        ElencoComuni(11102).Comune = "SAN SEVERO"
        ElencoComuni(11102).Provincia = "FG"
        ElencoComuni(11102).Codice = "I158"
        ElencoComuni(11102).CAP = "71016"

        ' Some Comune values hold two forms of the name joined by " * ". An exact comparison
        ' against only one of the forms will not match such a row.
        ElencoComuni(11103).Comune = "SAN SIGISMONDO * SANKT SIGMUND"
        ElencoComuni(11103).Provincia = "BZ"
        ElencoComuni(11103).Codice = "I159"
        ElencoComuni(11103).CAP = ""

        ElencoComuni(11104).Comune = "SAN SILLO"
        ElencoComuni(11104).Provincia = "CR"
        ElencoComuni(11104).Codice = "I160"
        ElencoComuni(11104).CAP = ""

        ElencoComuni(11105).Comune = "SAN SILVESTRO"
        ElencoComuni(11105).Provincia = "CH"
        ElencoComuni(11105).Codice = "I161"
        ElencoComuni(11105).CAP = ""

        ElencoComuni(11106).Comune = "SAN SILVESTRO"
        ElencoComuni(11106).Provincia = "CH"
        ElencoComuni(11106).Codice = "I161"
        ElencoComuni(11106).CAP = ""


        ElencoComuni(11107).Comune = "SAN SILVESTRO"
        ElencoComuni(11107).Provincia = "CH"
        ElencoComuni(11107).Codice = "I161"
        ElencoComuni(11107).CAP = ""


        ElencoComuni(11108).Comune = "SAN SILVESTRO"
        ElencoComuni(11108).Provincia = "CH"
        ElencoComuni(11108).Codice = "I161"
        ElencoComuni(11108).CAP = ""

        ElencoComuni(11109).Comune = "SAN SIRO"
        ElencoComuni(11109).Provincia = "CO"
        ElencoComuni(11109).Codice = "I162"
        ElencoComuni(11109).CAP = ""
        ElencoComuni(11110).Comune = "SAN SIRO"
        ElencoComuni(11110).Provincia = "CO"
        ElencoComuni(11110).Codice = "I162"
        ElencoComuni(11110).CAP = ""

        ElencoComuni(11111).Comune = "SAN SOSSIO"
        ElencoComuni(11111).Provincia = "AV"
        ElencoComuni(11111).Codice = "I163"
        ElencoComuni(11111).CAP = ""
        ElencoComuni(11112).Comune = "SAN SOSSIO BARONIA"
        ElencoComuni(11112).Provincia = "AV"
        ElencoComuni(11112).Codice = "I163"
        ElencoComuni(11112).CAP = "83050"

        ElencoComuni(11113).Comune = "SAN SOSTENE"
        ElencoComuni(11113).Provincia = "CZ"
        ElencoComuni(11113).Codice = "I164"
        ElencoComuni(11113).CAP = "88060"

        ' SAN SOSTENE comes before SAN SOSTI because 'E' precedes 'I' after "SAN SOST". The CAP
        ' "87010" here is also on SANTA CATERINA ALBANESE, and both rows are under CS.
        ElencoComuni(11114).Comune = "SAN SOSTI"
        ElencoComuni(11114).Provincia = "CS"
        ElencoComuni(11114).Codice = "I165"
        ElencoComuni(11114).CAP = "87010"

        ElencoComuni(11115).Comune = "SAN SPERATE"
        ElencoComuni(11115).Provincia = "CA"
        ElencoComuni(11115).Codice = "I166"
        ' CAP stays text because many postal codes begin with zero. Read as a number, "09026"
        ' becomes 9026 and no longer has five digits; "00030" further down would become 30.
        ElencoComuni(11115).CAP = "09026"

        ' Codes jump here: SAN SPERATE has "I166", SAN TAMMARO "I261", and SANTA BRIGIDA, further
        ' down, "I168". The code of one row cannot be worked out from the code of its neighbour.
        ElencoComuni(11116).Comune = "SAN TAMMARO"
        ElencoComuni(11116).Provincia = "CE"
        ElencoComuni(11116).Codice = "I261"
        ElencoComuni(11116).CAP = "81050"

        ElencoComuni(11117).Comune = "SAN TEODORO"
        ElencoComuni(11117).Provincia = "ME"
        ElencoComuni(11117).Codice = "I328"
        ElencoComuni(11117).CAP = "98030"

        ' Both SAN TEODORO rows carry a CAP, ME "98030" and NU "08020", so picking one by province
        ' gives a different postal code rather than an empty one. "98030" is also on SANTA
        ' DOMENICA VITTORIA under ME.
        ElencoComuni(11118).Comune = "SAN TEODORO"
        ElencoComuni(11118).Provincia = "NU"
        ElencoComuni(11118).Codice = "I329"
        ElencoComuni(11118).CAP = "08020"

        ElencoComuni(11119).Comune = "SAN TIZIANO DI GOIMNA"
        ElencoComuni(11119).Provincia = "BL"
        ElencoComuni(11119).Codice = "I345"
        ElencoComuni(11119).CAP = ""

        ElencoComuni(11120).Comune = "SAN TOMASO"
        ElencoComuni(11120).Provincia = "BL"
        ElencoComuni(11120).Codice = "I347"
        ElencoComuni(11120).CAP = ""

        ElencoComuni(11121).Comune = "SAN TOMASO AGORDINO"
        ElencoComuni(11121).Provincia = "BL"
        ElencoComuni(11121).Codice = "I347"
        ElencoComuni(11121).CAP = "32020"

        ' Eight rows begin with SAN VALENTINO, under CH, SA, BZ and PE, across seven distinct
        ' Comune values. Their codes link rows by value, not by position: I376 joins CH with PE,
        ' I377 stays within SA, and I379 covers two BZ names.
        ElencoComuni(11122).Comune = "SAN VALENTINO"
        ElencoComuni(11122).Provincia = "CH"
        ElencoComuni(11122).Codice = "I376"
        ElencoComuni(11122).CAP = ""

        ElencoComuni(11123).Comune = "SAN VALENTINO"
        ElencoComuni(11123).Provincia = "SA"
        ElencoComuni(11123).Codice = "I377"
        ElencoComuni(11123).CAP = ""

        ' This row and SAN VALENTINO ALLA MUTTA both hold "I379" under BZ, so a Codice search
        ' returns two different names. Neither of them has a CAP.
        ElencoComuni(11124).Comune = "SAN VALENTINO * SANKT VALENTIN"
        ElencoComuni(11124).Provincia = "BZ"
        ElencoComuni(11124).Codice = "I379"
        ElencoComuni(11124).CAP = ""

        ' Every Comune in this block that contains " * " contains it exactly once, so splitting on
        ' it yields two parts. The first part begins with SAN or SANTA, and the second may be a
        ' single word, as "BRENNER" is here.
        ElencoComuni(11125).Comune = "SAN VALENTINO AL BRENNERO * BRENNER"
        ElencoComuni(11125).Provincia = "BZ"
        ElencoComuni(11125).Codice = "I378"
        ElencoComuni(11125).CAP = ""

        ' This is the longest Comune in the block: 24 characters, then " * ", then 28 more, for 55
        ' in all. A fixed-width field or column narrower than that cuts it short.
        ElencoComuni(11126).Comune = "SAN VALENTINO ALLA MUTTA * SANKT VALENTIN AUF DER HAIDE"
        ElencoComuni(11126).Provincia = "BZ"
        ElencoComuni(11126).Codice = "I379"
        ElencoComuni(11126).CAP = ""

        ' This PE row shares "I376" with SAN VALENTINO under CH at index 11122, five slots up. It
        ' is the only row with that code that has a CAP, "65020".
        ElencoComuni(11127).Comune = "SAN VALENTINO IN ABRUZZO CITERIORE"
        ElencoComuni(11127).Provincia = "PE"
        ElencoComuni(11127).Codice = "I376"
        ElencoComuni(11127).CAP = "65020"

        ' "H019" appears on no other row here. It begins with H while both neighbours begin with
        ' I, another case where sorting by name does not keep codes in order.
        ElencoComuni(11128).Comune = "SAN VALENTINO IN PREDOI * PRETTAU"
        ElencoComuni(11128).Provincia = "BZ"
        ElencoComuni(11128).Codice = "H019"
        ElencoComuni(11128).CAP = ""

        ElencoComuni(11129).Comune = "SAN VALENTINO TORIO"
        ElencoComuni(11129).Provincia = "SA"
        ElencoComuni(11129).Codice = "I377"
        ElencoComuni(11129).CAP = "84010"

        ElencoComuni(11130).Comune = "SAN VARESE"
        ElencoComuni(11130).Provincia = "PV"
        ElencoComuni(11130).Codice = "I380"
        ElencoComuni(11130).CAP = ""

        ElencoComuni(11131).Comune = "SAN VENANZO"
        ElencoComuni(11131).Provincia = "TR"
        ElencoComuni(11131).Codice = "I381"
        ElencoComuni(11131).CAP = "05010"

        ' CAP "31020" is on SAN VENDEMIANO and also on SAN ZENONE DEGLI EZZELINI, both under TV.
        ' Even province plus CAP returns two rows here.
        ElencoComuni(11132).Comune = "SAN VENDEMIANO"
        ElencoComuni(11132).Provincia = "TV"
        ElencoComuni(11132).Codice = "I382"
        ElencoComuni(11132).CAP = "31020"

        ElencoComuni(11133).Comune = "SAN VERO CONGIUS"
        ElencoComuni(11133).Provincia = "CA"
        ElencoComuni(11133).Codice = "I383"
        ElencoComuni(11133).CAP = ""

        ' SAN VERO MILIS has one code, "I384", under both CA and OR, and only the OR row has a
        ' CAP. SANTA GIUSTA and SANDIGLIANO further down follow the same pattern.
        ElencoComuni(11134).Comune = "SAN VERO MILIS"
        ElencoComuni(11134).Provincia = "CA"
        ElencoComuni(11134).Codice = "I384"
        ElencoComuni(11134).CAP = ""

        ElencoComuni(11135).Comune = "SAN VERO MILIS"
        ElencoComuni(11135).Provincia = "OR"
        ElencoComuni(11135).Codice = "I384"
        ElencoComuni(11135).CAP = "09070"

        ElencoComuni(11136).Comune = "SAN VIGILIO"
        ElencoComuni(11136).Provincia = "BS"
        ElencoComuni(11136).Codice = "I385"
        ElencoComuni(11136).CAP = "25062"

        ElencoComuni(11137).Comune = "SAN VINCENZO"
        ElencoComuni(11137).Provincia = "CB"
        ElencoComuni(11137).Codice = "I387"
        ElencoComuni(11137).CAP = ""

        ElencoComuni(11138).Comune = "SAN VINCENZO"
        ElencoComuni(11138).Provincia = "CS"
        ElencoComuni(11138).Codice = "I388"
        ElencoComuni(11138).CAP = ""

        ElencoComuni(11139).Comune = "SAN VINCENZO"
        ElencoComuni(11139).Provincia = "AQ"
        ElencoComuni(11139).Codice = "I389"
        ElencoComuni(11139).CAP = ""

        ' Of the four SAN VINCENZO rows, only the LI one has a CAP, and its "I390" appears nowhere
        ' else. Each of the other three codes returns on one longer name: CB on A VOLTURNO, CS on
        ' LA COSTA and AQ on VALLE ROVETO.
        ElencoComuni(11140).Comune = "SAN VINCENZO"
        ElencoComuni(11140).Provincia = "LI"
        ElencoComuni(11140).Codice = "I390"
        ElencoComuni(11140).CAP = "57027"

        ElencoComuni(11141).Comune = "SAN VINCENZO A VOLTURNO"
        ElencoComuni(11141).Provincia = "CB"
        ElencoComuni(11141).Codice = "I387"
        ElencoComuni(11141).CAP = ""

        ElencoComuni(11142).Comune = "SAN VINCENZO DELLA FONTE"
        ElencoComuni(11142).Provincia = "AO"
        ElencoComuni(11142).Codice = "H676"
        ElencoComuni(11142).CAP = ""

        ElencoComuni(11143).Comune = "SAN VINCENZO LA COSTA"
        ElencoComuni(11143).Provincia = "CS"
        ElencoComuni(11143).Codice = "I388"
        ElencoComuni(11143).CAP = "87030"

        ElencoComuni(11144).Comune = "SAN VINCENZO VALLE ROVETO"
        ElencoComuni(11144).Provincia = "AQ"
        ElencoComuni(11144).Codice = "I389"
        ElencoComuni(11144).CAP = "67050"

        ElencoComuni(11145).Comune = "SAN VITALIANO"
        ElencoComuni(11145).Provincia = "NA"
        ElencoComuni(11145).Codice = "I391"
        ElencoComuni(11145).CAP = "80030"

        ' Eleven SAN VITO rows follow, one per province, with codes running from I392 to I402.
        ' Most of these codes recur below on a longer SAN VITO name.
        ElencoComuni(11146).Comune = "SAN VITO"
        ElencoComuni(11146).Provincia = "BL"
        ElencoComuni(11146).Codice = "I392"
        ElencoComuni(11146).CAP = ""

        ElencoComuni(11147).Comune = "SAN VITO"
        ElencoComuni(11147).Provincia = "CZ"
        ElencoComuni(11147).Codice = "I393"
        ElencoComuni(11147).CAP = ""

        ElencoComuni(11148).Comune = "SAN VITO"
        ElencoComuni(11148).Provincia = "CH"
        ElencoComuni(11148).Codice = "I394"
        ElencoComuni(11148).CAP = ""

        ElencoComuni(11149).Comune = "SAN VITO"
        ElencoComuni(11149).Provincia = "CR"
        ElencoComuni(11149).Codice = "I395"
        ElencoComuni(11149).CAP = ""

        ElencoComuni(11150).Comune = "SAN VITO"
        ElencoComuni(11150).Provincia = "LE"
        ElencoComuni(11150).Codice = "I396"
        ElencoComuni(11150).CAP = ""

        ElencoComuni(11151).Comune = "SAN VITO"
        ElencoComuni(11151).Provincia = "MI"
        ElencoComuni(11151).Codice = "I397"
        ElencoComuni(11151).CAP = ""

        ElencoComuni(11152).Comune = "SAN VITO"
        ElencoComuni(11152).Provincia = "PG"
        ElencoComuni(11152).Codice = "I398"
        ElencoComuni(11152).CAP = ""

        ElencoComuni(11153).Comune = "SAN VITO"
        ElencoComuni(11153).Provincia = "PU"
        ElencoComuni(11153).Codice = "I399"
        ElencoComuni(11153).CAP = ""

        ElencoComuni(11154).Comune = "SAN VITO"
        ElencoComuni(11154).Provincia = "RM"
        ElencoComuni(11154).Codice = "I400"
        ElencoComuni(11154).CAP = ""

        ElencoComuni(11155).Comune = "SAN VITO"
        ElencoComuni(11155).Provincia = "VI"
        ElencoComuni(11155).Codice = "I401"
        ElencoComuni(11155).CAP = ""

        ' SAN VITO under CA is the only one of the eleven SAN VITO rows with a CAP, "09040". Its
        ' code "I402" does not come back on any longer name.
        ElencoComuni(11156).Comune = "SAN VITO"
        ElencoComuni(11156).Provincia = "CA"
        ElencoComuni(11156).Codice = "I402"
        ElencoComuni(11156).CAP = "09040"

        ' SAN VITO AL TAGLIAMENTO (I403) and SAN VITO AL TORRE (I404) have codes that no short SAN
        ' VITO row holds. Not every longer name has a short partner, and SAN VITO DI FAGAGNA
        ' (I405) and SAN VITO LO CAPO (I407) are the same.
        ElencoComuni(11157).Comune = "SAN VITO AL TAGLIAMENTO"
        ElencoComuni(11157).Provincia = "PN"
        ElencoComuni(11157).Codice = "I403"
        ElencoComuni(11157).CAP = "33078"

        ElencoComuni(11158).Comune = "SAN VITO AL TORRE"
        ElencoComuni(11158).Provincia = "UD"
        ElencoComuni(11158).Codice = "I404"
        ElencoComuni(11158).CAP = "33050"

        ElencoComuni(11159).Comune = "SAN VITO CHIETINO"
        ElencoComuni(11159).Provincia = "CH"
        ElencoComuni(11159).Codice = "I394"
        ElencoComuni(11159).CAP = "66038"

        ' "I396" is on SAN VITO under LE and on SAN VITO DEI NORMANNI under BR, and "I398" is
        ' under both PG and TR further down. One Codice can carry more than one province, so the
        ' province cannot be derived from the code.
        ElencoComuni(11160).Comune = "SAN VITO DEI NORMANNI"
        ElencoComuni(11160).Provincia = "BR"
        ElencoComuni(11160).Codice = "I396"
        ElencoComuni(11160).CAP = "72019"

        ElencoComuni(11161).Comune = "SAN VITO DI CADORE"
        ElencoComuni(11161).Provincia = "BL"
        ElencoComuni(11161).Codice = "I392"
        ElencoComuni(11161).CAP = "32046"

        ElencoComuni(11162).Comune = "SAN VITO DI FAGAGNA"
        ElencoComuni(11162).Provincia = "UD"
        ElencoComuni(11162).Codice = "I405"
        ElencoComuni(11162).CAP = "33030"

        ElencoComuni(11163).Comune = "SAN VITO DI LEGUZZANO"
        ElencoComuni(11163).Provincia = "VI"
        ElencoComuni(11163).Codice = "I401"
        ElencoComuni(11163).CAP = "36030"

        ' SAN VITO DI VIPACCO and SANTA CROCE DI AIDUSSINA are the only GO rows in this block,
        ' with codes I406 and I180. Both have CAP "".
        ElencoComuni(11164).Comune = "SAN VITO DI VIPACCO"
        ElencoComuni(11164).Provincia = "GO"
        ElencoComuni(11164).Codice = "I406"
        ElencoComuni(11164).CAP = ""

        ElencoComuni(11165).Comune = "SAN VITO E MARTA"
        ElencoComuni(11165).Provincia = "MI"
        ElencoComuni(11165).Codice = "I397"
        ElencoComuni(11165).CAP = ""

        ElencoComuni(11166).Comune = "SAN VITO E MODESTO"
        ElencoComuni(11166).Provincia = "CR"
        ElencoComuni(11166).Codice = "I395"
        ElencoComuni(11166).CAP = ""

        ElencoComuni(11167).Comune = "SAN VITO IN MONTE"
        ElencoComuni(11167).Provincia = "TR"
        ElencoComuni(11167).Codice = "I398"
        ElencoComuni(11167).CAP = "05010"

        ElencoComuni(11168).Comune = "SAN VITO LO CAPO"
        ElencoComuni(11168).Provincia = "TP"
        ElencoComuni(11168).Codice = "I407"
        ElencoComuni(11168).CAP = "91010"

        ' SAN VITO ROMANO pairs with the RM SAN VITO row through "I400", fifteen slots earlier at
        ' 11154. Of the two, only this row has a CAP.
        ElencoComuni(11169).Comune = "SAN VITO ROMANO"
        ElencoComuni(11169).Provincia = "RM"
        ElencoComuni(11169).Codice = "I400"
        ElencoComuni(11169).CAP = "00030"

        ElencoComuni(11170).Comune = "SAN VITO SUL CESANO"
        ElencoComuni(11170).Provincia = "PU"
        ElencoComuni(11170).Codice = "I399"
        ElencoComuni(11170).CAP = ""

        ElencoComuni(11171).Comune = "SAN VITO SULLO IONIO"
        ElencoComuni(11171).Provincia = "CZ"
        ElencoComuni(11171).Codice = "I393"
        ElencoComuni(11171).CAP = ""

        ' SAN VITTORE under CE and SAN VITTORE DEL LAZIO under FR share "I408". It is one more
        ' code held under two provinces, alongside "I376" (CH, PE) and "I177" (FI, PI).
        ElencoComuni(11172).Comune = "SAN VITTORE"
        ElencoComuni(11172).Provincia = "CE"
        ElencoComuni(11172).Codice = "I408"
        ElencoComuni(11172).CAP = ""

        ElencoComuni(11173).Comune = "SAN VITTORE"
        ElencoComuni(11173).Provincia = "MI"
        ElencoComuni(11173).Codice = "I409"
        ElencoComuni(11173).CAP = ""

        ElencoComuni(11174).Comune = "SAN VITTORE DEL LAZIO"
        ElencoComuni(11174).Provincia = "FR"
        ElencoComuni(11174).Codice = "I408"
        ElencoComuni(11174).CAP = "03040"

        ElencoComuni(11175).Comune = "SAN VITTORE OLONA"
        ElencoComuni(11175).Provincia = "MI"
        ElencoComuni(11175).Codice = "I409"
        ElencoComuni(11175).CAP = "20028"

        ' The two SAN ZENO rows (BS, PV) pair with SAN ZENO NAVIGLIO and SAN ZENO E FOPPA. SAN
        ' ZENO DI MONTAGNA, under VR, has its own "I414" and sorts between the PV short row and
        ' its partner.
        ElencoComuni(11176).Comune = "SAN ZENO"
        ElencoComuni(11176).Provincia = "BS"
        ElencoComuni(11176).Codice = "I412"
        ElencoComuni(11176).CAP = ""

        ElencoComuni(11177).Comune = "SAN ZENO"
        ElencoComuni(11177).Provincia = "PV"
        ElencoComuni(11177).Codice = "I413"
        ElencoComuni(11177).CAP = ""

        ElencoComuni(11178).Comune = "SAN ZENO DI MONTAGNA"
        ElencoComuni(11178).Provincia = "VR"
        ElencoComuni(11178).Codice = "I414"
        ElencoComuni(11178).CAP = "37010"

        ElencoComuni(11179).Comune = "SAN ZENO E FOPPA"
        ElencoComuni(11179).Provincia = "PV"
        ElencoComuni(11179).Codice = "I413"
        ElencoComuni(11179).CAP = ""

        ElencoComuni(11180).Comune = "SAN ZENO NAVIGLIO"
        ElencoComuni(11180).Provincia = "BS"
        ElencoComuni(11180).Codice = "I412"
        ElencoComuni(11180).CAP = "25010"

        ' SAN ZENONE sorts after every SAN ZENO row because, after the shared "SAN ZENO", its next
        ' character 'N' follows the space found in names such as "SAN ZENO NAVIGLIO".
        ElencoComuni(11181).Comune = "SAN ZENONE"
        ElencoComuni(11181).Provincia = "MI"
        ElencoComuni(11181).Codice = "I415"
        ElencoComuni(11181).CAP = ""

        ElencoComuni(11182).Comune = "SAN ZENONE"
        ElencoComuni(11182).Provincia = "PV"
        ElencoComuni(11182).Codice = "I416"
        ElencoComuni(11182).CAP = ""

        ElencoComuni(11183).Comune = "SAN ZENONE"
        ElencoComuni(11183).Provincia = "TV"
        ElencoComuni(11183).Codice = "I417"
        ElencoComuni(11183).CAP = ""

        ElencoComuni(11184).Comune = "SAN ZENONE AL LAMBRO"
        ElencoComuni(11184).Provincia = "MI"
        ElencoComuni(11184).Codice = "I415"
        ElencoComuni(11184).CAP = "20070"

        ElencoComuni(11185).Comune = "SAN ZENONE AL PO"
        ElencoComuni(11185).Provincia = "PV"
        ElencoComuni(11185).Codice = "I416"
        ElencoComuni(11185).CAP = ""

        ElencoComuni(11186).Comune = "SAN ZENONE DEGLI EZZELINI"
        ElencoComuni(11186).Provincia = "TV"
        ElencoComuni(11186).Codice = "I417"
        ElencoComuni(11186).CAP = "31020"

        ' From SANARICA to SANSEPOLCRO the codes rise together with the names, from H757 to I155,
        ' with SANFRONT and SANFRONTE tied at H852. In the SAN-plus-space rows above, that does
        ' not hold.
        ElencoComuni(11187).Comune = "SANARICA"
        ElencoComuni(11187).Provincia = "LE"
        ElencoComuni(11187).Codice = "H757"
        ElencoComuni(11187).CAP = "73030"

        ElencoComuni(11188).Comune = "SANDIGLIANO"
        ElencoComuni(11188).Provincia = "VC"
        ElencoComuni(11188).Codice = "H821"
        ElencoComuni(11188).CAP = ""

        ElencoComuni(11189).Comune = "SANDIGLIANO"
        ElencoComuni(11189).Provincia = "BI"
        ElencoComuni(11189).Codice = "H821"
        ElencoComuni(11189).CAP = "13876"

        ElencoComuni(11190).Comune = "SANDRIGO"
        ElencoComuni(11190).Provincia = "VI"
        ElencoComuni(11190).Codice = "H829"
        ElencoComuni(11190).CAP = "36066"

        ' The trailing apostrophe in "SANFRE'" is part of the stored name. An exact match has to
        ' include it as written here.
        ElencoComuni(11191).Comune = "SANFRE'"
        ElencoComuni(11191).Provincia = "CN"
        ElencoComuni(11191).Codice = "H851"
        ElencoComuni(11191).CAP = "12040"

        ' SANFRONT and SANFRONTE share "H852" under CN, and only SANFRONT has a CAP. SANFRONT
        ' sorts first because it is a prefix of SANFRONTE.
        ElencoComuni(11192).Comune = "SANFRONT"
        ElencoComuni(11192).Provincia = "CN"
        ElencoComuni(11192).Codice = "H852"
        ElencoComuni(11192).CAP = "12030"

        ElencoComuni(11193).Comune = "SANFRONTE"
        ElencoComuni(11193).Provincia = "CN"
        ElencoComuni(11193).Codice = "H852"
        ElencoComuni(11193).CAP = ""

        ElencoComuni(11194).Comune = "SANGANO"
        ElencoComuni(11194).Provincia = "TO"
        ElencoComuni(11194).Codice = "H855"
        ElencoComuni(11194).CAP = "10090"

        ElencoComuni(11195).Comune = "SANGIANO"
        ElencoComuni(11195).Provincia = "VA"
        ElencoComuni(11195).Codice = "H872"
        ElencoComuni(11195).CAP = "21038"

        ElencoComuni(11196).Comune = "SANGINETO"
        ElencoComuni(11196).Provincia = "CS"
        ElencoComuni(11196).Codice = "H877"
        ElencoComuni(11196).CAP = "87020"

        ElencoComuni(11197).Comune = "SANGUINETTO"
        ElencoComuni(11197).Provincia = "VR"
        ElencoComuni(11197).Codice = "H944"
        ElencoComuni(11197).CAP = "37058"

        ElencoComuni(11198).Comune = "SANLURI"
        ElencoComuni(11198).Provincia = "CA"
        ElencoComuni(11198).Codice = "H974"
        ElencoComuni(11198).CAP = "09025"

        ElencoComuni(11199).Comune = "SANNAZZARO"
        ElencoComuni(11199).Provincia = "PV"
        ' Codice is text with a leading zero too: "I048" must keep its zero to stay four
        ' characters. Every Codice in this block is one capital letter followed by three digits.
        ElencoComuni(11199).Codice = "I048"
        ElencoComuni(11199).CAP = ""

        ' In "DE' BURGONDI" the apostrophe is followed by a space, so an exact match needs both
        ' characters as they are stored.
        ElencoComuni(11200).Comune = "SANNAZZARO DE' BURGONDI"
        ElencoComuni(11200).Provincia = "PV"
        ElencoComuni(11200).Codice = "I048"
        ElencoComuni(11200).CAP = "27039"

        ElencoComuni(11201).Comune = "SANNICANDRO DI BARI"
        ElencoComuni(11201).Provincia = "BA"
        ElencoComuni(11201).Codice = "I053"
        ElencoComuni(11201).CAP = "70028"

        ElencoComuni(11202).Comune = "SANNICANDRO GARGANICO"
        ElencoComuni(11202).Provincia = "FG"
        ElencoComuni(11202).Codice = "I054"
        ElencoComuni(11202).CAP = "71015"

        ElencoComuni(11203).Comune = "SANNICOLA"
        ElencoComuni(11203).Provincia = "LE"
        ElencoComuni(11203).Codice = "I059"
        ElencoComuni(11203).CAP = "73017"

        ElencoComuni(11204).Comune = "SANSEPOLCRO"
        ElencoComuni(11204).Provincia = "AR"
        ElencoComuni(11204).Codice = "I155"
        ElencoComuni(11204).CAP = "52037"

        ' SANSEPOLCRO comes before every SANTA row because its fourth character 'S' precedes 'T'.
        ElencoComuni(11205).Comune = "SANTA BRIGIDA"
        ElencoComuni(11205).Provincia = "BG"
        ElencoComuni(11205).Codice = "I168"
        ElencoComuni(11205).CAP = "24010"

        ' The three SANTA CATERINA rows run CL, CZ, CS by rising code, from I169 to I171. Their
        ' longer partners come back in the reverse order: CS (ALBANESE), CZ (DELLO IONIO), CL
        ' (VILLARMOSA).
        ElencoComuni(11206).Comune = "SANTA CATERINA"
        ElencoComuni(11206).Provincia = "CL"
        ElencoComuni(11206).Codice = "I169"
        ElencoComuni(11206).CAP = ""

        ElencoComuni(11207).Comune = "SANTA CATERINA"
        ElencoComuni(11207).Provincia = "CZ"
        ElencoComuni(11207).Codice = "I170"
        ElencoComuni(11207).CAP = ""

        ElencoComuni(11208).Comune = "SANTA CATERINA"
        ElencoComuni(11208).Provincia = "CS"
        ElencoComuni(11208).Codice = "I171"
        ElencoComuni(11208).CAP = ""

        ElencoComuni(11209).Comune = "SANTA CATERINA ALBANESE"
        ElencoComuni(11209).Provincia = "CS"
        ElencoComuni(11209).Codice = "I171"
        ElencoComuni(11209).CAP = "87010"

        ElencoComuni(11210).Comune = "SANTA CATERINA DELLO IONIO"
        ElencoComuni(11210).Provincia = "CZ"
        ElencoComuni(11210).Codice = "I170"
        ElencoComuni(11210).CAP = ""

        ElencoComuni(11211).Comune = "SANTA CATERINA VILLARMOSA"
        ElencoComuni(11211).Provincia = "CL"
        ElencoComuni(11211).Codice = "I169"
        ElencoComuni(11211).CAP = "93018"

        ElencoComuni(11212).Comune = "SANTA CESAREA"
        ElencoComuni(11212).Provincia = "LE"
        ElencoComuni(11212).Codice = "I172"
        ElencoComuni(11212).CAP = ""

        ElencoComuni(11213).Comune = "SANTA CESAREA TERME"
        ElencoComuni(11213).Provincia = "LE"
        ElencoComuni(11213).Codice = "I172"
        ElencoComuni(11213).CAP = "73020"

        ElencoComuni(11214).Comune = "SANTA CRISTINA"
        ElencoComuni(11214).Provincia = "PA"
        ElencoComuni(11214).Codice = "I174"
        ElencoComuni(11214).CAP = ""

        ElencoComuni(11215).Comune = "SANTA CRISTINA"
        ElencoComuni(11215).Provincia = "PV"
        ElencoComuni(11215).Codice = "I175"
        ElencoComuni(11215).CAP = ""

        ElencoComuni(11216).Comune = "SANTA CRISTINA"
        ElencoComuni(11216).Provincia = "RC"
        ElencoComuni(11216).Codice = "I176"
        ElencoComuni(11216).CAP = ""

        ' "I173" is held by three different Comune values under BZ: this one, IN GARDENA and
        ' VALGARDENA. None of them has a CAP, and a Codice search returns all three names.
        ElencoComuni(11217).Comune = "SANTA CRISTINA * SANKTA CHRISTINA"
        ElencoComuni(11217).Provincia = "BZ"
        ElencoComuni(11217).Codice = "I173"
        ElencoComuni(11217).CAP = ""

        ElencoComuni(11218).Comune = "SANTA CRISTINA D'ASPROMONTE"
        ElencoComuni(11218).Provincia = "RC"
        ElencoComuni(11218).Codice = "I176"
        ElencoComuni(11218).CAP = "89056"

        ElencoComuni(11219).Comune = "SANTA CRISTINA E BISSONE"
        ElencoComuni(11219).Provincia = "PV"
        ElencoComuni(11219).Codice = "I175"
        ElencoComuni(11219).CAP = "27010"

        ElencoComuni(11220).Comune = "SANTA CRISTINA GELA"
        ElencoComuni(11220).Provincia = "PA"
        ElencoComuni(11220).Codice = "I174"
        ElencoComuni(11220).CAP = "90030"

        ElencoComuni(11221).Comune = "SANTA CRISTINA IN GARDENA * SANKTA CHRISTINA"
        ElencoComuni(11221).Provincia = "BZ"
        ElencoComuni(11221).Codice = "I173"
        ElencoComuni(11221).CAP = ""

        ' This name is also 55 characters long: 25, then " * ", then 27. So two values in this
        ' block reach that length.
        ElencoComuni(11222).Comune = "SANTA CRISTINA VALGARDENA * SANKTA CHRISTINA IN GROEDEN"
        ElencoComuni(11222).Provincia = "BZ"
        ElencoComuni(11222).Codice = "I173"
        ElencoComuni(11222).CAP = ""

        ElencoComuni(11223).Comune = "SANTA CROCE"
        ElencoComuni(11223).Provincia = "FI"
        ElencoComuni(11223).Codice = "I177"
        ElencoComuni(11223).CAP = ""

        ElencoComuni(11224).Comune = "SANTA CROCE"
        ElencoComuni(11224).Provincia = "RG"
        ElencoComuni(11224).Codice = "I178"
        ElencoComuni(11224).CAP = ""

        ElencoComuni(11225).Comune = "SANTA CROCE CAMERINA"
        ElencoComuni(11225).Provincia = "RG"
        ElencoComuni(11225).Codice = "I178"
        ElencoComuni(11225).CAP = "97017"

        ' Two longer names share a code with no short row behind it. "I179" is on SANTA CROCE DEL
        ' SANNIO and on SANTA CROCE DI MORCONE, both under BN, and only the first has a CAP.
        ElencoComuni(11226).Comune = "SANTA CROCE DEL SANNIO"
        ElencoComuni(11226).Provincia = "BN"
        ElencoComuni(11226).Codice = "I179"
        ElencoComuni(11226).CAP = "82020"

        ElencoComuni(11227).Comune = "SANTA CROCE DI AIDUSSINA"
        ElencoComuni(11227).Provincia = "GO"
        ElencoComuni(11227).Codice = "I180"
        ElencoComuni(11227).CAP = ""

        ElencoComuni(11228).Comune = "SANTA CROCE DI MAGLIANO"
        ElencoComuni(11228).Provincia = "CB"
        ElencoComuni(11228).Codice = "I181"
        ElencoComuni(11228).CAP = "86047"

        ElencoComuni(11229).Comune = "SANTA CROCE DI MORCONE"
        ElencoComuni(11229).Provincia = "BN"
        ElencoComuni(11229).Codice = "I179"
        ElencoComuni(11229).CAP = ""

        ElencoComuni(11230).Comune = "SANTA CROCE SULL'ARNO"
        ElencoComuni(11230).Provincia = "PI"
        ElencoComuni(11230).Codice = "I177"
        ElencoComuni(11230).CAP = "56029"

        ElencoComuni(11231).Comune = "SANTA DOMENICA"
        ElencoComuni(11231).Provincia = "CS"
        ElencoComuni(11231).Codice = "I183"
        ElencoComuni(11231).CAP = ""

        ElencoComuni(11232).Comune = "SANTA DOMENICA"
        ElencoComuni(11232).Provincia = "ME"
        ElencoComuni(11232).Codice = "I184"
        ElencoComuni(11232).CAP = ""

        ' CAP "87020" here is also on SANGINETO. Both rows are under CS and have different codes.
        ElencoComuni(11233).Comune = "SANTA DOMENICA TALAO"
        ElencoComuni(11233).Provincia = "CS"
        ElencoComuni(11233).Codice = "I183"
        ElencoComuni(11233).CAP = "87020"

        ElencoComuni(11234).Comune = "SANTA DOMENICA VITTORIA"
        ElencoComuni(11234).Provincia = "ME"
        ElencoComuni(11234).Codice = "I184"
        ElencoComuni(11234).CAP = "98030"

        ElencoComuni(11235).Comune = "SANTA ELISABETTA"
        ElencoComuni(11235).Provincia = "AG"
        ElencoComuni(11235).Codice = "I185"
        ElencoComuni(11235).CAP = "92020"

        ElencoComuni(11236).Comune = "SANTA EUFEMIA"
        ElencoComuni(11236).Provincia = "BS"
        ElencoComuni(11236).Codice = "I186"
        ElencoComuni(11236).CAP = ""

        ElencoComuni(11237).Comune = "SANTA FIORA"
        ElencoComuni(11237).Provincia = "GR"
        ElencoComuni(11237).Codice = "I187"
        ElencoComuni(11237).CAP = "58037"

        ElencoComuni(11238).Comune = "SANTA FLAVIA"
        ElencoComuni(11238).Provincia = "PA"
        ElencoComuni(11238).Codice = "I188"
        ElencoComuni(11238).CAP = "90017"

        ' SANTA GIULETTA precedes SANTA GIULIA because 'E' comes before 'I' after "SANTA GIUL".
        ' Their codes, I203 and I204, happen to rise with the names.
        ElencoComuni(11239).Comune = "SANTA GIULETTA"
        ElencoComuni(11239).Provincia = "PV"
        ElencoComuni(11239).Codice = "I203"
        ElencoComuni(11239).CAP = "27046"

        ElencoComuni(11240).Comune = "SANTA GIULIA"
        ElencoComuni(11240).Provincia = "SV"
        ElencoComuni(11240).Codice = "I204"
        ElencoComuni(11240).CAP = ""

        ElencoComuni(11241).Comune = "SANTA GIULIA"
        ElencoComuni(11241).Provincia = "SV"
        ElencoComuni(11241).Codice = "I204"
        ElencoComuni(11241).CAP = ""

        ElencoComuni(11242).Comune = "SANTA GIUSTA"
        ElencoComuni(11242).Provincia = "CA"
        ElencoComuni(11242).Codice = "I205"
        ElencoComuni(11242).CAP = ""

        ElencoComuni(11243).Comune = "SANTA GIUSTA"
        ElencoComuni(11243).Provincia = "OR"
        ElencoComuni(11243).Codice = "I205"
        ElencoComuni(11243).CAP = "09096"

        ' SANTA GIUSTINA (BL, I206) and SANTA GIUSTINA IN COLLE (PD, I207) share the start of the
        ' name but not a code or a province. A prefix match on the name alone would pull in both.
        ElencoComuni(11244).Comune = "SANTA GIUSTINA"
        ElencoComuni(11244).Provincia = "BL"
        ElencoComuni(11244).Codice = "I206"
        ElencoComuni(11244).CAP = ""

        ElencoComuni(11245).Comune = "SANTA GIUSTINA IN COLLE"
        ElencoComuni(11245).Provincia = "PD"
        ElencoComuni(11245).Codice = "I207"
        ElencoComuni(11245).CAP = "35010"

        ' SANTA LUCE has I217 and SANTA LUCE-ORCIANO has I218, both under PI. The hyphen is part
        ' of the stored name, so the same words joined by a space make a different string.
        ElencoComuni(11246).Comune = "SANTA LUCE"
        ElencoComuni(11246).Provincia = "PI"
        ElencoComuni(11246).Codice = "I217"
        ElencoComuni(11246).CAP = "56040"

        ElencoComuni(11247).Comune = "SANTA LUCE-ORCIANO"
        ElencoComuni(11247).Provincia = "PI"
        ElencoComuni(11247).Codice = "I218"
        ElencoComuni(11247).CAP = ""

        ElencoComuni(11248).Comune = "SANTA LUCE-ORCIANO"
        ElencoComuni(11248).Provincia = "PI"
        ElencoComuni(11248).Codice = "I218"
        ElencoComuni(11248).CAP = ""

        ' The three SANTA LUCIA rows pair by code with the longer names below: AV-I219 with DI
        ' SERINO, ME-I220 with DEL MELA and TV-I221 with DI PIAVE. The AV pair lies furthest
        ' apart, from 11249 to 11254, the last slot written here.
        ElencoComuni(11249).Comune = "SANTA LUCIA"
        ElencoComuni(11249).Provincia = "AV"
        ElencoComuni(11249).Codice = "I219"
        ElencoComuni(11249).CAP = ""

        ElencoComuni(11250).Comune = "SANTA LUCIA"
        ElencoComuni(11250).Provincia = "ME"
        ElencoComuni(11250).Codice = "I220"
        ElencoComuni(11250).CAP = ""

        ElencoComuni(11251).Comune = "SANTA LUCIA"
        ElencoComuni(11251).Provincia = "TV"
        ElencoComuni(11251).Codice = "I221"
        ElencoComuni(11251).CAP = ""

        ElencoComuni(11252).Comune = "SANTA LUCIA DEL MELA"
        ElencoComuni(11252).Provincia = "ME"
        ElencoComuni(11252).Codice = "I220"
        ElencoComuni(11252).CAP = "98046"

        ElencoComuni(11253).Comune = "SANTA LUCIA DI PIAVE"
        ElencoComuni(11253).Provincia = "TV"
        ElencoComuni(11253).Codice = "I221"
        ElencoComuni(11253).CAP = "31025"

        ElencoComuni(11254).Comune = "SANTA LUCIA DI SERINO"
        ElencoComuni(11254).Provincia = "AV"
        ElencoComuni(11254).Codice = "I219"
        ElencoComuni(11254).CAP = "83020"
    End Sub

End Module
