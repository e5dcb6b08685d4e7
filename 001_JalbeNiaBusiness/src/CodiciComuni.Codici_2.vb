' Fills rows 401 through 601 of the shared ElencoComuni table with fixed place records. Each row
' gets a Comune name, a Provincia value, a four-character Codice (one letter and three digits) and
' a CAP string. Codici_2 is Private, so only code inside the CodiciComuni module, including its
' other partial declarations, can call it. It takes no input and returns nothing, and it acts only
' by writing into ElencoComuni. Before the call, ElencoComuni must already exist with an upper
' bound of at least 601.
Partial Module CodiciComuni

    ''' <summary>
    ''' Assigns the four fields of every element from 401 to 601, 201 rows in all, in ascending
    ''' index order and with constant values only. Calling it again rewrites the same values, so a
    ''' repeat call changes nothing. If an assignment throws partway, the rows already written keep
    ''' their new values and the later rows keep whatever they held. Each statement sets a field of
    ''' an existing element in place. If the element type is a class, every element in this range
    ''' must already be instantiated, or a NullReferenceException follows.
    ''' </summary>
    Private Sub Codici_2()

        ' Rows 401 to 411 all carry the name ANTILLE BRITANNICHE under three different codes
        ' (Z521, Z523, Z500). Each code appears once with Provincia "GB" and again with an empty
        ' Provincia. A name lookup therefore has eleven candidates here. Narrowing by Provincia
        ' "GB" still leaves three, one per code, so only Codice tells these rows apart.
        ElencoComuni(401).Comune = "ANTILLE BRITANNICHE"
        ElencoComuni(401).Provincia = "GB"
        ElencoComuni(401).Codice = "Z521"
        ElencoComuni(401).CAP = ""

        ' Row 402 repeats row 401 except for its empty Provincia. Provincia in this range can be
        ' two letters, "*", or an empty string, so code that reads it has to accept all three
        ' forms rather than assume a two-letter value.
        ElencoComuni(402).Comune = "ANTILLE BRITANNICHE"
        ElencoComuni(402).Provincia = ""
        ElencoComuni(402).Codice = "Z521"
        ElencoComuni(402).CAP = ""

        ElencoComuni(403).Comune = "ANTILLE BRITANNICHE"
        ElencoComuni(403).Provincia = "GB"
        ElencoComuni(403).Codice = "Z523"
        ElencoComuni(403).CAP = ""

        ' Rows 404 through 409 are six identical records: empty Provincia, code Z523 and empty
        ' CAP. A search that stops at the first hit for this name and code lands on 404, and one
        ' that keeps the last hit lands on 409. Both yield the same field values, but counting the
        ' matches returns 6, not 1.
        ElencoComuni(404).Comune = "ANTILLE BRITANNICHE"
        ElencoComuni(404).Provincia = ""
        ElencoComuni(404).Codice = "Z523"
        ElencoComuni(404).CAP = ""

        ElencoComuni(405).Comune = "ANTILLE BRITANNICHE"
        ElencoComuni(405).Provincia = ""
        ElencoComuni(405).Codice = "Z523"
        ElencoComuni(405).CAP = ""

        ElencoComuni(406).Comune = "ANTILLE BRITANNICHE"
        ElencoComuni(406).Provincia = ""
        ElencoComuni(406).Codice = "Z523"
        ElencoComuni(406).CAP = ""

        ElencoComuni(407).Comune = "ANTILLE BRITANNICHE"
        ElencoComuni(407).Provincia = ""
        ElencoComuni(407).Codice = "Z523"
        ElencoComuni(407).CAP = ""

        ElencoComuni(408).Comune = "ANTILLE BRITANNICHE"
        ElencoComuni(408).Provincia = ""
        ElencoComuni(408).Codice = "Z523"
        ElencoComuni(408).CAP = ""

        ElencoComuni(409).Comune = "ANTILLE BRITANNICHE"
        ElencoComuni(409).Provincia = ""
        ElencoComuni(409).Codice = "Z523"
        ElencoComuni(409).CAP = ""

        ' Z500 is the third code under this name, again once with "GB" (410) and once with an
        ' empty Provincia (411). Neither row has a CAP, and this holds for every row in 401 to
        ' 411.
        ElencoComuni(410).Comune = "ANTILLE BRITANNICHE"
        ElencoComuni(410).Provincia = "GB"
        ElencoComuni(410).Codice = "Z500"
        ElencoComuni(410).CAP = ""

        ElencoComuni(411).Comune = "ANTILLE BRITANNICHE"
        ElencoComuni(411).Provincia = ""
        ElencoComuni(411).Codice = "Z500"
        ElencoComuni(411).CAP = ""

        ' ANTILLE OLANDESI pairs a Z-prefixed code with Provincia "NL". In this range, Z codes
        ' appear only on rows whose Provincia is "*", "GB", "NL" or empty, and none of those rows
        ' has a CAP. Every row with an A- or M-prefixed code carries a two-letter Provincia.
        ElencoComuni(412).Comune = "ANTILLE OLANDESI"
        ElencoComuni(412).Provincia = "NL"
        ElencoComuni(412).Codice = "Z501"
        ElencoComuni(412).CAP = ""

        ' From here on, rows are ordered by name rather than by code, so the array index cannot be
        ' computed from a code. For example, A313 is at 413 and A314 at 414, but A317 at 416 comes
        ' before A316 at 418.
        ElencoComuni(413).Comune = "ANTILLO"
        ElencoComuni(413).Provincia = "ME"
        ElencoComuni(413).Codice = "A313"
        ElencoComuni(413).CAP = "98030"

        ElencoComuni(414).Comune = "ANTONIMINA"
        ElencoComuni(414).Provincia = "RC"
        ElencoComuni(414).Codice = "A314"
        ElencoComuni(414).CAP = "89040"

        ElencoComuni(415).Comune = "ANTRODOCO"
        ElencoComuni(415).Provincia = "RI"
        ElencoComuni(415).Codice = "A315"
        ' CAP is kept as a String so that leading zeros survive. Converting "02013" to an Integer
        ' gives 2013, and turning that back into text without padding gives four digits, which no
        ' longer equals this value in a string comparison. The same applies to "00042", "04011"
        ' and "00020" further down.
        ElencoComuni(415).CAP = "02013"

        ' ANTRONA SCHIERANCO appears twice with the same code A317 but under provinces NO and VB,
        ' and only the VB row has a CAP. The same pattern recurs for ANZOLA D'OSSOLA, ARBOREA,
        ' ARDAULI, ARIZZANO and AROLA: one code listed under two provinces, with the CAP on one of
        ' them. Codice alone therefore cannot pick a single province or a single CAP.
        ElencoComuni(416).Comune = "ANTRONA SCHIERANCO"
        ElencoComuni(416).Provincia = "NO"
        ElencoComuni(416).Codice = "A317"
        ElencoComuni(416).CAP = ""

        ElencoComuni(417).Comune = "ANTRONA SCHIERANCO"
        ElencoComuni(417).Provincia = "VB"
        ElencoComuni(417).Codice = "A317"
        ElencoComuni(417).CAP = "28841"

        ElencoComuni(418).Comune = "ANTRONAPIANA"
        ElencoComuni(418).Provincia = "NO"
        ElencoComuni(418).Codice = "A316"
        ElencoComuni(418).CAP = ""

        ' ANVERSA and ANVERSA DEGLI ABRUZZI share A318 in AQ, and only the longer name has a CAP
        ' (67030). A lookup by code returns either name, depending on which match the search
        ' keeps. Reading the CAP from the first hit for A318 gives an empty string.
        ElencoComuni(419).Comune = "ANVERSA"
        ElencoComuni(419).Provincia = "AQ"
        ElencoComuni(419).Codice = "A318"
        ElencoComuni(419).CAP = ""

        ElencoComuni(420).Comune = "ANVERSA DEGLI ABRUZZI"
        ElencoComuni(420).Provincia = "AQ"
        ElencoComuni(420).Codice = "A318"
        ElencoComuni(420).CAP = "67030"

        ' ANZANO occurs with two provinces and two codes: CO with A319 and FG with A320. A320 is
        ' also shared by ANZANO DEGLI IRPINI and ANZANO DI PUGLIA. A name-plus-province search for
        ' ANZANO and FG yields only row 422, while a code search for A320 yields rows 422, 423 and
        ' 425.
        ElencoComuni(421).Comune = "ANZANO"
        ElencoComuni(421).Provincia = "CO"
        ElencoComuni(421).Codice = "A319"
        ElencoComuni(421).CAP = ""

        ElencoComuni(422).Comune = "ANZANO"
        ElencoComuni(422).Provincia = "FG"
        ElencoComuni(422).Codice = "A320"
        ElencoComuni(422).CAP = ""

        ElencoComuni(423).Comune = "ANZANO DEGLI IRPINI"
        ElencoComuni(423).Provincia = "FG"
        ElencoComuni(423).Codice = "A320"
        ElencoComuni(423).CAP = ""

        ElencoComuni(424).Comune = "ANZANO DEL PARCO"
        ElencoComuni(424).Provincia = "CO"
        ElencoComuni(424).Codice = "A319"
        ElencoComuni(424).CAP = "22040"

        ElencoComuni(425).Comune = "ANZANO DI PUGLIA"
        ElencoComuni(425).Provincia = "FG"
        ElencoComuni(425).Codice = "A320"
        ElencoComuni(425).CAP = "71020"

        ElencoComuni(426).Comune = "ANZI"
        ElencoComuni(426).Provincia = "PZ"
        ElencoComuni(426).Codice = "A321"
        ElencoComuni(426).CAP = "85010"

        ElencoComuni(427).Comune = "ANZINO"
        ElencoComuni(427).Provincia = "NO"
        ElencoComuni(427).Codice = "A322"
        ElencoComuni(427).CAP = ""

        ElencoComuni(428).Comune = "ANZIO"
        ElencoComuni(428).Provincia = "RM"
        ElencoComuni(428).Codice = "A323"
        ElencoComuni(428).CAP = "00042"

        ElencoComuni(429).Comune = "ANZOLA"
        ElencoComuni(429).Provincia = "BO"
        ElencoComuni(429).Codice = "A324"
        ElencoComuni(429).CAP = ""

        ElencoComuni(430).Comune = "ANZOLA"
        ElencoComuni(430).Provincia = "NO"
        ElencoComuni(430).Codice = "A325"
        ElencoComuni(430).CAP = ""

        ElencoComuni(431).Comune = "ANZOLA DELL'EMILIA"
        ElencoComuni(431).Provincia = "BO"
        ElencoComuni(431).Codice = "A324"
        ElencoComuni(431).CAP = "40011"

        ' Names may contain an apostrophe, as in ANZOLA D'OSSOLA. Inside a Visual Basic string
        ' literal only the double quote needs doubling, so the apostrophe is stored exactly as
        ' written. Anything that builds SQL or other single-quoted text from Comune would need to
        ' escape it at that point.
        ElencoComuni(432).Comune = "ANZOLA D'OSSOLA"
        ElencoComuni(432).Provincia = "NO"
        ElencoComuni(432).Codice = "A325"
        ElencoComuni(432).CAP = ""

        ElencoComuni(433).Comune = "ANZOLA D'OSSOLA"
        ElencoComuni(433).Provincia = "VB"
        ElencoComuni(433).Codice = "A325"
        ElencoComuni(433).CAP = "28877"

        ElencoComuni(434).Comune = "AOSTA"
        ElencoComuni(434).Provincia = "AO"
        ElencoComuni(434).Codice = "A326"
        ElencoComuni(434).CAP = "11100"

        ElencoComuni(435).Comune = "APECCHIO"
        ElencoComuni(435).Provincia = "PU"
        ElencoComuni(435).Codice = "A327"
        ElencoComuni(435).CAP = ""

        ElencoComuni(436).Comune = "APICE"
        ElencoComuni(436).Provincia = "BN"
        ElencoComuni(436).Codice = "A328"
        ElencoComuni(436).CAP = "82021"

        ElencoComuni(437).Comune = "APIRO"
        ElencoComuni(437).Provincia = "MC"
        ElencoComuni(437).Codice = "A329"
        ElencoComuni(437).CAP = "62021"

        ElencoComuni(438).Comune = "APOLLOSA"
        ElencoComuni(438).Provincia = "BN"
        ElencoComuni(438).Codice = "A330"
        ElencoComuni(438).CAP = "82030"

        ElencoComuni(439).Comune = "APPARIZIONE"
        ElencoComuni(439).Provincia = "GE"
        ElencoComuni(439).Codice = "A331"
        ElencoComuni(439).CAP = "16133"

        ElencoComuni(440).Comune = "APPIANO"
        ElencoComuni(440).Provincia = "CO"
        ElencoComuni(440).Codice = "A333"
        ElencoComuni(440).CAP = ""

        ' This row and the one at 443 each join two names with " * " inside a single Comune
        ' string, both under code A332 with no CAP. An equality test of either name alone against
        ' Comune will not find these rows. A match needs the whole string, or a split on the " * "
        ' separator.
        ElencoComuni(441).Comune = "APPIANO * EPPAN"
        ElencoComuni(441).Provincia = "BZ"
        ElencoComuni(441).Codice = "A332"
        ElencoComuni(441).CAP = ""

        ElencoComuni(442).Comune = "APPIANO GENTILE"
        ElencoComuni(442).Provincia = "CO"
        ElencoComuni(442).Codice = "A333"
        ElencoComuni(442).CAP = "22070"

        ' At 56 characters this is the longest Comune in this range. Any fixed-width field, column
        ' or printed layout fed from ElencoComuni must allow at least that length to avoid
        ' truncation.
        ElencoComuni(443).Comune = "APPIANO SULLA STRADA DEL VINO * EPPAN AN DER WEINSTRASSE"
        ElencoComuni(443).Provincia = "BZ"
        ElencoComuni(443).Codice = "A332"
        ElencoComuni(443).CAP = ""

        ElencoComuni(444).Comune = "APPIGNANO"
        ElencoComuni(444).Provincia = "MC"
        ElencoComuni(444).Codice = "A334"
        ElencoComuni(444).CAP = ""

        ElencoComuni(445).Comune = "APPIGNANO DEL TRONTO"
        ElencoComuni(445).Provincia = "AP"
        ElencoComuni(445).Codice = "A335"
        ElencoComuni(445).CAP = "63031"

        ElencoComuni(446).Comune = "APPIGNANO DI OFFIDA"
        ElencoComuni(446).Provincia = "AP"
        ElencoComuni(446).Codice = "A335"
        ElencoComuni(446).CAP = ""

        ElencoComuni(447).Comune = "APRIANO"
        ElencoComuni(447).Provincia = "FM"
        ElencoComuni(447).Codice = "A336"
        ElencoComuni(447).CAP = ""

        ElencoComuni(448).Comune = "APRICA"
        ElencoComuni(448).Provincia = "SO"
        ElencoComuni(448).Codice = "A337"
        ElencoComuni(448).CAP = "23031"

        ElencoComuni(449).Comune = "APRICALE"
        ElencoComuni(449).Provincia = "IM"
        ElencoComuni(449).Codice = "A338"
        ElencoComuni(449).CAP = "18035"

        ElencoComuni(450).Comune = "APRICENA"
        ElencoComuni(450).Provincia = "FG"
        ElencoComuni(450).Codice = "A339"
        ElencoComuni(450).CAP = "71011"

        ElencoComuni(451).Comune = "APRIGLIANO"
        ElencoComuni(451).Provincia = "CS"
        ElencoComuni(451).Codice = "A340"
        ElencoComuni(451).CAP = "87051"

        ElencoComuni(452).Comune = "APRILIA"
        ElencoComuni(452).Provincia = "LT"
        ElencoComuni(452).Codice = "A341"
        ElencoComuni(452).CAP = "04011"

        ' APUANIA fills rows 453 to 455 with identical values: MS, A342 and an empty CAP. Since
        ' nothing distinguishes them, any of the three indices serves a read equally well. A count
        ' of rows with code A342 in this range is 3.
        ElencoComuni(453).Comune = "APUANIA"
        ElencoComuni(453).Provincia = "MS"
        ElencoComuni(453).Codice = "A342"
        ElencoComuni(453).CAP = ""

        ElencoComuni(454).Comune = "APUANIA"
        ElencoComuni(454).Provincia = "MS"
        ElencoComuni(454).Codice = "A342"
        ElencoComuni(454).CAP = ""

        ElencoComuni(455).Comune = "APUANIA"
        ElencoComuni(455).Provincia = "MS"
        ElencoComuni(455).Codice = "A342"
        ElencoComuni(455).CAP = ""

        ElencoComuni(456).Comune = "AQUARA"
        ElencoComuni(456).Provincia = "SA"
        ElencoComuni(456).Codice = "A343"
        ElencoComuni(456).CAP = "84020"

        ' AQUILA occurs under IM with A344 and under AQ with A345. Each code then reappears on a
        ' longer name, AQUILA D'ARROSCIA and AQUILA DEGLI ABRUZZI. All four rows lack a CAP, so
        ' nothing in this range supplies a postal code for either code.
        ElencoComuni(457).Comune = "AQUILA"
        ElencoComuni(457).Provincia = "IM"
        ElencoComuni(457).Codice = "A344"
        ElencoComuni(457).CAP = ""

        ElencoComuni(458).Comune = "AQUILA"
        ElencoComuni(458).Provincia = "AQ"
        ElencoComuni(458).Codice = "A345"
        ElencoComuni(458).CAP = ""

        ElencoComuni(459).Comune = "AQUILA D'ARROSCIA"
        ElencoComuni(459).Provincia = "IM"
        ElencoComuni(459).Codice = "A344"
        ElencoComuni(459).CAP = ""

        ElencoComuni(460).Comune = "AQUILA DEGLI ABRUZZI"
        ElencoComuni(460).Provincia = "AQ"
        ElencoComuni(460).Codice = "A345"
        ElencoComuni(460).CAP = ""

        ElencoComuni(461).Comune = "AQUILEIA"
        ElencoComuni(461).Provincia = "UD"
        ElencoComuni(461).Codice = "A346"
        ElencoComuni(461).CAP = "33051"

        ElencoComuni(462).Comune = "AQUILONIA"
        ElencoComuni(462).Provincia = "AV"
        ElencoComuni(462).Codice = "A347"
        ElencoComuni(462).CAP = "83041"

        ElencoComuni(463).Comune = "AQUINO"
        ElencoComuni(463).Provincia = "FR"
        ElencoComuni(463).Codice = "A348"
        ElencoComuni(463).CAP = "03031"

        ElencoComuni(464).Comune = "ARA"
        ElencoComuni(464).Provincia = "NO"
        ElencoComuni(464).Codice = "A349"
        ElencoComuni(464).CAP = ""

        ' This row uses Provincia "*", the same marker as ARABIA SAUDITA, ARGENTINA and both
        ' ARMENIA rows, while the PROTETTORATO row next to it uses "GB". A filter on Provincia "*"
        ' alone therefore misses the Z rows marked GB, NL or empty. A filter on a leading Z in
        ' Codice catches all of them in this range.
        ElencoComuni(465).Comune = "ARABIA MERIDIONALE FEDERAZIONE"
        ElencoComuni(465).Provincia = "*"
        ElencoComuni(465).Codice = "Z201"
        ElencoComuni(465).CAP = ""

        ElencoComuni(466).Comune = "ARABIA MERIDIONALE PROTETTORATO"
        ElencoComuni(466).Provincia = "GB"
        ElencoComuni(466).Codice = "Z202"
        ElencoComuni(466).CAP = ""

        ElencoComuni(467).Comune = "ARABIA SAUDITA"
        ElencoComuni(467).Provincia = "*"
        ElencoComuni(467).Codice = "Z203"
        ElencoComuni(467).CAP = ""

        ElencoComuni(468).Comune = "ARADEO"
        ElencoComuni(468).Provincia = "LE"
        ElencoComuni(468).Codice = "A350"
        ElencoComuni(468).CAP = "73040"

        ElencoComuni(469).Comune = "ARAGONA"
        ElencoComuni(469).Provincia = "AG"
        ElencoComuni(469).Codice = "A351"
        ElencoComuni(469).CAP = "92021"

        ElencoComuni(470).Comune = "ARAMENGO"
        ElencoComuni(470).Provincia = "AT"
        ElencoComuni(470).Codice = "A352"
        ElencoComuni(470).CAP = "14020"

        ElencoComuni(471).Comune = "ARANCO"
        ElencoComuni(471).Provincia = "VC"
        ElencoComuni(471).Codice = "A353"
        ElencoComuni(471).CAP = ""

        ElencoComuni(472).Comune = "ARBA"
        ElencoComuni(472).Provincia = "PN"
        ElencoComuni(472).Codice = "A354"
        ElencoComuni(472).CAP = "33090"

        ElencoComuni(473).Comune = "ARBATAX DI TORTOLI"
        ElencoComuni(473).Provincia = "NU"
        ElencoComuni(473).Codice = "A355"
        ElencoComuni(473).CAP = ""

        ElencoComuni(474).Comune = "ARBIZZO"
        ElencoComuni(474).Provincia = "VA"
        ElencoComuni(474).Codice = "A356"
        ElencoComuni(474).CAP = ""

        ElencoComuni(475).Comune = "ARBOREA"
        ElencoComuni(475).Provincia = "CA"
        ElencoComuni(475).Codice = "A357"
        ElencoComuni(475).CAP = ""

        ElencoComuni(476).Comune = "ARBOREA"
        ElencoComuni(476).Provincia = "OR"
        ElencoComuni(476).Codice = "A357"
        ElencoComuni(476).CAP = "09092"

        ElencoComuni(477).Comune = "ARBORIO"
        ElencoComuni(477).Provincia = "VC"
        ElencoComuni(477).Codice = "A358"
        ElencoComuni(477).CAP = "13031"

        ElencoComuni(478).Comune = "ARBUS"
        ElencoComuni(478).Provincia = "CA"
        ElencoComuni(478).Codice = "A359"
        ElencoComuni(478).CAP = "09031"

        ElencoComuni(479).Comune = "ARCADE"
        ElencoComuni(479).Provincia = "TV"
        ElencoComuni(479).Codice = "A360"
        ElencoComuni(479).CAP = "31030"

        ElencoComuni(480).Comune = "ARCAGNA"
        ElencoComuni(480).Provincia = "MI"
        ElencoComuni(480).Codice = "A361"
        ElencoComuni(480).CAP = ""

        ElencoComuni(481).Comune = "ARCAGNANO"
        ElencoComuni(481).Provincia = "MI"
        ElencoComuni(481).Codice = "A362"
        ElencoComuni(481).CAP = ""

        ElencoComuni(482).Comune = "ARCE"
        ElencoComuni(482).Provincia = "FR"
        ElencoComuni(482).Codice = "A363"
        ElencoComuni(482).CAP = "03032"

        ElencoComuni(483).Comune = "ARCELLASCO"
        ElencoComuni(483).Provincia = "CO"
        ElencoComuni(483).Codice = "A364"
        ElencoComuni(483).CAP = "22036"

        ElencoComuni(484).Comune = "ARCENE"
        ElencoComuni(484).Provincia = "BG"
        ElencoComuni(484).Codice = "A365"
        ElencoComuni(484).CAP = "24040"

        ElencoComuni(485).Comune = "ARCEVIA"
        ElencoComuni(485).Provincia = "AN"
        ElencoComuni(485).Codice = "A366"
        ElencoComuni(485).CAP = "60011"

        ElencoComuni(486).Comune = "ARCHI"
        ElencoComuni(486).Provincia = "CH"
        ElencoComuni(486).Codice = "A367"
        ElencoComuni(486).CAP = "66040"

        ElencoComuni(487).Comune = "ARCIDANO"
        ElencoComuni(487).Provincia = "CA"
        ElencoComuni(487).Codice = "A368"
        ElencoComuni(487).CAP = ""

        ElencoComuni(488).Comune = "ARCIDOSSO"
        ElencoComuni(488).Provincia = "GR"
        ElencoComuni(488).Codice = "A369"
        ElencoComuni(488).CAP = "58031"

        ElencoComuni(489).Comune = "ARCINAZZO ROMANO"
        ElencoComuni(489).Provincia = "RM"
        ElencoComuni(489).Codice = "A370"
        ElencoComuni(489).CAP = "00020"

        ElencoComuni(490).Comune = "ARCISATE"
        ElencoComuni(490).Provincia = "VA"
        ElencoComuni(490).Codice = "A371"
        ElencoComuni(490).CAP = "21051"

        ElencoComuni(491).Comune = "ARCO"
        ElencoComuni(491).Provincia = "TN"
        ElencoComuni(491).Codice = "A372"
        ElencoComuni(491).CAP = "38062"

        ElencoComuni(492).Comune = "ARCOLA"
        ElencoComuni(492).Provincia = "SP"
        ElencoComuni(492).Codice = "A373"
        ElencoComuni(492).CAP = "19021"

        ElencoComuni(493).Comune = "ARCOLE"
        ElencoComuni(493).Provincia = "VR"
        ElencoComuni(493).Codice = "A374"
        ElencoComuni(493).CAP = "37040"

        ElencoComuni(494).Comune = "ARCONATE"
        ElencoComuni(494).Provincia = "MI"
        ElencoComuni(494).Codice = "A375"
        ElencoComuni(494).CAP = "20020"

        ElencoComuni(495).Comune = "ARCORE"
        ElencoComuni(495).Provincia = "MI"
        ElencoComuni(495).Codice = "A376"
        ElencoComuni(495).CAP = "20043"

        ElencoComuni(496).Comune = "ARCUGNANO"
        ElencoComuni(496).Provincia = "VI"
        ElencoComuni(496).Codice = "A377"
        ElencoComuni(496).CAP = "36057"

        ElencoComuni(497).Comune = "ARCUMEGGIA"
        ElencoComuni(497).Provincia = "VA"
        ElencoComuni(497).Codice = "A378"
        ElencoComuni(497).CAP = ""

        ElencoComuni(498).Comune = "ARDARA"
        ElencoComuni(498).Provincia = "SS"
        ElencoComuni(498).Codice = "A379"
        ElencoComuni(498).CAP = "07010"

        ElencoComuni(499).Comune = "ARDAULI"
        ElencoComuni(499).Provincia = "CA"
        ElencoComuni(499).Codice = "A380"
        ElencoComuni(499).CAP = ""

        ElencoComuni(500).Comune = "ARDAULI"
        ElencoComuni(500).Provincia = "OR"
        ElencoComuni(500).Codice = "A380"
        ElencoComuni(500).CAP = "09081"

        ' ARDEA carries M213 even though its neighbours run A379 and A381. Codes do not follow the
        ' row order, and the first letter of Codice is not tied to the first letter of Comune, so
        ' neither can be used to jump to a row.
        ElencoComuni(501).Comune = "ARDEA"
        ElencoComuni(501).Provincia = "RM"
        ElencoComuni(501).Codice = "M213"
        ElencoComuni(501).CAP = "00040"

        ElencoComuni(502).Comune = "ARDENA"
        ElencoComuni(502).Provincia = "VA"
        ElencoComuni(502).Codice = "A381"
        ElencoComuni(502).CAP = ""

        ElencoComuni(503).Comune = "ARDENNO"
        ElencoComuni(503).Provincia = "SO"
        ElencoComuni(503).Codice = "A382"
        ElencoComuni(503).CAP = "23011"

        ElencoComuni(504).Comune = "ARDESIO"
        ElencoComuni(504).Provincia = "BG"
        ElencoComuni(504).Codice = "A383"
        ElencoComuni(504).CAP = "24020"

        ElencoComuni(505).Comune = "ARDOLE SAN MARINO"
        ElencoComuni(505).Provincia = "CR"
        ElencoComuni(505).Codice = "A384"
        ElencoComuni(505).CAP = ""

        ElencoComuni(506).Comune = "ARDORE"
        ElencoComuni(506).Provincia = "RC"
        ElencoComuni(506).Codice = "A385"
        ElencoComuni(506).CAP = "89031"

        ' ARENA appears three times: CZ and VV share A386, and PV has A387, which ARENA PO also
        ' uses. A lookup by name plus code A386 finds two rows with different provinces, and only
        ' the VV row has a CAP (89832).
        ElencoComuni(507).Comune = "ARENA"
        ElencoComuni(507).Provincia = "CZ"
        ElencoComuni(507).Codice = "A386"
        ElencoComuni(507).CAP = ""

        ElencoComuni(508).Comune = "ARENA"
        ElencoComuni(508).Provincia = "PV"
        ElencoComuni(508).Codice = "A387"
        ElencoComuni(508).CAP = ""

        ElencoComuni(509).Comune = "ARENA"
        ElencoComuni(509).Provincia = "VV"
        ElencoComuni(509).Codice = "A386"
        ElencoComuni(509).CAP = "89832"

        ElencoComuni(510).Comune = "ARENA PO"
        ElencoComuni(510).Provincia = "PV"
        ElencoComuni(510).Codice = "A387"
        ElencoComuni(510).CAP = "27040"

        ElencoComuni(511).Comune = "ARENZANO"
        ElencoComuni(511).Provincia = "GE"
        ElencoComuni(511).Codice = "A388"
        ElencoComuni(511).CAP = "16011"

        ' ARESE has CAP 20020, the same as ARCONATE at 494, and ARDEA and ARICCIA both use 00040.
        ' Because a CAP is shared across places, it cannot serve as a key back to a single row.
        ElencoComuni(512).Comune = "ARESE"
        ElencoComuni(512).Provincia = "MI"
        ElencoComuni(512).Codice = "A389"
        ElencoComuni(512).CAP = "20020"

        ElencoComuni(513).Comune = "AREZZO"
        ElencoComuni(513).Provincia = "AR"
        ElencoComuni(513).Codice = "A390"
        ElencoComuni(513).CAP = "52100"

        ElencoComuni(514).Comune = "ARGEGNO"
        ElencoComuni(514).Provincia = "CO"
        ElencoComuni(514).Codice = "A391"
        ElencoComuni(514).CAP = "22010"

        ElencoComuni(515).Comune = "ARGELATO"
        ElencoComuni(515).Provincia = "BO"
        ElencoComuni(515).Codice = "A392"
        ElencoComuni(515).CAP = "40050"

        ElencoComuni(516).Comune = "ARGENTA"
        ElencoComuni(516).Provincia = "FE"
        ElencoComuni(516).Codice = "A393"
        ElencoComuni(516).CAP = "44011"

        ElencoComuni(517).Comune = "ARGENTERA"
        ElencoComuni(517).Provincia = "CN"
        ElencoComuni(517).Codice = "A394"
        ElencoComuni(517).CAP = "12010"

        ElencoComuni(518).Comune = "ARGENTINA"
        ElencoComuni(518).Provincia = "*"
        ElencoComuni(518).Codice = "Z600"
        ElencoComuni(518).CAP = ""

        ElencoComuni(519).Comune = "ARGINE"
        ElencoComuni(519).Provincia = "PV"
        ElencoComuni(519).Codice = "A395"
        ElencoComuni(519).CAP = ""

        ' ARGINE and ARGINE PO share A395 in PV, and neither has a CAP. A CAP lookup by this code
        ' returns an empty string, which a caller has to read as "no CAP" rather than as a postal
        ' code.
        ElencoComuni(520).Comune = "ARGINE PO"
        ElencoComuni(520).Provincia = "PV"
        ElencoComuni(520).Codice = "A395"
        ElencoComuni(520).CAP = ""

        ElencoComuni(521).Comune = "ARGUELLO"
        ElencoComuni(521).Provincia = "CN"
        ElencoComuni(521).Codice = "A396"
        ElencoComuni(521).CAP = "12050"

        ElencoComuni(522).Comune = "ARGUSTO"
        ElencoComuni(522).Provincia = "CZ"
        ElencoComuni(522).Codice = "A397"
        ElencoComuni(522).CAP = "88060"

        ElencoComuni(523).Comune = "ARI"
        ElencoComuni(523).Provincia = "CH"
        ElencoComuni(523).Codice = "A398"
        ElencoComuni(523).CAP = "66010"

        ElencoComuni(524).Comune = "ARIANO"
        ElencoComuni(524).Provincia = "AV"
        ElencoComuni(524).Codice = "A399"
        ElencoComuni(524).CAP = ""

        ElencoComuni(525).Comune = "ARIANO"
        ElencoComuni(525).Provincia = "RO"
        ElencoComuni(525).Codice = "A400"
        ElencoComuni(525).CAP = ""

        ElencoComuni(526).Comune = "ARIANO DI PUGLIA"
        ElencoComuni(526).Provincia = "AV"
        ElencoComuni(526).Codice = "A399"
        ElencoComuni(526).CAP = ""

        ElencoComuni(527).Comune = "ARIANO IRPINO"
        ElencoComuni(527).Provincia = "AV"
        ElencoComuni(527).Codice = "A399"
        ElencoComuni(527).CAP = "83031"

        ElencoComuni(528).Comune = "ARIANO NEL POLESINE"
        ElencoComuni(528).Provincia = "RO"
        ElencoComuni(528).Codice = "A400"
        ElencoComuni(528).CAP = "45012"

        ElencoComuni(529).Comune = "ARICCIA"
        ElencoComuni(529).Provincia = "RM"
        ElencoComuni(529).Codice = "A401"
        ElencoComuni(529).CAP = "00040"

        ElencoComuni(530).Comune = "ARIELLI"
        ElencoComuni(530).Provincia = "CH"
        ElencoComuni(530).Codice = "A402"
        ElencoComuni(530).CAP = "66030"

        ElencoComuni(531).Comune = "ARIENZO"
        ElencoComuni(531).Provincia = "CE"
        ElencoComuni(531).Codice = "A403"
        ElencoComuni(531).CAP = "81021"

        ' ARIENZO SANFELICE occupies 532 and 533 with identical fields and code A404. The one-word
        ' ARIENZO at 531 has its own code, A403, and a CAP. A prefix search on ARIENZO therefore
        ' returns three rows spanning two codes.
        ElencoComuni(532).Comune = "ARIENZO SANFELICE"
        ElencoComuni(532).Provincia = "CE"
        ElencoComuni(532).Codice = "A404"
        ElencoComuni(532).CAP = ""

        ElencoComuni(533).Comune = "ARIENZO SANFELICE"
        ElencoComuni(533).Provincia = "CE"
        ElencoComuni(533).Codice = "A404"
        ElencoComuni(533).CAP = ""

        ElencoComuni(534).Comune = "ARIGNANO"
        ElencoComuni(534).Provincia = "TO"
        ElencoComuni(534).Codice = "A405"
        ElencoComuni(534).CAP = "10020"

        ElencoComuni(535).Comune = "ARISCHIA"
        ElencoComuni(535).Provincia = "AQ"
        ElencoComuni(535).Codice = "A406"
        ElencoComuni(535).CAP = "67011"

        ElencoComuni(536).Comune = "ARITZO"
        ElencoComuni(536).Provincia = "NU"
        ElencoComuni(536).Codice = "A407"
        ElencoComuni(536).CAP = "08031"

        ElencoComuni(537).Comune = "ARIXI"
        ElencoComuni(537).Provincia = "CA"
        ElencoComuni(537).Codice = "A408"
        ElencoComuni(537).CAP = ""

        ElencoComuni(538).Comune = "ARIZZANO"
        ElencoComuni(538).Provincia = "NO"
        ElencoComuni(538).Codice = "A409"
        ElencoComuni(538).CAP = ""

        ElencoComuni(539).Comune = "ARIZZANO"
        ElencoComuni(539).Provincia = "VB"
        ElencoComuni(539).Codice = "A409"
        ElencoComuni(539).CAP = "28811"

        ElencoComuni(540).Comune = "ARIZZANO INFERIORE"
        ElencoComuni(540).Provincia = "NO"
        ElencoComuni(540).Codice = "A410"
        ElencoComuni(540).CAP = ""

        ElencoComuni(541).Comune = "ARIZZANO SUPERIORE"
        ElencoComuni(541).Provincia = "NO"
        ElencoComuni(541).Codice = "A411"
        ElencoComuni(541).CAP = ""

        ElencoComuni(542).Comune = "ARLENA"
        ElencoComuni(542).Provincia = "RM"
        ElencoComuni(542).Codice = "A412"
        ElencoComuni(542).CAP = ""

        ElencoComuni(543).Comune = "ARLENA DI CASTRO"
        ElencoComuni(543).Provincia = "VT"
        ElencoComuni(543).Codice = "A412"
        ElencoComuni(543).CAP = "01010"

        ElencoComuni(544).Comune = "ARLUNO"
        ElencoComuni(544).Provincia = "MI"
        ElencoComuni(544).Codice = "A413"
        ElencoComuni(544).CAP = "20010"

        ' ARMENIA has two rows, both with Provincia "*" but with codes Z137 and Z252. Even name
        ' plus Provincia does not settle the code here; only Codice separates the two rows.
        ElencoComuni(545).Comune = "ARMENIA"
        ElencoComuni(545).Provincia = "*"
        ElencoComuni(545).Codice = "Z137"
        ElencoComuni(545).CAP = ""

        ElencoComuni(546).Comune = "ARMENIA"
        ElencoComuni(546).Provincia = "*"
        ElencoComuni(546).Codice = "Z252"
        ElencoComuni(546).CAP = ""

        ElencoComuni(547).Comune = "ARMENO"
        ElencoComuni(547).Provincia = "NO"
        ElencoComuni(547).Codice = "A414"
        ElencoComuni(547).CAP = "28011"

        ElencoComuni(548).Comune = "ARMENTO"
        ElencoComuni(548).Provincia = "PZ"
        ElencoComuni(548).Codice = "A415"
        ElencoComuni(548).CAP = "85010"

        ElencoComuni(549).Comune = "ARMIO"
        ElencoComuni(549).Provincia = "VA"
        ElencoComuni(549).Codice = "A416"
        ElencoComuni(549).CAP = ""

        ElencoComuni(550).Comune = "ARMO"
        ElencoComuni(550).Provincia = "BS"
        ElencoComuni(550).Codice = "A417"
        ElencoComuni(550).CAP = ""

        ElencoComuni(551).Comune = "ARMO"
        ElencoComuni(551).Provincia = "IM"
        ElencoComuni(551).Codice = "A418"
        ElencoComuni(551).CAP = "18026"

        ElencoComuni(552).Comune = "ARMUNGIA"
        ElencoComuni(552).Provincia = "CA"
        ElencoComuni(552).Codice = "A419"
        ElencoComuni(552).CAP = "09040"

        ' ARNAD (553) and ARNAZ (558) share A424 in AO, with the CAP only on ARNAD. Between them
        ' sit A420, A421, A422 and A423, so the same code is five rows apart and code order and
        ' index order diverge.
        ElencoComuni(553).Comune = "ARNAD"
        ElencoComuni(553).Provincia = "AO"
        ElencoComuni(553).Codice = "A424"
        ElencoComuni(553).CAP = "11020"

        ElencoComuni(554).Comune = "ARNAGO"
        ElencoComuni(554).Provincia = "TN"
        ElencoComuni(554).Codice = "A420"
        ElencoComuni(554).CAP = ""

        ElencoComuni(555).Comune = "ARNARA"
        ElencoComuni(555).Provincia = "FR"
        ElencoComuni(555).Codice = "A421"
        ElencoComuni(555).CAP = "03020"

        ElencoComuni(556).Comune = "ARNASCO"
        ElencoComuni(556).Provincia = "SV"
        ElencoComuni(556).Codice = "A422"
        ElencoComuni(556).CAP = "17032"

        ElencoComuni(557).Comune = "ARNATE"
        ElencoComuni(557).Provincia = "MI"
        ElencoComuni(557).Codice = "A423"
        ElencoComuni(557).CAP = ""

        ElencoComuni(558).Comune = "ARNAZ"
        ElencoComuni(558).Provincia = "AO"
        ElencoComuni(558).Codice = "A424"
        ElencoComuni(558).CAP = ""

        ElencoComuni(559).Comune = "ARNESANO"
        ElencoComuni(559).Provincia = "LE"
        ElencoComuni(559).Codice = "A425"
        ElencoComuni(559).CAP = "73010"

        ElencoComuni(560).Comune = "ARNO"
        ElencoComuni(560).Provincia = "TN"
        ElencoComuni(560).Codice = "A426"
        ElencoComuni(560).CAP = ""

        ElencoComuni(561).Comune = "AROLA"
        ElencoComuni(561).Provincia = "NO"
        ElencoComuni(561).Codice = "A427"
        ElencoComuni(561).CAP = ""

        ElencoComuni(562).Comune = "AROLA"
        ElencoComuni(562).Provincia = "VB"
        ElencoComuni(562).Codice = "A427"
        ElencoComuni(562).CAP = "28891"

        ElencoComuni(563).Comune = "AROLO"
        ElencoComuni(563).Provincia = "VA"
        ElencoComuni(563).Codice = "A428"
        ElencoComuni(563).CAP = ""

        ElencoComuni(564).Comune = "ARONA"
        ElencoComuni(564).Provincia = "NO"
        ElencoComuni(564).Codice = "A429"
        ElencoComuni(564).CAP = "28041"

        ElencoComuni(565).Comune = "AROSIO"
        ElencoComuni(565).Provincia = "CO"
        ElencoComuni(565).Codice = "A430"
        ElencoComuni(565).CAP = "22060"

        ElencoComuni(566).Comune = "ARPAIA"
        ElencoComuni(566).Provincia = "BN"
        ElencoComuni(566).Codice = "A431"
        ElencoComuni(566).CAP = "82011"

        ElencoComuni(567).Comune = "ARPAISE"
        ElencoComuni(567).Provincia = "BN"
        ElencoComuni(567).Codice = "A432"
        ElencoComuni(567).CAP = "82010"

        ElencoComuni(568).Comune = "ARPINO"
        ElencoComuni(568).Provincia = "FR"
        ElencoComuni(568).Codice = "A433"
        ElencoComuni(568).CAP = "03033"

        ' ARQUA' writes the final accent as a trailing straight apostrophe, as ARSIE' does at 583.
        ' Input carrying an accented letter instead will not equal these strings under a plain
        ' comparison. ARQUA' exists for both PD (A434) and RO (A435), and each code is reused by
        ' the longer name that holds the CAP.
        ElencoComuni(569).Comune = "ARQUA'"
        ElencoComuni(569).Provincia = "PD"
        ElencoComuni(569).Codice = "A434"
        ElencoComuni(569).CAP = ""

        ElencoComuni(570).Comune = "ARQUA'"
        ElencoComuni(570).Provincia = "RO"
        ElencoComuni(570).Codice = "A435"
        ElencoComuni(570).CAP = ""

        ElencoComuni(571).Comune = "ARQUA' PETRARCA"
        ElencoComuni(571).Provincia = "PD"
        ElencoComuni(571).Codice = "A434"
        ElencoComuni(571).CAP = "35032"

        ElencoComuni(572).Comune = "ARQUA' POLESINE"
        ElencoComuni(572).Provincia = "RO"
        ElencoComuni(572).Codice = "A435"
        ElencoComuni(572).CAP = "45031"

        ElencoComuni(573).Comune = "ARQUATA"
        ElencoComuni(573).Provincia = "AL"
        ElencoComuni(573).Codice = "A436"
        ElencoComuni(573).CAP = ""

        ElencoComuni(574).Comune = "ARQUATA"
        ElencoComuni(574).Provincia = "AP"
        ElencoComuni(574).Codice = "A437"
        ElencoComuni(574).CAP = ""

        ElencoComuni(575).Comune = "ARQUATA DEL TRONTO"
        ElencoComuni(575).Provincia = "AP"
        ElencoComuni(575).Codice = "A437"
        ElencoComuni(575).CAP = "63043"

        ElencoComuni(576).Comune = "ARQUATA SCRIVIA"
        ElencoComuni(576).Provincia = "AL"
        ElencoComuni(576).Codice = "A436"
        ElencoComuni(576).CAP = "15061"

        ElencoComuni(577).Comune = "ARRE"
        ElencoComuni(577).Provincia = "PD"
        ElencoComuni(577).Codice = "A438"
        ElencoComuni(577).CAP = ""

        ElencoComuni(578).Comune = "ARRONE"
        ElencoComuni(578).Provincia = "TR"
        ElencoComuni(578).Codice = "A439"
        ElencoComuni(578).CAP = "05031"

        ' ARSAGO is listed under BG with A440 and under MI with A441. A440 reappears at 596 for
        ' ARZAGO D'ADDA in BG, and A441 at 581 for ARSAGO SEPRIO in VA. A code can thus map to
        ' rows with different names and, for A441, with different provinces (MI and VA).
        ElencoComuni(579).Comune = "ARSAGO"
        ElencoComuni(579).Provincia = "BG"
        ElencoComuni(579).Codice = "A440"
        ElencoComuni(579).CAP = ""

        ElencoComuni(580).Comune = "ARSAGO"
        ElencoComuni(580).Provincia = "MI"
        ElencoComuni(580).Codice = "A441"
        ElencoComuni(580).CAP = ""

        ElencoComuni(581).Comune = "ARSAGO SEPRIO"
        ElencoComuni(581).Provincia = "VA"
        ElencoComuni(581).Codice = "A441"
        ElencoComuni(581).CAP = "21010"

        ElencoComuni(582).Comune = "ARSIA"
        ElencoComuni(582).Provincia = "PL"
        ElencoComuni(582).Codice = "A442"
        ElencoComuni(582).CAP = ""

        ElencoComuni(583).Comune = "ARSIE'"
        ElencoComuni(583).Provincia = "BL"
        ElencoComuni(583).Codice = "A443"
        ElencoComuni(583).CAP = "32030"

        ElencoComuni(584).Comune = "ARSIERO"
        ElencoComuni(584).Provincia = "VI"
        ElencoComuni(584).Codice = "A444"
        ElencoComuni(584).CAP = "36011"

        ElencoComuni(585).Comune = "ARSITA"
        ElencoComuni(585).Provincia = "TE"
        ElencoComuni(585).Codice = "A445"
        ElencoComuni(585).CAP = "64031"

        ElencoComuni(586).Comune = "ARSOLI"
        ElencoComuni(586).Provincia = "RM"
        ElencoComuni(586).Codice = "A446"
        ElencoComuni(586).CAP = "00023"

        ' ARTA and ARTA TERME share A447 in UD, and only the longer name has a CAP (33022). ARVIE
        ' and ARVIER at 593 and 594 follow the same shape, with A452 in AO and the CAP only on
        ' ARVIER.
        ElencoComuni(587).Comune = "ARTA"
        ElencoComuni(587).Provincia = "UD"
        ElencoComuni(587).Codice = "A447"
        ElencoComuni(587).CAP = ""

        ElencoComuni(588).Comune = "ARTA TERME"
        ElencoComuni(588).Provincia = "UD"
        ElencoComuni(588).Codice = "A447"
        ElencoComuni(588).CAP = "33022"

        ElencoComuni(589).Comune = "ARTEGNA"
        ElencoComuni(589).Provincia = "UD"
        ElencoComuni(589).Codice = "A448"
        ElencoComuni(589).CAP = "33011"

        ElencoComuni(590).Comune = "ARTENA"
        ElencoComuni(590).Provincia = "RM"
        ElencoComuni(590).Codice = "A449"
        ElencoComuni(590).CAP = "00031"

        ElencoComuni(591).Comune = "ARTO"
        ElencoComuni(591).Provincia = "NO"
        ElencoComuni(591).Codice = "A450"
        ElencoComuni(591).CAP = ""

        ElencoComuni(592).Comune = "ARTOGNE"
        ElencoComuni(592).Provincia = "BS"
        ElencoComuni(592).Codice = "A451"
        ElencoComuni(592).CAP = "25040"

        ElencoComuni(593).Comune = "ARVIE"
        ElencoComuni(593).Provincia = "AO"
        ElencoComuni(593).Codice = "A452"
        ElencoComuni(593).CAP = ""

        ElencoComuni(594).Comune = "ARVIER"
        ElencoComuni(594).Provincia = "AO"
        ElencoComuni(594).Codice = "A452"
        ElencoComuni(594).CAP = "11011"

        ElencoComuni(595).Comune = "ARZACHENA"
        ElencoComuni(595).Provincia = "SS"
        ElencoComuni(595).Codice = "A453"
        ElencoComuni(595).CAP = "07021"

        ElencoComuni(596).Comune = "ARZAGO D'ADDA"
        ElencoComuni(596).Provincia = "BG"
        ElencoComuni(596).Codice = "A440"
        ElencoComuni(596).CAP = "24040"

        ElencoComuni(597).Comune = "ARZANA"
        ElencoComuni(597).Provincia = "NU"
        ElencoComuni(597).Codice = "A454"
        ElencoComuni(597).CAP = "08040"

        ElencoComuni(598).Comune = "ARZANO"
        ElencoComuni(598).Provincia = "NA"
        ElencoComuni(598).Codice = "A455"
        ElencoComuni(598).CAP = "80022"

        ElencoComuni(599).Comune = "ARZENE"
        ElencoComuni(599).Provincia = "PN"
        ElencoComuni(599).Codice = "A456"
        ElencoComuni(599).CAP = "33098"

        ' Rows 600 and 601 both hold ARZENO D'ONEGLIA with IM, A457 and CAP 18022. Unlike most
        ' same-code pairs in this range, both rows carry the CAP, so either row serves a lookup
        ' equally well.
        ElencoComuni(600).Comune = "ARZENO D'ONEGLIA"
        ElencoComuni(600).Provincia = "IM"
        ElencoComuni(600).Codice = "A457"
        ElencoComuni(600).CAP = "18022"

        ' Index 601 is the last element this method writes, so ElencoComuni needs an upper bound
        ' of at least 601. A smaller array raises IndexOutOfRangeException at the first assignment
        ' past its end, leaving every earlier row already filled.
        ElencoComuni(601).Comune = "ARZENO D'ONEGLIA"
        ElencoComuni(601).Provincia = "IM"
        ElencoComuni(601).Codice = "A457"
        ElencoComuni(601).CAP = "18022"

    End Sub

End Module
