Partial Module CodiciComuni

    ''' <summary>
    ''' Writes indexes 7436 through 7636 of ElencoComuni, 201 rows, each with all four fields. The
    ''' array's upper bound must be at least 7636, or the first out-of-range write throws
    ''' IndexOutOfRangeException and leaves the remaining rows unset. A row written here replaces
    ''' whatever the same index held before.
    ''' </summary>
    Private Sub Codici_37()

        ' Every row follows one shape. Comune is upper case and may hold spaces and apostrophes.
        ' Provincia is two letters. Codice is one letter and three digits, and it supplies
        ' characters 12 to 15 of an Italian tax code. CAP is either a five-digit string or empty.
        ElencoComuni(7436).Comune = "MONTEGABBIONE"
        ElencoComuni(7436).Provincia = "TR"
        ElencoComuni(7436).Codice = "F513"
        ' CAP stays a string so leading zeros survive. "05010" turned into an integer would become
        ' 5010 and no longer match the five-digit form.
        ElencoComuni(7436).CAP = "05010"

        ' Every row is filled by four plain field assignments, with no constructor call. If the
        ' element type of ElencoComuni is a Structure, each assignment writes straight into the
        ' array slot. If it is a class, the slot must already hold an instance, or the first
        ' assignment to that index throws NullReferenceException.
        ElencoComuni(7437).Comune = "MONTEGALDA"
        ElencoComuni(7437).Provincia = "VI"
        ElencoComuni(7437).Codice = "F514"
        ElencoComuni(7437).CAP = "36047"

        ElencoComuni(7438).Comune = "MONTEGALDELLA"
        ElencoComuni(7438).Provincia = "VI"
        ElencoComuni(7438).Codice = "F515"
        ' 36047 is also the CAP of MONTEGALDA at 7437, so CAP is not a key. A lookup from CAP to
        ' Comune can return several rows, here two adjacent ones, both in VI.
        ElencoComuni(7438).CAP = "36047"

        ElencoComuni(7439).Comune = "MONTEGALLO"
        ElencoComuni(7439).Provincia = "AP"
        ElencoComuni(7439).Codice = "F516"
        ' AP rows in this range carry several CAP values, such as 63040 here, 63025 at 7442, 63014
        ' at 7444 and 63020 at 7481. A province does not fix a single CAP, and a CAP cannot be
        ' filled in from Provincia.
        ElencoComuni(7439).CAP = "63040"

        ElencoComuni(7440).Comune = "MONTEGIOCO"
        ElencoComuni(7440).Provincia = "AL"
        ElencoComuni(7440).Codice = "F518"
        ' 15050 recurs at 7498 for MONTEMARZINO, also in AL. Rows that share a CAP can sit far
        ' apart in the index, so a reverse search on CAP has to scan the whole range.
        ElencoComuni(7440).CAP = "15050"

        ElencoComuni(7441).Comune = "MONTEGIORDANO"
        ElencoComuni(7441).Provincia = "CS"
        ElencoComuni(7441).Codice = "F519"
        ElencoComuni(7441).CAP = "87070"

        ElencoComuni(7442).Comune = "MONTEGIORGIO"
        ElencoComuni(7442).Provincia = "AP"
        ElencoComuni(7442).Codice = "F520"
        ElencoComuni(7442).CAP = "63025"

        ElencoComuni(7443).Comune = "MONTEGIOVE"
        ElencoComuni(7443).Provincia = "PG"
        ElencoComuni(7443).Codice = "F521"
        ' An empty CAP is a normal value in this table. Code that reads CAP must accept a
        ' zero-length string and not expect five digits.
        ElencoComuni(7443).CAP = ""

        ElencoComuni(7444).Comune = "MONTEGRANARO"
        ElencoComuni(7444).Provincia = "AP"
        ElencoComuni(7444).Codice = "F522"
        ElencoComuni(7444).CAP = "63014"

        ElencoComuni(7445).Comune = "MONTEGRAZIE"
        ElencoComuni(7445).Provincia = "IM"
        ' Codice values do not rise with the names. F302 sits between F522 and F523, so no search
        ' may assume the codes are in ascending order.
        ElencoComuni(7445).Codice = "F302"
        ElencoComuni(7445).CAP = ""

        ' This row and the next share both the name and Codice F523 but differ in Provincia, and
        ' only the RN row has a CAP. A lookup by code alone can land on either row, so it needs
        ' Provincia to choose one.
        ElencoComuni(7446).Comune = "MONTEGRIDOLFO"
        ElencoComuni(7446).Provincia = "FC"
        ElencoComuni(7446).Codice = "F523"
        ElencoComuni(7446).CAP = ""

        ElencoComuni(7447).Comune = "MONTEGRIDOLFO"
        ElencoComuni(7447).Provincia = "RN"
        ElencoComuni(7447).Codice = "F523"
        ElencoComuni(7447).CAP = "47837"

        ' MONTEGRINO (F525) and MONTEGRINO VALTRAVAGLIA (F526) are both in VA but carry different
        ' codes. A shorter name that is a prefix of a longer one therefore says nothing on whether
        ' their codes match.
        ElencoComuni(7448).Comune = "MONTEGRINO"
        ElencoComuni(7448).Provincia = "VA"
        ElencoComuni(7448).Codice = "F525"
        ' An empty CAP is written as the literal "" and is never left unset. After this method,
        ' every row in range has a CAP that is not Nothing, and both CAP = "" and
        ' String.IsNullOrEmpty(CAP) are true for rows like this one.
        ElencoComuni(7448).CAP = ""

        ElencoComuni(7449).Comune = "MONTEGRINO VALTRAVAGLIA"
        ElencoComuni(7449).Provincia = "VA"
        ElencoComuni(7449).Codice = "F526"
        ElencoComuni(7449).CAP = "21010"

        ' F527 appears again at 7452 under a different name and province ("MONTEGROSSO D'ASTI",
        ' AT). A code can map to more than one name and more than one province.
        ElencoComuni(7450).Comune = "MONTEGROSSO"
        ElencoComuni(7450).Provincia = "AL"
        ElencoComuni(7450).Codice = "F527"
        ElencoComuni(7450).CAP = ""

        ' This IM row shares F528 with MONTEGROSSO PIAN LATTE at 7453, while the AL row just above
        ' shares F527 with the AT row at 7452. The two rows whose Comune is exactly MONTEGROSSO
        ' lead to two different codes, and each of those codes leads to a different pair of rows.
        ElencoComuni(7451).Comune = "MONTEGROSSO"
        ElencoComuni(7451).Provincia = "IM"
        ElencoComuni(7451).Codice = "F528"
        ElencoComuni(7451).CAP = ""

        ElencoComuni(7452).Comune = "MONTEGROSSO D'ASTI"
        ElencoComuni(7452).Provincia = "AT"
        ElencoComuni(7452).Codice = "F527"
        ElencoComuni(7452).CAP = "14048"

        ' Of the four MONTEGROSSO rows, only this one and MONTEGROSSO D'ASTI at 7452 have a CAP,
        ' 18023 and 14048. The two short-named rows above both hold "".
        ElencoComuni(7453).Comune = "MONTEGROSSO PIAN LATTE"
        ElencoComuni(7453).Provincia = "IM"
        ElencoComuni(7453).Codice = "F528"
        ElencoComuni(7453).CAP = "18023"

        ElencoComuni(7454).Comune = "MONTEGROTTO TERME"
        ElencoComuni(7454).Provincia = "PD"
        ElencoComuni(7454).Codice = "F529"
        ElencoComuni(7454).CAP = "35036"

        ElencoComuni(7455).Comune = "MONTEGUIDUCCIO"
        ElencoComuni(7455).Provincia = "PU"
        ElencoComuni(7455).Codice = "F530"
        ElencoComuni(7455).CAP = ""

        ElencoComuni(7456).Comune = "MONTEIASI"
        ElencoComuni(7456).Provincia = "TA"
        ElencoComuni(7456).Codice = "F531"
        ElencoComuni(7456).CAP = "74020"

        ElencoComuni(7457).Comune = "MONTELABBATE"
        ElencoComuni(7457).Provincia = "PU"
        ' No row in this method uses F532. Codes skip values, so a neighbour's code cannot be
        ' found by adding one to the previous code.
        ElencoComuni(7457).Codice = "F533"
        ElencoComuni(7457).CAP = ""

        ElencoComuni(7458).Comune = "MONTELANICO"
        ElencoComuni(7458).Provincia = "RM"
        ElencoComuni(7458).Codice = "F534"
        ElencoComuni(7458).CAP = "00030"

        ElencoComuni(7459).Comune = "MONTELAPIANO"
        ElencoComuni(7459).Provincia = "CH"
        ElencoComuni(7459).Codice = "F535"
        ElencoComuni(7459).CAP = "66040"

        ' Eight MONTELEONE rows follow, each with its own Provincia and Codice, so the name alone
        ' does not identify a row. Each of these codes appears again further down with a longer
        ' name in the same province. For example, F540 is used here at 7464 and again at 7471 for
        ' "MONTELEONE DI SPOLETO", which has CAP "06045". A search that stops at the lowest
        ' matching index meets the row with the empty CAP first.
        ElencoComuni(7460).Comune = "MONTELEONE"
        ElencoComuni(7460).Provincia = "AP"
        ElencoComuni(7460).Codice = "F536"
        ElencoComuni(7460).CAP = ""

        ElencoComuni(7461).Comune = "MONTELEONE"
        ElencoComuni(7461).Provincia = "CZ"
        ElencoComuni(7461).Codice = "F537"
        ElencoComuni(7461).CAP = ""

        ElencoComuni(7462).Comune = "MONTELEONE"
        ElencoComuni(7462).Provincia = "FG"
        ElencoComuni(7462).Codice = "F538"
        ElencoComuni(7462).CAP = ""

        ElencoComuni(7463).Comune = "MONTELEONE"
        ElencoComuni(7463).Provincia = "PV"
        ElencoComuni(7463).Codice = "F539"
        ElencoComuni(7463).CAP = ""

        ElencoComuni(7464).Comune = "MONTELEONE"
        ElencoComuni(7464).Provincia = "PG"
        ElencoComuni(7464).Codice = "F540"
        ElencoComuni(7464).CAP = ""

        ElencoComuni(7465).Comune = "MONTELEONE"
        ElencoComuni(7465).Provincia = "RI"
        ElencoComuni(7465).Codice = "F541"
        ElencoComuni(7465).CAP = ""

        ElencoComuni(7466).Comune = "MONTELEONE"
        ElencoComuni(7466).Provincia = "SS"
        ElencoComuni(7466).Codice = "F542"
        ElencoComuni(7466).CAP = ""

        ElencoComuni(7467).Comune = "MONTELEONE"
        ElencoComuni(7467).Provincia = "TR"
        ElencoComuni(7467).Codice = "F543"
        ElencoComuni(7467).CAP = ""

        ElencoComuni(7468).Comune = "MONTELEONE DI CALABRIA"
        ElencoComuni(7468).Provincia = "CZ"
        ElencoComuni(7468).Codice = "F537"
        ' Unlike most of the longer MONTELEONE names, this row also has an empty CAP. Neither F537
        ' row, 7461 or 7468, carries a CAP, so a search for a CAP for F537 among these rows ends
        ' with nothing.
        ElencoComuni(7468).CAP = ""

        ElencoComuni(7469).Comune = "MONTELEONE DI FERMO"
        ElencoComuni(7469).Provincia = "AP"
        ElencoComuni(7469).Codice = "F536"
        ElencoComuni(7469).CAP = "63029"

        ElencoComuni(7470).Comune = "MONTELEONE DI PUGLIA"
        ElencoComuni(7470).Provincia = "FG"
        ElencoComuni(7470).Codice = "F538"
        ElencoComuni(7470).CAP = "71020"

        ElencoComuni(7471).Comune = "MONTELEONE DI SPOLETO"
        ElencoComuni(7471).Provincia = "PG"
        ElencoComuni(7471).Codice = "F540"
        ElencoComuni(7471).CAP = "06045"

        ' Ordinal comparison puts the apostrophe (39) before "I" (73), yet D'ORVIETO comes after
        ' DI SPOLETO here. The rows are therefore not in ordinal order of Comune, and an ordinal
        ' binary search on this range can miss rows.
        ElencoComuni(7472).Comune = "MONTELEONE D'ORVIETO"
        ElencoComuni(7472).Provincia = "TR"
        ElencoComuni(7472).Codice = "F543"
        ElencoComuni(7472).CAP = "05017"

        ElencoComuni(7473).Comune = "MONTELEONE ROCCA DORIA"
        ElencoComuni(7473).Provincia = "SS"
        ElencoComuni(7473).Codice = "F542"
        ElencoComuni(7473).CAP = "07010"

        ElencoComuni(7474).Comune = "MONTELEONE SABINO"
        ElencoComuni(7474).Provincia = "RI"
        ElencoComuni(7474).Codice = "F541"
        ElencoComuni(7474).CAP = "02033"

        ElencoComuni(7475).Comune = "MONTELEONE SUI COLLI PAVESI"
        ElencoComuni(7475).Provincia = "PV"
        ElencoComuni(7475).Codice = "F539"
        ' F539 is in the same position as F537. Both PV rows, 7463 and this one, hold an empty
        ' CAP, so no CAP can be obtained for F539 from this range.
        ElencoComuni(7475).CAP = ""

        ElencoComuni(7476).Comune = "MONTELEPRE"
        ElencoComuni(7476).Provincia = "PA"
        ElencoComuni(7476).Codice = "F544"
        ElencoComuni(7476).CAP = "90040"

        ElencoComuni(7477).Comune = "MONTELIBRETTI"
        ElencoComuni(7477).Provincia = "RM"
        ElencoComuni(7477).Codice = "F545"
        ElencoComuni(7477).CAP = "00010"

        ElencoComuni(7478).Comune = "MONTELLA"
        ElencoComuni(7478).Provincia = "AV"
        ElencoComuni(7478).Codice = "F546"
        ElencoComuni(7478).CAP = "83048"

        ' MONTELLO differs from MONTELLA above by one letter and sits in BG. Its code F547 fits
        ' the run F544 to F548 around it, yet the same code is also used by two BG rows far below.
        ElencoComuni(7479).Comune = "MONTELLO"
        ElencoComuni(7479).Provincia = "BG"
        ElencoComuni(7479).Codice = "F547"
        ElencoComuni(7479).CAP = "24060"

        ElencoComuni(7480).Comune = "MONTELONGO"
        ElencoComuni(7480).Provincia = "CB"
        ElencoComuni(7480).Codice = "F548"
        ElencoComuni(7480).CAP = "86040"

        ElencoComuni(7481).Comune = "MONTELPARO"
        ElencoComuni(7481).Provincia = "AP"
        ElencoComuni(7481).Codice = "F549"
        ElencoComuni(7481).CAP = "63020"

        ' The MONTELEONE pattern repeats. MONTELUPO in CN and FI each pair with a longer name in
        ' the same province, at 7484 and 7485, and in both pairs only the longer name has a CAP.
        ElencoComuni(7482).Comune = "MONTELUPO"
        ElencoComuni(7482).Provincia = "CN"
        ElencoComuni(7482).Codice = "F550"
        ElencoComuni(7482).CAP = ""

        ElencoComuni(7483).Comune = "MONTELUPO"
        ElencoComuni(7483).Provincia = "FI"
        ElencoComuni(7483).Codice = "F551"
        ElencoComuni(7483).CAP = ""

        ElencoComuni(7484).Comune = "MONTELUPO ALBESE"
        ElencoComuni(7484).Provincia = "CN"
        ElencoComuni(7484).Codice = "F550"
        ElencoComuni(7484).CAP = "12050"

        ElencoComuni(7485).Comune = "MONTELUPO FIORENTINO"
        ElencoComuni(7485).Provincia = "FI"
        ElencoComuni(7485).Codice = "F551"
        ElencoComuni(7485).CAP = "50056"

        ' MONTELUPONE begins with MONTELUPO, so a starts-with search for MONTELUPO also meets this
        ' MC row. Filtering by Provincia CN or FI removes it.
        ElencoComuni(7486).Comune = "MONTELUPONE"
        ElencoComuni(7486).Provincia = "MC"
        ElencoComuni(7486).Codice = "F552"
        ElencoComuni(7486).CAP = "62010"

        ' The three rows named exactly MONTEMAGGIORE carry three different codes. F553 ties this
        ' PA row to MONTEMAGGIORE BELSITO at 7491, which is the only row in the MONTEMAGGIORE
        ' group with a CAP.
        ElencoComuni(7487).Comune = "MONTEMAGGIORE"
        ElencoComuni(7487).Provincia = "PA"
        ElencoComuni(7487).Codice = "F553"
        ElencoComuni(7487).CAP = ""

        ' Both MONTEMAGGIORE rows in PU have different codes, F554 and F555, so even name plus
        ' province does not always pick a single row. F555 appears again at 7490 under the longer
        ' name.
        ElencoComuni(7488).Comune = "MONTEMAGGIORE"
        ElencoComuni(7488).Provincia = "PU"
        ElencoComuni(7488).Codice = "F554"
        ElencoComuni(7488).CAP = ""

        ElencoComuni(7489).Comune = "MONTEMAGGIORE"
        ElencoComuni(7489).Provincia = "PU"
        ElencoComuni(7489).Codice = "F555"
        ElencoComuni(7489).CAP = ""

        ElencoComuni(7490).Comune = "MONTEMAGGIORE AL METAURO"
        ElencoComuni(7490).Provincia = "PU"
        ElencoComuni(7490).Codice = "F555"
        ' Neither PU code reaches a CAP. F554 has no longer-named partner in this method, and both
        ' F555 rows, 7489 and this one, hold "".
        ElencoComuni(7490).CAP = ""

        ElencoComuni(7491).Comune = "MONTEMAGGIORE BELSITO"
        ElencoComuni(7491).Provincia = "PA"
        ElencoComuni(7491).Codice = "F553"
        ElencoComuni(7491).CAP = "90020"

        ElencoComuni(7492).Comune = "MONTEMAGNO"
        ElencoComuni(7492).Provincia = "AT"
        ElencoComuni(7492).Codice = "F556"
        ElencoComuni(7492).CAP = "14030"

        ' MONTEMALE appears in AV (F557) and in CN (F558). Only the CN code pairs with a longer
        ' name, MONTEMALE DI CUNEO at 7495, and that row holds the CAP. The AV row has no partner
        ' here and keeps an empty CAP.
        ElencoComuni(7493).Comune = "MONTEMALE"
        ElencoComuni(7493).Provincia = "AV"
        ElencoComuni(7493).Codice = "F557"
        ElencoComuni(7493).CAP = ""

        ElencoComuni(7494).Comune = "MONTEMALE"
        ElencoComuni(7494).Provincia = "CN"
        ElencoComuni(7494).Codice = "F558"
        ElencoComuni(7494).CAP = ""

        ElencoComuni(7495).Comune = "MONTEMALE DI CUNEO"
        ElencoComuni(7495).Provincia = "CN"
        ElencoComuni(7495).Codice = "F558"
        ElencoComuni(7495).CAP = "12025"

        ElencoComuni(7496).Comune = "MONTEMARANO"
        ElencoComuni(7496).Provincia = "AV"
        ElencoComuni(7496).Codice = "F559"
        ElencoComuni(7496).CAP = "83040"

        ElencoComuni(7497).Comune = "MONTEMARCIANO"
        ElencoComuni(7497).Provincia = "AN"
        ElencoComuni(7497).Codice = "F560"
        ElencoComuni(7497).CAP = "60018"

        ElencoComuni(7498).Comune = "MONTEMARZINO"
        ElencoComuni(7498).Provincia = "AL"
        ElencoComuni(7498).Codice = "F562"
        ElencoComuni(7498).CAP = "15050"

        ElencoComuni(7499).Comune = "MONTEMESOLA"
        ElencoComuni(7499).Provincia = "TA"
        ElencoComuni(7499).Codice = "F563"
        ' 74020 is the CAP of three TA rows: 7456, this one and 7521. A reverse lookup on CAP that
        ' returns the lowest matching index gives MONTEIASI for all three.
        ElencoComuni(7499).CAP = "74020"

        ElencoComuni(7500).Comune = "MONTEMEZZO"
        ElencoComuni(7500).Provincia = "CO"
        ElencoComuni(7500).Codice = "F564"
        ElencoComuni(7500).CAP = "22010"

        ElencoComuni(7501).Comune = "MONTEMIGNAIO"
        ElencoComuni(7501).Provincia = "AR"
        ElencoComuni(7501).Codice = "F565"
        ElencoComuni(7501).CAP = "52010"

        ElencoComuni(7502).Comune = "MONTEMILETTO"
        ElencoComuni(7502).Provincia = "AV"
        ElencoComuni(7502).Codice = "F566"
        ElencoComuni(7502).CAP = "83038"

        ' The same name appears in MC and PZ with codes F567 and F568. Only the PZ row has a CAP,
        ' and neither row has a longer-named partner in this method.
        ElencoComuni(7503).Comune = "MONTEMILONE"
        ElencoComuni(7503).Provincia = "MC"
        ElencoComuni(7503).Codice = "F567"
        ElencoComuni(7503).CAP = ""

        ElencoComuni(7504).Comune = "MONTEMILONE"
        ElencoComuni(7504).Provincia = "PZ"
        ElencoComuni(7504).Codice = "F568"
        ElencoComuni(7504).CAP = "85020"

        ElencoComuni(7505).Comune = "MONTEMITRO"
        ElencoComuni(7505).Provincia = "CB"
        ElencoComuni(7505).Codice = "F569"
        ElencoComuni(7505).CAP = "86030"

        ElencoComuni(7506).Comune = "MONTEMONACO"
        ElencoComuni(7506).Provincia = "AP"
        ElencoComuni(7506).Codice = "F570"
        ElencoComuni(7506).CAP = "63048"

        ElencoComuni(7507).Comune = "MONTEMURLO"
        ElencoComuni(7507).Provincia = "FI"
        ElencoComuni(7507).Codice = "F572"
        ElencoComuni(7507).CAP = ""

        ' This row and the one above share the name and code F572 and differ only in Provincia, FI
        ' and PO, the same shape as the MONTEGRIDOLFO pair. Matching on Comune and Codice gives
        ' two rows; adding Provincia gives one.
        ElencoComuni(7508).Comune = "MONTEMURLO"
        ElencoComuni(7508).Provincia = "PO"
        ElencoComuni(7508).Codice = "F572"
        ElencoComuni(7508).CAP = "59013"

        ElencoComuni(7509).Comune = "MONTEMURRO"
        ElencoComuni(7509).Provincia = "PZ"
        ElencoComuni(7509).Codice = "F573"
        ElencoComuni(7509).CAP = "85053"

        ElencoComuni(7510).Comune = "MONTENARS"
        ElencoComuni(7510).Provincia = "UD"
        ElencoComuni(7510).Codice = "F574"
        ElencoComuni(7510).CAP = "33010"

        ElencoComuni(7511).Comune = "MONTENATE"
        ElencoComuni(7511).Provincia = "MI"
        ElencoComuni(7511).Codice = "F575"
        ElencoComuni(7511).CAP = ""

        ElencoComuni(7512).Comune = "MONTENERO DI BISACCIA"
        ElencoComuni(7512).Provincia = "CB"
        ElencoComuni(7512).Codice = "F576"
        ElencoComuni(7512).CAP = "86036"

        ' Here DI comes before D', as at 7471 and 7472, while the MONTERONI rows at 7538 and 7539
        ' put D' first. The table keeps neither order throughout, so no comparer reproduces its
        ' row order in every case.
        ElencoComuni(7513).Comune = "MONTENERO D'IDRIA"
        ElencoComuni(7513).Provincia = "GO"
        ElencoComuni(7513).Codice = "F577"
        ElencoComuni(7513).CAP = ""

        ElencoComuni(7514).Comune = "MONTENERO SABINO"
        ElencoComuni(7514).Provincia = "RI"
        ElencoComuni(7514).Codice = "F579"
        ElencoComuni(7514).CAP = "02040"

        ElencoComuni(7515).Comune = "MONTENERO VAL COCCHIARA"
        ElencoComuni(7515).Provincia = "IS"
        ElencoComuni(7515).Codice = "F580"
        ElencoComuni(7515).CAP = "86080"

        ' MONTERODOMO's code F578 falls between F577 at 7513 and F579 at 7514. It is written after
        ' both of them, so the index order and the code order disagree again within a few rows.
        ElencoComuni(7516).Comune = "MONTENERODOMO"
        ElencoComuni(7516).Provincia = "CH"
        ElencoComuni(7516).Codice = "F578"
        ElencoComuni(7516).CAP = "66010"

        ElencoComuni(7517).Comune = "MONTENOVO"
        ElencoComuni(7517).Provincia = "AN"
        ElencoComuni(7517).Codice = "F581"
        ElencoComuni(7517).CAP = ""

        ElencoComuni(7518).Comune = "MONTEODORISIO"
        ElencoComuni(7518).Provincia = "CH"
        ElencoComuni(7518).Codice = "F582"
        ElencoComuni(7518).CAP = "66050"

        ElencoComuni(7519).Comune = "MONTEPAGANO"
        ElencoComuni(7519).Provincia = "TE"
        ElencoComuni(7519).Codice = "F585"
        ElencoComuni(7519).CAP = "64020"

        ElencoComuni(7520).Comune = "MONTEPAONE"
        ElencoComuni(7520).Provincia = "CZ"
        ElencoComuni(7520).Codice = "F586"
        ElencoComuni(7520).CAP = "88060"

        ElencoComuni(7521).Comune = "MONTEPARANO"
        ElencoComuni(7521).Provincia = "TA"
        ElencoComuni(7521).Codice = "F587"
        ElencoComuni(7521).CAP = "74020"

        ' Codes in this range are not all F-codes. E326 here, C518 at 7554 and M239 at 7590 also
        ' occur, so the letter cannot be inferred from where a row sits in the table.
        ElencoComuni(7522).Comune = "MONTEPELOSO"
        ElencoComuni(7522).Provincia = "MT"
        ElencoComuni(7522).Codice = "E326"
        ElencoComuni(7522).CAP = ""

        ' The name contains " * " joining two forms. An exact match on Comune needs the whole
        ' string, separator included.
        ElencoComuni(7523).Comune = "MONTEPONENTE * PFEFFERSBERG"
        ElencoComuni(7523).Provincia = "BZ"
        ElencoComuni(7523).Codice = "F588"
        ElencoComuni(7523).CAP = ""

        ElencoComuni(7524).Comune = "MONTEPRANDONE"
        ElencoComuni(7524).Provincia = "AP"
        ElencoComuni(7524).Codice = "F591"
        ElencoComuni(7524).CAP = "63033"

        ElencoComuni(7525).Comune = "MONTEPULCIANO"
        ElencoComuni(7525).Provincia = "SI"
        ElencoComuni(7525).Codice = "F592"
        ElencoComuni(7525).CAP = "53045"

        ElencoComuni(7526).Comune = "MONTERADO"
        ElencoComuni(7526).Provincia = "AN"
        ElencoComuni(7526).Codice = "F593"
        ElencoComuni(7526).CAP = "60010"

        ElencoComuni(7527).Comune = "MONTERCHI"
        ElencoComuni(7527).Provincia = "AR"
        ElencoComuni(7527).Codice = "F594"
        ElencoComuni(7527).CAP = "52035"

        ' MONTEREALE in AQ has its own code F595 and a CAP, while the UD row of the same name
        ' shares F596 with the rows that follow. A lookup by Comune alone returns two rows with
        ' different codes and provinces.
        ElencoComuni(7528).Comune = "MONTEREALE"
        ElencoComuni(7528).Provincia = "AQ"
        ElencoComuni(7528).Codice = "F595"
        ElencoComuni(7528).CAP = "67015"

        ElencoComuni(7529).Comune = "MONTEREALE"
        ElencoComuni(7529).Provincia = "UD"
        ElencoComuni(7529).Codice = "F596"
        ElencoComuni(7529).CAP = ""

        ElencoComuni(7530).Comune = "MONTEREALE CELLINA"
        ElencoComuni(7530).Provincia = "UD"
        ElencoComuni(7530).Codice = "F596"
        ElencoComuni(7530).CAP = ""

        ' F596 is shared by three rows: two in UD (7529, 7530) and this one in PN, which is the
        ' only one with a CAP. Looking up a code can therefore return a different province from
        ' the one a user enters.
        ElencoComuni(7531).Comune = "MONTEREALE VALCELLINA"
        ElencoComuni(7531).Provincia = "PN"
        ElencoComuni(7531).Codice = "F596"
        ElencoComuni(7531).CAP = "33086"

        ElencoComuni(7532).Comune = "MONTERENZIO"
        ElencoComuni(7532).Provincia = "BO"
        ElencoComuni(7532).Codice = "F597"
        ElencoComuni(7532).CAP = "40050"

        ElencoComuni(7533).Comune = "MONTERIGGIONI"
        ElencoComuni(7533).Provincia = "SI"
        ElencoComuni(7533).Codice = "F598"
        ElencoComuni(7533).CAP = "53035"

        ElencoComuni(7534).Comune = "MONTERODUNI"
        ElencoComuni(7534).Provincia = "IS"
        ElencoComuni(7534).Codice = "F601"
        ElencoComuni(7534).CAP = "86075"

        ElencoComuni(7535).Comune = "MONTEROLO"
        ElencoComuni(7535).Provincia = "PU"
        ElencoComuni(7535).Codice = "F602"
        ElencoComuni(7535).CAP = ""

        ' MONTERONI in LE (F604) and in SI (F605) each pair with a longer name, but the longer
        ' names come in the opposite province order: SI at 7538, LE at 7539. A partner row cannot
        ' be found at a fixed offset from the short row.
        ElencoComuni(7536).Comune = "MONTERONI"
        ElencoComuni(7536).Provincia = "LE"
        ElencoComuni(7536).Codice = "F604"
        ElencoComuni(7536).CAP = ""

        ElencoComuni(7537).Comune = "MONTERONI"
        ElencoComuni(7537).Provincia = "SI"
        ElencoComuni(7537).Codice = "F605"
        ElencoComuni(7537).CAP = ""

        ElencoComuni(7538).Comune = "MONTERONI D'ARBIA"
        ElencoComuni(7538).Provincia = "SI"
        ElencoComuni(7538).Codice = "F605"
        ElencoComuni(7538).CAP = "53014"

        ElencoComuni(7539).Comune = "MONTERONI DI LECCE"
        ElencoComuni(7539).Provincia = "LE"
        ElencoComuni(7539).Codice = "F604"
        ElencoComuni(7539).CAP = "73047"

        ElencoComuni(7540).Comune = "MONTEROSI"
        ElencoComuni(7540).Provincia = "VT"
        ElencoComuni(7540).Codice = "F606"
        ElencoComuni(7540).CAP = "01030"

        ' Four rows named MONTEROSSO carry four codes, F607 to F610. Their longer partners at 7545
        ' to 7549 come in a different order, so each pair has to be found by matching Codice, not
        ' by position.
        ElencoComuni(7541).Comune = "MONTEROSSO"
        ElencoComuni(7541).Provincia = "CZ"
        ElencoComuni(7541).Codice = "F607"
        ElencoComuni(7541).CAP = ""

        ElencoComuni(7542).Comune = "MONTEROSSO"
        ElencoComuni(7542).Provincia = "CN"
        ElencoComuni(7542).Codice = "F608"
        ElencoComuni(7542).CAP = ""

        ElencoComuni(7543).Comune = "MONTEROSSO"
        ElencoComuni(7543).Provincia = "GE"
        ElencoComuni(7543).Codice = "F609"
        ElencoComuni(7543).CAP = ""

        ElencoComuni(7544).Comune = "MONTEROSSO"
        ElencoComuni(7544).Provincia = "RG"
        ElencoComuni(7544).Codice = "F610"
        ElencoComuni(7544).CAP = ""

        ElencoComuni(7545).Comune = "MONTEROSSO AL MARE"
        ' Provincia here is SP, while the other F609 row, 7543, has GE. Checking that a code and a
        ' province agree requires looking at every row with that code, not only the first one
        ' found.
        ElencoComuni(7545).Provincia = "SP"
        ElencoComuni(7545).Codice = "F609"
        ElencoComuni(7545).CAP = "19016"

        ElencoComuni(7546).Comune = "MONTEROSSO ALMO"
        ElencoComuni(7546).Provincia = "RG"
        ElencoComuni(7546).Codice = "F610"
        ElencoComuni(7546).CAP = "97010"

        ' This row and the next share name and Codice F607 but sit in CZ and VV. Only the VV row
        ' has a CAP, "89819".
        ElencoComuni(7547).Comune = "MONTEROSSO CALABRO"
        ElencoComuni(7547).Provincia = "CZ"
        ElencoComuni(7547).Codice = "F607"
        ElencoComuni(7547).CAP = ""

        ElencoComuni(7548).Comune = "MONTEROSSO CALABRO"
        ElencoComuni(7548).Provincia = "VV"
        ElencoComuni(7548).Codice = "F607"
        ElencoComuni(7548).CAP = "89819"

        ElencoComuni(7549).Comune = "MONTEROSSO GRANA"
        ElencoComuni(7549).Provincia = "CN"
        ElencoComuni(7549).Codice = "F608"
        ElencoComuni(7549).CAP = "12020"

        ElencoComuni(7550).Comune = "MONTEROTONDO"
        ElencoComuni(7550).Provincia = "RM"
        ElencoComuni(7550).Codice = "F611"
        ElencoComuni(7550).CAP = "00015"

        ' MONTEROTONDO MARITTIMO is in GR with code F612, while MONTEROTONDO above is in RM with
        ' F611. A longer name that starts with an earlier row's full name need not share its
        ' province or code.
        ElencoComuni(7551).Comune = "MONTEROTONDO MARITTIMO"
        ElencoComuni(7551).Provincia = "GR"
        ElencoComuni(7551).Codice = "F612"
        ElencoComuni(7551).CAP = "58025"

        ElencoComuni(7552).Comune = "MONTERUBBIAGLIO"
        ElencoComuni(7552).Provincia = "PG"
        ElencoComuni(7552).Codice = "F613"
        ElencoComuni(7552).CAP = ""

        ElencoComuni(7553).Comune = "MONTERUBBIANO"
        ElencoComuni(7553).Provincia = "AP"
        ElencoComuni(7553).Codice = "F614"
        ElencoComuni(7553).CAP = "63026"

        ElencoComuni(7554).Comune = "MONTERUFO"
        ElencoComuni(7554).Provincia = "RM"
        ElencoComuni(7554).Codice = "C518"
        ElencoComuni(7554).CAP = ""

        ' MONTES is a prefix of every Comune from here to MONTESTRUTTO at 7587. A starts-with
        ' search on this name matches 33 of the rows this method writes, while an exact comparison
        ' matches only this one.
        ElencoComuni(7555).Comune = "MONTES"
        ElencoComuni(7555).Provincia = "TN"
        ElencoComuni(7555).Codice = "F615"
        ElencoComuni(7555).CAP = ""

        ' The three MONTESANO rows run LE, PV, SA with codes F623 to F625. Their longer partners
        ' at 7559 to 7561 run PV, LE, SA, and only the PV partner, MONTESANO AL PIANO, lacks a
        ' CAP.
        ElencoComuni(7556).Comune = "MONTESANO"
        ElencoComuni(7556).Provincia = "LE"
        ElencoComuni(7556).Codice = "F623"
        ElencoComuni(7556).CAP = ""

        ElencoComuni(7557).Comune = "MONTESANO"
        ElencoComuni(7557).Provincia = "PV"
        ElencoComuni(7557).Codice = "F624"
        ElencoComuni(7557).CAP = ""

        ElencoComuni(7558).Comune = "MONTESANO"
        ElencoComuni(7558).Provincia = "SA"
        ElencoComuni(7558).Codice = "F625"
        ElencoComuni(7558).CAP = ""

        ElencoComuni(7559).Comune = "MONTESANO AL PIANO"
        ElencoComuni(7559).Provincia = "PV"
        ElencoComuni(7559).Codice = "F624"
        ElencoComuni(7559).CAP = ""

        ElencoComuni(7560).Comune = "MONTESANO SALENTINO"
        ElencoComuni(7560).Provincia = "LE"
        ElencoComuni(7560).Codice = "F623"
        ElencoComuni(7560).CAP = "73030"

        ElencoComuni(7561).Comune = "MONTESANO SULLA MARCELLANA"
        ElencoComuni(7561).Provincia = "SA"
        ElencoComuni(7561).Codice = "F625"
        ElencoComuni(7561).CAP = "84033"

        ' MONTESANTO in MC (F632) has no partner here. F633 is shared by three PG rows, 7563 to
        ' 7565, all with an empty CAP, so these rows give no CAP for F633.
        ElencoComuni(7562).Comune = "MONTESANTO"
        ElencoComuni(7562).Provincia = "MC"
        ElencoComuni(7562).Codice = "F632"
        ElencoComuni(7562).CAP = ""

        ElencoComuni(7563).Comune = "MONTESANTO"
        ElencoComuni(7563).Provincia = "PG"
        ElencoComuni(7563).Codice = "F633"
        ElencoComuni(7563).CAP = ""

        ElencoComuni(7564).Comune = "MONTESANTO VIEZI"
        ElencoComuni(7564).Provincia = "PG"
        ElencoComuni(7564).Codice = "F633"
        ElencoComuni(7564).CAP = ""

        ElencoComuni(7565).Comune = "MONTESANTO VIGI"
        ElencoComuni(7565).Provincia = "PG"
        ElencoComuni(7565).Codice = "F633"
        ElencoComuni(7565).CAP = ""

        ElencoComuni(7566).Comune = "MONTESARCHIO"
        ElencoComuni(7566).Provincia = "BN"
        ElencoComuni(7566).Codice = "F636"
        ElencoComuni(7566).CAP = "82016"

        ElencoComuni(7567).Comune = "MONTESCAGLIOSO"
        ElencoComuni(7567).Provincia = "MT"
        ElencoComuni(7567).Codice = "F637"
        ElencoComuni(7567).CAP = "75024"

        ElencoComuni(7568).Comune = "MONTESCANO"
        ElencoComuni(7568).Provincia = "PV"
        ElencoComuni(7568).Codice = "F638"
        ElencoComuni(7568).CAP = "27040"

        ' This row repeats 7568 in all four fields. A search that stops at the first match is not
        ' affected. A search that collects every match returns the same values twice, and a count
        ' of rows per code gives 2 for F638.
        ElencoComuni(7569).Comune = "MONTESCANO"
        ElencoComuni(7569).Provincia = "PV"
        ElencoComuni(7569).Codice = "F638"
        ElencoComuni(7569).CAP = "27040"

        ' MONTESCHENO shares F639 between NO and VB, with the CAP only on the VB row. This is the
        ' same split as the MONTEMURLO and MONTEGRIDOLFO pairs.
        ElencoComuni(7570).Comune = "MONTESCHENO"
        ElencoComuni(7570).Provincia = "NO"
        ElencoComuni(7570).Codice = "F639"
        ElencoComuni(7570).CAP = ""

        ElencoComuni(7571).Comune = "MONTESCHENO"
        ElencoComuni(7571).Provincia = "VB"
        ElencoComuni(7571).Codice = "F639"
        ElencoComuni(7571).CAP = "28843"

        ElencoComuni(7572).Comune = "MONTESCUDAIO"
        ElencoComuni(7572).Provincia = "PI"
        ElencoComuni(7572).Codice = "F640"
        ' 56040 recurs at 7600 for MONTEVERDI MARITTIMO, also in PI. Like 74020 in TA, one CAP
        ' here covers several differently named rows in the same province.
        ElencoComuni(7572).CAP = "56040"

        ElencoComuni(7573).Comune = "MONTESCUDO"
        ElencoComuni(7573).Provincia = "FC"
        ElencoComuni(7573).Codice = "F641"
        ElencoComuni(7573).CAP = ""

        ElencoComuni(7574).Comune = "MONTESCUDO"
        ElencoComuni(7574).Provincia = "RN"
        ElencoComuni(7574).Codice = "F641"
        ElencoComuni(7574).CAP = "47854"

        ' F641 is used by three rows: MONTESCUDO in FC and RN, and MONTESCUDOLO in FC. Rows that
        ' share a code need not share a name.
        ElencoComuni(7575).Comune = "MONTESCUDOLO"
        ElencoComuni(7575).Provincia = "FC"
        ElencoComuni(7575).Codice = "F641"
        ElencoComuni(7575).CAP = ""

        ElencoComuni(7576).Comune = "MONTESE"
        ElencoComuni(7576).Provincia = "MO"
        ElencoComuni(7576).Codice = "F642"
        ElencoComuni(7576).CAP = "41055"

        ElencoComuni(7577).Comune = "MONTESECCO"
        ElencoComuni(7577).Provincia = "PU"
        ElencoComuni(7577).Codice = "F643"
        ElencoComuni(7577).CAP = ""

        ' This TE row uses F500, far below the F643 of the PU row above. Two rows with the same
        ' Comune can have codes that are neither equal nor adjacent. F643 links the PU row to
        ' MONTESECCO ANTICO at 7579.
        ElencoComuni(7578).Comune = "MONTESECCO"
        ElencoComuni(7578).Provincia = "TE"
        ElencoComuni(7578).Codice = "F500"
        ElencoComuni(7578).CAP = ""

        ElencoComuni(7579).Comune = "MONTESECCO ANTICO"
        ElencoComuni(7579).Provincia = "PU"
        ElencoComuni(7579).Codice = "F643"
        ElencoComuni(7579).CAP = ""

        ElencoComuni(7580).Comune = "MONTESEGALE"
        ElencoComuni(7580).Provincia = "PV"
        ElencoComuni(7580).Codice = "F644"
        ElencoComuni(7580).CAP = "27052"

        ElencoComuni(7581).Comune = "MONTESICURO"
        ElencoComuni(7581).Provincia = "AN"
        ElencoComuni(7581).Codice = "F645"
        ElencoComuni(7581).CAP = "60020"

        ElencoComuni(7582).Comune = "MONTESILVANO"
        ElencoComuni(7582).Provincia = "PE"
        ElencoComuni(7582).Codice = "F646"
        ElencoComuni(7582).CAP = "65015"

        ' MONTESILVANO MARINA has its own code, F647, and does not share F646 with MONTESILVANO at
        ' 7582. It also has no CAP, so the two PE rows cannot be treated as one.
        ElencoComuni(7583).Comune = "MONTESILVANO MARINA"
        ElencoComuni(7583).Provincia = "PE"
        ElencoComuni(7583).Codice = "F647"
        ElencoComuni(7583).CAP = ""

        ' F435, like F500 at 7578 and F466 at 7610, sits far from the codes of the rows around it.
        ' A range check on Codice based on the row's position would reject these valid rows.
        ElencoComuni(7584).Comune = "MONTESIRO"
        ElencoComuni(7584).Provincia = "MI"
        ElencoComuni(7584).Codice = "F435"
        ElencoComuni(7584).CAP = ""

        ElencoComuni(7585).Comune = "MONTESPERTOLI"
        ElencoComuni(7585).Provincia = "FI"
        ElencoComuni(7585).Codice = "F648"
        ElencoComuni(7585).CAP = "50025"

        ElencoComuni(7586).Comune = "MONTESPINO"
        ElencoComuni(7586).Provincia = "GO"
        ElencoComuni(7586).Codice = "F649"
        ElencoComuni(7586).CAP = ""

        ElencoComuni(7587).Comune = "MONTESTRUTTO"
        ElencoComuni(7587).Provincia = "TO"
        ElencoComuni(7587).Codice = "F650"
        ElencoComuni(7587).CAP = ""

        ElencoComuni(7588).Comune = "MONTEU DA PO"
        ElencoComuni(7588).Provincia = "TO"
        ElencoComuni(7588).Codice = "F651"
        ElencoComuni(7588).CAP = "10020"

        ElencoComuni(7589).Comune = "MONTEU ROERO"
        ElencoComuni(7589).Provincia = "CN"
        ElencoComuni(7589).Codice = "F654"
        ElencoComuni(7589).CAP = "12040"

        ElencoComuni(7590).Comune = "MONTEVACCINO"
        ElencoComuni(7590).Provincia = "TN"
        ElencoComuni(7590).Codice = "M239"
        ElencoComuni(7590).CAP = "38040"

        ElencoComuni(7591).Comune = "MONTEVAGO"
        ElencoComuni(7591).Provincia = "AG"
        ElencoComuni(7591).Codice = "F655"
        ElencoComuni(7591).CAP = "92010"

        ElencoComuni(7592).Comune = "MONTEVARCHI"
        ElencoComuni(7592).Provincia = "AR"
        ElencoComuni(7592).Codice = "F656"
        ElencoComuni(7592).CAP = "52025"

        ElencoComuni(7593).Comune = "MONTEVECCHIA"
        ElencoComuni(7593).Provincia = "CO"
        ElencoComuni(7593).Codice = "F657"
        ElencoComuni(7593).CAP = ""

        ' Index 7594 repeats 7593 field for field, and 7595 keeps the name and code but moves to
        ' LC with CAP 23874. F657 therefore has three rows, two of them equal, and only the LC one
        ' carries a CAP.
        ElencoComuni(7594).Comune = "MONTEVECCHIA"
        ElencoComuni(7594).Provincia = "CO"
        ElencoComuni(7594).Codice = "F657"
        ElencoComuni(7594).CAP = ""

        ElencoComuni(7595).Comune = "MONTEVECCHIA"
        ElencoComuni(7595).Provincia = "LC"
        ElencoComuni(7595).Codice = "F657"
        ElencoComuni(7595).CAP = "23874"

        ElencoComuni(7596).Comune = "MONTEVECCHIO"
        ElencoComuni(7596).Provincia = "PU"
        ElencoComuni(7596).Codice = "F658"
        ElencoComuni(7596).CAP = ""

        ElencoComuni(7597).Comune = "MONTEVEGLIO"
        ElencoComuni(7597).Provincia = "BO"
        ElencoComuni(7597).Codice = "F659"
        ' 40050 is also the CAP of MONTERENZIO at 7532, both in BO. Like 36047, 15050, 74020 and
        ' 56040, it is shared by differently named rows, so CAP repeats are common in this range.
        ElencoComuni(7597).CAP = "40050"

        ElencoComuni(7598).Comune = "MONTEVERDE"
        ElencoComuni(7598).Provincia = "AV"
        ElencoComuni(7598).Codice = "F660"
        ElencoComuni(7598).CAP = "83049"

        ' MONTEVERDE and MONTEVERDI differ only in the final letter and lie in different provinces
        ' with different codes. A fuzzy or prefix match on Comune can land on the wrong one unless
        ' Provincia is also compared.
        ElencoComuni(7599).Comune = "MONTEVERDI"
        ElencoComuni(7599).Provincia = "PI"
        ElencoComuni(7599).Codice = "F661"
        ElencoComuni(7599).CAP = ""

        ElencoComuni(7600).Comune = "MONTEVERDI MARITTIMO"
        ElencoComuni(7600).Provincia = "PI"
        ElencoComuni(7600).Codice = "F661"
        ElencoComuni(7600).CAP = "56040"

        ElencoComuni(7601).Comune = "MONTEVIALE"
        ElencoComuni(7601).Provincia = "VI"
        ElencoComuni(7601).Codice = "F662"
        ElencoComuni(7601).CAP = "36050"

        ElencoComuni(7602).Comune = "MONTEVIASCO"
        ElencoComuni(7602).Provincia = "VA"
        ElencoComuni(7602).Codice = "F663"
        ElencoComuni(7602).CAP = ""

        ElencoComuni(7603).Comune = "MONTEZEMOLO"
        ElencoComuni(7603).Provincia = "CN"
        ElencoComuni(7603).Codice = "F666"
        ElencoComuni(7603).CAP = "12070"

        ' MONTI is a prefix of every Comune from here to MONTIRONE at 7628. A starts-with search
        ' for MONTI matches 25 of this method's rows, and this row is the only exact match among
        ' them.
        ElencoComuni(7604).Comune = "MONTI"
        ElencoComuni(7604).Provincia = "SS"
        ElencoComuni(7604).Codice = "F667"
        ElencoComuni(7604).CAP = "07020"

        ElencoComuni(7605).Comune = "MONTIANO"
        ElencoComuni(7605).Provincia = "FC"
        ElencoComuni(7605).Codice = "F668"
        ElencoComuni(7605).CAP = ""

        ' F547 is also used at 7479 (MONTELLO) and at 7613 (MONTICELLI DI BORGOGNA), all in BG.
        ' Rows that share a code can be far apart in the index, so every match has to be checked,
        ' not only neighbouring rows.
        ElencoComuni(7606).Comune = "MONTICELLI"
        ElencoComuni(7606).Provincia = "BG"
        ElencoComuni(7606).Codice = "F547"
        ElencoComuni(7606).CAP = ""

        ElencoComuni(7607).Comune = "MONTICELLI"
        ElencoComuni(7607).Provincia = "CN"
        ElencoComuni(7607).Codice = "F669"
        ElencoComuni(7607).CAP = ""

        ElencoComuni(7608).Comune = "MONTICELLI"
        ElencoComuni(7608).Provincia = "PV"
        ElencoComuni(7608).Codice = "F670"
        ElencoComuni(7608).CAP = ""

        ElencoComuni(7609).Comune = "MONTICELLI"
        ElencoComuni(7609).Provincia = "PC"
        ElencoComuni(7609).Codice = "F671"
        ElencoComuni(7609).CAP = ""

        ' The RM row uses F466 and has no longer-named partner here. The CN, PV and PC rows each
        ' reappear below with a longer name in the same province and the same code.
        ElencoComuni(7610).Comune = "MONTICELLI"
        ElencoComuni(7610).Provincia = "RM"
        ElencoComuni(7610).Codice = "F466"
        ElencoComuni(7610).CAP = ""

        ' F669 covers three CN names: MONTICELLI at 7607, this row, and MONTICELLO D'ALBA at 7621.
        ' Only the last of these has a CAP, "12066".
        ElencoComuni(7611).Comune = "MONTICELLI ALBA"
        ElencoComuni(7611).Provincia = "CN"
        ElencoComuni(7611).Codice = "F669"
        ElencoComuni(7611).CAP = ""

        ElencoComuni(7612).Comune = "MONTICELLI BRUSATI"
        ElencoComuni(7612).Provincia = "BS"
        ElencoComuni(7612).Codice = "F672"
        ElencoComuni(7612).CAP = "25040"

        ElencoComuni(7613).Comune = "MONTICELLI DI BORGOGNA"
        ElencoComuni(7613).Provincia = "BG"
        ElencoComuni(7613).Codice = "F547"
        ElencoComuni(7613).CAP = ""

        ElencoComuni(7614).Comune = "MONTICELLI D'ONGINA"
        ElencoComuni(7614).Provincia = "PC"
        ElencoComuni(7614).Codice = "F671"
        ElencoComuni(7614).CAP = "29010"

        ElencoComuni(7615).Comune = "MONTICELLI PAVESE"
        ElencoComuni(7615).Provincia = "PV"
        ElencoComuni(7615).Codice = "F670"
        ElencoComuni(7615).CAP = "27010"

        ElencoComuni(7616).Comune = "MONTICELLI RIPA D'OGLIO"
        ElencoComuni(7616).Provincia = "CR"
        ElencoComuni(7616).Codice = "F673"
        ElencoComuni(7616).CAP = ""

        ' MONTICELLO in RM is separate from MONTICELLI in RM at 7610. The names differ in one
        ' letter and the codes, F616 and F466, are unrelated, so Provincia does not separate them
        ' and Comune must match exactly.
        ElencoComuni(7617).Comune = "MONTICELLO"
        ElencoComuni(7617).Provincia = "RM"
        ElencoComuni(7617).Codice = "F616"
        ElencoComuni(7617).CAP = ""

        ElencoComuni(7618).Comune = "MONTICELLO BRIANZA"
        ElencoComuni(7618).Provincia = "CO"
        ElencoComuni(7618).Codice = "F674"
        ElencoComuni(7618).CAP = ""

        ' The same name and code F674 appear in CO and LC, like MONTEVECCHIA, but here neither row
        ' has a CAP. F674 yields no CAP from these rows.
        ElencoComuni(7619).Comune = "MONTICELLO BRIANZA"
        ElencoComuni(7619).Provincia = "LC"
        ElencoComuni(7619).Codice = "F674"
        ElencoComuni(7619).CAP = ""

        ElencoComuni(7620).Comune = "MONTICELLO CONTE OTTO"
        ElencoComuni(7620).Provincia = "VI"
        ElencoComuni(7620).Codice = "F675"
        ElencoComuni(7620).CAP = "36010"

        ElencoComuni(7621).Comune = "MONTICELLO D'ALBA"
        ElencoComuni(7621).Provincia = "CN"
        ElencoComuni(7621).Codice = "F669"
        ElencoComuni(7621).CAP = "12066"

        ElencoComuni(7622).Comune = "MONTICHIARI"
        ElencoComuni(7622).Provincia = "BS"
        ElencoComuni(7622).Codice = "F471"
        ElencoComuni(7622).CAP = "25018"

        ElencoComuni(7623).Comune = "MONTICIANO"
        ElencoComuni(7623).Provincia = "SI"
        ElencoComuni(7623).Codice = "F676"
        ElencoComuni(7623).CAP = "53015"

        ElencoComuni(7624).Comune = "MONTIERI"
        ElencoComuni(7624).Provincia = "GR"
        ElencoComuni(7624).Codice = "F677"
        ElencoComuni(7624).CAP = "58026"

        ElencoComuni(7625).Comune = "MONTIGLIO"
        ElencoComuni(7625).Provincia = "AT"
        ElencoComuni(7625).Codice = "F678"
        ElencoComuni(7625).CAP = "14026"

        ' MONTIGLIO (F678) and MONTIGLIO MONFERRATO (M302) are in the same province with different
        ' codes. A prefix match on "MONTIGLIO" returns both rows.
        ElencoComuni(7626).Comune = "MONTIGLIO MONFERRATO"
        ElencoComuni(7626).Provincia = "AT"
        ElencoComuni(7626).Codice = "M302"
        ElencoComuni(7626).CAP = ""

        ElencoComuni(7627).Comune = "MONTIGNOSO"
        ElencoComuni(7627).Provincia = "MS"
        ElencoComuni(7627).Codice = "F679"
        ElencoComuni(7627).CAP = "54038"

        ElencoComuni(7628).Comune = "MONTIRONE"
        ElencoComuni(7628).Provincia = "BS"
        ElencoComuni(7628).Codice = "F680"
        ElencoComuni(7628).CAP = "25010"

        ElencoComuni(7629).Comune = "MONTJOVET"
        ElencoComuni(7629).Provincia = "AO"
        ElencoComuni(7629).Codice = "F367"
        ElencoComuni(7629).CAP = "11020"

        ElencoComuni(7630).Comune = "MONTODINE"
        ElencoComuni(7630).Provincia = "CR"
        ElencoComuni(7630).Codice = "F681"
        ElencoComuni(7630).CAP = "26010"

        ElencoComuni(7631).Comune = "MONTOGGIO"
        ElencoComuni(7631).Provincia = "GE"
        ElencoComuni(7631).Codice = "F682"
        ElencoComuni(7631).CAP = "16026"

        ElencoComuni(7632).Comune = "MONTONA"
        ElencoComuni(7632).Provincia = "PL"
        ElencoComuni(7632).Codice = "F683"
        ElencoComuni(7632).CAP = ""

        ElencoComuni(7633).Comune = "MONTONATE"
        ElencoComuni(7633).Provincia = "VA"
        ElencoComuni(7633).Codice = "F684"
        ElencoComuni(7633).CAP = ""

        ElencoComuni(7634).Comune = "MONTONE"
        ElencoComuni(7634).Provincia = "PG"
        ElencoComuni(7634).Codice = "F685"
        ElencoComuni(7634).CAP = "06014"

        ' MONTOPOLI closes the method as a pair in PI and RI with codes F686 and F687, both
        ' without a CAP. Telling the two apart needs Provincia or Codice, since Comune and CAP are
        ' equal.
        ElencoComuni(7635).Comune = "MONTOPOLI"
        ElencoComuni(7635).Provincia = "PI"
        ElencoComuni(7635).Codice = "F686"
        ElencoComuni(7635).CAP = ""

        ' This is the last index this method writes, 7636.
        ElencoComuni(7636).Comune = "MONTOPOLI"
        ElencoComuni(7636).Provincia = "RI"
        ElencoComuni(7636).Codice = "F687"
        ElencoComuni(7636).CAP = ""


    End Sub

End Module
