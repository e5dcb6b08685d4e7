' Fills indexes 4220 through 4420 of the shared DF_CodiceFiscale_Funzioni.ElencoComuni list with
' hard-coded rows, each giving a Comune, Provincia, Codice and CAP as string literals. The single
' sub Codici_21 writes all four fields of each of these 201 rows in ascending index order and has
' no branches, loops or reads. Data flows only one way, from these literals into the list owned by
' DF_CodiceFiscale_Funzioni, where other code reads it. The sub allocates nothing, so ElencoComuni
' must already reach index 4420 before it runs, and a second call rewrites the same rows with the
' same values. Rows are in character-code order of Comune, from CROCEFIESCHI to DOLCE'.
Partial Module CodiciComuni

    ''' <summary>
    ''' Each line hard-codes its own index instead of using a counter. Because of that, putting a
    ''' new row in the middle means renumbering every later index by hand, or else overwriting a
    ''' neighbour. Being Private, the sub can be called only from code inside the CodiciComuni
    ''' module, which as a Partial Module may span several files. It never checks or clears earlier
    ''' contents; each field is simply overwritten. If the list is too short, the first write past
    ''' its end raises an exception. The rows written before that point stay set and the later ones
    ''' are never touched.
    ''' </summary>
    Private Sub Codici_21()
        ' First row of the slice, index 4220. The indexes from here run without gaps up to 4420,
        ' so every index in that range is written exactly once per call.
        DF_CodiceFiscale_Funzioni.ElencoComuni(4220).Comune = "CROCEFIESCHI"
        ' Every Provincia value in this slice takes one of three forms: two uppercase letters, the
        ' single character *, or the empty string. The last two forms occur only on rows whose
        ' Codice starts with Z. Code that expects exactly two letters has to allow for both.
        DF_CodiceFiscale_Funzioni.ElencoComuni(4220).Provincia = "GE"
        ' Every Codice in this slice has the same shape: one uppercase letter followed by three
        ' digits, as in D175. This holds for the Z-prefixed rows and for the B, C and M codes that
        ' sit among the D codes.
        DF_CodiceFiscale_Funzioni.ElencoComuni(4220).Codice = "D175"
        ' Every CAP in this slice is either the empty string or exactly five digit characters, as
        ' 16010 is here. Readers must treat the empty string as a normal value, since about half
        ' the rows carry it.
        DF_CodiceFiscale_Funzioni.ElencoComuni(4220).CAP = "16010"

        ' Indexes 4221 and 4222 hold identical values in all four fields. A scan by Comune,
        ' Provincia or Codice therefore matches both: a caller that counts matches gets 2, and one
        ' that stops at the first hit returns 4221. The empty CAP is set explicitly, so it
        ' overwrites anything the index held before.
        DF_CodiceFiscale_Funzioni.ElencoComuni(4221).Comune = "CROCETTA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4221).Provincia = "RO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4221).Codice = "D176"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4221).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(4222).Comune = "CROCETTA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4222).Provincia = "RO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4222).Codice = "D176"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4222).CAP = ""

        ' CROCETTA DEL MONTELLO and CROCETTA TREVIGIANA share Codice C670 under TV, so a lookup
        ' from Codice to Comune finds two candidates. Only the first of them has a CAP (31035).
        ' Its leading C, among neighbouring D codes, shows that Codice does not follow the
        ' alphabetical order of Comune.
        DF_CodiceFiscale_Funzioni.ElencoComuni(4223).Comune = "CROCETTA DEL MONTELLO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4223).Provincia = "TV"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4223).Codice = "C670"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4223).CAP = "31035"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4224).Comune = "CROCETTA TREVIGIANA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4224).Provincia = "TV"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4224).Codice = "C670"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4224).CAP = ""

        ' CRODO appears under NO and under VB with the same Codice D177. Only the VB row at 4226
        ' has a CAP (28862). A name-only lookup that takes the first match lands on 4225 and gets
        ' an empty CAP, so matching on Provincia as well as Comune changes the result.
        DF_CodiceFiscale_Funzioni.ElencoComuni(4225).Comune = "CRODO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4225).Provincia = "NO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4225).Codice = "D177"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4225).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(4226).Comune = "CRODO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4226).Provincia = "VB"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4226).Codice = "D177"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4226).CAP = "28862"

        ' CRODO MOZZIO has its own Codice, D178, distinct from D177 on the plain CRODO rows. A
        ' shared first word in Comune is therefore no guide to a shared Codice.
        DF_CodiceFiscale_Funzioni.ElencoComuni(4227).Comune = "CRODO MOZZIO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4227).Provincia = "NO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4227).Codice = "D178"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4227).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(4228).Comune = "CROGNALETO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4228).Provincia = "TE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4228).Codice = "D179"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4228).CAP = "64043"

        ' CROPALATI here and CROSIA at 4234 both carry CAP 87060 but different codes (D180, D184).
        ' Across this slice no field is unique on its own: Comune repeats (CROCETTA), Codice
        ' repeats (D176), CAP repeats (87060), and so does Provincia.
        DF_CodiceFiscale_Funzioni.ElencoComuni(4229).Comune = "CROPALATI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4229).Provincia = "CS"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4229).Codice = "D180"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4229).CAP = "87060"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4230).Comune = "CROPANI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4230).Provincia = "CZ"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4230).Codice = "D181"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4230).CAP = "88051"

        ' CROSA follows a shape that recurs in this slice: one Comune under two Provincia values
        ' with the same Codice. The first row has an empty CAP and the second has one, here
        ' VB-less VC empty and BI 13853. The same holds for CRODO, CROTONE, CRUCOLI, CUGLIERI,
        ' CURCURIS, CURINO, CUTRO, DASA', DERVIO and DINAMI. CURSOLO-ORASSO is the one exception.
        DF_CodiceFiscale_Funzioni.ElencoComuni(4231).Comune = "CROSA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4231).Provincia = "VC"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4231).Codice = "D182"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4231).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(4232).Comune = "CROSA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4232).Provincia = "BI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4232).Codice = "D182"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4232).CAP = "13853"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4233).Comune = "CROSARA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4233).Provincia = "VI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4233).Codice = "D183"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4233).CAP = "36063"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4234).Comune = "CROSIA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4234).Provincia = "CS"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4234).Codice = "D184"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4234).CAP = "87060"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4235).Comune = "CROSIO DELLA VALLE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4235).Provincia = "VA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4235).Codice = "D185"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4235).CAP = "21020"

        ' CROTONE's Codice D122 sits among D17x and D18x neighbours. Anything that guesses a
        ' Codice from a row's position, or expects codes to rise with the index, gives a wrong
        ' answer here. The CZ row at 4236 has an empty CAP; the KR row at 4237 has 88900.
        DF_CodiceFiscale_Funzioni.ElencoComuni(4236).Comune = "CROTONE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4236).Provincia = "CZ"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4236).Codice = "D122"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4236).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(4237).Comune = "CROTONE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4237).Provincia = "KR"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4237).Codice = "D122"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4237).CAP = "88900"

        ' The apostrophe in CROTTA D'ADDA is inside a double-quoted literal, so Visual Basic
        ' stores it as a character and does not start a comment. Comune values in this slice use
        ' only uppercase ASCII letters, spaces and the characters ', -, * and =. None contains an
        ' accented letter or a digit.
        DF_CodiceFiscale_Funzioni.ElencoComuni(4238).Comune = "CROTTA D'ADDA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4238).Provincia = "CR"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4238).Codice = "D186"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4238).CAP = "26020"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4239).Comune = "CROVA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4239).Provincia = "VC"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4239).Codice = "D187"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4239).CAP = "13040"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4240).Comune = "CROVIANA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4240).Provincia = "TN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4240).Codice = "D188"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4240).CAP = "38027"

        ' CRUCOLI repeats the CROTONE shape: the CZ row has an empty CAP and the KR row carries
        ' 88812, both with Codice D189. Code choosing between them by Comune alone gets the empty
        ' CAP first.
        DF_CodiceFiscale_Funzioni.ElencoComuni(4241).Comune = "CRUCOLI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4241).Provincia = "CZ"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4241).Codice = "D189"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4241).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(4242).Comune = "CRUCOLI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4242).Provincia = "KR"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4242).Codice = "D189"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4242).CAP = "88812"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4243).Comune = "CRUGNOLA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4243).Provincia = "MI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4243).Codice = "D190"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4243).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(4244).Comune = "CRUSINALLO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4244).Provincia = "NO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4244).Codice = "D191"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4244).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(4245).Comune = "CUASSO AL MONTE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4245).Provincia = "VA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4245).Codice = "D192"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4245).CAP = "21050"

        ' CUBA has Provincia set to the single character * rather than a two-letter value, and a
        ' Codice starting with Z (Z504). In this slice only three rows use *: CUBA, DAHOMEY=BENIN
        ' and DANIMARCA. All three also have an empty CAP.
        DF_CodiceFiscale_Funzioni.ElencoComuni(4246).Comune = "CUBA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4246).Provincia = "*"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4246).Codice = "Z504"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4246).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(4247).Comune = "CUCCA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4247).Provincia = "VR"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4247).Codice = "D193"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4247).CAP = ""

        ' CUCCARO appears under AL with D194 and under SA with D195. Unlike CRODO, picking the
        ' wrong row here changes the Codice itself, so a name-only lookup is ambiguous between two
        ' codes. Each code recurs on a longer name in the same Provincia: D194 on CUCCARO
        ' MONFERRATO (4250, CAP 15040) and D195 on CUCCARO VETERE (4251, CAP 84050).
        DF_CodiceFiscale_Funzioni.ElencoComuni(4248).Comune = "CUCCARO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4248).Provincia = "AL"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4248).Codice = "D194"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4248).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(4249).Comune = "CUCCARO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4249).Provincia = "SA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4249).Codice = "D195"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4249).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(4250).Comune = "CUCCARO MONFERRATO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4250).Provincia = "AL"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4250).Codice = "D194"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4250).CAP = "15040"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4251).Comune = "CUCCARO VETERE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4251).Provincia = "SA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4251).Codice = "D195"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4251).CAP = "84050"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4252).Comune = "CUCCIAGO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4252).Provincia = "CO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4252).Codice = "D196"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4252).CAP = "22060"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4253).Comune = "CUCEGLIO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4253).Provincia = "TO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4253).Codice = "D197"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4253).CAP = "10090"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4254).Comune = "CUGGIONO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4254).Provincia = "MI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4254).Codice = "D198"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4254).CAP = "20012"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4255).Comune = "CUGLIATE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4255).Provincia = "VA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4255).Codice = "D199"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4255).CAP = ""

        ' The hyphen is stored as part of the name. An exact match on CUGLIATE FABIASCO, written
        ' with a space, would miss this row. CUGLIATE at 4255 shares Codice D199 under VA, so a
        ' search by Codice still reaches both rows, neither of which has a CAP.
        DF_CodiceFiscale_Funzioni.ElencoComuni(4256).Comune = "CUGLIATE-FABIASCO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4256).Provincia = "VA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4256).Codice = "D199"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4256).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(4257).Comune = "CUGLIERI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4257).Provincia = "NU"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4257).Codice = "D200"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4257).CAP = ""

        ' CAP 09073 keeps its leading zero only because it is stored as a string. Converting it to
        ' a number would give 9073 and lose a digit. The same applies to 09090, 09033, 09010,
        ' 06053 and 08032 further down this slice.
        DF_CodiceFiscale_Funzioni.ElencoComuni(4258).Comune = "CUGLIERI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4258).Provincia = "OR"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4258).Codice = "D200"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4258).CAP = "09073"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4259).Comune = "CUGNOLI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4259).Provincia = "PE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4259).Codice = "D201"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4259).CAP = "65020"

        ' CULAGNA under RE carries C840 and an empty CAP. It is one of several rows whose Codice
        ' letter breaks from the D run around it, so range checks on Codice cannot be based on
        ' position.
        DF_CodiceFiscale_Funzioni.ElencoComuni(4260).Comune = "CULAGNA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4260).Provincia = "RE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4260).Codice = "C840"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4260).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(4261).Comune = "CUMIANA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4261).Provincia = "TO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4261).Codice = "D202"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4261).CAP = "10040"

        ' CUMIGNANO splits two ways. Under CR it shares D203 with CUMIGNANO SUL NAVIGLIO (4265,
        ' CAP 26020). Under NA it shares C929 with CUMIGNANO E GALLO DI NOLA (4264). Both NA rows
        ' have an empty CAP, so no row with Codice C929 in this slice yields a CAP.
        DF_CodiceFiscale_Funzioni.ElencoComuni(4262).Comune = "CUMIGNANO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4262).Provincia = "CR"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4262).Codice = "D203"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4262).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(4263).Comune = "CUMIGNANO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4263).Provincia = "NA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4263).Codice = "C929"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4263).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(4264).Comune = "CUMIGNANO E GALLO DI NOLA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4264).Provincia = "NA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4264).Codice = "C929"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4264).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(4265).Comune = "CUMIGNANO SUL NAVIGLIO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4265).Provincia = "CR"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4265).Codice = "D203"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4265).CAP = "26020"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4266).Comune = "CUNARDO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4266).Provincia = "VA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4266).Codice = "D204"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4266).CAP = "21035"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4267).Comune = "CUNEO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4267).Provincia = "CN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4267).Codice = "D205"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4267).CAP = "12100"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4268).Comune = "CUNEVO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4268).Provincia = "TN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4268).Codice = "D206"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4268).CAP = "38010"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4269).Comune = "CUNICO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4269).Provincia = "AT"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4269).Codice = "D207"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4269).CAP = "14026"

        ' The trailing apostrophe is part of CUORGNE'. Input that is trimmed of punctuation before
        ' matching becomes CUORGNE, which equals no Comune here. Exact matching must keep the
        ' apostrophe.
        DF_CodiceFiscale_Funzioni.ElencoComuni(4270).Comune = "CUORGNE'"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4270).Provincia = "TO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4270).Codice = "D208"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4270).CAP = "10082"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4271).Comune = "CUPELLO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4271).Provincia = "CH"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4271).Codice = "D209"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4271).CAP = "66051"

        ' CUPRA MARITTIMA sorts before CUPRAMONTANA because a space has a lower character code
        ' than M. The whole slice follows this character-code order; for example, DOL GRANDE and
        ' DOL OTTELZA at 4418 and 4419 come before DOLCE' at 4420.
        DF_CodiceFiscale_Funzioni.ElencoComuni(4272).Comune = "CUPRA MARITTIMA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4272).Provincia = "AP"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4272).Codice = "D210"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4272).CAP = "63012"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4273).Comune = "CUPRAMONTANA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4273).Provincia = "AN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4273).Codice = "D211"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4273).CAP = "60034"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4274).Comune = "CUQUELLO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4274).Provincia = "AL"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4274).Codice = "D212"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4274).CAP = "15060"

        ' CURA CARPIGNANO comes before CURACES * GRATSCH because of the space after CURA. Its
        ' Codice B824 is one more example of a code letter that does not track the name order.
        DF_CodiceFiscale_Funzioni.ElencoComuni(4275).Comune = "CURA CARPIGNANO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4275).Provincia = "PV"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4275).Codice = "B824"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4275).CAP = "27010"

        ' Here the asterisk sits inside Comune, between two forms of the name separated by
        ' space-asterisk-space, while Provincia is BZ. Code that treats * as the marker seen on
        ' CUBA must test Provincia and not search the whole row for *. Every Comune in this slice
        ' containing space-asterisk-space has Provincia BZ and an empty CAP.
        DF_CodiceFiscale_Funzioni.ElencoComuni(4276).Comune = "CURACES * GRATSCH"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4276).Provincia = "BZ"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4276).Codice = "D213"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4276).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(4277).Comune = "CURCURIS"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4277).Provincia = "CA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4277).Codice = "D214"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4277).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(4278).Comune = "CURCURIS"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4278).Provincia = "OR"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4278).Codice = "D214"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4278).CAP = "09090"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4279).Comune = "CURDOMO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4279).Provincia = "BG"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4279).Codice = "D215"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4279).CAP = ""

        ' This second CURDOMO row repeats 4279 exactly (BG, D215, empty CAP). The number of
        ' distinct Comune values in this slice is therefore smaller than its 201 indexes, and a
        ' caller that builds a dictionary keyed on Comune would collide here.
        DF_CodiceFiscale_Funzioni.ElencoComuni(4280).Comune = "CURDOMO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4280).Provincia = "BG"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4280).Codice = "D215"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4280).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(4281).Comune = "CUREGGIO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4281).Provincia = "NO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4281).Codice = "D216"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4281).CAP = "28060"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4282).Comune = "CURIGLIA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4282).Provincia = "VA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4282).Codice = "D217"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4282).CAP = ""

        ' CURIGLIA and CURIGLIA CON MONTEVIASCO share D217 under VA. Only the longer name carries
        ' a CAP (21010), so a Codice-to-CAP lookup that scans in index order meets the empty 4282
        ' row first.
        DF_CodiceFiscale_Funzioni.ElencoComuni(4283).Comune = "CURIGLIA CON MONTEVIASCO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4283).Provincia = "VA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4283).Codice = "D217"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4283).CAP = "21010"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4284).Comune = "CURINGA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4284).Provincia = "CZ"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4284).Codice = "D218"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4284).CAP = "88022"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4285).Comune = "CURINO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4285).Provincia = "VC"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4285).Codice = "D219"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4285).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(4286).Comune = "CURINO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4286).Provincia = "BI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4286).Codice = "D219"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4286).CAP = "13865"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4287).Comune = "CURNASCO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4287).Provincia = "BG"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4287).Codice = "D220"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4287).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(4288).Comune = "CURNO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4288).Provincia = "BG"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4288).Codice = "D221"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4288).CAP = "24035"

        ' CURON * GRAUN (D032) and CURON VENOSTA * GRAUN IM VINSCHGAU (D222) are close names under
        ' BZ with unrelated codes. A prefix match on CURON finds two different codes, so only an
        ' exact Comune match picks one.
        DF_CodiceFiscale_Funzioni.ElencoComuni(4289).Comune = "CURON * GRAUN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4289).Provincia = "BZ"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4289).Codice = "D032"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4289).CAP = ""

        ' At 34 characters, CURON VENOSTA * GRAUN IM VINSCHGAU is the longest Comune in this
        ' slice. Any fixed-width field or column that holds Comune needs at least that length to
        ' keep these rows intact.
        DF_CodiceFiscale_Funzioni.ElencoComuni(4290).Comune = "CURON VENOSTA * GRAUN IM VINSCHGAU"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4290).Provincia = "BZ"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4290).Codice = "D222"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4290).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(4291).Comune = "CURSI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4291).Provincia = "LE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4291).Codice = "D223"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4291).CAP = "73020"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4292).Comune = "CURSOLO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4292).Provincia = "NO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4292).Codice = "D224"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4292).CAP = ""

        ' CURSOLO (4292, D224) and CURSOLO-ORASSO (D225) carry different codes, while CUGLIATE and
        ' CUGLIATE-FABIASCO share one, so a shared prefix tells nothing about a shared Codice.
        ' CURSOLO-ORASSO appears under NO and VB with D225. Unlike every other same-name,
        ' same-code pair in this slice, neither of its rows has a CAP.
        DF_CodiceFiscale_Funzioni.ElencoComuni(4293).Comune = "CURSOLO-ORASSO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4293).Provincia = "NO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4293).Codice = "D225"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4293).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(4294).Comune = "CURSOLO-ORASSO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4294).Provincia = "VB"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4294).Codice = "D225"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4294).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(4295).Comune = "CURTAROLO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4295).Provincia = "PD"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4295).Codice = "D226"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4295).CAP = "35010"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4296).Comune = "CURTATONE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4296).Provincia = "MN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4296).Codice = "D227"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4296).CAP = "46010"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4297).Comune = "CURTI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4297).Provincia = "CE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4297).Codice = "D228"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4297).CAP = "81040"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4298).Comune = "CUSAGO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4298).Provincia = "MI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4298).Codice = "D229"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4298).CAP = "20090"

        ' CUSANO maps to two codes depending on Provincia: D230 under BN and D231 under MI. D231
        ' recurs on CUSANO MILANINO and CUSANO SUL SEVESO (both MI), and D230 on CUSANO MUTRI
        ' (BN). Only MILANINO (20095) and MUTRI (82033) have a CAP, so choosing by Codice and then
        ' wanting a CAP means skipping the empty rows.
        DF_CodiceFiscale_Funzioni.ElencoComuni(4299).Comune = "CUSANO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4299).Provincia = "BN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4299).Codice = "D230"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4299).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(4300).Comune = "CUSANO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4300).Provincia = "MI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4300).Codice = "D231"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4300).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(4301).Comune = "CUSANO MILANINO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4301).Provincia = "MI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4301).Codice = "D231"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4301).CAP = "20095"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4302).Comune = "CUSANO MUTRI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4302).Provincia = "BN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4302).Codice = "D230"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4302).CAP = "82033"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4303).Comune = "CUSANO SUL SEVESO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4303).Provincia = "MI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4303).Codice = "D231"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4303).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(4304).Comune = "CUSINO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4304).Provincia = "CO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4304).Codice = "D232"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4304).CAP = "22010"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4305).Comune = "CUSIO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4305).Provincia = "BG"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4305).Codice = "D233"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4305).CAP = "24010"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4306).Comune = "CUSTONACI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4306).Provincia = "TP"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4306).Codice = "D234"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4306).CAP = "91015"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4307).Comune = "CUTIGLIANO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4307).Provincia = "PT"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4307).Codice = "D235"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4307).CAP = "51024"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4308).Comune = "CUTRO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4308).Provincia = "CZ"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4308).Codice = "D236"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4308).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(4309).Comune = "CUTRO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4309).Provincia = "KR"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4309).Codice = "D236"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4309).CAP = "88842"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4310).Comune = "CUTROFIANO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4310).Provincia = "LE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4310).Codice = "D237"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4310).CAP = "73020"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4311).Comune = "CUVEGLIO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4311).Provincia = "VA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4311).Codice = "D238"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4311).CAP = "21030"

        ' CUVEGLIO at 4311 and CUVEGLIO IN VALLE share D238 under VA. Here the shorter name
        ' carries the CAP (21030) and the longer one is empty, the reverse of CUCCARO and CUCCARO
        ' MONFERRATO. A row's name length gives no way to predict whether it has a CAP. CUVIO at
        ' 4313 also has 21030 with a different Codice.
        DF_CodiceFiscale_Funzioni.ElencoComuni(4312).Comune = "CUVEGLIO IN VALLE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4312).Provincia = "VA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4312).Codice = "D238"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4312).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(4313).Comune = "CUVIO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4313).Provincia = "VA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4313).Codice = "D239"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4313).CAP = "21030"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4314).Comune = "CUVIRONE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4314).Provincia = "MI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4314).Codice = "D240"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4314).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(4315).Comune = "CUZZAGO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4315).Provincia = "NO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4315).Codice = "D241"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4315).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(4316).Comune = "DAGNENTE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4316).Provincia = "NO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4316).Codice = "D242"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4316).CAP = "28041"

        ' The equals sign is part of the stored Comune and joins two names in one value. Code that
        ' parses text as key=value pairs, or splits on =, would cut this name in two. Like CUBA
        ' and DANIMARCA, it has Provincia *, a Z-prefixed Codice and an empty CAP.
        DF_CodiceFiscale_Funzioni.ElencoComuni(4317).Comune = "DAHOMEY=BENIN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4317).Provincia = "*"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4317).Codice = "Z314"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4317).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(4318).Comune = "DAIANO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4318).Provincia = "TN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4318).Codice = "D243"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4318).CAP = "38030"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4319).Comune = "DAIRAGO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4319).Provincia = "MI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4319).Codice = "D244"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4319).CAP = "20020"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4320).Comune = "DALMINE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4320).Provincia = "BG"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4320).Codice = "D245"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4320).CAP = "24044"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4321).Comune = "DAMBEL"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4321).Provincia = "TN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4321).Codice = "D246"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4321).CAP = "38010"

        ' DANIMARCA is the last of the three rows in this slice with Provincia *. Selecting rows
        ' by Provincia equal to * yields exactly CUBA, DAHOMEY=BENIN and DANIMARCA, and excludes
        ' the DIPENDENZE rows further on.
        DF_CodiceFiscale_Funzioni.ElencoComuni(4322).Comune = "DANIMARCA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4322).Provincia = "*"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4322).Codice = "Z107"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4322).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(4323).Comune = "DANTA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4323).Provincia = "BL"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4323).Codice = "D247"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4323).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(4324).Comune = "DANTA DI CADORE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4324).Provincia = "BL"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4324).Codice = "D247"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4324).CAP = "32040"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4325).Comune = "DAONE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4325).Provincia = "TN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4325).Codice = "D248"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4325).CAP = "38080"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4326).Comune = "DARDINE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4326).Provincia = "TN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4326).Codice = "D249"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4326).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(4327).Comune = "DARE'"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4327).Provincia = "TN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4327).Codice = "D250"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4327).CAP = "38080"

        ' DARFO has CAP 25047, while DARFO BOARIO TERME at 4329, with the same D251 and BS, has an
        ' empty CAP. This is the same short-name-first shape as CUVEGLIO, so a lookup preferring
        ' the longest matching name would get no CAP here.
        DF_CodiceFiscale_Funzioni.ElencoComuni(4328).Comune = "DARFO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4328).Provincia = "BS"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4328).Codice = "D251"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4328).CAP = "25047"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4329).Comune = "DARFO BOARIO TERME"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4329).Provincia = "BS"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4329).Codice = "D251"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4329).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(4330).Comune = "DARZO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4330).Provincia = "TN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4330).Codice = "D252"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4330).CAP = "38080"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4331).Comune = "DASA'"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4331).Provincia = "CZ"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4331).Codice = "D253"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4331).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(4332).Comune = "DASA'"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4332).Provincia = "VV"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4332).Codice = "D253"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4332).CAP = "89832"

        ' DASINDO under TN carries M228 between D-coded neighbours. Nothing in this slice keeps
        ' Codice in step with Comune order, so a sorted search on Codice needs its own ordering
        ' and cannot reuse this one.
        DF_CodiceFiscale_Funzioni.ElencoComuni(4333).Comune = "DASINDO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4333).Provincia = "TN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4333).Codice = "M228"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4333).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(4334).Comune = "DASIO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4334).Provincia = "CO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4334).Codice = "D254"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4334).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(4335).Comune = "DAVAGNA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4335).Provincia = "GE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4335).Codice = "D255"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4335).CAP = "16022"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4336).Comune = "DAVERIO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4336).Provincia = "VA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4336).Codice = "D256"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4336).CAP = "21020"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4337).Comune = "DAVOLI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4337).Provincia = "CZ"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4337).Codice = "D257"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4337).CAP = "88060"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4338).Comune = "DAZIO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4338).Provincia = "SO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4338).Codice = "D258"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4338).CAP = "23010"

        ' DECIMOMANNU (09033) and DECIMOPUTZU (09010) are two of the rows whose CAP begins with
        ' zero. They keep five characters only as long as CAP stays a string.
        DF_CodiceFiscale_Funzioni.ElencoComuni(4339).Comune = "DECIMOMANNU"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4339).Provincia = "CA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4339).Codice = "D259"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4339).CAP = "09033"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4340).Comune = "DECIMOPUTZU"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4340).Provincia = "CA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4340).Codice = "D260"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4340).CAP = "09010"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4341).Comune = "DECOLLATURA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4341).Provincia = "CZ"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4341).Codice = "D261"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4341).CAP = "88041"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4342).Comune = "DEGAGNA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4342).Provincia = "BS"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4342).Codice = "D262"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4342).CAP = "25079"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4343).Comune = "DEGGIANO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4343).Provincia = "TN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4343).Codice = "D263"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4343).CAP = "38020"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4344).Comune = "DEGO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4344).Provincia = "SV"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4344).Codice = "D264"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4344).CAP = "17058"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4345).Comune = "DEIVA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4345).Provincia = "SP"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4345).Codice = "D265"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4345).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(4346).Comune = "DEIVA MARINA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4346).Provincia = "SP"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4346).Codice = "D265"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4346).CAP = "19013"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4347).Comune = "DELEBIO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4347).Provincia = "SO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4347).Codice = "D266"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4347).CAP = "23014"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4348).Comune = "DELIA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4348).Provincia = "CL"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4348).Codice = "D267"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4348).CAP = "93010"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4349).Comune = "DELIANUOVA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4349).Provincia = "RC"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4349).Codice = "D268"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4349).CAP = "89012"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4350).Comune = "DELICETO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4350).Provincia = "FG"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4350).Codice = "D269"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4350).CAP = "71026"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4351).Comune = "DELLO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4351).Provincia = "BS"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4351).Codice = "D270"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4351).CAP = "25020"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4352).Comune = "DEMONTE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4352).Provincia = "CN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4352).Codice = "D271"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4352).CAP = "12014"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4353).Comune = "DENICE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4353).Provincia = "AL"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4353).Codice = "D272"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4353).CAP = "15010"

        ' Unlike the other identical pairs in this slice (CROCETTA, CURDOMO, DEZZO DI SCALVE),
        ' both DENICE rows also carry the same non-empty CAP, 15010. Every field matches, so the
        ' two indexes give any reader exactly the same data.
        DF_CodiceFiscale_Funzioni.ElencoComuni(4354).Comune = "DENICE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4354).Provincia = "AL"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4354).Codice = "D272"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4354).CAP = "15010"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4355).Comune = "DENNO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4355).Provincia = "TN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4355).Codice = "D273"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4355).CAP = "38010"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4356).Comune = "DERCOLO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4356).Provincia = "TN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4356).Codice = "D274"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4356).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(4357).Comune = "DERGANO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4357).Provincia = "MI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4357).Codice = "D275"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4357).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(4358).Comune = "DERMULO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4358).Provincia = "TN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4358).Codice = "D276"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4358).CAP = "38012"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4359).Comune = "DERNICE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4359).Provincia = "AL"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4359).Codice = "D277"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4359).CAP = "15056"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4360).Comune = "DEROVERE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4360).Provincia = "CR"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4360).Codice = "D278"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4360).CAP = "26040"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4361).Comune = "DERUTA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4361).Provincia = "PG"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4361).Codice = "D279"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4361).CAP = "06053"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4362).Comune = "DERVIO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4362).Provincia = "CO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4362).Codice = "D280"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4362).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(4363).Comune = "DERVIO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4363).Provincia = "LC"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4363).Codice = "D280"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4363).CAP = "23824"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4364).Comune = "DESANA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4364).Provincia = "VC"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4364).Codice = "D281"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4364).CAP = "13034"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4365).Comune = "DESCLA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4365).Provincia = "GO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4365).Codice = "D282"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4365).CAP = ""

        ' DESENZANO splits by Provincia into D283 (BG) and D284 (BS), and each code recurs on
        ' longer names: D283 on DESENZANO AL SERIO, D284 on DESENZANO DEL GARDA and DESENZANO SUL
        ' LAGO. Of these five rows only DEL GARDA has a CAP (25015). A scan for D284 in index
        ' order therefore meets the empty 4367 row before reaching 4369.
        DF_CodiceFiscale_Funzioni.ElencoComuni(4366).Comune = "DESENZANO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4366).Provincia = "BG"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4366).Codice = "D283"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4366).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(4367).Comune = "DESENZANO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4367).Provincia = "BS"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4367).Codice = "D284"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4367).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(4368).Comune = "DESENZANO AL SERIO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4368).Provincia = "BG"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4368).Codice = "D283"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4368).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(4369).Comune = "DESENZANO DEL GARDA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4369).Provincia = "BS"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4369).Codice = "D284"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4369).CAP = "25015"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4370).Comune = "DESENZANO SUL LAGO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4370).Provincia = "BS"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4370).Codice = "D284"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4370).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(4371).Comune = "DESERTES"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4371).Provincia = "TO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4371).Codice = "D285"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4371).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(4372).Comune = "DESIO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4372).Provincia = "MI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4372).Codice = "D286"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4372).CAP = "20033"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4373).Comune = "DESULO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4373).Provincia = "NU"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4373).Codice = "D287"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4373).CAP = "08032"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4374).Comune = "DEZZO DI SCALVE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4374).Provincia = "BG"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4374).Codice = "D288"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4374).CAP = ""

        ' This row repeats 4374 exactly (DEZZO DI SCALVE, BG, D288, empty CAP). A search returning
        ' all matches yields two identical results for this name.
        DF_CodiceFiscale_Funzioni.ElencoComuni(4375).Comune = "DEZZO DI SCALVE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4375).Provincia = "BG"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4375).Codice = "D288"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4375).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(4376).Comune = "DIAMANTE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4376).Provincia = "CS"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4376).Codice = "D289"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4376).CAP = "87023"

        ' The three DIANO rows each have a different Provincia and Codice: CS with D290, CN with
        ' D291, SA with D292. CS comes before CN here, so ties on Comune are not ordered by
        ' Provincia. D291 recurs on DIANO D'ALBA (CN, 12055). D290 and D292 appear on no other row
        ' in this slice, and both of their rows have an empty CAP.
        DF_CodiceFiscale_Funzioni.ElencoComuni(4377).Comune = "DIANO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4377).Provincia = "CS"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4377).Codice = "D290"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4377).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(4378).Comune = "DIANO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4378).Provincia = "CN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4378).Codice = "D291"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4378).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(4379).Comune = "DIANO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4379).Provincia = "SA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4379).Codice = "D292"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4379).CAP = ""

        ' DIANO ARENTINO, DIANO CASTELLO, DIANO MARINA and DIANO SAN PIETRO all share CAP 18013
        ' under IM with four different codes (D293, D296, D297, D298). Looking up a row from that
        ' CAP therefore gives four candidates.
        DF_CodiceFiscale_Funzioni.ElencoComuni(4380).Comune = "DIANO ARENTINO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4380).Provincia = "IM"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4380).Codice = "D293"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4380).CAP = "18013"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4381).Comune = "DIANO BORELLO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4381).Provincia = "IM"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4381).Codice = "D294"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4381).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(4382).Comune = "DIANO CALDERINA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4382).Provincia = "IM"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4382).Codice = "D295"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4382).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(4383).Comune = "DIANO CASTELLO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4383).Provincia = "IM"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4383).Codice = "D296"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4383).CAP = "18013"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4384).Comune = "DIANO D'ALBA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4384).Provincia = "CN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4384).Codice = "D291"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4384).CAP = "12055"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4385).Comune = "DIANO MARINA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4385).Provincia = "IM"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4385).Codice = "D297"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4385).CAP = "18013"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4386).Comune = "DIANO SAN PIETRO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4386).Provincia = "IM"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4386).Codice = "D298"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4386).CAP = "18013"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4387).Comune = "DICOMANO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4387).Provincia = "FI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4387).Codice = "D299"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4387).CAP = "50062"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4388).Comune = "DIGNANO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4388).Provincia = "UD"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4388).Codice = "D300"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4388).CAP = "33030"

        ' DIGNANO (UD, D300) and DIGNANO D'ISTRIA (PL, D301) differ in both Provincia and Codice.
        ' The PL row has no CAP, so only the UD row can supply one for a search on the shared
        ' first word.
        DF_CodiceFiscale_Funzioni.ElencoComuni(4389).Comune = "DIGNANO D'ISTRIA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4389).Provincia = "PL"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4389).Codice = "D301"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4389).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(4390).Comune = "DIMARO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4390).Provincia = "TN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4390).Codice = "D302"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4390).CAP = "38025"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4391).Comune = "DINAMI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4391).Provincia = "CZ"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4391).Codice = "D303"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4391).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(4392).Comune = "DINAMI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4392).Provincia = "VV"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4392).Codice = "D303"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4392).CAP = "89833"

        ' For all eleven DIPENDENZE rows, from here through 4403, Provincia is the empty string
        ' rather than *. A filter on Provincia equal to * skips them, while a test for a Codice
        ' starting with Z catches both groups. Their codes mix Z90x and Z80x values, so no single
        ' numeric range after the Z covers the group.
        DF_CodiceFiscale_Funzioni.ElencoComuni(4393).Comune = "DIPENDENZE AUSTRALIANE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4393).Provincia = ""
        DF_CodiceFiscale_Funzioni.ElencoComuni(4393).Codice = "Z900"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4393).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(4394).Comune = "DIPENDENZE BRITANNICHE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4394).Provincia = ""
        DF_CodiceFiscale_Funzioni.ElencoComuni(4394).Codice = "Z901"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4394).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(4395).Comune = "DIPENDENZE CANADESI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4395).Provincia = ""
        DF_CodiceFiscale_Funzioni.ElencoComuni(4395).Codice = "Z800"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4395).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(4396).Comune = "DIPENDENZE FRANCESI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4396).Provincia = ""
        DF_CodiceFiscale_Funzioni.ElencoComuni(4396).Codice = "Z902"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4396).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(4397).Comune = "DIPENDENZE NEOZELANDESI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4397).Provincia = ""
        DF_CodiceFiscale_Funzioni.ElencoComuni(4397).Codice = "Z903"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4397).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(4398).Comune = "DIPENDENZE NORVEGESI ANTARTICHE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4398).Provincia = ""
        DF_CodiceFiscale_Funzioni.ElencoComuni(4398).Codice = "Z904"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4398).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(4399).Comune = "DIPENDENZE NORVEGESI ARTICHE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4399).Provincia = ""
        DF_CodiceFiscale_Funzioni.ElencoComuni(4399).Codice = "Z801"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4399).CAP = ""

        ' DIPENDENZE RUSSE and DIPENDENZE SOVIETICHE at 4401 both carry Z802. Mapping that code
        ' back to a Comune gives RUSSE first in index order, so the name returned depends on
        ' whether a search stops at the first hit.
        DF_CodiceFiscale_Funzioni.ElencoComuni(4400).Comune = "DIPENDENZE RUSSE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4400).Provincia = ""
        DF_CodiceFiscale_Funzioni.ElencoComuni(4400).Codice = "Z802"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4400).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(4401).Comune = "DIPENDENZE SOVIETICHE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4401).Provincia = ""
        DF_CodiceFiscale_Funzioni.ElencoComuni(4401).Codice = "Z802"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4401).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(4402).Comune = "DIPENDENZE STATUNITENSI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4402).Provincia = ""
        DF_CodiceFiscale_Funzioni.ElencoComuni(4402).Codice = "Z905"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4402).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(4403).Comune = "DIPENDENZE SUDAFRICANE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4403).Provincia = ""
        DF_CodiceFiscale_Funzioni.ElencoComuni(4403).Codice = "Z906"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4403).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(4404).Comune = "DIPIGNANO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4404).Provincia = "CS"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4404).Codice = "D304"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4404).CAP = "87045"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4405).Comune = "DISO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4405).Provincia = "LE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4405).Codice = "D305"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4405).CAP = "73030"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4406).Comune = "DISSIMO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4406).Provincia = "NO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4406).Codice = "D306"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4406).CAP = ""

        ' The two DIVACCIA rows share a first word and Provincia TS but have separate codes, D307
        ' and D308. Neither has a CAP, so no lookup in this slice can return one for them.
        DF_CodiceFiscale_Funzioni.ElencoComuni(4407).Comune = "DIVACCIA GROTTE DEL TIMAVO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4407).Provincia = "TS"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4407).Codice = "D307"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4407).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(4408).Comune = "DIVACCIA SAN CANZIANO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4408).Provincia = "TS"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4408).Codice = "D308"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4408).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(4409).Comune = "DIVIGNANO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4409).Provincia = "NO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4409).Codice = "D309"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4409).CAP = "28010"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4410).Comune = "DIZZASCO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4410).Provincia = "CO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4410).Codice = "D310"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4410).CAP = "22020"

        ' DOBBIACO * TOBLACH is the last BZ name with space-asterisk-space in this slice, with an
        ' empty CAP like the others. Input of TOBLACH alone reaches it only through a substring
        ' search, not an exact match on Comune.
        DF_CodiceFiscale_Funzioni.ElencoComuni(4411).Comune = "DOBBIACO * TOBLACH"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4411).Provincia = "BZ"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4411).Codice = "D311"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4411).CAP = ""

        ' DOBERDO' (empty CAP) and DOBERDO' DEL LAGO (34070) share D312 under GO. The apostrophe
        ' belongs to both names, so matching must keep it.
        DF_CodiceFiscale_Funzioni.ElencoComuni(4412).Comune = "DOBERDO'"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4412).Provincia = "GO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4412).Codice = "D312"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4412).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(4413).Comune = "DOBERDO' DEL LAGO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4413).Provincia = "GO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4413).Codice = "D312"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4413).CAP = "34070"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4414).Comune = "DOCCIO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4414).Provincia = "VC"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4414).Codice = "D313"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4414).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(4415).Comune = "DOGLIANI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4415).Provincia = "CN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4415).Codice = "D314"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4415).CAP = "12063"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4416).Comune = "DOGLIOLA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4416).Provincia = "CH"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4416).Codice = "D315"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4416).CAP = "66050"

        DF_CodiceFiscale_Funzioni.ElencoComuni(4417).Comune = "DOGNA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4417).Provincia = "UD"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4417).Codice = "D316"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4417).CAP = "33010"

        ' DOL GRANDE (D322) and DOL OTTELZA (D326) come before DOLCE' (D317) by name because of
        ' the space after DOL. In Codice order, however, they come after it: one more place where
        ' index order and code order disagree.
        DF_CodiceFiscale_Funzioni.ElencoComuni(4418).Comune = "DOL GRANDE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4418).Provincia = "GO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4418).Codice = "D322"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4418).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(4419).Comune = "DOL OTTELZA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4419).Provincia = "GO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4419).Codice = "D326"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4419).CAP = ""

        ' This is the final row of the slice, index 4420. The sub ends after it, so any index
        ' above 4420 keeps whatever value it had before the call.
        DF_CodiceFiscale_Funzioni.ElencoComuni(4420).Comune = "DOLCE'"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4420).Provincia = "VR"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4420).Codice = "D317"
        DF_CodiceFiscale_Funzioni.ElencoComuni(4420).CAP = "37020"

    End Sub

End Module
