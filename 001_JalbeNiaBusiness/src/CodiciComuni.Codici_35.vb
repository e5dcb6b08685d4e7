' Writes one fixed block of place records into ElencoComuni, slots 7034 through 7234, with each
' row setting four String fields: Comune, Provincia, Codice and CAP. The sub takes no input and
' reads nothing back; it consists entirely of assignments, so its only effect is the state of
' those 201 elements. Rows run in ascending character-code order of Comune. Many rows share a
' name, a Codice or a CAP, a few repeat all four values, and CAP is often empty, so any lookup
' over this block must expect several hits and blank fields.
Partial Module CodiciComuni
	''' <summary>
	''' Codici_35 is Private, so only members of the CodiciComuni module can call it. Every row
	''' overwrites all four fields of its element, so a second call leaves the same data. Each
	''' element from index 7034 to 7234 must already exist before the call. Otherwise the first bad
	''' index raises an exception, and every row after it stays unset.
	''' </summary>
	Private Sub Codici_35()
           ' CAP is held as text, so the leading zero of "08019" survives; stored as a number it
           ' would become 8019. Comparing two CAP values as strings also keeps all five characters
           ' aligned.
           ElencoComuni(7034).Comune = "MODOLO" : ElencoComuni(7034).Provincia = "NU" : ElencoComuni(7034).Codice = "F261" : ElencoComuni(7034).CAP = "08019"
           ElencoComuni(7035).Comune = "MODUGNO" : ElencoComuni(7035).Provincia = "BA" : ElencoComuni(7035).Codice = "F262" : ElencoComuni(7035).CAP = "70026"
           ElencoComuni(7036).Comune = "MOENA" : ElencoComuni(7036).Provincia = "TN" : ElencoComuni(7036).Codice = "F263" : ElencoComuni(7036).CAP = "38035"
           ' This is the first row with an empty CAP. Code that reads CAP must accept "" as a
           ' normal value: a check for exactly five digits fails on MOERNA even though its Codice
           ' F264 is set.
           ElencoComuni(7037).Comune = "MOERNA" : ElencoComuni(7037).Provincia = "TN" : ElencoComuni(7037).Codice = "F264" : ElencoComuni(7037).CAP = ""
           ' MOGGIO appears at 7038 (CO) and 7039 (LC) with the same Codice F265. A search on
           ' Comune alone returns both rows, and only the LC row has a CAP, "23817". Adding
           ' Provincia to the match separates them.
           ElencoComuni(7038).Comune = "MOGGIO" : ElencoComuni(7038).Provincia = "CO" : ElencoComuni(7038).Codice = "F265" : ElencoComuni(7038).CAP = ""
           ElencoComuni(7039).Comune = "MOGGIO" : ElencoComuni(7039).Provincia = "LC" : ElencoComuni(7039).Codice = "F265" : ElencoComuni(7039).CAP = "23817"
           ElencoComuni(7040).Comune = "MOGGIO UDINESE" : ElencoComuni(7040).Provincia = "UD" : ElencoComuni(7040).Codice = "F266" : ElencoComuni(7040).CAP = "33015"
           ElencoComuni(7041).Comune = "MOGLIA" : ElencoComuni(7041).Provincia = "MN" : ElencoComuni(7041).Codice = "F267" : ElencoComuni(7041).CAP = "46024"
           ' MOGLIANO has different codes in MC (F268) and TV (F269), so the name alone does not
           ' fix the Codice.
           ElencoComuni(7042).Comune = "MOGLIANO" : ElencoComuni(7042).Provincia = "MC" : ElencoComuni(7042).Codice = "F268" : ElencoComuni(7042).CAP = ""
           ElencoComuni(7043).Comune = "MOGLIANO" : ElencoComuni(7043).Provincia = "TV" : ElencoComuni(7043).Codice = "F269" : ElencoComuni(7043).CAP = ""
           ' F269 is used both here and by MOGLIANO at 7043. A first-match search by Codice
           ' therefore depends on scan direction. Scanning upward from 7034 gives "MOGLIANO" with
           ' an empty CAP. Scanning downward gives "MOGLIANO VENETO" with "31021".
           ElencoComuni(7044).Comune = "MOGLIANO VENETO" : ElencoComuni(7044).Provincia = "TV" : ElencoComuni(7044).Codice = "F269" : ElencoComuni(7044).CAP = "31021"
           ElencoComuni(7045).Comune = "MOGORELLA" : ElencoComuni(7045).Provincia = "CA" : ElencoComuni(7045).Codice = "F270" : ElencoComuni(7045).CAP = ""
           ' As with MOGGIO, one name and one Codice (F270) appear under two provinces, CA and OR.
           ' Only the OR row has a CAP, so "first row with a CAP" and "first row" give different
           ' answers for F270.
           ElencoComuni(7046).Comune = "MOGORELLA" : ElencoComuni(7046).Provincia = "OR" : ElencoComuni(7046).Codice = "F270" : ElencoComuni(7046).CAP = "09080"
           ElencoComuni(7047).Comune = "MOGORELLA RUINAS" : ElencoComuni(7047).Provincia = "CA" : ElencoComuni(7047).Codice = "F271" : ElencoComuni(7047).CAP = ""
           ElencoComuni(7048).Comune = "MOGORO" : ElencoComuni(7048).Provincia = "CA" : ElencoComuni(7048).Codice = "F272" : ElencoComuni(7048).CAP = ""
           ElencoComuni(7049).Comune = "MOGORO" : ElencoComuni(7049).Provincia = "OR" : ElencoComuni(7049).Codice = "F272" : ElencoComuni(7049).CAP = "09095"
           ElencoComuni(7050).Comune = "MOIANA" : ElencoComuni(7050).Provincia = "CO" : ElencoComuni(7050).Codice = "F273" : ElencoComuni(7050).CAP = ""
           ElencoComuni(7051).Comune = "MOIANO" : ElencoComuni(7051).Provincia = "BN" : ElencoComuni(7051).Codice = "F274" : ElencoComuni(7051).CAP = "82010"
           ElencoComuni(7052).Comune = "MOIMACCO" : ElencoComuni(7052).Provincia = "UD" : ElencoComuni(7052).Codice = "F275" : ElencoComuni(7052).CAP = "33040"
           ' MOIO occurs three times with three provinces and three codes. Worked case: Comune
           ' "MOIO" with Provincia "ME" selects 7054 and Codice F277. Each of these codes
           ' reappears on a longer name in the same province at 7056 to 7059.
           ElencoComuni(7053).Comune = "MOIO" : ElencoComuni(7053).Provincia = "BG" : ElencoComuni(7053).Codice = "F276" : ElencoComuni(7053).CAP = ""
           ElencoComuni(7054).Comune = "MOIO" : ElencoComuni(7054).Provincia = "ME" : ElencoComuni(7054).Codice = "F277" : ElencoComuni(7054).CAP = ""
           ElencoComuni(7055).Comune = "MOIO" : ElencoComuni(7055).Provincia = "SA" : ElencoComuni(7055).Codice = "F278" : ElencoComuni(7055).CAP = ""
           ElencoComuni(7056).Comune = "MOIO ALCANTARA" : ElencoComuni(7056).Provincia = "ME" : ElencoComuni(7056).Codice = "F277" : ElencoComuni(7056).CAP = "98030"
           ' The apostrophe in "MOIO DE' CALVI" is part of the stored text. A plain equality test
           ' against "MOIO DE CALVI" finds nothing, and a comparison that strips punctuation would
           ' be needed to match it.
           ElencoComuni(7057).Comune = "MOIO DE' CALVI" : ElencoComuni(7057).Provincia = "BG" : ElencoComuni(7057).Codice = "F276" : ElencoComuni(7057).CAP = "24010"
           ElencoComuni(7058).Comune = "MOIO DELLA CIVITELLA" : ElencoComuni(7058).Provincia = "SA" : ElencoComuni(7058).Codice = "F278" : ElencoComuni(7058).CAP = "84060"
           ' Rows 7058 and 7059 hold identical values in all four fields. A search that collects
           ' every match returns this place twice, and counting matching rows gives 2 for one
           ' Comune/Provincia/Codice combination.
           ElencoComuni(7059).Comune = "MOIO DELLA CIVITELLA" : ElencoComuni(7059).Provincia = "SA" : ElencoComuni(7059).Codice = "F278" : ElencoComuni(7059).CAP = "84060"
           ElencoComuni(7060).Comune = "MOIOLA" : ElencoComuni(7060).Provincia = "CN" : ElencoComuni(7060).Codice = "F279" : ElencoComuni(7060).CAP = "12010"
           ' Codice is not derived from position or from neighbouring rows: C210 sits between F279
           ' and F280. Other out-of-sequence codes in this block are M255 (7070), B947 (7090),
           ' D553 (7140) and A449 (7173). A code must always be read from its row, never
           ' interpolated.
           ElencoComuni(7061).Comune = "MOLA" : ElencoComuni(7061).Provincia = "ME" : ElencoComuni(7061).Codice = "C210" : ElencoComuni(7061).CAP = ""
           ElencoComuni(7062).Comune = "MOLA DI BARI" : ElencoComuni(7062).Provincia = "BA" : ElencoComuni(7062).Codice = "F280" : ElencoComuni(7062).CAP = "70042"
           ElencoComuni(7063).Comune = "MOLA E CASTELLONE" : ElencoComuni(7063).Provincia = "LT" : ElencoComuni(7063).Codice = "D708" : ElencoComuni(7063).CAP = ""
           ElencoComuni(7064).Comune = "MOLARE" : ElencoComuni(7064).Provincia = "AL" : ElencoComuni(7064).Codice = "F281" : ElencoComuni(7064).CAP = "15074"
           ElencoComuni(7065).Comune = "MOLASSANA" : ElencoComuni(7065).Provincia = "GE" : ElencoComuni(7065).Codice = "F282" : ElencoComuni(7065).CAP = "16138"
           ElencoComuni(7066).Comune = "MOLAZZANA" : ElencoComuni(7066).Provincia = "LU" : ElencoComuni(7066).Codice = "F283" : ElencoComuni(7066).CAP = "55020"
           ' Provincia here is "*" rather than a two-letter abbreviation, the Codice starts with
           ' Z, and CAP is empty. MONACO (7116) and MONGOLIA (7187) follow the same pattern.
           ' Grouping by Provincia produces a separate "*" group, and code that assumes two
           ' letters will mishandle these three rows.
           ElencoComuni(7067).Comune = "MOLDAVIA" : ElencoComuni(7067).Provincia = "*" : ElencoComuni(7067).Codice = "Z140" : ElencoComuni(7067).CAP = ""
           ElencoComuni(7068).Comune = "MOLFETTA" : ElencoComuni(7068).Provincia = "BA" : ElencoComuni(7068).Codice = "F284" : ElencoComuni(7068).CAP = "70056"
           ElencoComuni(7069).Comune = "MOLINA" : ElencoComuni(7069).Provincia = "CO" : ElencoComuni(7069).Codice = "F285" : ElencoComuni(7069).CAP = ""
           ElencoComuni(7070).Comune = "MOLINA ATERNO" : ElencoComuni(7070).Provincia = "AQ" : ElencoComuni(7070).Codice = "M255" : ElencoComuni(7070).CAP = "67020"
           ElencoComuni(7071).Comune = "MOLINA DI LEDRO" : ElencoComuni(7071).Provincia = "TN" : ElencoComuni(7071).Codice = "F286" : ElencoComuni(7071).CAP = "38060"
           ElencoComuni(7072).Comune = "MOLINARA" : ElencoComuni(7072).Provincia = "BN" : ElencoComuni(7072).Codice = "F287" : ElencoComuni(7072).CAP = "82020"
           ElencoComuni(7073).Comune = "MOLINELLA" : ElencoComuni(7073).Provincia = "BO" : ElencoComuni(7073).Codice = "F288" : ElencoComuni(7073).CAP = "40062"
           ElencoComuni(7074).Comune = "MOLINI DI COLOGNOLA" : ElencoComuni(7074).Provincia = "BG" : ElencoComuni(7074).Codice = "F289" : ElencoComuni(7074).CAP = ""
           ElencoComuni(7075).Comune = "MOLINI DI TRIORA" : ElencoComuni(7075).Provincia = "IM" : ElencoComuni(7075).Codice = "F290" : ElencoComuni(7075).CAP = "18010"
           ' Comune here contains " * ", joining two forms of the name. An equality test on
           ' "MOLINI DI TURES" alone misses this row. Matching either form needs a substring test
           ' or a split on " * ".
           ElencoComuni(7076).Comune = "MOLINI DI TURES * MUEHLEN" : ElencoComuni(7076).Provincia = "BZ" : ElencoComuni(7076).Codice = "F291" : ElencoComuni(7076).CAP = ""
           ElencoComuni(7077).Comune = "MOLINO ALZANO" : ElencoComuni(7077).Provincia = "AL" : ElencoComuni(7077).Codice = "F292" : ElencoComuni(7077).CAP = ""
           ' This row repeats 7077 in every field, so MOLINO ALZANO is listed twice with no CAP in
           ' either copy.
           ElencoComuni(7078).Comune = "MOLINO ALZANO" : ElencoComuni(7078).Provincia = "AL" : ElencoComuni(7078).Codice = "F292" : ElencoComuni(7078).CAP = ""
           ElencoComuni(7079).Comune = "MOLINO DEI TORTI" : ElencoComuni(7079).Provincia = "AL" : ElencoComuni(7079).Codice = "F293" : ElencoComuni(7079).CAP = "15050"
           ' This row repeats 7079 in every field as well. A de-duplication on all four fields
           ' would shrink this pair to one row without losing data.
           ElencoComuni(7080).Comune = "MOLINO DEI TORTI" : ElencoComuni(7080).Provincia = "AL" : ElencoComuni(7080).Codice = "F293" : ElencoComuni(7080).CAP = "15050"
           ElencoComuni(7081).Comune = "MOLISE" : ElencoComuni(7081).Provincia = "CB" : ElencoComuni(7081).Codice = "F294" : ElencoComuni(7081).CAP = "86020"
           ElencoComuni(7082).Comune = "MOLITERNO" : ElencoComuni(7082).Provincia = "PZ" : ElencoComuni(7082).Codice = "F295" : ElencoComuni(7082).CAP = "85050"
           ElencoComuni(7083).Comune = "MOLLARO" : ElencoComuni(7083).Provincia = "TN" : ElencoComuni(7083).Codice = "F296" : ElencoComuni(7083).CAP = "38010"
           ElencoComuni(7084).Comune = "MOLLIA" : ElencoComuni(7084).Provincia = "VC" : ElencoComuni(7084).Codice = "F297" : ElencoComuni(7084).CAP = "13020"
           ElencoComuni(7085).Comune = "MOLLIERES" : ElencoComuni(7085).Provincia = "TO" : ElencoComuni(7085).Codice = "F298" : ElencoComuni(7085).CAP = ""
           ElencoComuni(7086).Comune = "MOLO" : ElencoComuni(7086).Provincia = "AG" : ElencoComuni(7086).Codice = "F299" : ElencoComuni(7086).CAP = ""
           ElencoComuni(7087).Comune = "MOLO" : ElencoComuni(7087).Provincia = "AL" : ElencoComuni(7087).Codice = "F300" : ElencoComuni(7087).CAP = ""
           ' MOLO DI BORBERA shares F300 with MOLO at 7087, and both CAP fields are empty. So a
           ' lookup of a CAP by Codice can fail for F300 even after trying every row with that
           ' code in this block.
           ElencoComuni(7088).Comune = "MOLO DI BORBERA" : ElencoComuni(7088).Provincia = "AL" : ElencoComuni(7088).Codice = "F300" : ElencoComuni(7088).CAP = ""
           ElencoComuni(7089).Comune = "MOLOCHIO" : ElencoComuni(7089).Provincia = "RC" : ElencoComuni(7089).Codice = "F301" : ElencoComuni(7089).CAP = "89010"
           ElencoComuni(7090).Comune = "MOLOGNO" : ElencoComuni(7090).Provincia = "BG" : ElencoComuni(7090).Codice = "B947" : ElencoComuni(7090).CAP = ""
           ElencoComuni(7091).Comune = "MOLTEDO INFERIORE" : ElencoComuni(7091).Provincia = "IM" : ElencoComuni(7091).Codice = "F302" : ElencoComuni(7091).CAP = ""
           ElencoComuni(7092).Comune = "MOLTEDO SUPERIORE" : ElencoComuni(7092).Provincia = "IM" : ElencoComuni(7092).Codice = "F303" : ElencoComuni(7092).CAP = ""
           ElencoComuni(7093).Comune = "MOLTENO" : ElencoComuni(7093).Provincia = "CO" : ElencoComuni(7093).Codice = "F304" : ElencoComuni(7093).CAP = ""
           ' The CO/LC pair for MOLTENO repeats the MOGGIO layout: same name, same Codice F304,
           ' and only the LC row has a CAP.
           ElencoComuni(7094).Comune = "MOLTENO" : ElencoComuni(7094).Provincia = "LC" : ElencoComuni(7094).Codice = "F304" : ElencoComuni(7094).CAP = "23847"
           ElencoComuni(7095).Comune = "MOLTRASIO" : ElencoComuni(7095).Provincia = "CO" : ElencoComuni(7095).Codice = "F305" : ElencoComuni(7095).CAP = "22010"
           ElencoComuni(7096).Comune = "MOLVENA" : ElencoComuni(7096).Provincia = "VI" : ElencoComuni(7096).Codice = "F306" : ElencoComuni(7096).CAP = "36060"
           ElencoComuni(7097).Comune = "MOLVENO" : ElencoComuni(7097).Provincia = "TN" : ElencoComuni(7097).Codice = "F307" : ElencoComuni(7097).CAP = "38018"
           ElencoComuni(7098).Comune = "MOMBALDONE" : ElencoComuni(7098).Provincia = "AT" : ElencoComuni(7098).Codice = "F308" : ElencoComuni(7098).CAP = "14050"
           ElencoComuni(7099).Comune = "MOMBARCARO" : ElencoComuni(7099).Provincia = "CN" : ElencoComuni(7099).Codice = "F309" : ElencoComuni(7099).CAP = "12070"
           ElencoComuni(7100).Comune = "MOMBAROCCIO" : ElencoComuni(7100).Provincia = "PU" : ElencoComuni(7100).Codice = "F310" : ElencoComuni(7100).CAP = ""
           ElencoComuni(7101).Comune = "MOMBARUZZO" : ElencoComuni(7101).Provincia = "AT" : ElencoComuni(7101).Codice = "F311" : ElencoComuni(7101).CAP = "14046"
           ElencoComuni(7102).Comune = "MOMBASIGLIO" : ElencoComuni(7102).Provincia = "CN" : ElencoComuni(7102).Codice = "F312" : ElencoComuni(7102).CAP = "12070"
           ElencoComuni(7103).Comune = "MOMBELLO" : ElencoComuni(7103).Provincia = "AL" : ElencoComuni(7103).Codice = "F313" : ElencoComuni(7103).CAP = ""
           ElencoComuni(7104).Comune = "MOMBELLO" : ElencoComuni(7104).Provincia = "CO" : ElencoComuni(7104).Codice = "F314" : ElencoComuni(7104).CAP = ""
           ElencoComuni(7105).Comune = "MOMBELLO" : ElencoComuni(7105).Provincia = "TO" : ElencoComuni(7105).Codice = "F315" : ElencoComuni(7105).CAP = ""
           ElencoComuni(7106).Comune = "MOMBELLO DI TORINO" : ElencoComuni(7106).Provincia = "TO" : ElencoComuni(7106).Codice = "F315" : ElencoComuni(7106).CAP = "10020"
           ' MOMBELLO LAGO MAGGIORE is in VA but shares F314 with MOMBELLO in CO at 7104. Mapping
           ' Codice to Provincia is therefore not one-to-one: F314 yields two different provinces
           ' depending on which row is hit.
           ElencoComuni(7107).Comune = "MOMBELLO LAGO MAGGIORE" : ElencoComuni(7107).Provincia = "VA" : ElencoComuni(7107).Codice = "F314" : ElencoComuni(7107).CAP = ""
           ' F313 also links MOMBELLO in AL (7103) to this row. Of the four F313/F314/F315 rows
           ' spread over 7103 to 7108, only this one and 7106 carry a CAP.
           ElencoComuni(7108).Comune = "MOMBELLO MONFERRATO" : ElencoComuni(7108).Provincia = "AL" : ElencoComuni(7108).Codice = "F313" : ElencoComuni(7108).CAP = "15020"
           ElencoComuni(7109).Comune = "MOMBERCELLI" : ElencoComuni(7109).Provincia = "AT" : ElencoComuni(7109).Codice = "F316" : ElencoComuni(7109).CAP = "14047"
           ElencoComuni(7110).Comune = "MOMO" : ElencoComuni(7110).Provincia = "NO" : ElencoComuni(7110).Codice = "F317" : ElencoComuni(7110).CAP = "28015"
           ElencoComuni(7111).Comune = "MOMPANTERO" : ElencoComuni(7111).Provincia = "TO" : ElencoComuni(7111).Codice = "F318" : ElencoComuni(7111).CAP = "10059"
           ElencoComuni(7112).Comune = "MOMPEO" : ElencoComuni(7112).Provincia = "RI" : ElencoComuni(7112).Codice = "F319" : ElencoComuni(7112).CAP = "02040"
           ' CAP values repeat across unrelated places: "15050" appears on MOLINO DEI TORTI,
           ' MOMPERONE and MONTACUTO (AL). A lookup by CAP must expect several rows.
           ElencoComuni(7113).Comune = "MOMPERONE" : ElencoComuni(7113).Provincia = "AL" : ElencoComuni(7113).Codice = "F320" : ElencoComuni(7113).CAP = "15050"
           ElencoComuni(7114).Comune = "MOMPIANO" : ElencoComuni(7114).Provincia = "BS" : ElencoComuni(7114).Codice = "F321" : ElencoComuni(7114).CAP = "25133"
           ElencoComuni(7115).Comune = "MONACILIONI" : ElencoComuni(7115).Provincia = "CB" : ElencoComuni(7115).Codice = "F322" : ElencoComuni(7115).CAP = "86040"
           ' MONACO is one of the three "*" rows; see 7067.
           ElencoComuni(7116).Comune = "MONACO" : ElencoComuni(7116).Provincia = "*" : ElencoComuni(7116).Codice = "Z123" : ElencoComuni(7116).CAP = ""
           ElencoComuni(7117).Comune = "MONALE" : ElencoComuni(7117).Provincia = "AT" : ElencoComuni(7117).Codice = "F323" : ElencoComuni(7117).CAP = "14013"
           ElencoComuni(7118).Comune = "MONASTERACE" : ElencoComuni(7118).Provincia = "RC" : ElencoComuni(7118).Codice = "F324" : ElencoComuni(7118).CAP = "89040"
           ElencoComuni(7119).Comune = "MONASTERO" : ElencoComuni(7119).Provincia = "AL" : ElencoComuni(7119).Codice = "F325" : ElencoComuni(7119).CAP = ""
           ElencoComuni(7120).Comune = "MONASTERO" : ElencoComuni(7120).Provincia = "CN" : ElencoComuni(7120).Codice = "F326" : ElencoComuni(7120).CAP = ""
           ElencoComuni(7121).Comune = "MONASTERO" : ElencoComuni(7121).Provincia = "TO" : ElencoComuni(7121).Codice = "F327" : ElencoComuni(7121).CAP = ""
           ElencoComuni(7122).Comune = "MONASTERO BORMIDA" : ElencoComuni(7122).Provincia = "AT" : ElencoComuni(7122).Codice = "F325" : ElencoComuni(7122).CAP = "14058"
           ElencoComuni(7123).Comune = "MONASTERO DI LANZO" : ElencoComuni(7123).Provincia = "TO" : ElencoComuni(7123).Codice = "F327" : ElencoComuni(7123).CAP = "10070"
           ElencoComuni(7124).Comune = "MONASTERO DI VASCO" : ElencoComuni(7124).Provincia = "CN" : ElencoComuni(7124).Codice = "F326" : ElencoComuni(7124).CAP = "12080"
           ElencoComuni(7125).Comune = "MONASTEROLO" : ElencoComuni(7125).Provincia = "BG" : ElencoComuni(7125).Codice = "F328" : ElencoComuni(7125).CAP = "24060"
           ' MONASTEROLO is entered twice under CN with different codes, F329 here and F330 at
           ' 7127. Even Comune plus Provincia leaves two candidates, and only Codice tells them
           ' apart.
           ElencoComuni(7126).Comune = "MONASTEROLO" : ElencoComuni(7126).Provincia = "CN" : ElencoComuni(7126).Codice = "F329" : ElencoComuni(7126).CAP = ""
           ElencoComuni(7127).Comune = "MONASTEROLO" : ElencoComuni(7127).Provincia = "CN" : ElencoComuni(7127).Codice = "F330" : ElencoComuni(7127).CAP = ""
           ElencoComuni(7128).Comune = "MONASTEROLO" : ElencoComuni(7128).Provincia = "TO" : ElencoComuni(7128).Codice = "F331" : ElencoComuni(7128).CAP = ""
           ElencoComuni(7129).Comune = "MONASTEROLO CASOTTO" : ElencoComuni(7129).Provincia = "CN" : ElencoComuni(7129).Codice = "F329" : ElencoComuni(7129).CAP = "12080"
           ' The spellings "CASSOTO" and "CASOTTO" (7129) differ, yet both have Provincia CN and
           ' Codice F329. An exact-name search finds one row; a search by F329 finds 7126, 7129
           ' and 7130.
           ElencoComuni(7130).Comune = "MONASTEROLO CASSOTO" : ElencoComuni(7130).Provincia = "CN" : ElencoComuni(7130).Codice = "F329" : ElencoComuni(7130).CAP = ""
           ElencoComuni(7131).Comune = "MONASTEROLO DEL CASTELLO" : ElencoComuni(7131).Provincia = "BG" : ElencoComuni(7131).Codice = "F328" : ElencoComuni(7131).CAP = ""
           ElencoComuni(7132).Comune = "MONASTEROLO DI SAVIGLIANO" : ElencoComuni(7132).Provincia = "CN" : ElencoComuni(7132).Codice = "F330" : ElencoComuni(7132).CAP = "12030"
           ElencoComuni(7133).Comune = "MONASTEROLO TORINESE" : ElencoComuni(7133).Provincia = "TO" : ElencoComuni(7133).Codice = "F331" : ElencoComuni(7133).CAP = "10070"
           ElencoComuni(7134).Comune = "MONASTIER" : ElencoComuni(7134).Provincia = "TV" : ElencoComuni(7134).Codice = "F332" : ElencoComuni(7134).CAP = "31050"
           ' Here the short name MONASTIER (7134) has the CAP "31050", and the longer MONASTIER DI
           ' TREVISO has an empty one. That is the reverse of MOGLIANO, so no rule such as "the
           ' longer name carries the CAP" holds.
           ElencoComuni(7135).Comune = "MONASTIER DI TREVISO" : ElencoComuni(7135).Provincia = "TV" : ElencoComuni(7135).Codice = "F332" : ElencoComuni(7135).CAP = ""
           ElencoComuni(7136).Comune = "MONASTIR" : ElencoComuni(7136).Provincia = "CA" : ElencoComuni(7136).Codice = "F333" : ElencoComuni(7136).CAP = "09023"
           ElencoComuni(7137).Comune = "MONATE" : ElencoComuni(7137).Provincia = "VA" : ElencoComuni(7137).Codice = "F334" : ElencoComuni(7137).CAP = ""
           ElencoComuni(7138).Comune = "MONCALIERI" : ElencoComuni(7138).Provincia = "TO" : ElencoComuni(7138).Codice = "F335" : ElencoComuni(7138).CAP = "10024"
           ElencoComuni(7139).Comune = "MONCALVO" : ElencoComuni(7139).Provincia = "AT" : ElencoComuni(7139).Codice = "F336" : ElencoComuni(7139).CAP = "14036"
           ' D553 breaks the F sequence again (see 7061). MONCENISIO still has a full CAP,
           ' "10050".
           ElencoComuni(7140).Comune = "MONCENISIO" : ElencoComuni(7140).Provincia = "TO" : ElencoComuni(7140).Codice = "D553" : ElencoComuni(7140).CAP = "10050"
           ElencoComuni(7141).Comune = "MONCESTINO" : ElencoComuni(7141).Provincia = "AL" : ElencoComuni(7141).Codice = "F337" : ElencoComuni(7141).CAP = "15020"
           ElencoComuni(7142).Comune = "MONCHIERO" : ElencoComuni(7142).Provincia = "CN" : ElencoComuni(7142).Codice = "F338" : ElencoComuni(7142).CAP = "12060"
           ElencoComuni(7143).Comune = "MONCHIERO NOVELLO" : ElencoComuni(7143).Provincia = "CN" : ElencoComuni(7143).Codice = "F339" : ElencoComuni(7143).CAP = ""
           ElencoComuni(7144).Comune = "MONCHIO" : ElencoComuni(7144).Provincia = "PR" : ElencoComuni(7144).Codice = "F340" : ElencoComuni(7144).CAP = ""
           ElencoComuni(7145).Comune = "MONCHIO DELLE CORTI" : ElencoComuni(7145).Provincia = "PR" : ElencoComuni(7145).Codice = "F340" : ElencoComuni(7145).CAP = "43010"
           ElencoComuni(7146).Comune = "MONCLASSICO" : ElencoComuni(7146).Provincia = "TN" : ElencoComuni(7146).Codice = "F341" : ElencoComuni(7146).CAP = "38020"
           ElencoComuni(7147).Comune = "MONCRIVELLO" : ElencoComuni(7147).Provincia = "VC" : ElencoComuni(7147).Codice = "F342" : ElencoComuni(7147).CAP = "13040"
           ElencoComuni(7148).Comune = "MONCUCCO" : ElencoComuni(7148).Provincia = "AL" : ElencoComuni(7148).Codice = "F343" : ElencoComuni(7148).CAP = ""
           ElencoComuni(7149).Comune = "MONCUCCO" : ElencoComuni(7149).Provincia = "MI" : ElencoComuni(7149).Codice = "F344" : ElencoComuni(7149).CAP = ""
           ' MONCUCCO is under MI twice with different codes, F344 and F345. As at 7126 and 7127,
           ' Comune plus Provincia is not enough to pick one row.
           ElencoComuni(7150).Comune = "MONCUCCO" : ElencoComuni(7150).Provincia = "MI" : ElencoComuni(7150).Codice = "F345" : ElencoComuni(7150).CAP = ""
           ElencoComuni(7151).Comune = "MONCUCCO DI MONZA" : ElencoComuni(7151).Provincia = "MI" : ElencoComuni(7151).Codice = "F345" : ElencoComuni(7151).CAP = ""
           ' This row repeats 7151 exactly, so F345 appears on three rows, 7150 to 7152, all under
           ' MI and all with empty CAP.
           ElencoComuni(7152).Comune = "MONCUCCO DI MONZA" : ElencoComuni(7152).Provincia = "MI" : ElencoComuni(7152).Codice = "F345" : ElencoComuni(7152).CAP = ""
           ' MONCUCCO TORINESE is in AT but shares F343 with MONCUCCO in AL at 7148, another
           ' Codice that resolves to two provinces.
           ElencoComuni(7153).Comune = "MONCUCCO TORINESE" : ElencoComuni(7153).Provincia = "AT" : ElencoComuni(7153).Codice = "F343" : ElencoComuni(7153).CAP = "14024"
           ElencoComuni(7154).Comune = "MONCUCCO VECCHIO" : ElencoComuni(7154).Provincia = "MI" : ElencoComuni(7154).Codice = "F344" : ElencoComuni(7154).CAP = ""
           ElencoComuni(7155).Comune = "MONDAINO" : ElencoComuni(7155).Provincia = "FC" : ElencoComuni(7155).Codice = "F346" : ElencoComuni(7155).CAP = ""
           ElencoComuni(7156).Comune = "MONDAINO" : ElencoComuni(7156).Provincia = "RN" : ElencoComuni(7156).Codice = "F346" : ElencoComuni(7156).CAP = "47836"
           ElencoComuni(7157).Comune = "MONDAVIO" : ElencoComuni(7157).Provincia = "PU" : ElencoComuni(7157).Codice = "F347" : ElencoComuni(7157).CAP = ""
           ElencoComuni(7158).Comune = "MONDOLFO" : ElencoComuni(7158).Provincia = "PU" : ElencoComuni(7158).Codice = "F348" : ElencoComuni(7158).CAP = ""
           ElencoComuni(7159).Comune = "MONDONICO" : ElencoComuni(7159).Provincia = "CO" : ElencoComuni(7159).Codice = "F349" : ElencoComuni(7159).CAP = ""
           ElencoComuni(7160).Comune = "MONDONIO" : ElencoComuni(7160).Provincia = "AL" : ElencoComuni(7160).Codice = "F350" : ElencoComuni(7160).CAP = ""
           ' The trailing apostrophe in "MONDOVI'" is stored text. Searching for "MONDOVI" misses
           ' it under equality, though a starts-with test would find it.
           ElencoComuni(7161).Comune = "MONDOVI'" : ElencoComuni(7161).Provincia = "CN" : ElencoComuni(7161).Codice = "F351" : ElencoComuni(7161).CAP = "12084"
           ElencoComuni(7162).Comune = "MONDRAGONE" : ElencoComuni(7162).Provincia = "CE" : ElencoComuni(7162).Codice = "F352" : ElencoComuni(7162).CAP = "81034"
           ElencoComuni(7163).Comune = "MONDRONE" : ElencoComuni(7163).Provincia = "TO" : ElencoComuni(7163).Codice = "F353" : ElencoComuni(7163).CAP = "10070"
           ElencoComuni(7164).Comune = "MONEGLIA" : ElencoComuni(7164).Provincia = "GE" : ElencoComuni(7164).Codice = "F354" : ElencoComuni(7164).CAP = "16030"
           ElencoComuni(7165).Comune = "MONESIGLIO" : ElencoComuni(7165).Provincia = "CN" : ElencoComuni(7165).Codice = "F355" : ElencoComuni(7165).CAP = "12077"
           ElencoComuni(7166).Comune = "MONFALCONE" : ElencoComuni(7166).Provincia = "GO" : ElencoComuni(7166).Codice = "F356" : ElencoComuni(7166).CAP = "34074"
           ElencoComuni(7167).Comune = "MONFESTINO IN SERRA MAZZONI" : ElencoComuni(7167).Provincia = "MO" : ElencoComuni(7167).Codice = "F357" : ElencoComuni(7167).CAP = ""
           ' These two names differ only by one space ("SERRA MAZZONI" against "SERRAMAZZONI") and
           ' share F357 and MO. Normalising spaces before comparing makes them identical.
           ElencoComuni(7168).Comune = "MONFESTINO IN SERRAMAZZONI" : ElencoComuni(7168).Provincia = "MO" : ElencoComuni(7168).Codice = "F357" : ElencoComuni(7168).CAP = ""
           ElencoComuni(7169).Comune = "MONFORTE" : ElencoComuni(7169).Provincia = "CN" : ElencoComuni(7169).Codice = "F358" : ElencoComuni(7169).CAP = ""
           ElencoComuni(7170).Comune = "MONFORTE" : ElencoComuni(7170).Provincia = "ME" : ElencoComuni(7170).Codice = "F359" : ElencoComuni(7170).CAP = ""
           ElencoComuni(7171).Comune = "MONFORTE D'ALBA" : ElencoComuni(7171).Provincia = "CN" : ElencoComuni(7171).Codice = "F358" : ElencoComuni(7171).CAP = "12065"
           ElencoComuni(7172).Comune = "MONFORTE SAN GIORGIO" : ElencoComuni(7172).Provincia = "ME" : ElencoComuni(7172).Codice = "F359" : ElencoComuni(7172).CAP = "98041"
           ' A449 is another code unrelated to the F sequence around it.
           ElencoComuni(7173).Comune = "MONFORTINO" : ElencoComuni(7173).Provincia = "RM" : ElencoComuni(7173).Codice = "A449" : ElencoComuni(7173).CAP = ""
           ElencoComuni(7174).Comune = "MONFUMO" : ElencoComuni(7174).Provincia = "TV" : ElencoComuni(7174).Codice = "F360" : ElencoComuni(7174).CAP = "31010"
           ElencoComuni(7175).Comune = "MONGARDINO" : ElencoComuni(7175).Provincia = "AT" : ElencoComuni(7175).Codice = "F361" : ElencoComuni(7175).CAP = "14040"
           ElencoComuni(7176).Comune = "MONGHEZZO DI FUORI * GETZENBERG" : ElencoComuni(7176).Provincia = "BZ" : ElencoComuni(7176).Codice = "F362" : ElencoComuni(7176).CAP = ""
           ' Both BZ rows share F362 and the second form "GETZENBERG" after " * ". Searching on
           ' that form alone returns two rows with different first parts.
           ElencoComuni(7177).Comune = "MONGHEZZO ESTERNO * GETZENBERG" : ElencoComuni(7177).Provincia = "BZ" : ElencoComuni(7177).Codice = "F362" : ElencoComuni(7177).CAP = ""
           ElencoComuni(7178).Comune = "MONGHIDORO" : ElencoComuni(7178).Provincia = "BO" : ElencoComuni(7178).Codice = "F363" : ElencoComuni(7178).CAP = "40063"
           ElencoComuni(7179).Comune = "MONGIANA" : ElencoComuni(7179).Provincia = "CZ" : ElencoComuni(7179).Codice = "F364" : ElencoComuni(7179).CAP = ""
           ElencoComuni(7180).Comune = "MONGIANA" : ElencoComuni(7180).Provincia = "VV" : ElencoComuni(7180).Codice = "F364" : ElencoComuni(7180).CAP = "89823"
           ElencoComuni(7181).Comune = "MONGIARDINO" : ElencoComuni(7181).Provincia = "AL" : ElencoComuni(7181).Codice = "F365" : ElencoComuni(7181).CAP = "15070"
           ElencoComuni(7182).Comune = "MONGIARDINO" : ElencoComuni(7182).Provincia = "MI" : ElencoComuni(7182).Codice = "F366" : ElencoComuni(7182).CAP = ""
           ElencoComuni(7183).Comune = "MONGIARDINO LIGURE" : ElencoComuni(7183).Provincia = "AL" : ElencoComuni(7183).Codice = "F365" : ElencoComuni(7183).CAP = "15060"
           ElencoComuni(7184).Comune = "MONGIARDINO SILLARO" : ElencoComuni(7184).Provincia = "MI" : ElencoComuni(7184).Codice = "F366" : ElencoComuni(7184).CAP = ""
           ElencoComuni(7185).Comune = "MONGIOVE" : ElencoComuni(7185).Provincia = "AO" : ElencoComuni(7185).Codice = "F367" : ElencoComuni(7185).CAP = ""
           ElencoComuni(7186).Comune = "MONGIUFFI MELIA" : ElencoComuni(7186).Provincia = "ME" : ElencoComuni(7186).Codice = "F368" : ElencoComuni(7186).CAP = "98030"
           ElencoComuni(7187).Comune = "MONGOLIA" : ElencoComuni(7187).Provincia = "*" : ElencoComuni(7187).Codice = "Z233" : ElencoComuni(7187).CAP = ""
           ElencoComuni(7188).Comune = "MONGRANDO" : ElencoComuni(7188).Provincia = "VC" : ElencoComuni(7188).Codice = "F369" : ElencoComuni(7188).CAP = ""
           ' MONGRANDO VC at 7188 comes before MONGRANDO BI at 7189. Equal names are therefore not
           ' ordered by Provincia, and the same holds for MONTALBANO MT before ME at 7225 and
           ' 7226. A binary search on Comune may land on either row of such a pair, so neighbours
           ' on both sides must be checked.
           ElencoComuni(7189).Comune = "MONGRANDO" : ElencoComuni(7189).Provincia = "BI" : ElencoComuni(7189).Codice = "F369" : ElencoComuni(7189).CAP = "13888"
           ElencoComuni(7190).Comune = "MONGRASSANO" : ElencoComuni(7190).Provincia = "CS" : ElencoComuni(7190).Codice = "F370" : ElencoComuni(7190).CAP = "87040"
           ElencoComuni(7191).Comune = "MONGUELFO * WELSBERG" : ElencoComuni(7191).Provincia = "BZ" : ElencoComuni(7191).Codice = "F371" : ElencoComuni(7191).CAP = ""
           ' This name has a hyphen on both sides of " * ". Splitting on "-" cuts through both
           ' forms, so splitting on " * " first keeps "MONGUELFO-TESIDO" and "WELSBERG-TAISTEN"
           ' whole.
           ElencoComuni(7192).Comune = "MONGUELFO-TESIDO * WELSBERG-TAISTEN" : ElencoComuni(7192).Provincia = "BZ" : ElencoComuni(7192).Codice = "F371" : ElencoComuni(7192).CAP = ""
           ElencoComuni(7193).Comune = "MONGUZZO" : ElencoComuni(7193).Provincia = "CO" : ElencoComuni(7193).Codice = "F372" : ElencoComuni(7193).CAP = "22040"
           ElencoComuni(7194).Comune = "MONIGA" : ElencoComuni(7194).Provincia = "BS" : ElencoComuni(7194).Codice = "F373" : ElencoComuni(7194).CAP = ""
           ElencoComuni(7195).Comune = "MONIGA DEL GARDA" : ElencoComuni(7195).Provincia = "BS" : ElencoComuni(7195).Codice = "F373" : ElencoComuni(7195).CAP = "25080"
           ElencoComuni(7196).Comune = "MONLEALE" : ElencoComuni(7196).Provincia = "AL" : ElencoComuni(7196).Codice = "F374" : ElencoComuni(7196).CAP = "15059"
           ElencoComuni(7197).Comune = "MONNO" : ElencoComuni(7197).Provincia = "BS" : ElencoComuni(7197).Codice = "F375" : ElencoComuni(7197).CAP = "25040"
           ElencoComuni(7198).Comune = "MONOPOLI" : ElencoComuni(7198).Provincia = "BA" : ElencoComuni(7198).Codice = "F376" : ElencoComuni(7198).CAP = "70043"
           ElencoComuni(7199).Comune = "MONREALE" : ElencoComuni(7199).Provincia = "PA" : ElencoComuni(7199).Codice = "F377" : ElencoComuni(7199).CAP = "90046"
           ElencoComuni(7200).Comune = "MONRUPINO" : ElencoComuni(7200).Provincia = "TS" : ElencoComuni(7200).Codice = "F378" : ElencoComuni(7200).CAP = "34016"
           ElencoComuni(7201).Comune = "MONSAMPIETRO MORICO" : ElencoComuni(7201).Provincia = "AP" : ElencoComuni(7201).Codice = "F379" : ElencoComuni(7201).CAP = "63029"
           ElencoComuni(7202).Comune = "MONSAMPOLO" : ElencoComuni(7202).Provincia = "AP" : ElencoComuni(7202).Codice = "F380" : ElencoComuni(7202).CAP = ""
           ElencoComuni(7203).Comune = "MONSAMPOLO DEL TRONTO" : ElencoComuni(7203).Provincia = "AP" : ElencoComuni(7203).Codice = "F380" : ElencoComuni(7203).CAP = "63030"
           ElencoComuni(7204).Comune = "MONSANO" : ElencoComuni(7204).Provincia = "AN" : ElencoComuni(7204).Codice = "F381" : ElencoComuni(7204).CAP = "60030"
           ElencoComuni(7205).Comune = "MONSELICE" : ElencoComuni(7205).Provincia = "PD" : ElencoComuni(7205).Codice = "F382" : ElencoComuni(7205).CAP = "35043"
           ElencoComuni(7206).Comune = "MONSERRATO" : ElencoComuni(7206).Provincia = "CA" : ElencoComuni(7206).Codice = "F383" : ElencoComuni(7206).CAP = "09042"
           ' This row repeats 7206 in every field, including CAP "09042", so a CAP lookup for
           ' "09042" returns the same place twice.
           ElencoComuni(7207).Comune = "MONSERRATO" : ElencoComuni(7207).Provincia = "CA" : ElencoComuni(7207).Codice = "F383" : ElencoComuni(7207).CAP = "09042"
           ElencoComuni(7208).Comune = "MONSUMMANO" : ElencoComuni(7208).Provincia = "PT" : ElencoComuni(7208).Codice = "F384" : ElencoComuni(7208).CAP = ""
           ElencoComuni(7209).Comune = "MONSUMMANO TERME" : ElencoComuni(7209).Provincia = "PT" : ElencoComuni(7209).Codice = "F384" : ElencoComuni(7209).CAP = "51015"
           ' In ordinal order the apostrophe (code 39) sorts before any letter, which places
           ' "MONTA'" ahead of "MONTABONE". A culture-aware comparison may order them differently,
           ' so a search that relies on the sort must use ordinal comparison.
           ElencoComuni(7210).Comune = "MONTA'" : ElencoComuni(7210).Provincia = "CN" : ElencoComuni(7210).Codice = "F385" : ElencoComuni(7210).CAP = "12046"
           ElencoComuni(7211).Comune = "MONTABONE" : ElencoComuni(7211).Provincia = "AT" : ElencoComuni(7211).Codice = "F386" : ElencoComuni(7211).CAP = "14040"
           ElencoComuni(7212).Comune = "MONTACUTO" : ElencoComuni(7212).Provincia = "AL" : ElencoComuni(7212).Codice = "F387" : ElencoComuni(7212).CAP = "15050"
           ElencoComuni(7213).Comune = "MONTACUTO" : ElencoComuni(7213).Provincia = "AP" : ElencoComuni(7213).Codice = "F388" : ElencoComuni(7213).CAP = ""
           ElencoComuni(7214).Comune = "MONTADAMO" : ElencoComuni(7214).Provincia = "AP" : ElencoComuni(7214).Codice = "F389" : ElencoComuni(7214).CAP = ""
           ElencoComuni(7215).Comune = "MONTAFIA" : ElencoComuni(7215).Provincia = "AT" : ElencoComuni(7215).Codice = "F390" : ElencoComuni(7215).CAP = "14014"
           ElencoComuni(7216).Comune = "MONTAGANO" : ElencoComuni(7216).Provincia = "CB" : ElencoComuni(7216).Codice = "F391" : ElencoComuni(7216).CAP = "86023"
           ElencoComuni(7217).Comune = "MONTAGNA" : ElencoComuni(7217).Provincia = "SO" : ElencoComuni(7217).Codice = "F393" : ElencoComuni(7217).CAP = ""
           ' The "*" (code 42) sorts before "I" (code 73), so this BZ row with F392 falls between
           ' the two SO rows with F393 at 7217 and 7219. Rows sharing a Codice are therefore not
           ' always adjacent.
           ElencoComuni(7218).Comune = "MONTAGNA * MONTAN" : ElencoComuni(7218).Provincia = "BZ" : ElencoComuni(7218).Codice = "F392" : ElencoComuni(7218).CAP = ""
           ElencoComuni(7219).Comune = "MONTAGNA IN VALTELLINA" : ElencoComuni(7219).Provincia = "SO" : ElencoComuni(7219).Codice = "F393" : ElencoComuni(7219).CAP = "23020"
           ElencoComuni(7220).Comune = "MONTAGNANA" : ElencoComuni(7220).Provincia = "PD" : ElencoComuni(7220).Codice = "F394" : ElencoComuni(7220).CAP = "35044"
           ElencoComuni(7221).Comune = "MONTAGNAREALE" : ElencoComuni(7221).Provincia = "ME" : ElencoComuni(7221).Codice = "F395" : ElencoComuni(7221).CAP = "98060"
           ElencoComuni(7222).Comune = "MONTAGNE" : ElencoComuni(7222).Provincia = "TN" : ElencoComuni(7222).Codice = "F396" : ElencoComuni(7222).CAP = "38070"
           ElencoComuni(7223).Comune = "MONTAGUTO" : ElencoComuni(7223).Provincia = "AV" : ElencoComuni(7223).Codice = "F397" : ElencoComuni(7223).CAP = "83030"
           ElencoComuni(7224).Comune = "MONTAIONE" : ElencoComuni(7224).Provincia = "FI" : ElencoComuni(7224).Codice = "F398" : ElencoComuni(7224).CAP = "50050"
           ElencoComuni(7225).Comune = "MONTALBANO" : ElencoComuni(7225).Provincia = "MT" : ElencoComuni(7225).Codice = "F399" : ElencoComuni(7225).CAP = ""
           ElencoComuni(7226).Comune = "MONTALBANO" : ElencoComuni(7226).Provincia = "ME" : ElencoComuni(7226).Codice = "F400" : ElencoComuni(7226).CAP = ""
           ElencoComuni(7227).Comune = "MONTALBANO DI ELICONA" : ElencoComuni(7227).Provincia = "ME" : ElencoComuni(7227).Codice = "F400" : ElencoComuni(7227).CAP = ""
           ' F400 is shared by three ME names at 7226 to 7228, and only "MONTALBANO ELICONA" has a
           ' CAP, "98065". A search by Codice has to scan past the first hit to find it.
           ElencoComuni(7228).Comune = "MONTALBANO ELICONA" : ElencoComuni(7228).Provincia = "ME" : ElencoComuni(7228).Codice = "F400" : ElencoComuni(7228).CAP = "98065"
           ' MONTALBANO JONICO shares F399 with MONTALBANO MT at 7225 and alone holds the CAP
           ' "75023".
           ElencoComuni(7229).Comune = "MONTALBANO JONICO" : ElencoComuni(7229).Provincia = "MT" : ElencoComuni(7229).Codice = "F399" : ElencoComuni(7229).CAP = "75023"
           ElencoComuni(7230).Comune = "MONTALBODDO" : ElencoComuni(7230).Provincia = "AN" : ElencoComuni(7230).Codice = "F401" : ElencoComuni(7230).CAP = ""
           ElencoComuni(7231).Comune = "MONTALCINO" : ElencoComuni(7231).Provincia = "SI" : ElencoComuni(7231).Codice = "F402" : ElencoComuni(7231).CAP = "53024"
           ElencoComuni(7232).Comune = "MONTALDEO" : ElencoComuni(7232).Provincia = "AL" : ElencoComuni(7232).Codice = "F403" : ElencoComuni(7232).CAP = "15060"
           ElencoComuni(7233).Comune = "MONTALDO" : ElencoComuni(7233).Provincia = "AL" : ElencoComuni(7233).Codice = "F404" : ElencoComuni(7233).CAP = ""
           ' This is the highest index written here, so ElencoComuni must reach at least 7234.
           ' MONTALDO differs from 7233 only in Provincia and Codice (CN/F405 against AL/F404),
           ' and both CAP fields are empty.
           ElencoComuni(7234).Comune = "MONTALDO" : ElencoComuni(7234).Provincia = "CN" : ElencoComuni(7234).Codice = "F405" : ElencoComuni(7234).CAP = ""
	End Sub
End Module
