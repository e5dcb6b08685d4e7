' Fills 201 consecutive rows of the ElencoComuni array, indices 4421 through 4621, with one place
' per row. Each row gets a Comune name, a Provincia tag (two letters, "*" or, in one row, empty),
' a Codice of one letter and three digits, and a CAP that is either five digits stored as text or
' an empty string. The one routine only writes and never reads the array back, so it depends on no
' earlier state except an array big enough to hold index 4621. Because the routine is Private
' inside a Partial Module, only code in CodiciComuni can call it.
Partial Module CodiciComuni
    ''' <summary>
    ''' Every row is written at a fixed literal index that rises by exactly one, and nothing is
    ''' computed. Adding a place therefore means picking a free index by hand without shifting the
    ''' literals that follow. Within this routine the rows ascend by Comune in ordinal character
    ''' order, where a space or an apostrophe sorts before a letter. That is why EL SALVADOR
    ''' precedes ELENA, DUE CARRARE precedes DUEMIGLIA and DOSSO DE' FRATI precedes DOSSO DEL LIRO.
    ''' </summary>
    Private Sub Codici_22()
        ' If the array's upper bound is below 4421, this first assignment raises
        ' IndexOutOfRangeException and the block writes nothing. If the bound falls somewhere
        ' between 4421 and 4620, the early rows are written and a later index throws, which leaves
        ' the block only partly filled.
        ElencoComuni(4421).Comune = "DOLCEACQUA"
        ElencoComuni(4421).Provincia = "IM"
        ElencoComuni(4421).Codice = "D318"
        ' Every row assigns all four fields, even when the value is an empty string. Running the
        ' routine a second time therefore resets each field of these rows to the listed value
        ' instead of keeping anything written in between.
        ElencoComuni(4421).CAP = "18035"

        ElencoComuni(4422).Comune = "DOLCEDO"
        ElencoComuni(4422).Provincia = "IM"
        ElencoComuni(4422).Codice = "D319"
        ElencoComuni(4422).CAP = "18100"

        ElencoComuni(4423).Comune = "DOLE"
        ElencoComuni(4423).Provincia = "GO"
        ElencoComuni(4423).Codice = "D320"
        ElencoComuni(4423).CAP = ""

        ' DOLEGNA and DOLEGNA DEL COLLIO at 4425 carry the same Codice, D321, and only the longer
        ' name has a CAP. A lookup by Codice alone can return two rows here, so a caller that
        ' wants a CAP has to choose the row whose CAP is not empty.
        ElencoComuni(4424).Comune = "DOLEGNA"
        ElencoComuni(4424).Provincia = "GO"
        ElencoComuni(4424).Codice = "D321"
        ElencoComuni(4424).CAP = ""

        ElencoComuni(4425).Comune = "DOLEGNA DEL COLLIO"
        ElencoComuni(4425).Provincia = "GO"
        ElencoComuni(4425).Codice = "D321"
        ElencoComuni(4425).CAP = "34070"

        ElencoComuni(4426).Comune = "DOLIANOVA"
        ElencoComuni(4426).Provincia = "CA"
        ElencoComuni(4426).Codice = "D323"
        ' CAP is held as text, so 09041 keeps its leading zero. Converting it with CInt gives
        ' 9041, and turning that number back into a five-character CAP needs zero padding. The
        ' same holds for 08022, 03045, 05015, 01034 and 07030 further down.
        ElencoComuni(4426).CAP = "09041"

        ElencoComuni(4427).Comune = "DOLINA"
        ElencoComuni(4427).Provincia = "TS"
        ElencoComuni(4427).Codice = "D324"
        ElencoComuni(4427).CAP = ""

        ElencoComuni(4428).Comune = "DOLO"
        ElencoComuni(4428).Provincia = "VE"
        ElencoComuni(4428).Codice = "D325"
        ElencoComuni(4428).CAP = "30031"

        ' DOLZAGO appears twice with the same Codice, D327: once under CO with no CAP and once
        ' under LC with 23843. Comune alone is therefore not a unique key; only name and Provincia
        ' together tell this pair apart.
        ElencoComuni(4429).Comune = "DOLZAGO"
        ElencoComuni(4429).Provincia = "CO"
        ElencoComuni(4429).Codice = "D327"
        ElencoComuni(4429).CAP = ""

        ElencoComuni(4430).Comune = "DOLZAGO"
        ElencoComuni(4430).Provincia = "LC"
        ElencoComuni(4430).Codice = "D327"
        ElencoComuni(4430).CAP = "23843"

        ElencoComuni(4431).Comune = "DOMANICO"
        ElencoComuni(4431).Provincia = "CS"
        ElencoComuni(4431).Codice = "D328"
        ElencoComuni(4431).CAP = "87030"

        ElencoComuni(4432).Comune = "DOMASO"
        ElencoComuni(4432).Provincia = "CO"
        ElencoComuni(4432).Codice = "D329"
        ElencoComuni(4432).CAP = "22013"

        ElencoComuni(4433).Comune = "DOMEGGE"
        ElencoComuni(4433).Provincia = "BL"
        ElencoComuni(4433).Codice = "D330"
        ElencoComuni(4433).CAP = ""

        ElencoComuni(4434).Comune = "DOMEGGE DI CADORE"
        ElencoComuni(4434).Provincia = "BL"
        ElencoComuni(4434).Codice = "D330"
        ElencoComuni(4434).CAP = "32040"

        ElencoComuni(4435).Comune = "DOMICELLA"
        ElencoComuni(4435).Provincia = "AV"
        ElencoComuni(4435).Codice = "D331"
        ElencoComuni(4435).CAP = "83020"

        ' Rows named after countries set Provincia to "*", use a Codice that starts with Z and
        ' leave CAP empty. This applies to DOMINICA, DOMINICANA REPUBBLICA, ECUADOR, EGITTO, EL
        ' SALVADOR, EMIRATI ARABI UNITI, ERITREA, ESTONIA and at least one ETIOPIA row. A filter
        ' on Provincia "*" separates them from rows that carry a province abbreviation.
        ElencoComuni(4436).Comune = "DOMINICA"
        ElencoComuni(4436).Provincia = "*"
        ElencoComuni(4436).Codice = "Z526"
        ElencoComuni(4436).CAP = ""

        ElencoComuni(4437).Comune = "DOMINICANA REPUBBLICA"
        ElencoComuni(4437).Provincia = "*"
        ElencoComuni(4437).Codice = "Z505"
        ElencoComuni(4437).CAP = ""

        ElencoComuni(4438).Comune = "DOMODOSSOLA"
        ElencoComuni(4438).Provincia = "NO"
        ElencoComuni(4438).Codice = "D332"
        ElencoComuni(4438).CAP = ""

        ' Like DOLZAGO, the pair at 4438 and 4439 shares one Codice (D332) across NO and VB, and
        ' only the VB row has a CAP. DONATO, DORIO, DORZANO, DRAPIA and DRUOGNO below repeat this
        ' shape. In each case the row with the empty CAP comes first.
        ElencoComuni(4439).Comune = "DOMODOSSOLA"
        ElencoComuni(4439).Provincia = "VB"
        ElencoComuni(4439).Codice = "D332"
        ElencoComuni(4439).CAP = "28845"

        ElencoComuni(4440).Comune = "DOMUS DE MARIA"
        ElencoComuni(4440).Provincia = "CA"
        ElencoComuni(4440).Codice = "D333"
        ElencoComuni(4440).CAP = "09010"

        ElencoComuni(4441).Comune = "DOMUSNOVAS"
        ElencoComuni(4441).Provincia = "CA"
        ElencoComuni(4441).Codice = "D334"
        ElencoComuni(4441).CAP = "09015"

        ' DOMUSNOVAS CANALES has its own code, D335, rather than the D334 of DOMUSNOVAS. A shared
        ' leading word in Comune therefore says nothing about shared codes, unlike DOLEGNA DEL
        ' COLLIO, which does reuse the code of its shorter name.
        ElencoComuni(4442).Comune = "DOMUSNOVAS CANALES"
        ElencoComuni(4442).Provincia = "CA"
        ElencoComuni(4442).Codice = "D335"
        ElencoComuni(4442).CAP = ""

        ElencoComuni(4443).Comune = "DON"
        ElencoComuni(4443).Provincia = "TN"
        ElencoComuni(4443).Codice = "D336"
        ElencoComuni(4443).CAP = "38011"

        ElencoComuni(4444).Comune = "DONADA"
        ElencoComuni(4444).Provincia = "RO"
        ElencoComuni(4444).Codice = "D337"
        ElencoComuni(4444).CAP = "45014"

        ElencoComuni(4445).Comune = "DONAS"
        ElencoComuni(4445).Provincia = "AO"
        ElencoComuni(4445).Codice = "D338"
        ElencoComuni(4445).CAP = ""

        ElencoComuni(4446).Comune = "DONATO"
        ElencoComuni(4446).Provincia = "VC"
        ElencoComuni(4446).Codice = "D339"
        ElencoComuni(4446).CAP = ""

        ElencoComuni(4447).Comune = "DONATO"
        ElencoComuni(4447).Provincia = "BI"
        ElencoComuni(4447).Codice = "D339"
        ElencoComuni(4447).CAP = "13893"

        ElencoComuni(4448).Comune = "DONELASCO"
        ElencoComuni(4448).Provincia = "PV"
        ElencoComuni(4448).Codice = "D340"
        ElencoComuni(4448).CAP = ""

        ElencoComuni(4449).Comune = "DONGO"
        ElencoComuni(4449).Provincia = "CO"
        ElencoComuni(4449).Codice = "D341"
        ElencoComuni(4449).CAP = "22014"

        ElencoComuni(4450).Comune = "DONIGALA"
        ElencoComuni(4450).Provincia = "CA"
        ElencoComuni(4450).Codice = "D342"
        ElencoComuni(4450).CAP = ""

        ' A second DONIGALA row has the same Provincia, CA, but Codice D343 where the first has
        ' D342. Even name plus province can match two rows with different codes here. The longer
        ' names at 4452 and 4453 reuse D342 and D343 respectively.
        ElencoComuni(4451).Comune = "DONIGALA"
        ElencoComuni(4451).Provincia = "CA"
        ElencoComuni(4451).Codice = "D343"
        ElencoComuni(4451).CAP = ""

        ElencoComuni(4452).Comune = "DONIGALA FENUGHEDU"
        ElencoComuni(4452).Provincia = "CA"
        ElencoComuni(4452).Codice = "D342"
        ElencoComuni(4452).CAP = ""

        ElencoComuni(4453).Comune = "DONIGALA SIURGUS"
        ElencoComuni(4453).Provincia = "CA"
        ElencoComuni(4453).Codice = "D343"
        ElencoComuni(4453).CAP = ""

        ' DONAS, DONNAS and DONNAZ all carry D338 in AO, and only DONNAS has a CAP. A search for
        ' D338 finds three rows. DONAS sits nine rows earlier at 4445, so the matches are not all
        ' adjacent.
        ElencoComuni(4454).Comune = "DONNAS"
        ElencoComuni(4454).Provincia = "AO"
        ElencoComuni(4454).Codice = "D338"
        ElencoComuni(4454).CAP = "11020"

        ElencoComuni(4455).Comune = "DONNAZ"
        ElencoComuni(4455).Provincia = "AO"
        ElencoComuni(4455).Codice = "D338"
        ElencoComuni(4455).CAP = ""

        ElencoComuni(4456).Comune = "DONORI"
        ElencoComuni(4456).Provincia = "CA"
        ElencoComuni(4456).Codice = "D344"
        ElencoComuni(4456).CAP = "09040"

        ElencoComuni(4457).Comune = "DORGALI"
        ElencoComuni(4457).Provincia = "NU"
        ElencoComuni(4457).Codice = "D345"
        ElencoComuni(4457).CAP = "08022"

        ElencoComuni(4458).Comune = "DORIO"
        ElencoComuni(4458).Provincia = "CO"
        ElencoComuni(4458).Codice = "D346"
        ElencoComuni(4458).CAP = ""

        ElencoComuni(4459).Comune = "DORIO"
        ElencoComuni(4459).Provincia = "LC"
        ElencoComuni(4459).Codice = "D346"
        ElencoComuni(4459).CAP = "23824"

        ElencoComuni(4460).Comune = "DORMELLETTO"
        ElencoComuni(4460).Provincia = "NO"
        ElencoComuni(4460).Codice = "D347"
        ElencoComuni(4460).CAP = "28040"

        ElencoComuni(4461).Comune = "DORNO"
        ElencoComuni(4461).Provincia = "PV"
        ElencoComuni(4461).Codice = "D348"
        ElencoComuni(4461).CAP = "27020"

        ElencoComuni(4462).Comune = "DORSINO"
        ElencoComuni(4462).Provincia = "TN"
        ElencoComuni(4462).Codice = "D349"
        ElencoComuni(4462).CAP = "38070"

        ElencoComuni(4463).Comune = "DORZANO"
        ElencoComuni(4463).Provincia = "VC"
        ElencoComuni(4463).Codice = "D350"
        ElencoComuni(4463).CAP = ""

        ElencoComuni(4464).Comune = "DORZANO"
        ElencoComuni(4464).Provincia = "BI"
        ElencoComuni(4464).Codice = "D350"
        ElencoComuni(4464).CAP = "13881"

        ElencoComuni(4465).Comune = "DOSOLO"
        ElencoComuni(4465).Provincia = "MN"
        ElencoComuni(4465).Codice = "D351"
        ElencoComuni(4465).CAP = "46030"

        ElencoComuni(4466).Comune = "DOSSENA"
        ElencoComuni(4466).Provincia = "BG"
        ElencoComuni(4466).Codice = "D352"
        ElencoComuni(4466).CAP = "24010"

        ElencoComuni(4467).Comune = "DOSSO BAROARDO"
        ElencoComuni(4467).Provincia = "CR"
        ElencoComuni(4467).Codice = "D353"
        ElencoComuni(4467).CAP = ""

        ' Comune keeps apostrophes as typed: DE' here, and DOVIA D'AOSTA and ERBE' further down.
        ' An exact string comparison matches only when the apostrophe is included. Names that
        ' differ only by an apostrophe and a following letter, such as DE' and DEL, sort next to
        ' each other.
        ElencoComuni(4468).Comune = "DOSSO DE' FRATI"
        ElencoComuni(4468).Provincia = "CR"
        ElencoComuni(4468).Codice = "D354"
        ElencoComuni(4468).CAP = ""

        ElencoComuni(4469).Comune = "DOSSO DEL LIRO"
        ElencoComuni(4469).Provincia = "CO"
        ElencoComuni(4469).Codice = "D355"
        ElencoComuni(4469).CAP = "22010"

        ElencoComuni(4470).Comune = "DOUES"
        ElencoComuni(4470).Provincia = "AO"
        ElencoComuni(4470).Codice = "D356"
        ElencoComuni(4470).CAP = "11010"

        ElencoComuni(4471).Comune = "DOVADOLA"
        ElencoComuni(4471).Provincia = "FC"
        ElencoComuni(4471).Codice = "D357"
        ElencoComuni(4471).CAP = ""

        ElencoComuni(4472).Comune = "DOVERA"
        ElencoComuni(4472).Provincia = "CR"
        ElencoComuni(4472).Codice = "D358"
        ElencoComuni(4472).CAP = "26010"

        ' DOVIA D'AOSTA reuses D356 from DOUES at 4470 and has no CAP. Rows that share a Codice
        ' are not always neighbours, so a lookup cannot assume that every row with one code sits
        ' next to the first one it finds.
        ElencoComuni(4473).Comune = "DOVIA D'AOSTA"
        ElencoComuni(4473).Provincia = "AO"
        ElencoComuni(4473).Codice = "D356"
        ElencoComuni(4473).CAP = ""

        ElencoComuni(4474).Comune = "DOZIO"
        ElencoComuni(4474).Provincia = "CO"
        ElencoComuni(4474).Codice = "D359"
        ElencoComuni(4474).CAP = ""

        ElencoComuni(4475).Comune = "DOZZA"
        ElencoComuni(4475).Provincia = "BO"
        ElencoComuni(4475).Codice = "D360"
        ElencoComuni(4475).CAP = ""

        ElencoComuni(4476).Comune = "DRAGONI"
        ElencoComuni(4476).Provincia = "CE"
        ElencoComuni(4476).Codice = "D361"
        ElencoComuni(4476).CAP = "81010"

        ElencoComuni(4477).Comune = "DRAGUCCIO"
        ElencoComuni(4477).Provincia = "PL"
        ElencoComuni(4477).Codice = "D362"
        ElencoComuni(4477).CAP = ""

        ElencoComuni(4478).Comune = "DRANO"
        ElencoComuni(4478).Provincia = "CO"
        ElencoComuni(4478).Codice = "D363"
        ElencoComuni(4478).CAP = ""

        ElencoComuni(4479).Comune = "DRAPIA"
        ElencoComuni(4479).Provincia = "CZ"
        ElencoComuni(4479).Codice = "D364"
        ElencoComuni(4479).CAP = ""

        ElencoComuni(4480).Comune = "DRAPIA"
        ElencoComuni(4480).Provincia = "VV"
        ElencoComuni(4480).Codice = "D364"
        ElencoComuni(4480).CAP = "89862"

        ElencoComuni(4481).Comune = "DRENA"
        ElencoComuni(4481).Provincia = "TN"
        ElencoComuni(4481).Codice = "D365"
        ElencoComuni(4481).CAP = "38074"

        ElencoComuni(4482).Comune = "DRENCHIA"
        ElencoComuni(4482).Provincia = "UD"
        ElencoComuni(4482).Codice = "D366"
        ElencoComuni(4482).CAP = "33040"

        ElencoComuni(4483).Comune = "DRESANO"
        ElencoComuni(4483).Provincia = "MI"
        ElencoComuni(4483).Codice = "D367"
        ElencoComuni(4483).CAP = "20070"

        ElencoComuni(4484).Comune = "DRESENZA"
        ElencoComuni(4484).Provincia = "GO"
        ElencoComuni(4484).Codice = "D368"
        ElencoComuni(4484).CAP = ""

        ElencoComuni(4485).Comune = "DREZZO"
        ElencoComuni(4485).Provincia = "CO"
        ElencoComuni(4485).Codice = "D369"
        ElencoComuni(4485).CAP = "22020"

        ElencoComuni(4486).Comune = "DRIZZONA"
        ElencoComuni(4486).Provincia = "CR"
        ElencoComuni(4486).Codice = "D370"
        ElencoComuni(4486).CAP = "26034"

        ' DRO and DRENA at 4481 both have CAP 38074 but distinct codes. A CAP alone cannot be
        ' taken as identifying one row. DUE COSSANI and DUMENZA repeat this with 21010, and ENDINE
        ' GAIANO and ENTRATICO repeat it with 24060.
        ElencoComuni(4487).Comune = "DRO"
        ElencoComuni(4487).Provincia = "TN"
        ElencoComuni(4487).Codice = "D371"
        ElencoComuni(4487).CAP = "38074"

        ElencoComuni(4488).Comune = "DRONERO"
        ElencoComuni(4488).Provincia = "CN"
        ElencoComuni(4488).Codice = "D372"
        ElencoComuni(4488).CAP = "12025"

        ' DRUENT and DRUENTO share D373 in TO, and only DRUENTO has a CAP. Because one name is the
        ' start of the other, a prefix match on DRUENT returns both rows, while an exact match
        ' returns one.
        ElencoComuni(4489).Comune = "DRUENT"
        ElencoComuni(4489).Provincia = "TO"
        ElencoComuni(4489).Codice = "D373"
        ElencoComuni(4489).CAP = ""

        ElencoComuni(4490).Comune = "DRUENTO"
        ElencoComuni(4490).Provincia = "TO"
        ElencoComuni(4490).Codice = "D373"
        ElencoComuni(4490).CAP = "10040"

        ElencoComuni(4491).Comune = "DRUOGNO"
        ElencoComuni(4491).Provincia = "NO"
        ElencoComuni(4491).Codice = "D374"
        ElencoComuni(4491).CAP = ""

        ElencoComuni(4492).Comune = "DRUOGNO"
        ElencoComuni(4492).Provincia = "VB"
        ElencoComuni(4492).Codice = "D374"
        ElencoComuni(4492).CAP = "28853"

        ElencoComuni(4493).Comune = "DRUSACCO"
        ElencoComuni(4493).Provincia = "AO"
        ElencoComuni(4493).Codice = "D375"
        ElencoComuni(4493).CAP = ""

        ElencoComuni(4494).Comune = "DUALCHI"
        ElencoComuni(4494).Provincia = "NU"
        ElencoComuni(4494).Codice = "D376"
        ElencoComuni(4494).CAP = "08010"

        ElencoComuni(4495).Comune = "DUBINO"
        ElencoComuni(4495).Provincia = "SO"
        ElencoComuni(4495).Codice = "D377"
        ElencoComuni(4495).CAP = "23015"

        ' Codice does not follow the name order. DUE CARRARE gets M300, and the next two rows get
        ' C318 and D091. Later, DURONIA, DUVREDO, ENNA, ERCOLANO and ERULA carry C772, M229, C342,
        ' H243 and M292. The rows are ordered by Comune only, so a search by Codice cannot bisect
        ' this array and has to look at each row.
        ElencoComuni(4496).Comune = "DUE CARRARE"
        ElencoComuni(4496).Provincia = "PD"
        ElencoComuni(4496).Codice = "M300"
        ElencoComuni(4496).CAP = ""

        ElencoComuni(4497).Comune = "DUE COMUNI DI LATERINA"
        ElencoComuni(4497).Provincia = "AR"
        ElencoComuni(4497).Codice = "C318"
        ElencoComuni(4497).CAP = ""

        ElencoComuni(4498).Comune = "DUE COSSANI"
        ElencoComuni(4498).Provincia = "VA"
        ElencoComuni(4498).Codice = "D091"
        ElencoComuni(4498).CAP = "21010"

        ElencoComuni(4499).Comune = "DUEMIGLIA"
        ElencoComuni(4499).Provincia = "CR"
        ElencoComuni(4499).Codice = "D378"
        ElencoComuni(4499).CAP = ""

        ElencoComuni(4500).Comune = "DUEVILLE"
        ElencoComuni(4500).Provincia = "VI"
        ElencoComuni(4500).Codice = "D379"
        ElencoComuni(4500).CAP = "36031"

        ElencoComuni(4501).Comune = "DUGENTA"
        ElencoComuni(4501).Provincia = "BN"
        ElencoComuni(4501).Codice = "D380"
        ElencoComuni(4501).CAP = "82030"

        ElencoComuni(4502).Comune = "DUGNANO"
        ElencoComuni(4502).Provincia = "MI"
        ElencoComuni(4502).Codice = "D381"
        ElencoComuni(4502).CAP = ""

        ElencoComuni(4503).Comune = "DUINO"
        ElencoComuni(4503).Provincia = "TS"
        ElencoComuni(4503).Codice = "D382"
        ElencoComuni(4503).CAP = "34013"

        ' Hyphens stay inside names, as in DUINO-AURISINA and ERPELLE-COSINA. DUINO-AURISINA sorts
        ' after DUINO because the shorter string ends first. Its code, D383, differs from DUINO's
        ' D382, so this is a separate place, not a variant spelling sharing a code.
        ElencoComuni(4504).Comune = "DUINO-AURISINA"
        ElencoComuni(4504).Provincia = "TS"
        ElencoComuni(4504).Codice = "D383"
        ElencoComuni(4504).CAP = ""

        ElencoComuni(4505).Comune = "DUMENZA"
        ElencoComuni(4505).Provincia = "VA"
        ElencoComuni(4505).Codice = "D384"
        ElencoComuni(4505).CAP = "21010"

        ElencoComuni(4506).Comune = "DUNO"
        ElencoComuni(4506).Provincia = "VA"
        ElencoComuni(4506).Codice = "D385"
        ElencoComuni(4506).CAP = "21030"

        ElencoComuni(4507).Comune = "DURAZZANO"
        ElencoComuni(4507).Provincia = "BN"
        ElencoComuni(4507).Codice = "D386"
        ElencoComuni(4507).CAP = "82015"

        ElencoComuni(4508).Comune = "DURONIA"
        ElencoComuni(4508).Provincia = "CB"
        ElencoComuni(4508).Codice = "C772"
        ElencoComuni(4508).CAP = "86020"

        ElencoComuni(4509).Comune = "DUSINO"
        ElencoComuni(4509).Provincia = "AT"
        ElencoComuni(4509).Codice = "D387"
        ElencoComuni(4509).CAP = ""

        ElencoComuni(4510).Comune = "DUSINO SAN MICHELE"
        ElencoComuni(4510).Provincia = "AT"
        ElencoComuni(4510).Codice = "D388"
        ElencoComuni(4510).CAP = "14010"

        ElencoComuni(4511).Comune = "DUTTOGLIANO"
        ElencoComuni(4511).Provincia = "TS"
        ElencoComuni(4511).Codice = "D389"
        ElencoComuni(4511).CAP = ""

        ElencoComuni(4512).Comune = "DUVREDO"
        ElencoComuni(4512).Provincia = "TN"
        ElencoComuni(4512).Codice = "M229"
        ElencoComuni(4512).CAP = ""

        ElencoComuni(4513).Comune = "EBOLI"
        ElencoComuni(4513).Provincia = "SA"
        ElencoComuni(4513).Codice = "D390"
        ElencoComuni(4513).CAP = "84025"

        ElencoComuni(4514).Comune = "ECUADOR"
        ElencoComuni(4514).Provincia = "*"
        ElencoComuni(4514).Codice = "Z605"
        ElencoComuni(4514).CAP = ""

        ElencoComuni(4515).Comune = "EDOLO"
        ElencoComuni(4515).Provincia = "BS"
        ElencoComuni(4515).Codice = "D391"
        ElencoComuni(4515).CAP = "25048"

        ElencoComuni(4516).Comune = "EGITTO"
        ElencoComuni(4516).Provincia = "*"
        ElencoComuni(4516).Codice = "Z336"
        ElencoComuni(4516).CAP = ""

        ' Some BZ names hold two forms joined by " * ", here and in ELLE * ELLEN and EORES *
        ' AFERS. The asterisk is therefore not confined to Provincia, and a test for country rows
        ' has to look at Provincia rather than search Comune for the character.
        ElencoComuni(4517).Comune = "EGNA * NEUMARKT"
        ElencoComuni(4517).Provincia = "BZ"
        ElencoComuni(4517).Codice = "D392"
        ElencoComuni(4517).CAP = ""

        ElencoComuni(4518).Comune = "EL SALVADOR"
        ElencoComuni(4518).Provincia = "*"
        ElencoComuni(4518).Codice = "Z506"
        ElencoComuni(4518).CAP = ""

        ElencoComuni(4519).Comune = "ELENA"
        ElencoComuni(4519).Provincia = "RM"
        ElencoComuni(4519).Codice = "D393"
        ElencoComuni(4519).CAP = ""

        ElencoComuni(4520).Comune = "ELICE"
        ElencoComuni(4520).Provincia = "PE"
        ElencoComuni(4520).Codice = "D394"
        ElencoComuni(4520).CAP = "65010"

        ElencoComuni(4521).Comune = "ELINI"
        ElencoComuni(4521).Provincia = "NU"
        ElencoComuni(4521).Codice = "D395"
        ElencoComuni(4521).CAP = "08040"

        ElencoComuni(4522).Comune = "ELLE * ELLEN"
        ElencoComuni(4522).Provincia = "BZ"
        ElencoComuni(4522).Codice = "D396"
        ElencoComuni(4522).CAP = ""

        ElencoComuni(4523).Comune = "ELLERA"
        ElencoComuni(4523).Provincia = "SV"
        ElencoComuni(4523).Codice = "D397"
        ElencoComuni(4523).CAP = "17011"

        ElencoComuni(4524).Comune = "ELLO"
        ElencoComuni(4524).Provincia = "CO"
        ElencoComuni(4524).Codice = "D398"
        ElencoComuni(4524).CAP = ""

        ElencoComuni(4525).Comune = "ELLO"
        ElencoComuni(4525).Provincia = "LC"
        ElencoComuni(4525).Codice = "D398"
        ElencoComuni(4525).CAP = "23848"

        ElencoComuni(4526).Comune = "ELMAS"
        ElencoComuni(4526).Provincia = "CA"
        ElencoComuni(4526).Codice = "D399"
        ElencoComuni(4526).CAP = "09030"

        ' Index 4527 repeats 4526 field for field. Counting matches for ELMAS in CA gives two, and
        ' a list of names shows it twice. Both rows hold the same Codice and CAP, so a first-match
        ' lookup returns the same values whichever row it reaches.
        ElencoComuni(4527).Comune = "ELMAS"
        ElencoComuni(4527).Provincia = "CA"
        ElencoComuni(4527).Codice = "D399"
        ElencoComuni(4527).CAP = "09030"

        ElencoComuni(4528).Comune = "ELSANE"
        ElencoComuni(4528).Provincia = "FM"
        ElencoComuni(4528).Codice = "D400"
        ElencoComuni(4528).CAP = ""

        ElencoComuni(4529).Comune = "ELVA"
        ElencoComuni(4529).Provincia = "CN"
        ElencoComuni(4529).Codice = "D401"
        ElencoComuni(4529).CAP = "12020"

        ElencoComuni(4530).Comune = "EMARESE"
        ElencoComuni(4530).Provincia = "AO"
        ElencoComuni(4530).Codice = "D402"
        ElencoComuni(4530).CAP = "11020"

        ElencoComuni(4531).Comune = "EMIRATI ARABI UNITI"
        ElencoComuni(4531).Provincia = "*"
        ElencoComuni(4531).Codice = "Z215"
        ElencoComuni(4531).CAP = ""

        ElencoComuni(4532).Comune = "EMPOLI"
        ElencoComuni(4532).Provincia = "FI"
        ElencoComuni(4532).Codice = "D403"
        ElencoComuni(4532).CAP = "50053"

        ElencoComuni(4533).Comune = "ENDENNA"
        ElencoComuni(4533).Provincia = "BG"
        ElencoComuni(4533).Codice = "D404"
        ElencoComuni(4533).CAP = ""

        ElencoComuni(4534).Comune = "ENDINE"
        ElencoComuni(4534).Provincia = "BG"
        ElencoComuni(4534).Codice = "D405"
        ElencoComuni(4534).CAP = ""

        ElencoComuni(4535).Comune = "ENDINE GAIANO"
        ElencoComuni(4535).Provincia = "BG"
        ElencoComuni(4535).Codice = "D406"
        ElencoComuni(4535).CAP = "24060"

        ElencoComuni(4536).Comune = "ENEGO"
        ElencoComuni(4536).Provincia = "VI"
        ElencoComuni(4536).Codice = "D407"
        ElencoComuni(4536).CAP = "36052"

        ElencoComuni(4537).Comune = "ENEMONZO"
        ElencoComuni(4537).Provincia = "UD"
        ElencoComuni(4537).Codice = "D408"
        ElencoComuni(4537).CAP = "33020"

        ElencoComuni(4538).Comune = "ENGUISO"
        ElencoComuni(4538).Provincia = "TN"
        ElencoComuni(4538).Codice = "D409"
        ElencoComuni(4538).CAP = ""

        ElencoComuni(4539).Comune = "ENNA"
        ElencoComuni(4539).Provincia = "EN"
        ElencoComuni(4539).Codice = "C342"
        ElencoComuni(4539).CAP = "94100"

        ElencoComuni(4540).Comune = "ENTRACQUE"
        ElencoComuni(4540).Provincia = "CN"
        ElencoComuni(4540).Codice = "D410"
        ElencoComuni(4540).CAP = "12010"

        ' Here the row with the CAP, ENTRACQUE, comes before the variant ENTRAQUE that shares
        ' D410, the reverse of the DOLEGNA and DOLZAGO pairs. Position in the array does not tell
        ' which same-code row carries the CAP; only a non-empty CAP does.
        ElencoComuni(4541).Comune = "ENTRAQUE"
        ElencoComuni(4541).Provincia = "CN"
        ElencoComuni(4541).Codice = "D410"
        ElencoComuni(4541).CAP = ""

        ElencoComuni(4542).Comune = "ENTRATICO"
        ElencoComuni(4542).Provincia = "BG"
        ElencoComuni(4542).Codice = "D411"
        ElencoComuni(4542).CAP = "24060"

        ElencoComuni(4543).Comune = "ENVIE"
        ElencoComuni(4543).Provincia = "CN"
        ElencoComuni(4543).Codice = "D412"
        ElencoComuni(4543).CAP = "12030"

        ElencoComuni(4544).Comune = "EORES * AFERS"
        ElencoComuni(4544).Provincia = "BZ"
        ElencoComuni(4544).Codice = "D413"
        ElencoComuni(4544).CAP = ""

        ElencoComuni(4545).Comune = "EPISCOPIA"
        ElencoComuni(4545).Provincia = "PZ"
        ElencoComuni(4545).Codice = "D414"
        ElencoComuni(4545).CAP = "85033"

        ElencoComuni(4546).Comune = "ERACLEA"
        ElencoComuni(4546).Provincia = "VE"
        ElencoComuni(4546).Codice = "D415"
        ElencoComuni(4546).CAP = "30020"

        ElencoComuni(4547).Comune = "ERBA"
        ElencoComuni(4547).Provincia = "CO"
        ElencoComuni(4547).Codice = "D416"
        ElencoComuni(4547).CAP = "22036"

        ElencoComuni(4548).Comune = "ERBA INCINO"
        ElencoComuni(4548).Provincia = "CO"
        ElencoComuni(4548).Codice = "D417"
        ElencoComuni(4548).CAP = ""

        ElencoComuni(4549).Comune = "ERBANNO"
        ElencoComuni(4549).Provincia = "BS"
        ElencoComuni(4549).Codice = "D418"
        ElencoComuni(4549).CAP = "25041"

        ElencoComuni(4550).Comune = "ERBE'"
        ElencoComuni(4550).Provincia = "VR"
        ElencoComuni(4550).Codice = "D419"
        ElencoComuni(4550).CAP = "37060"

        ElencoComuni(4551).Comune = "ERBEZZO"
        ElencoComuni(4551).Provincia = "VR"
        ElencoComuni(4551).Codice = "D420"
        ElencoComuni(4551).CAP = "37020"

        ElencoComuni(4552).Comune = "ERBUSCO"
        ElencoComuni(4552).Provincia = "BS"
        ElencoComuni(4552).Codice = "D421"
        ElencoComuni(4552).CAP = "25030"

        ElencoComuni(4553).Comune = "ERCHIE"
        ElencoComuni(4553).Provincia = "BR"
        ElencoComuni(4553).Codice = "D422"
        ElencoComuni(4553).CAP = "72020"

        ElencoComuni(4554).Comune = "ERCOLANO"
        ElencoComuni(4554).Provincia = "NA"
        ElencoComuni(4554).Codice = "H243"
        ElencoComuni(4554).CAP = "80056"

        ElencoComuni(4555).Comune = "ERICE"
        ElencoComuni(4555).Provincia = "TP"
        ElencoComuni(4555).Codice = "D423"
        ElencoComuni(4555).CAP = "91016"

        ElencoComuni(4556).Comune = "ERITREA"
        ElencoComuni(4556).Provincia = "*"
        ElencoComuni(4556).Codice = "Z368"
        ElencoComuni(4556).CAP = ""

        ElencoComuni(4557).Comune = "ERLI"
        ElencoComuni(4557).Provincia = "SV"
        ElencoComuni(4557).Codice = "D424"
        ElencoComuni(4557).CAP = "17039"

        ElencoComuni(4558).Comune = "ERPELLE-COSINA"
        ElencoComuni(4558).Provincia = "PL"
        ElencoComuni(4558).Codice = "D425"
        ElencoComuni(4558).CAP = ""

        ' ERSEL IN MONTE carries D427 and the next row, ERTO E CASSO, carries D426. Even adjacent
        ' rows can hold codes in falling order, which again rules out relying on any code ordering
        ' within the array.
        ElencoComuni(4559).Comune = "ERSEL IN MONTE"
        ElencoComuni(4559).Provincia = "GO"
        ElencoComuni(4559).Codice = "D427"
        ElencoComuni(4559).CAP = ""

        ElencoComuni(4560).Comune = "ERTO E CASSO"
        ElencoComuni(4560).Provincia = "PN"
        ElencoComuni(4560).Codice = "D426"
        ElencoComuni(4560).CAP = "33080"

        ElencoComuni(4561).Comune = "ERULA"
        ElencoComuni(4561).Provincia = "SS"
        ElencoComuni(4561).Codice = "M292"
        ElencoComuni(4561).CAP = "07030"

        ElencoComuni(4562).Comune = "ERVE"
        ElencoComuni(4562).Provincia = "BG"
        ElencoComuni(4562).Codice = "D428"
        ElencoComuni(4562).CAP = ""

        ElencoComuni(4563).Comune = "ERVE"
        ElencoComuni(4563).Provincia = "LC"
        ElencoComuni(4563).Codice = "D428"
        ElencoComuni(4563).CAP = "23805"

        ElencoComuni(4564).Comune = "ESANATOGLIA"
        ElencoComuni(4564).Provincia = "MC"
        ElencoComuni(4564).Codice = "D429"
        ElencoComuni(4564).CAP = "62024"

        ElencoComuni(4565).Comune = "ESCALAPLANO"
        ElencoComuni(4565).Provincia = "NU"
        ElencoComuni(4565).Codice = "D430"
        ElencoComuni(4565).CAP = "08043"

        ElencoComuni(4566).Comune = "ESCOLCA"
        ElencoComuni(4566).Provincia = "NU"
        ElencoComuni(4566).Codice = "D431"
        ElencoComuni(4566).CAP = "08030"

        ElencoComuni(4567).Comune = "ESCOVEDU"
        ElencoComuni(4567).Provincia = "CA"
        ElencoComuni(4567).Codice = "D432"
        ElencoComuni(4567).CAP = ""

        ElencoComuni(4568).Comune = "ESILLE"
        ElencoComuni(4568).Provincia = "TO"
        ElencoComuni(4568).Codice = "D433"
        ElencoComuni(4568).CAP = ""

        ElencoComuni(4569).Comune = "ESINE"
        ElencoComuni(4569).Provincia = "BS"
        ElencoComuni(4569).Codice = "D434"
        ElencoComuni(4569).CAP = "25040"

        ' The three ESINO names differ in their second word and have codes D435, D436 and D437.
        ' Only ESINO LARIO appears twice, under CO and LC with the same D436. The CAP sits on the
        ' LC row, following the DOLZAGO shape.
        ElencoComuni(4570).Comune = "ESINO INFERIORE"
        ElencoComuni(4570).Provincia = "CO"
        ElencoComuni(4570).Codice = "D435"
        ElencoComuni(4570).CAP = ""

        ElencoComuni(4571).Comune = "ESINO LARIO"
        ElencoComuni(4571).Provincia = "CO"
        ElencoComuni(4571).Codice = "D436"
        ElencoComuni(4571).CAP = ""

        ElencoComuni(4572).Comune = "ESINO LARIO"
        ElencoComuni(4572).Provincia = "LC"
        ElencoComuni(4572).Codice = "D436"
        ElencoComuni(4572).CAP = "23825"

        ElencoComuni(4573).Comune = "ESINO SUPERIORE"
        ElencoComuni(4573).Provincia = "CO"
        ElencoComuni(4573).Codice = "D437"
        ElencoComuni(4573).CAP = ""

        ElencoComuni(4574).Comune = "ESIO"
        ElencoComuni(4574).Provincia = "NO"
        ElencoComuni(4574).Codice = "D438"
        ElencoComuni(4574).CAP = ""

        ElencoComuni(4575).Comune = "ESMATE"
        ElencoComuni(4575).Provincia = "BG"
        ElencoComuni(4575).Codice = "D439"
        ElencoComuni(4575).CAP = ""

        ElencoComuni(4576).Comune = "ESPERIA"
        ElencoComuni(4576).Provincia = "FR"
        ElencoComuni(4576).Codice = "D440"
        ElencoComuni(4576).CAP = "03045"

        ElencoComuni(4577).Comune = "ESPORLATU"
        ElencoComuni(4577).Provincia = "SS"
        ElencoComuni(4577).Codice = "D441"
        ElencoComuni(4577).CAP = "07010"

        ElencoComuni(4578).Comune = "ESTE"
        ElencoComuni(4578).Provincia = "PD"
        ElencoComuni(4578).Codice = "D442"
        ElencoComuni(4578).CAP = "35042"

        ElencoComuni(4579).Comune = "ESTERZILI"
        ElencoComuni(4579).Provincia = "NU"
        ElencoComuni(4579).Codice = "D443"
        ElencoComuni(4579).CAP = "08030"

        ElencoComuni(4580).Comune = "ESTONIA"
        ElencoComuni(4580).Provincia = "*"
        ElencoComuni(4580).Codice = "Z144"
        ElencoComuni(4580).CAP = ""

        ElencoComuni(4581).Comune = "ETIOPIA"
        ElencoComuni(4581).Provincia = "*"
        ElencoComuni(4581).Codice = "Z315"
        ElencoComuni(4581).CAP = ""

        ' This ETIOPIA row has an empty Provincia, while its neighbours at 4581 and 4583 have "*".
        ' A filter on Provincia "*" returns two of the three ETIOPIA rows, and a filter on an
        ' empty Provincia returns this one. All three share Z315, and 4581 and 4583 are identical
        ' in every field.
        ElencoComuni(4582).Comune = "ETIOPIA"
        ElencoComuni(4582).Provincia = ""
        ElencoComuni(4582).Codice = "Z315"
        ElencoComuni(4582).CAP = ""

        ElencoComuni(4583).Comune = "ETIOPIA"
        ElencoComuni(4583).Provincia = "*"
        ElencoComuni(4583).Codice = "Z315"
        ElencoComuni(4583).CAP = ""

        ElencoComuni(4584).Comune = "ETROBLE"
        ElencoComuni(4584).Provincia = "AO"
        ElencoComuni(4584).Codice = "D444"
        ElencoComuni(4584).CAP = ""

        ElencoComuni(4585).Comune = "ETROUBLES"
        ElencoComuni(4585).Provincia = "AO"
        ElencoComuni(4585).Codice = "D444"
        ElencoComuni(4585).CAP = "11014"

        ElencoComuni(4586).Comune = "EUPILIO"
        ElencoComuni(4586).Provincia = "CO"
        ElencoComuni(4586).Codice = "D445"
        ElencoComuni(4586).CAP = "22030"

        ' EXILLES shares D433 with ESILLE, which sits at 4568, nineteen rows earlier. Only the
        ' later row has a CAP, so rows with one Codice can lie far apart. A code lookup that stops
        ' at the first match lands on the row with the empty CAP.
        ElencoComuni(4587).Comune = "EXILLES"
        ElencoComuni(4587).Provincia = "TO"
        ElencoComuni(4587).Codice = "D433"
        ElencoComuni(4587).CAP = "10050"

        ElencoComuni(4588).Comune = "FABBRICA"
        ElencoComuni(4588).Provincia = "AL"
        ElencoComuni(4588).Codice = "D447"
        ElencoComuni(4588).CAP = ""

        ' The two FABBRICA rows differ in both Provincia and Codice. Each of their codes reappears
        ' on a longer name: FABBRICA CURONE (D447, with a CAP) and FABBRICA DURINI (D448,
        ' without). A lookup for D448 therefore yields two rows, and neither has a CAP.
        ElencoComuni(4589).Comune = "FABBRICA"
        ElencoComuni(4589).Provincia = "CO"
        ElencoComuni(4589).Codice = "D448"
        ElencoComuni(4589).CAP = ""

        ElencoComuni(4590).Comune = "FABBRICA CURONE"
        ElencoComuni(4590).Provincia = "AL"
        ElencoComuni(4590).Codice = "D447"
        ElencoComuni(4590).CAP = "15050"

        ElencoComuni(4591).Comune = "FABBRICA DURINI"
        ElencoComuni(4591).Provincia = "CO"
        ElencoComuni(4591).Codice = "D448"
        ElencoComuni(4591).CAP = ""

        ElencoComuni(4592).Comune = "FABBRICHE DI VALLICO"
        ElencoComuni(4592).Provincia = "LU"
        ElencoComuni(4592).Codice = "D449"
        ElencoComuni(4592).CAP = "55020"

        ElencoComuni(4593).Comune = "FABBRICO"
        ElencoComuni(4593).Provincia = "RE"
        ElencoComuni(4593).Codice = "D450"
        ElencoComuni(4593).CAP = "42042"

        ElencoComuni(4594).Comune = "FABIASCO"
        ElencoComuni(4594).Provincia = "VA"
        ElencoComuni(4594).Codice = "D446"
        ElencoComuni(4594).CAP = ""

        ElencoComuni(4595).Comune = "FABRIANO"
        ElencoComuni(4595).Provincia = "AN"
        ElencoComuni(4595).Codice = "D451"
        ElencoComuni(4595).CAP = "60044"

        ' FABRICA under RM and FABRICA DI ROMA under VT share D452. Rows with one Codice can
        ' therefore differ in Provincia as well as in name, and name plus province does not
        ' regroup them by code. Only the VT row has a CAP, 01034.
        ElencoComuni(4596).Comune = "FABRICA"
        ElencoComuni(4596).Provincia = "RM"
        ElencoComuni(4596).Codice = "D452"
        ElencoComuni(4596).CAP = ""

        ElencoComuni(4597).Comune = "FABRICA DI ROMA"
        ElencoComuni(4597).Provincia = "VT"
        ElencoComuni(4597).Codice = "D452"
        ElencoComuni(4597).CAP = "01034"

        ElencoComuni(4598).Comune = "FABRIZIA"
        ElencoComuni(4598).Provincia = "CZ"
        ElencoComuni(4598).Codice = "D453"
        ElencoComuni(4598).CAP = ""

        ElencoComuni(4599).Comune = "FABRIZIA"
        ElencoComuni(4599).Provincia = "VV"
        ElencoComuni(4599).Codice = "D453"
        ElencoComuni(4599).CAP = "89823"

        ElencoComuni(4600).Comune = "FABRO"
        ElencoComuni(4600).Provincia = "TR"
        ElencoComuni(4600).Codice = "D454"
        ElencoComuni(4600).CAP = "05015"

        ElencoComuni(4601).Comune = "FAEDIS"
        ElencoComuni(4601).Provincia = "UD"
        ElencoComuni(4601).Codice = "D455"
        ElencoComuni(4601).CAP = "33040"

        ' Both FAEDO rows carry a CAP and have distinct codes, D456 and D457, unlike the same-name
        ' pairs above. Name plus Provincia picks one row here. FAEDO VALTELLINO at 4604 then
        ' reuses D456 from the SO row with no CAP.
        ElencoComuni(4602).Comune = "FAEDO"
        ElencoComuni(4602).Provincia = "SO"
        ElencoComuni(4602).Codice = "D456"
        ElencoComuni(4602).CAP = "23100"

        ElencoComuni(4603).Comune = "FAEDO"
        ElencoComuni(4603).Provincia = "TN"
        ElencoComuni(4603).Codice = "D457"
        ElencoComuni(4603).CAP = "38010"

        ElencoComuni(4604).Comune = "FAEDO VALTELLINO"
        ElencoComuni(4604).Provincia = "SO"
        ElencoComuni(4604).Codice = "D456"
        ElencoComuni(4604).CAP = ""

        ElencoComuni(4605).Comune = "FAENZA"
        ElencoComuni(4605).Provincia = "RA"
        ElencoComuni(4605).Codice = "D458"
        ElencoComuni(4605).CAP = "48018"

        ' This row has a Z Codice like the country rows, but its Provincia is DK rather than "*",
        ' and its name contains parentheses. A check for Provincia "*" misses it, while a check
        ' for a leading Z in Codice finds it.
        ElencoComuni(4606).Comune = "FAER OER (ISOLE)"
        ElencoComuni(4606).Provincia = "DK"
        ElencoComuni(4606).Codice = "Z108"
        ElencoComuni(4606).CAP = ""

        ElencoComuni(4607).Comune = "FAETO"
        ElencoComuni(4607).Provincia = "FG"
        ElencoComuni(4607).Codice = "D459"
        ElencoComuni(4607).CAP = "71020"

        ElencoComuni(4608).Comune = "FAETTO"
        ElencoComuni(4608).Provincia = "TO"
        ElencoComuni(4608).Codice = "D460"
        ElencoComuni(4608).CAP = ""

        ElencoComuni(4609).Comune = "FAGAGNA"
        ElencoComuni(4609).Provincia = "UD"
        ElencoComuni(4609).Codice = "D461"
        ElencoComuni(4609).CAP = "33034"

        ElencoComuni(4610).Comune = "FAGGETO LARIO"
        ElencoComuni(4610).Provincia = "CO"
        ElencoComuni(4610).Codice = "D462"
        ElencoComuni(4610).CAP = "22020"

        ElencoComuni(4611).Comune = "FAGGIANO"
        ElencoComuni(4611).Provincia = "TA"
        ElencoComuni(4611).Codice = "D463"
        ElencoComuni(4611).CAP = "74020"

        ElencoComuni(4612).Comune = "FAGNANO"
        ElencoComuni(4612).Provincia = "CS"
        ElencoComuni(4612).Codice = "D464"
        ElencoComuni(4612).CAP = ""

        ElencoComuni(4613).Comune = "FAGNANO"
        ElencoComuni(4613).Provincia = "AQ"
        ElencoComuni(4613).Codice = "D465"
        ElencoComuni(4613).CAP = ""

        ElencoComuni(4614).Comune = "FAGNANO"
        ElencoComuni(4614).Provincia = "MI"
        ElencoComuni(4614).Codice = "D466"
        ElencoComuni(4614).CAP = ""

        ' Two FAGNANO rows under MI carry D466 and D467, and D467 reappears under VA on FAGNANO
        ' OLONA at 4618, so one Codice can span two provinces. Within this routine, each of the
        ' four FAGNANO codes D464 to D467 is repeated on exactly one longer name below.
        ElencoComuni(4615).Comune = "FAGNANO"
        ElencoComuni(4615).Provincia = "MI"
        ElencoComuni(4615).Codice = "D467"
        ElencoComuni(4615).CAP = ""

        ElencoComuni(4616).Comune = "FAGNANO ALTO"
        ElencoComuni(4616).Provincia = "AQ"
        ElencoComuni(4616).Codice = "D465"
        ElencoComuni(4616).CAP = "67020"

        ElencoComuni(4617).Comune = "FAGNANO CASTELLO"
        ElencoComuni(4617).Provincia = "CS"
        ElencoComuni(4617).Codice = "D464"
        ElencoComuni(4617).CAP = "87013"

        ElencoComuni(4618).Comune = "FAGNANO OLONA"
        ElencoComuni(4618).Provincia = "VA"
        ElencoComuni(4618).Codice = "D467"
        ElencoComuni(4618).CAP = "21054"

        ElencoComuni(4619).Comune = "FAGNANO SUL NAVIGLIO"
        ElencoComuni(4619).Provincia = "MI"
        ElencoComuni(4619).Codice = "D466"
        ElencoComuni(4619).CAP = ""

        ElencoComuni(4620).Comune = "FAI"
        ElencoComuni(4620).Provincia = "TN"
        ElencoComuni(4620).Codice = "D468"
        ElencoComuni(4620).CAP = ""

        ' FAI DELLA PAGANELLA shares D468 with FAI and is the only one of the two with a CAP.
        ' Index 4621 is the last row written; any higher index keeps whatever value it already
        ' held when the routine returns.
        ElencoComuni(4621).Comune = "FAI DELLA PAGANELLA"
        ElencoComuni(4621).Provincia = "TN"
        ElencoComuni(4621).Codice = "D468"
        ElencoComuni(4621).CAP = "38010"

    End Sub
End Module
