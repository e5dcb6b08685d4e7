' Fills slots 8642 to 8842 of the shared ElencoComuni table with place records. Each record is
' four strings: Comune (a name), Provincia (a two-letter code, or "*"), Codice (one letter plus
' three digits) and CAP (five digits, or empty). The module is Partial, so this Private sub can be
' called from any part of CodiciComuni but from nowhere outside it. It has to run before anything
' reads those slots. Every write uses a literal index and a literal value, so running it again
' rewrites identical data. Rows are not unique by name, by name plus province, or by code, so
' lookups over this table must cope with several matches.
Partial Module CodiciComuni

    ''' <summary>
    ''' Writes 201 consecutive slots, 8642 through 8842, each as four field assignments. It neither
    ''' allocates nor resizes ElencoComuni, so every index in that range must already exist when it
    ''' is called; otherwise the first out-of-range write throws and no later slot is filled.
    ''' </summary>
    Private Sub Codici_43()

        ' Indices climb by one per record with no gaps. Adding a record in the middle therefore
        ' means renumbering every later slot in this sub. A slot number written twice would let
        ' the later block silently overwrite the earlier one.
        ElencoComuni(8642).Comune = "PEGOGNAGA"
        ' Provincia is two uppercase letters in every row here except slot 8720, which holds "*".
        ElencoComuni(8642).Provincia = "MN"
        ' Codice is one letter followed by three digits in every row of this sub, so a length-4
        ' pattern check passes for all of them. The codes do not rise with the slot index.
        ElencoComuni(8642).Codice = "G417"
        ' CAP is either a five-character digit string or "" in every row here.
        ElencoComuni(8642).CAP = "46020"

        ElencoComuni(8643).Comune = "PEIA"
        ElencoComuni(8643).Provincia = "BG"
        ElencoComuni(8643).Codice = "G418"
        ElencoComuni(8643).CAP = "24020"

        ElencoComuni(8644).Comune = "PEJO"
        ElencoComuni(8644).Provincia = "TN"
        ElencoComuni(8644).Codice = "G419"
        ElencoComuni(8644).CAP = "38020"

        ElencoComuni(8645).Comune = "PELAGO"
        ElencoComuni(8645).Provincia = "FI"
        ElencoComuni(8645).Codice = "G420"
        ElencoComuni(8645).CAP = "50060"

        ElencoComuni(8646).Comune = "PELLA"
        ElencoComuni(8646).Provincia = "NO"
        ElencoComuni(8646).Codice = "G421"
        ElencoComuni(8646).CAP = "28010"

        ElencoComuni(8647).Comune = "PELLARO"
        ElencoComuni(8647).Provincia = "RC"
        ElencoComuni(8647).Codice = "G422"
        ElencoComuni(8647).CAP = "89066"

        ' This row and many others leave CAP as "", whose Len is 0, not 5. Code that formats,
        ' validates or displays CAP has to accept a zero-length string coming out of this table.
        ElencoComuni(8648).Comune = "PELLEGRINO"
        ElencoComuni(8648).Provincia = "FI"
        ElencoComuni(8648).Codice = "G423"
        ElencoComuni(8648).CAP = ""

        ' Same Comune as slot 8648 but a different Provincia and Codice (FI/G423 there, PR/G424
        ' here). A lookup by name alone finds two rows and needs the province to choose between
        ' them.
        ElencoComuni(8649).Comune = "PELLEGRINO"
        ElencoComuni(8649).Provincia = "PR"
        ElencoComuni(8649).Codice = "G424"
        ElencoComuni(8649).CAP = ""

        ' Slots 8650, 8651 and 8652 are identical in all four fields. Counting matches for this
        ' name and province gives 3, while any single lookup returns the same data whichever of
        ' the three it stops at. G423 is also used by slot 8648 under a different name.
        ElencoComuni(8650).Comune = "PELLEGRINO DA CAREGGI"
        ElencoComuni(8650).Provincia = "FI"
        ElencoComuni(8650).Codice = "G423"
        ElencoComuni(8650).CAP = ""

        ElencoComuni(8651).Comune = "PELLEGRINO DA CAREGGI"
        ElencoComuni(8651).Provincia = "FI"
        ElencoComuni(8651).Codice = "G423"
        ElencoComuni(8651).CAP = ""

        ElencoComuni(8652).Comune = "PELLEGRINO DA CAREGGI"
        ElencoComuni(8652).Provincia = "FI"
        ElencoComuni(8652).Codice = "G423"
        ElencoComuni(8652).CAP = ""

        ' G424 appears both here and at slot 8649 (PELLEGRINO, PR), and only this row has a CAP,
        ' 43047. A code-to-name lookup returns whichever of the two its scan reaches first, so a
        ' forward scan finds 8649 and its empty CAP.
        ElencoComuni(8653).Comune = "PELLEGRINO PARMENSE"
        ElencoComuni(8653).Provincia = "PR"
        ElencoComuni(8653).Codice = "G424"
        ElencoComuni(8653).CAP = "43047"

        ElencoComuni(8654).Comune = "PELLESTRINA"
        ElencoComuni(8654).Provincia = "VE"
        ElencoComuni(8654).Codice = "G425"
        ElencoComuni(8654).CAP = "30010"

        ElencoComuni(8655).Comune = "PELLEZZANO"
        ElencoComuni(8655).Provincia = "SA"
        ElencoComuni(8655).Codice = "G426"
        ElencoComuni(8655).CAP = "84080"

        ' This code starts with A while its neighbours run G426 and G427; C999, C013, M281, F136
        ' and G041 break the sequence in the same way further down. Nothing can derive a code from
        ' a slot index or assume codes ascend through the table.
        ElencoComuni(8656).Comune = "PELLICE"
        ElencoComuni(8656).Provincia = "TO"
        ElencoComuni(8656).Codice = "A910"
        ElencoComuni(8656).CAP = ""

        ElencoComuni(8657).Comune = "PELLIO INTELVI"
        ElencoComuni(8657).Provincia = "CO"
        ElencoComuni(8657).Codice = "G427"
        ElencoComuni(8657).CAP = "22020"

        ElencoComuni(8658).Comune = "PELLIZZANO"
        ElencoComuni(8658).Provincia = "TN"
        ElencoComuni(8658).Codice = "G428"
        ElencoComuni(8658).CAP = "38020"

        ElencoComuni(8659).Comune = "PELUGO"
        ElencoComuni(8659).Provincia = "TN"
        ElencoComuni(8659).Codice = "G429"
        ElencoComuni(8659).CAP = "38088"

        ElencoComuni(8660).Comune = "PENANGO"
        ElencoComuni(8660).Provincia = "AT"
        ElencoComuni(8660).Codice = "G430"
        ElencoComuni(8660).CAP = "14030"

        ElencoComuni(8661).Comune = "PENDOLASCO"
        ElencoComuni(8661).Provincia = "SO"
        ElencoComuni(8661).Codice = "G431"
        ElencoComuni(8661).CAP = ""

        ' The two PENNA rows differ in province (IM, TR) and code (G041, G432). G432 reappears at
        ' slot 8664 for PENNA IN TEVERINA, the only one of the three with a CAP.
        ElencoComuni(8662).Comune = "PENNA"
        ElencoComuni(8662).Provincia = "IM"
        ElencoComuni(8662).Codice = "G041"
        ElencoComuni(8662).CAP = ""

        ElencoComuni(8663).Comune = "PENNA"
        ElencoComuni(8663).Provincia = "TR"
        ElencoComuni(8663).Codice = "G432"
        ElencoComuni(8663).CAP = ""

        ElencoComuni(8664).Comune = "PENNA IN TEVERINA"
        ElencoComuni(8664).Provincia = "TR"
        ElencoComuni(8664).Codice = "G432"
        ' CAP is stored as text so the leading zero survives. Converting "05028" to Integer gives
        ' 5028, and getting the original back then needs 5028.ToString("00000"). The same applies
        ' to "00020", "08046", "06100" and the other zero-led values below.
        ElencoComuni(8664).CAP = "05028"

        ElencoComuni(8665).Comune = "PENNA SAN GIOVANNI"
        ElencoComuni(8665).Provincia = "MC"
        ElencoComuni(8665).Codice = "G436"
        ElencoComuni(8665).CAP = "62020"

        ElencoComuni(8666).Comune = "PENNA SANT'ANDREA"
        ElencoComuni(8666).Provincia = "TE"
        ElencoComuni(8666).Codice = "G437"
        ElencoComuni(8666).CAP = "64039"

        ElencoComuni(8667).Comune = "PENNABILLI"
        ElencoComuni(8667).Provincia = "PU"
        ElencoComuni(8667).Codice = "G433"
        ElencoComuni(8667).CAP = ""

        ElencoComuni(8668).Comune = "PENNADOMO"
        ElencoComuni(8668).Provincia = "CH"
        ElencoComuni(8668).Codice = "G434"
        ElencoComuni(8668).CAP = "66040"

        ElencoComuni(8669).Comune = "PENNAPIEDIMONTE"
        ElencoComuni(8669).Provincia = "CH"
        ElencoComuni(8669).Codice = "G435"
        ElencoComuni(8669).CAP = "66010"

        ElencoComuni(8670).Comune = "PENNE"
        ElencoComuni(8670).Provincia = "PE"
        ElencoComuni(8670).Codice = "G438"
        ElencoComuni(8670).CAP = "65017"

        ElencoComuni(8671).Comune = "PENTIMA"
        ElencoComuni(8671).Provincia = "AQ"
        ElencoComuni(8671).Codice = "C999"
        ElencoComuni(8671).CAP = ""

        ElencoComuni(8672).Comune = "PENTONE"
        ElencoComuni(8672).Provincia = "CZ"
        ElencoComuni(8672).Codice = "G439"
        ElencoComuni(8672).CAP = "88050"

        ElencoComuni(8673).Comune = "PENZANO"
        ElencoComuni(8673).Provincia = "CO"
        ElencoComuni(8673).Codice = "G440"
        ElencoComuni(8673).CAP = ""

        ElencoComuni(8674).Comune = "PERA"
        ElencoComuni(8674).Provincia = "TN"
        ElencoComuni(8674).Codice = "G464"
        ElencoComuni(8674).CAP = ""

        ElencoComuni(8675).Comune = "PERANO"
        ElencoComuni(8675).Provincia = "CH"
        ElencoComuni(8675).Codice = "G441"
        ElencoComuni(8675).CAP = "66040"

        ' PERAROLO (8676) and PERAROLO DI CADORE (8677) share BL and G442, but only the longer
        ' name carries a CAP. A search from G442 to a postal code gets 32010 only if it lands on
        ' slot 8677.
        ElencoComuni(8676).Comune = "PERAROLO"
        ElencoComuni(8676).Provincia = "BL"
        ElencoComuni(8676).Codice = "G442"
        ElencoComuni(8676).CAP = ""

        ElencoComuni(8677).Comune = "PERAROLO DI CADORE"
        ElencoComuni(8677).Provincia = "BL"
        ElencoComuni(8677).Codice = "G442"
        ElencoComuni(8677).CAP = "32010"

        ' Comune holds two name forms joined by " * ". An equality test against one form alone,
        ' such as "PERCHA", finds no row; a caller would need to split on " * " or use Contains.
        ' The same joined pattern and the same G443 recur at slot 8687.
        ElencoComuni(8678).Comune = "PERCA * PERCHA"
        ElencoComuni(8678).Provincia = "BZ"
        ElencoComuni(8678).Codice = "G443"
        ElencoComuni(8678).CAP = ""

        ElencoComuni(8679).Comune = "PERCILE"
        ElencoComuni(8679).Provincia = "RM"
        ElencoComuni(8679).Codice = "G444"
        ElencoComuni(8679).CAP = "00020"

        ElencoComuni(8680).Comune = "PERDASDEFOGU"
        ElencoComuni(8680).Provincia = "NU"
        ElencoComuni(8680).Codice = "G445"
        ElencoComuni(8680).CAP = "08046"

        ElencoComuni(8681).Comune = "PERDAXIUS"
        ElencoComuni(8681).Provincia = "CA"
        ElencoComuni(8681).Codice = "G446"
        ElencoComuni(8681).CAP = "09010"

        ElencoComuni(8682).Comune = "PERDIFUMO"
        ElencoComuni(8682).Provincia = "SA"
        ElencoComuni(8682).Codice = "G447"
        ElencoComuni(8682).CAP = "84060"

        ElencoComuni(8683).Comune = "PEREGO"
        ElencoComuni(8683).Provincia = "CO"
        ElencoComuni(8683).Codice = "G448"
        ElencoComuni(8683).CAP = ""

        ' PEREGO appears under CO (8683, no CAP) and LC (8684, 23888) with the same G448. The same
        ' CO/LC pairing under one code recurs for PERLEDO (G456) and PESCATE (G485), so in these
        ' pairs the province, not the code, tells the rows apart.
        ElencoComuni(8684).Comune = "PEREGO"
        ElencoComuni(8684).Provincia = "LC"
        ElencoComuni(8684).Codice = "G448"
        ElencoComuni(8684).CAP = "23888"

        ElencoComuni(8685).Comune = "PERETO"
        ElencoComuni(8685).Provincia = "AQ"
        ElencoComuni(8685).Codice = "G449"
        ElencoComuni(8685).CAP = "67064"

        ElencoComuni(8686).Comune = "PERFUGAS"
        ElencoComuni(8686).Provincia = "SS"
        ElencoComuni(8686).Codice = "G450"
        ElencoComuni(8686).CAP = "07034"

        ElencoComuni(8687).Comune = "PERGA * PERCHA"
        ElencoComuni(8687).Provincia = "BZ"
        ElencoComuni(8687).Codice = "G443"
        ElencoComuni(8687).CAP = ""

        ' Short names pair with longer ones by code: PERGINE AR shares G451 with PERGINE VALDARNO
        ' at 8690, and PERGINE TN shares G452 with PERGINE VALSUGANA at 8691. In each pair only
        ' the longer name has a CAP.
        ElencoComuni(8688).Comune = "PERGINE"
        ElencoComuni(8688).Provincia = "AR"
        ElencoComuni(8688).Codice = "G451"
        ElencoComuni(8688).CAP = ""

        ElencoComuni(8689).Comune = "PERGINE"
        ElencoComuni(8689).Provincia = "TN"
        ElencoComuni(8689).Codice = "G452"
        ElencoComuni(8689).CAP = ""

        ElencoComuni(8690).Comune = "PERGINE VALDARNO"
        ElencoComuni(8690).Provincia = "AR"
        ElencoComuni(8690).Codice = "G451"
        ElencoComuni(8690).CAP = "52020"

        ElencoComuni(8691).Comune = "PERGINE VALSUGANA"
        ElencoComuni(8691).Provincia = "TN"
        ElencoComuni(8691).Codice = "G452"
        ElencoComuni(8691).CAP = "38057"

        ElencoComuni(8692).Comune = "PERGOLA"
        ElencoComuni(8692).Provincia = "PU"
        ElencoComuni(8692).Codice = "G453"
        ElencoComuni(8692).CAP = ""

        ElencoComuni(8693).Comune = "PERINALDO"
        ElencoComuni(8693).Provincia = "IM"
        ElencoComuni(8693).Codice = "G454"
        ElencoComuni(8693).CAP = "18032"

        ElencoComuni(8694).Comune = "PERITO"
        ElencoComuni(8694).Provincia = "SA"
        ElencoComuni(8694).Codice = "G455"
        ElencoComuni(8694).CAP = "84060"

        ElencoComuni(8695).Comune = "PERLEDO"
        ElencoComuni(8695).Provincia = "CO"
        ElencoComuni(8695).Codice = "G456"
        ElencoComuni(8695).CAP = ""

        ElencoComuni(8696).Comune = "PERLEDO"
        ElencoComuni(8696).Provincia = "LC"
        ElencoComuni(8696).Codice = "G456"
        ElencoComuni(8696).CAP = "23828"

        ElencoComuni(8697).Comune = "PERLETTO"
        ElencoComuni(8697).Provincia = "CN"
        ElencoComuni(8697).Codice = "G457"
        ElencoComuni(8697).CAP = "12074"

        ElencoComuni(8698).Comune = "PERLO"
        ElencoComuni(8698).Provincia = "CN"
        ElencoComuni(8698).Codice = "G458"
        ElencoComuni(8698).CAP = "12070"

        ElencoComuni(8699).Comune = "PERLOZ"
        ElencoComuni(8699).Provincia = "AO"
        ElencoComuni(8699).Codice = "G459"
        ElencoComuni(8699).CAP = "11020"

        ElencoComuni(8700).Comune = "PERNO"
        ElencoComuni(8700).Provincia = "CN"
        ElencoComuni(8700).Codice = "G460"
        ElencoComuni(8700).CAP = "12060"

        ElencoComuni(8701).Comune = "PERNUMIA"
        ElencoComuni(8701).Provincia = "PD"
        ElencoComuni(8701).Codice = "G461"
        ElencoComuni(8701).CAP = "35020"

        ElencoComuni(8702).Comune = "PERO"
        ElencoComuni(8702).Provincia = "MI"
        ElencoComuni(8702).Codice = "C013"
        ElencoComuni(8702).CAP = "20016"

        ' Both PEROSA rows have Provincia TO yet different codes, G462 and G463, so even name plus
        ' province does not settle the Codice here. Only the suffixed rows tell them apart: 8705
        ' (G463, 10063) and 8706 (G462, 10010).
        ElencoComuni(8703).Comune = "PEROSA"
        ElencoComuni(8703).Provincia = "TO"
        ElencoComuni(8703).Codice = "G462"
        ElencoComuni(8703).CAP = ""

        ElencoComuni(8704).Comune = "PEROSA"
        ElencoComuni(8704).Provincia = "TO"
        ElencoComuni(8704).Codice = "G463"
        ElencoComuni(8704).CAP = ""

        ElencoComuni(8705).Comune = "PEROSA ARGENTINA"
        ElencoComuni(8705).Provincia = "TO"
        ElencoComuni(8705).Codice = "G463"
        ElencoComuni(8705).CAP = "10063"

        ElencoComuni(8706).Comune = "PEROSA CANAVESE"
        ElencoComuni(8706).Provincia = "TO"
        ElencoComuni(8706).Codice = "G462"
        ElencoComuni(8706).CAP = "10010"

        ElencoComuni(8707).Comune = "PERRERO"
        ElencoComuni(8707).Provincia = "TO"
        ElencoComuni(8707).Codice = "G465"
        ElencoComuni(8707).CAP = "10060"

        ElencoComuni(8708).Comune = "PERRILLO"
        ElencoComuni(8708).Provincia = "BN"
        ElencoComuni(8708).Codice = "G466"
        ElencoComuni(8708).CAP = "82100"

        ElencoComuni(8709).Comune = "PERSICETO"
        ElencoComuni(8709).Provincia = "BO"
        ElencoComuni(8709).Codice = "G467"
        ElencoComuni(8709).CAP = ""

        ElencoComuni(8710).Comune = "PERSICO"
        ElencoComuni(8710).Provincia = "CR"
        ElencoComuni(8710).Codice = "G468"
        ElencoComuni(8710).CAP = ""

        ElencoComuni(8711).Comune = "PERSICO DOSIMO"
        ElencoComuni(8711).Provincia = "CR"
        ElencoComuni(8711).Codice = "G469"
        ElencoComuni(8711).CAP = "26043"

        ElencoComuni(8712).Comune = "PERSONE"
        ElencoComuni(8712).Provincia = "TN"
        ElencoComuni(8712).Codice = "G470"
        ElencoComuni(8712).CAP = ""

        ElencoComuni(8713).Comune = "PERTENGO"
        ElencoComuni(8713).Provincia = "VC"
        ElencoComuni(8713).Codice = "G471"
        ElencoComuni(8713).CAP = "13030"

        ElencoComuni(8714).Comune = "PERTEOLE"
        ElencoComuni(8714).Provincia = "UD"
        ElencoComuni(8714).Codice = "G472"
        ElencoComuni(8714).CAP = "33040"

        ElencoComuni(8715).Comune = "PERTI"
        ElencoComuni(8715).Provincia = "GE"
        ElencoComuni(8715).Codice = "G473"
        ElencoComuni(8715).CAP = ""

        ElencoComuni(8716).Comune = "PERTICA ALTA"
        ElencoComuni(8716).Provincia = "BS"
        ElencoComuni(8716).Codice = "G474"
        ElencoComuni(8716).CAP = "25070"

        ElencoComuni(8717).Comune = "PERTICA BASSA"
        ElencoComuni(8717).Provincia = "BS"
        ElencoComuni(8717).Codice = "G475"
        ElencoComuni(8717).CAP = "25078"

        ElencoComuni(8718).Comune = "PERTOSA"
        ElencoComuni(8718).Provincia = "SA"
        ElencoComuni(8718).Codice = "G476"
        ElencoComuni(8718).CAP = "84030"

        ElencoComuni(8719).Comune = "PERTUSIO"
        ElencoComuni(8719).Provincia = "TO"
        ElencoComuni(8719).Codice = "G477"
        ElencoComuni(8719).CAP = "10080"

        ' Provincia is "*" and Codice starts with Z, unlike every other row in this sub. Code that
        ' checks Provincia for two letters, or groups rows by province, will handle this row apart
        ' from the rest. The trailing apostrophe is part of the literal, so input spelled with an
        ' accented final letter does not equal it under an ordinal comparison.
        ElencoComuni(8720).Comune = "PERU'"
        ElencoComuni(8720).Provincia = "*"
        ElencoComuni(8720).Codice = "Z611"
        ElencoComuni(8720).CAP = ""

        ElencoComuni(8721).Comune = "PERUGIA"
        ElencoComuni(8721).Provincia = "PG"
        ElencoComuni(8721).Codice = "G478"
        ElencoComuni(8721).CAP = "06100"

        ElencoComuni(8722).Comune = "PESARO"
        ElencoComuni(8722).Provincia = "PU"
        ElencoComuni(8722).Codice = "G479"
        ElencoComuni(8722).CAP = ""

        ElencoComuni(8723).Comune = "PESCAGLIA"
        ElencoComuni(8723).Provincia = "LU"
        ElencoComuni(8723).Codice = "G480"
        ElencoComuni(8723).CAP = "55064"

        ElencoComuni(8724).Comune = "PESCANTINA"
        ElencoComuni(8724).Provincia = "VR"
        ElencoComuni(8724).Codice = "G481"
        ElencoComuni(8724).CAP = "37026"

        ElencoComuni(8725).Comune = "PESCARA"
        ElencoComuni(8725).Provincia = "PE"
        ElencoComuni(8725).Codice = "G482"
        ElencoComuni(8725).CAP = "65100"

        ' PESCAROLO and PESCAROLO ED UNITI share CR and G483, but here the shorter name holds the
        ' CAP (26033). That is the reverse of the PERAROLO pair, so a rule such as "prefer the
        ' longer name" does not reliably pick the row with a postal code.
        ElencoComuni(8726).Comune = "PESCAROLO"
        ElencoComuni(8726).Provincia = "CR"
        ElencoComuni(8726).Codice = "G483"
        ElencoComuni(8726).CAP = "26033"

        ElencoComuni(8727).Comune = "PESCAROLO ED UNITI"
        ElencoComuni(8727).Provincia = "CR"
        ElencoComuni(8727).Codice = "G483"
        ElencoComuni(8727).CAP = ""

        ElencoComuni(8728).Comune = "PESCASSEROLI"
        ElencoComuni(8728).Provincia = "AQ"
        ElencoComuni(8728).Codice = "G484"
        ElencoComuni(8728).CAP = "67032"

        ElencoComuni(8729).Comune = "PESCATE"
        ElencoComuni(8729).Provincia = "CO"
        ElencoComuni(8729).Codice = "G485"
        ElencoComuni(8729).CAP = ""

        ElencoComuni(8730).Comune = "PESCATE"
        ElencoComuni(8730).Provincia = "LC"
        ElencoComuni(8730).Codice = "G485"
        ElencoComuni(8730).CAP = "23855"

        ElencoComuni(8731).Comune = "PESCHE"
        ElencoComuni(8731).Provincia = "IS"
        ElencoComuni(8731).Codice = "G486"
        ElencoComuni(8731).CAP = "86090"

        ElencoComuni(8732).Comune = "PESCHICI"
        ElencoComuni(8732).Provincia = "FG"
        ElencoComuni(8732).Codice = "G487"
        ElencoComuni(8732).CAP = "71010"

        ' The PESCHIERA rows use three codes: G488 for MI (8733, 8735), G489 for VR (8734, 8736,
        ' 8739) and G490 for BS (8737, 8738). Within each code exactly one row has a non-empty
        ' CAP.
        ElencoComuni(8733).Comune = "PESCHIERA"
        ElencoComuni(8733).Provincia = "MI"
        ElencoComuni(8733).Codice = "G488"
        ElencoComuni(8733).CAP = ""

        ElencoComuni(8734).Comune = "PESCHIERA"
        ElencoComuni(8734).Provincia = "VR"
        ElencoComuni(8734).Codice = "G489"
        ElencoComuni(8734).CAP = ""

        ElencoComuni(8735).Comune = "PESCHIERA BORROMEO"
        ElencoComuni(8735).Provincia = "MI"
        ElencoComuni(8735).Codice = "G488"
        ElencoComuni(8735).CAP = "20068"

        ElencoComuni(8736).Comune = "PESCHIERA DEL GARDA"
        ElencoComuni(8736).Provincia = "VR"
        ElencoComuni(8736).Codice = "G489"
        ElencoComuni(8736).CAP = "37019"

        ' An ordinal comparison puts "PESCHIERA D'ISEO" before "PESCHIERA DEL GARDA", since the
        ' apostrophe is code 39 and E is 69. Yet this row comes after that one, so code over these
        ' slots must not assume ordinal order by Comune.
        ElencoComuni(8737).Comune = "PESCHIERA D'ISEO"
        ElencoComuni(8737).Provincia = "BS"
        ElencoComuni(8737).Codice = "G490"
        ElencoComuni(8737).CAP = ""

        ElencoComuni(8738).Comune = "PESCHIERA MARAGLIO"
        ElencoComuni(8738).Provincia = "BS"
        ElencoComuni(8738).Codice = "G490"
        ElencoComuni(8738).CAP = "25050"

        ElencoComuni(8739).Comune = "PESCHIERA SUL LAGO DI GARDA"
        ElencoComuni(8739).Provincia = "VR"
        ElencoComuni(8739).Codice = "G489"
        ElencoComuni(8739).CAP = ""

        ElencoComuni(8740).Comune = "PESCIA"
        ElencoComuni(8740).Provincia = "PT"
        ElencoComuni(8740).Codice = "G491"
        ElencoComuni(8740).CAP = "51017"

        ElencoComuni(8741).Comune = "PESCINA"
        ElencoComuni(8741).Provincia = "AQ"
        ElencoComuni(8741).Codice = "G492"
        ElencoComuni(8741).CAP = "67057"

        ' G494 is shared with PESCOLAMAZZA at slot 8744, and neither name is a prefix of the
        ' other. Matching a code back to a name cannot rely on name similarity. Only this row has
        ' a CAP, 82020.
        ElencoComuni(8742).Comune = "PESCO SANNITA"
        ElencoComuni(8742).Provincia = "BN"
        ElencoComuni(8742).Codice = "G494"
        ElencoComuni(8742).CAP = "82020"

        ElencoComuni(8743).Comune = "PESCOCOSTANZO"
        ElencoComuni(8743).Provincia = "AQ"
        ElencoComuni(8743).Codice = "G493"
        ElencoComuni(8743).CAP = "67033"

        ElencoComuni(8744).Comune = "PESCOLAMAZZA"
        ElencoComuni(8744).Provincia = "BN"
        ElencoComuni(8744).Codice = "G494"
        ElencoComuni(8744).CAP = ""

        ElencoComuni(8745).Comune = "PESCOLANCIANO"
        ElencoComuni(8745).Provincia = "IS"
        ElencoComuni(8745).Codice = "G495"
        ElencoComuni(8745).CAP = "86097"

        ElencoComuni(8746).Comune = "PESCOPAGANO"
        ElencoComuni(8746).Provincia = "PZ"
        ElencoComuni(8746).Codice = "G496"
        ElencoComuni(8746).CAP = "85020"

        ElencoComuni(8747).Comune = "PESCOPENNATARO"
        ElencoComuni(8747).Provincia = "IS"
        ElencoComuni(8747).Codice = "G497"
        ElencoComuni(8747).CAP = "86080"

        ElencoComuni(8748).Comune = "PESCOROCCHIANO"
        ElencoComuni(8748).Provincia = "RI"
        ElencoComuni(8748).Codice = "G498"
        ElencoComuni(8748).CAP = "02024"

        ElencoComuni(8749).Comune = "PESCOSANSONESCO"
        ElencoComuni(8749).Provincia = "PE"
        ElencoComuni(8749).Codice = "G499"
        ElencoComuni(8749).CAP = "65020"

        ElencoComuni(8750).Comune = "PESCOSOLIDO"
        ElencoComuni(8750).Provincia = "FR"
        ElencoComuni(8750).Codice = "G500"
        ElencoComuni(8750).CAP = "03030"

        ' Unlike most short/long name pairs here, PESSANO (G501) and PESSANO CON BORNAGO (G502)
        ' carry different codes, so a shared name prefix does not imply a shared Codice.
        ElencoComuni(8751).Comune = "PESSANO"
        ElencoComuni(8751).Provincia = "MI"
        ElencoComuni(8751).Codice = "G501"
        ElencoComuni(8751).CAP = ""

        ElencoComuni(8752).Comune = "PESSANO CON BORNAGO"
        ElencoComuni(8752).Provincia = "MI"
        ElencoComuni(8752).Codice = "G502"
        ElencoComuni(8752).CAP = "20060"

        ' PESSINA splits by province: CO maps to G503 (with 8757) and CR to G504 (with 8755 and
        ' 8756). Of these five rows only 8755 has a CAP, 26030.
        ElencoComuni(8753).Comune = "PESSINA"
        ElencoComuni(8753).Provincia = "CO"
        ElencoComuni(8753).Codice = "G503"
        ElencoComuni(8753).CAP = ""

        ElencoComuni(8754).Comune = "PESSINA"
        ElencoComuni(8754).Provincia = "CR"
        ElencoComuni(8754).Codice = "G504"
        ElencoComuni(8754).CAP = ""

        ElencoComuni(8755).Comune = "PESSINA CREMONESE"
        ElencoComuni(8755).Provincia = "CR"
        ElencoComuni(8755).Codice = "G504"
        ElencoComuni(8755).CAP = "26030"

        ElencoComuni(8756).Comune = "PESSINA CREMONESE ED UNITI"
        ElencoComuni(8756).Provincia = "CR"
        ElencoComuni(8756).Codice = "G504"
        ElencoComuni(8756).CAP = ""

        ElencoComuni(8757).Comune = "PESSINA VALSASSINA"
        ElencoComuni(8757).Provincia = "CO"
        ElencoComuni(8757).Codice = "G503"
        ElencoComuni(8757).CAP = ""

        ElencoComuni(8758).Comune = "PESSINETTO"
        ElencoComuni(8758).Provincia = "TO"
        ElencoComuni(8758).Codice = "G505"
        ElencoComuni(8758).CAP = "10070"

        ElencoComuni(8759).Comune = "PETACCIATO"
        ElencoComuni(8759).Provincia = "CB"
        ElencoComuni(8759).Codice = "G506"
        ElencoComuni(8759).CAP = "86038"

        ElencoComuni(8760).Comune = "PETESCIA"
        ElencoComuni(8760).Provincia = "RI"
        ElencoComuni(8760).Codice = "G507"
        ElencoComuni(8760).CAP = ""

        ' Same name and code under CZ here and KR at slot 8762. A lookup keyed on Codice alone
        ' returns one of two provinces depending on scan order, and only the KR row carries a CAP.
        ElencoComuni(8761).Comune = "PETILIA POLICASTRO"
        ElencoComuni(8761).Provincia = "CZ"
        ElencoComuni(8761).Codice = "G508"
        ElencoComuni(8761).CAP = ""

        ElencoComuni(8762).Comune = "PETILIA POLICASTRO"
        ElencoComuni(8762).Provincia = "KR"
        ElencoComuni(8762).Codice = "G508"
        ElencoComuni(8762).CAP = "88837"

        ElencoComuni(8763).Comune = "PETINA"
        ElencoComuni(8763).Provincia = "SA"
        ElencoComuni(8763).Codice = "G509"
        ElencoComuni(8763).CAP = "84020"

        ElencoComuni(8764).Comune = "PETRALIA SOPRANA"
        ElencoComuni(8764).Provincia = "PA"
        ElencoComuni(8764).Codice = "G510"
        ElencoComuni(8764).CAP = "90026"

        ElencoComuni(8765).Comune = "PETRALIA SOTTANA"
        ElencoComuni(8765).Provincia = "PA"
        ElencoComuni(8765).Codice = "G511"
        ElencoComuni(8765).CAP = "90027"

        ' The PETRELLA rows diverge by province: CB takes G512, shared with PETRELLA TIFERNINA at
        ' 8769, and RI takes G513, shared with PETRELLA SALTO at 8768.
        ElencoComuni(8766).Comune = "PETRELLA"
        ElencoComuni(8766).Provincia = "CB"
        ElencoComuni(8766).Codice = "G512"
        ElencoComuni(8766).CAP = ""

        ElencoComuni(8767).Comune = "PETRELLA"
        ElencoComuni(8767).Provincia = "RI"
        ElencoComuni(8767).Codice = "G513"
        ElencoComuni(8767).CAP = ""

        ElencoComuni(8768).Comune = "PETRELLA SALTO"
        ElencoComuni(8768).Provincia = "RI"
        ElencoComuni(8768).Codice = "G513"
        ElencoComuni(8768).CAP = "02025"

        ElencoComuni(8769).Comune = "PETRELLA TIFERNINA"
        ElencoComuni(8769).Provincia = "CB"
        ElencoComuni(8769).Codice = "G512"
        ElencoComuni(8769).CAP = "86024"

        ElencoComuni(8770).Comune = "PETRIANO"
        ElencoComuni(8770).Provincia = "PU"
        ElencoComuni(8770).Codice = "G514"
        ElencoComuni(8770).CAP = ""

        ElencoComuni(8771).Comune = "PETRIOLO"
        ElencoComuni(8771).Provincia = "MC"
        ElencoComuni(8771).Codice = "G515"
        ElencoComuni(8771).CAP = "62014"

        ElencoComuni(8772).Comune = "PETRITOLI"
        ElencoComuni(8772).Provincia = "AP"
        ElencoComuni(8772).Codice = "G516"
        ElencoComuni(8772).CAP = "63027"

        ElencoComuni(8773).Comune = "PETRIZZI"
        ElencoComuni(8773).Provincia = "CZ"
        ElencoComuni(8773).Codice = "G517"
        ElencoComuni(8773).CAP = "88060"

        ' As with PERU' at slot 8720, the final apostrophe is text inside the string literal, not
        ' a comment marker. An input ending in an accented letter does not compare equal to
        ' "PETRONA'".
        ElencoComuni(8774).Comune = "PETRONA'"
        ElencoComuni(8774).Provincia = "CZ"
        ElencoComuni(8774).Codice = "G518"
        ElencoComuni(8774).CAP = "88050"

        ElencoComuni(8775).Comune = "PETROSINO"
        ElencoComuni(8775).Provincia = "TP"
        ElencoComuni(8775).Codice = "M281"
        ElencoComuni(8775).CAP = "91020"

        ' Both PETRURO rows share AV and G519 but hold different CAPs, 83020 and 83010, so one
        ' code maps to two postal codes. A code-to-CAP lookup scanning in index order returns
        ' 83020.
        ElencoComuni(8776).Comune = "PETRURO"
        ElencoComuni(8776).Provincia = "AV"
        ElencoComuni(8776).Codice = "G519"
        ElencoComuni(8776).CAP = "83020"

        ElencoComuni(8777).Comune = "PETRURO IRPINO"
        ElencoComuni(8777).Provincia = "AV"
        ElencoComuni(8777).Codice = "G519"
        ElencoComuni(8777).CAP = "83010"

        ElencoComuni(8778).Comune = "PETTENASCO"
        ElencoComuni(8778).Provincia = "NO"
        ElencoComuni(8778).Codice = "G520"
        ElencoComuni(8778).CAP = "28028"

        ElencoComuni(8779).Comune = "PETTINENGO"
        ElencoComuni(8779).Provincia = "VC"
        ElencoComuni(8779).Codice = "G521"
        ElencoComuni(8779).CAP = ""

        ' PETTINENGO appears under VC (no CAP) and BI (13843) with the same G521, so Provincia
        ' cannot be inferred from Codice for this name.
        ElencoComuni(8780).Comune = "PETTINENGO"
        ElencoComuni(8780).Provincia = "BI"
        ElencoComuni(8780).Codice = "G521"
        ElencoComuni(8780).CAP = "13843"

        ElencoComuni(8781).Comune = "PETTINEO"
        ElencoComuni(8781).Provincia = "ME"
        ElencoComuni(8781).Codice = "G522"
        ElencoComuni(8781).CAP = "98070"

        ' G523 spans three rows and two provinces: IS at 8782 (86090), then CB at 8783 and at 8784
        ' under the different name PETTORANO. PETTORANO AQ at 8785 uses G524, so the name
        ' PETTORANO maps to two codes and G523 maps to two names.
        ElencoComuni(8782).Comune = "PETTORANELLO DEL MOLISE"
        ElencoComuni(8782).Provincia = "IS"
        ElencoComuni(8782).Codice = "G523"
        ElencoComuni(8782).CAP = "86090"

        ElencoComuni(8783).Comune = "PETTORANELLO DI MOLISE"
        ElencoComuni(8783).Provincia = "CB"
        ElencoComuni(8783).Codice = "G523"
        ElencoComuni(8783).CAP = ""

        ElencoComuni(8784).Comune = "PETTORANO"
        ElencoComuni(8784).Provincia = "CB"
        ElencoComuni(8784).Codice = "G523"
        ElencoComuni(8784).CAP = ""

        ElencoComuni(8785).Comune = "PETTORANO"
        ElencoComuni(8785).Provincia = "AQ"
        ElencoComuni(8785).Codice = "G524"
        ElencoComuni(8785).CAP = ""

        ElencoComuni(8786).Comune = "PETTORANO SUL GIZIO"
        ElencoComuni(8786).Provincia = "AQ"
        ElencoComuni(8786).Codice = "G524"
        ElencoComuni(8786).CAP = "67034"

        ElencoComuni(8787).Comune = "PETTORAZZA GRIMANI"
        ElencoComuni(8787).Provincia = "RO"
        ElencoComuni(8787).Codice = "G525"
        ElencoComuni(8787).CAP = ""

        ElencoComuni(8788).Comune = "PEVERAGNO"
        ElencoComuni(8788).Provincia = "CN"
        ElencoComuni(8788).Codice = "G526"
        ElencoComuni(8788).CAP = "12016"

        ElencoComuni(8789).Comune = "PEVERANZA"
        ElencoComuni(8789).Provincia = "MI"
        ElencoComuni(8789).Codice = "G527"
        ElencoComuni(8789).CAP = ""

        ElencoComuni(8790).Comune = "PEZZANA"
        ElencoComuni(8790).Provincia = "VC"
        ElencoComuni(8790).Codice = "G528"
        ElencoComuni(8790).CAP = "13010"

        ElencoComuni(8791).Comune = "PEZZAZE"
        ElencoComuni(8791).Provincia = "BS"
        ElencoComuni(8791).Codice = "G529"
        ElencoComuni(8791).CAP = "25060"

        ElencoComuni(8792).Comune = "PEZZOLO DE' CODAZZI"
        ElencoComuni(8792).Provincia = "MI"
        ElencoComuni(8792).Codice = "G530"
        ElencoComuni(8792).CAP = ""

        ElencoComuni(8793).Comune = "PEZZOLO DI TAVAZZANO"
        ElencoComuni(8793).Provincia = "MI"
        ElencoComuni(8793).Codice = "G531"
        ElencoComuni(8793).CAP = ""

        ElencoComuni(8794).Comune = "PEZZOLO VALLE UZZONE"
        ElencoComuni(8794).Provincia = "CN"
        ElencoComuni(8794).Codice = "G532"
        ElencoComuni(8794).CAP = "12070"

        ElencoComuni(8795).Comune = "PEZZORO"
        ElencoComuni(8795).Provincia = "BS"
        ElencoComuni(8795).Codice = "G533"
        ElencoComuni(8795).CAP = ""

        ' Same name under PD (G534, no CAP) and PC (G535, 29100). The PD row links by code to
        ' PIACENZA D'ADIGE at slot 8798.
        ElencoComuni(8796).Comune = "PIACENZA"
        ElencoComuni(8796).Provincia = "PD"
        ElencoComuni(8796).Codice = "G534"
        ElencoComuni(8796).CAP = ""

        ElencoComuni(8797).Comune = "PIACENZA"
        ElencoComuni(8797).Provincia = "PC"
        ElencoComuni(8797).Codice = "G535"
        ElencoComuni(8797).CAP = "29100"

        ElencoComuni(8798).Comune = "PIACENZA D'ADIGE"
        ElencoComuni(8798).Provincia = "PD"
        ElencoComuni(8798).Codice = "G534"
        ElencoComuni(8798).CAP = "35040"

        ElencoComuni(8799).Comune = "PIADENA"
        ElencoComuni(8799).Provincia = "CR"
        ElencoComuni(8799).Codice = "G536"
        ElencoComuni(8799).CAP = "26034"

        ElencoComuni(8800).Comune = "PIAGGE"
        ElencoComuni(8800).Provincia = "PU"
        ElencoComuni(8800).Codice = "G537"
        ElencoComuni(8800).CAP = ""

        ElencoComuni(8801).Comune = "PIAGGINE"
        ElencoComuni(8801).Provincia = "SA"
        ElencoComuni(8801).Codice = "G538"
        ElencoComuni(8801).CAP = "84065"

        ElencoComuni(8802).Comune = "PIAGGINE SOPRANE"
        ElencoComuni(8802).Provincia = "SA"
        ElencoComuni(8802).Codice = "G539"
        ElencoComuni(8802).CAP = ""

        ElencoComuni(8803).Comune = "PIAGGINE SOTTANE"
        ElencoComuni(8803).Provincia = "SA"
        ElencoComuni(8803).Codice = "G540"
        ElencoComuni(8803).CAP = ""

        ' G546 is reused at slot 8842 for PIANO, also BS, so a code lookup for G546 can return
        ' either name.
        ElencoComuni(8804).Comune = "PIAN CAMUNO"
        ElencoComuni(8804).Provincia = "BS"
        ElencoComuni(8804).Codice = "G546"
        ElencoComuni(8804).CAP = "25050"

        ' Slots 8805 and 8806 are identical in all four fields, as are 8833 and 8834 (PIANENGO,
        ' CR, G558, 26010). Duplicates in this table are not limited to rows with an empty CAP.
        ElencoComuni(8805).Comune = "PIAN D'ARTOGNE"
        ElencoComuni(8805).Provincia = "BS"
        ElencoComuni(8805).Codice = "G550"
        ElencoComuni(8805).CAP = ""

        ElencoComuni(8806).Comune = "PIAN D'ARTOGNE"
        ElencoComuni(8806).Provincia = "BS"
        ElencoComuni(8806).Codice = "G550"
        ElencoComuni(8806).CAP = ""

        ElencoComuni(8807).Comune = "PIAN DI CASTELLO"
        ElencoComuni(8807).Provincia = "PU"
        ElencoComuni(8807).Codice = "F136"
        ElencoComuni(8807).CAP = ""

        ElencoComuni(8808).Comune = "PIAN DI SCO"
        ElencoComuni(8808).Provincia = "AR"
        ElencoComuni(8808).Codice = "G552"
        ElencoComuni(8808).CAP = "52026"

        ElencoComuni(8809).Comune = "PIAN GAIANO"
        ElencoComuni(8809).Provincia = "BG"
        ElencoComuni(8809).Codice = "G562"
        ElencoComuni(8809).CAP = ""

        ' G541 links PIANA CE, PIANA DI CAIAZZO (8815) and PIANA DI MONTE VERNA (8816). Only the
        ' last has a CAP, 81013.
        ElencoComuni(8810).Comune = "PIANA"
        ElencoComuni(8810).Provincia = "CE"
        ElencoComuni(8810).Codice = "G541"
        ElencoComuni(8810).CAP = ""

        ' G542 spans two provinces, GE here and SV at slot 8812. Any Provincia read back through a
        ' code lookup depends on which of the two rows is found.
        ElencoComuni(8811).Comune = "PIANA"
        ElencoComuni(8811).Provincia = "GE"
        ElencoComuni(8811).Codice = "G542"
        ElencoComuni(8811).CAP = ""

        ElencoComuni(8812).Comune = "PIANA CRIXIA"
        ElencoComuni(8812).Provincia = "SV"
        ElencoComuni(8812).Codice = "G542"
        ElencoComuni(8812).CAP = "17058"

        ElencoComuni(8813).Comune = "PIANA DEGLI ALBANESI"
        ElencoComuni(8813).Provincia = "PA"
        ElencoComuni(8813).Codice = "G543"
        ElencoComuni(8813).CAP = "90037"

        ' Shares G543 with PIANA DEGLI ALBANESI at slot 8813, which is the only one of the pair
        ' with a CAP.
        ElencoComuni(8814).Comune = "PIANA DEI GRECI"
        ElencoComuni(8814).Provincia = "PA"
        ElencoComuni(8814).Codice = "G543"
        ElencoComuni(8814).CAP = ""

        ElencoComuni(8815).Comune = "PIANA DI CAIAZZO"
        ElencoComuni(8815).Provincia = "CE"
        ElencoComuni(8815).Codice = "G541"
        ElencoComuni(8815).CAP = ""

        ElencoComuni(8816).Comune = "PIANA DI MONTE VERNA"
        ElencoComuni(8816).Provincia = "CE"
        ElencoComuni(8816).Codice = "G541"
        ElencoComuni(8816).CAP = "81013"

        ElencoComuni(8817).Comune = "PIANAVIA"
        ElencoComuni(8817).Provincia = "IM"
        ElencoComuni(8817).Codice = "G544"
        ElencoComuni(8817).CAP = ""

        ElencoComuni(8818).Comune = "PIANBOSETO"
        ElencoComuni(8818).Provincia = "AO"
        ElencoComuni(8818).Codice = "G545"
        ElencoComuni(8818).CAP = ""

        ElencoComuni(8819).Comune = "PIANCASTAGNAIO"
        ElencoComuni(8819).Provincia = "SI"
        ElencoComuni(8819).Codice = "G547"
        ElencoComuni(8819).CAP = "53025"

        ElencoComuni(8820).Comune = "PIANCERI"
        ElencoComuni(8820).Provincia = "VC"
        ElencoComuni(8820).Codice = "G548"
        ElencoComuni(8820).CAP = ""

        ElencoComuni(8821).Comune = "PIANCOGNO"
        ElencoComuni(8821).Provincia = "BS"
        ElencoComuni(8821).Codice = "G549"
        ElencoComuni(8821).CAP = "25052"

        ElencoComuni(8822).Comune = "PIANDIMELETO"
        ElencoComuni(8822).Provincia = "PU"
        ElencoComuni(8822).Codice = "G551"
        ElencoComuni(8822).CAP = ""

        ElencoComuni(8823).Comune = "PIANE"
        ElencoComuni(8823).Provincia = "CS"
        ElencoComuni(8823).Codice = "G553"
        ElencoComuni(8823).CAP = ""

        ElencoComuni(8824).Comune = "PIANE"
        ElencoComuni(8824).Provincia = "NO"
        ElencoComuni(8824).Codice = "G554"
        ElencoComuni(8824).CAP = ""

        ElencoComuni(8825).Comune = "PIANE CRATI"
        ElencoComuni(8825).Provincia = "CS"
        ElencoComuni(8825).Codice = "G553"
        ElencoComuni(8825).CAP = "87050"

        ' G554 is held by slots 8824, 8826 and 8827, all under NO and all with CAP "". A
        ' code-to-CAP lookup for G554 gets "" whichever row it finds.
        ElencoComuni(8826).Comune = "PIANE DI SERRAVALLE SESIA"
        ElencoComuni(8826).Provincia = "NO"
        ElencoComuni(8826).Codice = "G554"
        ElencoComuni(8826).CAP = ""

        ElencoComuni(8827).Comune = "PIANE SESIA"
        ElencoComuni(8827).Provincia = "NO"
        ElencoComuni(8827).Codice = "G554"
        ElencoComuni(8827).CAP = ""

        ElencoComuni(8828).Comune = "PIANELLA"
        ElencoComuni(8828).Provincia = "PE"
        ElencoComuni(8828).Codice = "G555"
        ElencoComuni(8828).CAP = "65019"

        ' PIANELLO splits by province: CO takes G556, shared with PIANELLO DEL LARIO (22010), and
        ' PC takes G557, shared with PIANELLO VAL TIDONE (29010).
        ElencoComuni(8829).Comune = "PIANELLO"
        ElencoComuni(8829).Provincia = "CO"
        ElencoComuni(8829).Codice = "G556"
        ElencoComuni(8829).CAP = ""

        ElencoComuni(8830).Comune = "PIANELLO"
        ElencoComuni(8830).Provincia = "PC"
        ElencoComuni(8830).Codice = "G557"
        ElencoComuni(8830).CAP = ""

        ElencoComuni(8831).Comune = "PIANELLO DEL LARIO"
        ElencoComuni(8831).Provincia = "CO"
        ElencoComuni(8831).Codice = "G556"
        ElencoComuni(8831).CAP = "22010"

        ElencoComuni(8832).Comune = "PIANELLO VAL TIDONE"
        ElencoComuni(8832).Provincia = "PC"
        ElencoComuni(8832).Codice = "G557"
        ElencoComuni(8832).CAP = "29010"

        ElencoComuni(8833).Comune = "PIANENGO"
        ElencoComuni(8833).Provincia = "CR"
        ElencoComuni(8833).Codice = "G558"
        ElencoComuni(8833).CAP = "26010"

        ElencoComuni(8834).Comune = "PIANENGO"
        ElencoComuni(8834).Provincia = "CR"
        ElencoComuni(8834).Codice = "G558"
        ElencoComuni(8834).CAP = "26010"

        ElencoComuni(8835).Comune = "PIANEZZA"
        ElencoComuni(8835).Provincia = "TO"
        ElencoComuni(8835).Codice = "G559"
        ElencoComuni(8835).CAP = "10044"

        ElencoComuni(8836).Comune = "PIANEZZE"
        ElencoComuni(8836).Provincia = "VI"
        ElencoComuni(8836).Codice = "G560"
        ElencoComuni(8836).CAP = ""

        ElencoComuni(8837).Comune = "PIANFEI"
        ElencoComuni(8837).Provincia = "CN"
        ElencoComuni(8837).Codice = "G561"
        ElencoComuni(8837).CAP = "12080"

        ElencoComuni(8838).Comune = "PIANI"
        ElencoComuni(8838).Provincia = "IM"
        ElencoComuni(8838).Codice = "G563"
        ElencoComuni(8838).CAP = ""

        ElencoComuni(8839).Comune = "PIANICO"
        ElencoComuni(8839).Provincia = "BG"
        ElencoComuni(8839).Codice = "G564"
        ElencoComuni(8839).CAP = "24060"

        ElencoComuni(8840).Comune = "PIANIGA"
        ElencoComuni(8840).Provincia = "VE"
        ElencoComuni(8840).Codice = "G565"
        ElencoComuni(8840).CAP = "30030"

        ElencoComuni(8841).Comune = "PIANO"
        ElencoComuni(8841).Provincia = "BO"
        ElencoComuni(8841).Codice = "G566"
        ElencoComuni(8841).CAP = ""

        ' Last slot this sub writes. Any index past 8842 is left as it was before the call.
        ElencoComuni(8842).Comune = "PIANO"
        ElencoComuni(8842).Provincia = "BS"
        ElencoComuni(8842).Codice = "G546"
        ElencoComuni(8842).CAP = ""

    End Sub

End Module
