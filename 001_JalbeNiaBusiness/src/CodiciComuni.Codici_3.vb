' Loads a fixed block of rows, indices 602 through 802, into the shared array
' DF_CodiceFiscale_Funzioni.ElencoComuni. Each element gets four string fields: Comune, Provincia,
' Codice and CAP. Data flows only from literals into that array; nothing is read, compared or
' returned, so the whole effect is the array's state after the call. The array must already exist
' with an upper bound of at least 802 before Codici_3 runs, and calling it again rewrites the same
' values. Rows stand in non-decreasing ordinal order of Comune, while Codice and Provincia follow
' no order.
Partial Module CodiciComuni
    ''' <summary>
    ''' Because the sub is Private, only code inside CodiciComuni can run it. The block spans 802 -
    ''' 602 + 1 = 201 contiguous indices, so with VB's zero-based arrays the array needs at least
    ''' 803 elements. Otherwise the first out-of-range write raises IndexOutOfRangeException: rows
    ''' before it stay written and every later row stays unwritten. If the element type is a
    ''' reference type, each element must already hold an instance, since a member write through
    ''' Nothing throws NullReferenceException.
    ''' </summary>
    Private Sub Codici_3()
        ' Each row is four separate writes to one element. The trailing comment repeats Codice and
        ' Provincia in the form 'Codice - Provincia', but nothing checks it against the values. A
        ' change to either field has to be copied into the comment by hand, or the two drift apart
        ' without any error.
        DF_CodiceFiscale_Funzioni.ElencoComuni(602).Comune = "ARZERGRANDE"       'A458 - PD
        DF_CodiceFiscale_Funzioni.ElencoComuni(602).Provincia = "PD"
        DF_CodiceFiscale_Funzioni.ElencoComuni(602).Codice = "A458"
        ' CAP is kept as a String rather than a number, so the five characters are stored exactly.
        ' Rows without one get an empty string rather than Nothing, so "" is the value that marks
        ' the missing case for anything reading this field.
        DF_CodiceFiscale_Funzioni.ElencoComuni(602).CAP = "35020"

        DF_CodiceFiscale_Funzioni.ElencoComuni(603).Comune = "ARZIGNANO"       'A459 - VI
        DF_CodiceFiscale_Funzioni.ElencoComuni(603).Provincia = "VI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(603).Codice = "A459"
        DF_CodiceFiscale_Funzioni.ElencoComuni(603).CAP = "36071"

        DF_CodiceFiscale_Funzioni.ElencoComuni(604).Comune = "ASCEA"       'A460 - SA
        DF_CodiceFiscale_Funzioni.ElencoComuni(604).Provincia = "SA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(604).Codice = "A460"
        DF_CodiceFiscale_Funzioni.ElencoComuni(604).CAP = "84046"

        DF_CodiceFiscale_Funzioni.ElencoComuni(605).Comune = "ASCIANO"       'A461 - SI
        DF_CodiceFiscale_Funzioni.ElencoComuni(605).Provincia = "SI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(605).Codice = "A461"
        DF_CodiceFiscale_Funzioni.ElencoComuni(605).CAP = "53041"

        ' Comune alone is not a unique key here. "ASCOLI" appears at 606 with AP/A462 and again at
        ' 607 with FG/A463. A search by name that stops at the first hit returns 606, and telling
        ' the two apart needs Provincia or Codice as well.
        DF_CodiceFiscale_Funzioni.ElencoComuni(606).Comune = "ASCOLI"       'A462 - AP
        DF_CodiceFiscale_Funzioni.ElencoComuni(606).Provincia = "AP"
        DF_CodiceFiscale_Funzioni.ElencoComuni(606).Codice = "A462"
        DF_CodiceFiscale_Funzioni.ElencoComuni(606).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(607).Comune = "ASCOLI"       'A463 - FG
        DF_CodiceFiscale_Funzioni.ElencoComuni(607).Provincia = "FG"
        DF_CodiceFiscale_Funzioni.ElencoComuni(607).Codice = "A463"
        DF_CodiceFiscale_Funzioni.ElencoComuni(607).CAP = ""

        ' Codice is not unique either: A462 is shared by 606 ("ASCOLI") and 608 ("ASCOLI PICENO"),
        ' and A463 by 607 and 609. A forward lookup for A462 reaches 606 first, the row with an
        ' empty CAP, rather than 608 with "63100". So the first Codice match is not necessarily
        ' the one that carries a CAP.
        DF_CodiceFiscale_Funzioni.ElencoComuni(608).Comune = "ASCOLI PICENO"       'A462 - AP
        DF_CodiceFiscale_Funzioni.ElencoComuni(608).Provincia = "AP"
        DF_CodiceFiscale_Funzioni.ElencoComuni(608).Codice = "A462"
        DF_CodiceFiscale_Funzioni.ElencoComuni(608).CAP = "63100"

        DF_CodiceFiscale_Funzioni.ElencoComuni(609).Comune = "ASCOLI SATRIANO"       'A463 - FG
        DF_CodiceFiscale_Funzioni.ElencoComuni(609).Provincia = "FG"
        DF_CodiceFiscale_Funzioni.ElencoComuni(609).Codice = "A463"
        DF_CodiceFiscale_Funzioni.ElencoComuni(609).CAP = "71022"

        DF_CodiceFiscale_Funzioni.ElencoComuni(610).Comune = "ASCREA"       'A464 - RI
        DF_CodiceFiscale_Funzioni.ElencoComuni(610).Provincia = "RI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(610).Codice = "A464"
        ' The leading zero in "02020" survives only because CAP is a string. Converting it to an
        ' integer would give 2020, and formatting that back without padding would yield four
        ' characters instead of five. The same applies to each CAP in this block that starts with
        ' 0, such as "09032" at 624 and "06081" at 625.
        DF_CodiceFiscale_Funzioni.ElencoComuni(610).CAP = "02020"

        DF_CodiceFiscale_Funzioni.ElencoComuni(611).Comune = "ASIAGO"       'A465 - VI
        DF_CodiceFiscale_Funzioni.ElencoComuni(611).Provincia = "VI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(611).Codice = "A465"
        DF_CodiceFiscale_Funzioni.ElencoComuni(611).CAP = "36012"

        DF_CodiceFiscale_Funzioni.ElencoComuni(612).Comune = "ASIGLIANO"       'A466 - VC
        DF_CodiceFiscale_Funzioni.ElencoComuni(612).Provincia = "VC"
        DF_CodiceFiscale_Funzioni.ElencoComuni(612).Codice = "A466"
        DF_CodiceFiscale_Funzioni.ElencoComuni(612).CAP = ""

        ' ASIGLIANO occurs with VC/A466 at 612 and VI/A467 at 613. The longer names at 614 and 615
        ' reuse those codes in the opposite order, VI before VC, because rows follow the Comune
        ' text. "ASIGLIANO VENETO" sorts before "ASIGLIANO VERCELLESE" on the third letter after
        ' the space, where N is below R.
        DF_CodiceFiscale_Funzioni.ElencoComuni(613).Comune = "ASIGLIANO"       'A467 - VI
        DF_CodiceFiscale_Funzioni.ElencoComuni(613).Provincia = "VI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(613).Codice = "A467"
        DF_CodiceFiscale_Funzioni.ElencoComuni(613).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(614).Comune = "ASIGLIANO VENETO"       'A467 - VI
        DF_CodiceFiscale_Funzioni.ElencoComuni(614).Provincia = "VI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(614).Codice = "A467"
        DF_CodiceFiscale_Funzioni.ElencoComuni(614).CAP = "36020"

        DF_CodiceFiscale_Funzioni.ElencoComuni(615).Comune = "ASIGLIANO VERCELLESE"       'A466 - VC
        DF_CodiceFiscale_Funzioni.ElencoComuni(615).Provincia = "VC"
        DF_CodiceFiscale_Funzioni.ElencoComuni(615).Codice = "A466"
        DF_CodiceFiscale_Funzioni.ElencoComuni(615).CAP = "13032"

        DF_CodiceFiscale_Funzioni.ElencoComuni(616).Comune = "ASINALUNGA"       'A468 - SI
        DF_CodiceFiscale_Funzioni.ElencoComuni(616).Provincia = "SI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(616).Codice = "A468"
        DF_CodiceFiscale_Funzioni.ElencoComuni(616).CAP = ""

        ' Rows 617 and 618 carry identical values in all four fields. Each index is written
        ' independently, so editing one leaves the other unchanged. Any scan over the array meets
        ' this name, province and code twice, so counting matches for "ASNAGO" gives 2, not 1.
        DF_CodiceFiscale_Funzioni.ElencoComuni(617).Comune = "ASNAGO"       'A469 - CO
        DF_CodiceFiscale_Funzioni.ElencoComuni(617).Provincia = "CO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(617).Codice = "A469"
        DF_CodiceFiscale_Funzioni.ElencoComuni(617).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(618).Comune = "ASNAGO"       'A469 - CO
        DF_CodiceFiscale_Funzioni.ElencoComuni(618).Provincia = "CO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(618).Codice = "A469"
        DF_CodiceFiscale_Funzioni.ElencoComuni(618).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(619).Comune = "ASOLA"       'A470 - MN
        DF_CodiceFiscale_Funzioni.ElencoComuni(619).Provincia = "MN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(619).Codice = "A470"
        DF_CodiceFiscale_Funzioni.ElencoComuni(619).CAP = "46041"

        DF_CodiceFiscale_Funzioni.ElencoComuni(620).Comune = "ASOLO"       'A471 - TV
        DF_CodiceFiscale_Funzioni.ElencoComuni(620).Provincia = "TV"
        DF_CodiceFiscale_Funzioni.ElencoComuni(620).Codice = "A471"
        DF_CodiceFiscale_Funzioni.ElencoComuni(620).CAP = "31011"

        ' ASPRA at 621 and ASPRA SABINA at 622 share RI/A472 and both have an empty CAP. A lookup
        ' by Codice A472 therefore finds a Comune but no CAP value from either row.
        DF_CodiceFiscale_Funzioni.ElencoComuni(621).Comune = "ASPRA"       'A472 - RI
        DF_CodiceFiscale_Funzioni.ElencoComuni(621).Provincia = "RI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(621).Codice = "A472"
        DF_CodiceFiscale_Funzioni.ElencoComuni(621).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(622).Comune = "ASPRA SABINA"       'A472 - RI
        DF_CodiceFiscale_Funzioni.ElencoComuni(622).Provincia = "RI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(622).Codice = "A472"
        DF_CodiceFiscale_Funzioni.ElencoComuni(622).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(623).Comune = "ASSAGO"       'A473 - MI
        DF_CodiceFiscale_Funzioni.ElencoComuni(623).Provincia = "MI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(623).Codice = "A473"
        DF_CodiceFiscale_Funzioni.ElencoComuni(623).CAP = "20090"

        DF_CodiceFiscale_Funzioni.ElencoComuni(624).Comune = "ASSEMINI"       'A474 - CA
        DF_CodiceFiscale_Funzioni.ElencoComuni(624).Provincia = "CA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(624).Codice = "A474"
        DF_CodiceFiscale_Funzioni.ElencoComuni(624).CAP = "09032"

        DF_CodiceFiscale_Funzioni.ElencoComuni(625).Comune = "ASSISI"       'A475 - PG
        DF_CodiceFiscale_Funzioni.ElencoComuni(625).Provincia = "PG"
        DF_CodiceFiscale_Funzioni.ElencoComuni(625).Codice = "A475"
        DF_CodiceFiscale_Funzioni.ElencoComuni(625).CAP = "06081"

        DF_CodiceFiscale_Funzioni.ElencoComuni(626).Comune = "ASSO"       'A476 - CO
        DF_CodiceFiscale_Funzioni.ElencoComuni(626).Provincia = "CO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(626).Codice = "A476"
        DF_CodiceFiscale_Funzioni.ElencoComuni(626).CAP = "22033"

        DF_CodiceFiscale_Funzioni.ElencoComuni(627).Comune = "ASSOLO"       'A477 - CA
        DF_CodiceFiscale_Funzioni.ElencoComuni(627).Provincia = "CA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(627).Codice = "A477"
        DF_CodiceFiscale_Funzioni.ElencoComuni(627).CAP = ""

        ' ASSOLO shows one Codice spanning two Provincia values: A477 is paired with CA at 627 and
        ' with OR at 628, and 629's longer name returns to CA. Only 628 has a CAP, so among the
        ' three A477 rows a filter on Provincia "OR" is the one that yields "09080". ASUNI repeats
        ' this CA/OR split with a shared code at 632 and 633.
        DF_CodiceFiscale_Funzioni.ElencoComuni(628).Comune = "ASSOLO"       'A477 - OR
        DF_CodiceFiscale_Funzioni.ElencoComuni(628).Provincia = "OR"
        DF_CodiceFiscale_Funzioni.ElencoComuni(628).Codice = "A477"
        DF_CodiceFiscale_Funzioni.ElencoComuni(628).CAP = "09080"

        DF_CodiceFiscale_Funzioni.ElencoComuni(629).Comune = "ASSOLO NURECI"       'A477 - CA
        DF_CodiceFiscale_Funzioni.ElencoComuni(629).Provincia = "CA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(629).Codice = "A477"
        DF_CodiceFiscale_Funzioni.ElencoComuni(629).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(630).Comune = "ASSORO"       'A478 - EN
        DF_CodiceFiscale_Funzioni.ElencoComuni(630).Provincia = "EN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(630).Codice = "A478"
        DF_CodiceFiscale_Funzioni.ElencoComuni(630).CAP = "94010"

        DF_CodiceFiscale_Funzioni.ElencoComuni(631).Comune = "ASTI"       'A479 - AT
        DF_CodiceFiscale_Funzioni.ElencoComuni(631).Provincia = "AT"
        DF_CodiceFiscale_Funzioni.ElencoComuni(631).Codice = "A479"
        DF_CodiceFiscale_Funzioni.ElencoComuni(631).CAP = "14100"

        DF_CodiceFiscale_Funzioni.ElencoComuni(632).Comune = "ASUNI"       'A480 - CA
        DF_CodiceFiscale_Funzioni.ElencoComuni(632).Provincia = "CA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(632).Codice = "A480"
        DF_CodiceFiscale_Funzioni.ElencoComuni(632).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(633).Comune = "ASUNI"       'A480 - OR
        DF_CodiceFiscale_Funzioni.ElencoComuni(633).Provincia = "OR"
        DF_CodiceFiscale_Funzioni.ElencoComuni(633).Codice = "A480"
        DF_CodiceFiscale_Funzioni.ElencoComuni(633).CAP = "09080"

        DF_CodiceFiscale_Funzioni.ElencoComuni(634).Comune = "ATELETA"       'A481 - AQ
        DF_CodiceFiscale_Funzioni.ElencoComuni(634).Provincia = "AQ"
        DF_CodiceFiscale_Funzioni.ElencoComuni(634).Codice = "A481"
        DF_CodiceFiscale_Funzioni.ElencoComuni(634).CAP = "67030"

        DF_CodiceFiscale_Funzioni.ElencoComuni(635).Comune = "ATELLA"       'A482 - PZ
        DF_CodiceFiscale_Funzioni.ElencoComuni(635).Provincia = "PZ"
        DF_CodiceFiscale_Funzioni.ElencoComuni(635).Codice = "A482"
        DF_CodiceFiscale_Funzioni.ElencoComuni(635).CAP = "85020"

        ' Indices 636, 637 and 638 hold the same four values. A lookup that stops at the first
        ' match lands on 636, while one that collects all matches returns three identical rows for
        ' "ATELLA DI NAPOLI", none with a CAP.
        DF_CodiceFiscale_Funzioni.ElencoComuni(636).Comune = "ATELLA DI NAPOLI"       'A483 - CE
        DF_CodiceFiscale_Funzioni.ElencoComuni(636).Provincia = "CE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(636).Codice = "A483"
        DF_CodiceFiscale_Funzioni.ElencoComuni(636).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(637).Comune = "ATELLA DI NAPOLI"       'A483 - CE
        DF_CodiceFiscale_Funzioni.ElencoComuni(637).Provincia = "CE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(637).Codice = "A483"
        DF_CodiceFiscale_Funzioni.ElencoComuni(637).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(638).Comune = "ATELLA DI NAPOLI"       'A483 - CE
        DF_CodiceFiscale_Funzioni.ElencoComuni(638).Provincia = "CE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(638).Codice = "A483"
        DF_CodiceFiscale_Funzioni.ElencoComuni(638).CAP = ""

        ' ATENA has no CAP, while "ATENA LUCANA" at 640, with the same A484 and SA, has "84030".
        ' Codice and Provincia alone cannot separate the two rows; only the Comune text differs,
        ' and only the longer one supplies a CAP.
        DF_CodiceFiscale_Funzioni.ElencoComuni(639).Comune = "ATENA"       'A484 - SA
        DF_CodiceFiscale_Funzioni.ElencoComuni(639).Provincia = "SA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(639).Codice = "A484"
        DF_CodiceFiscale_Funzioni.ElencoComuni(639).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(640).Comune = "ATENA LUCANA"       'A484 - SA
        DF_CodiceFiscale_Funzioni.ElencoComuni(640).Provincia = "SA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(640).Codice = "A484"
        DF_CodiceFiscale_Funzioni.ElencoComuni(640).CAP = "84030"

        DF_CodiceFiscale_Funzioni.ElencoComuni(641).Comune = "ATESSA"       'A485 - CH
        DF_CodiceFiscale_Funzioni.ElencoComuni(641).Provincia = "CH"
        DF_CodiceFiscale_Funzioni.ElencoComuni(641).Codice = "A485"
        DF_CodiceFiscale_Funzioni.ElencoComuni(641).CAP = "66041"

        DF_CodiceFiscale_Funzioni.ElencoComuni(642).Comune = "ATINA"       'A486 - FR
        DF_CodiceFiscale_Funzioni.ElencoComuni(642).Provincia = "FR"
        DF_CodiceFiscale_Funzioni.ElencoComuni(642).Codice = "A486"
        DF_CodiceFiscale_Funzioni.ElencoComuni(642).CAP = "03042"

        DF_CodiceFiscale_Funzioni.ElencoComuni(643).Comune = "ATRANI"       'A487 - SA
        DF_CodiceFiscale_Funzioni.ElencoComuni(643).Provincia = "SA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(643).Codice = "A487"
        DF_CodiceFiscale_Funzioni.ElencoComuni(643).CAP = "84010"

        ' Rows 643 and 644 are identical, and both carry CAP "84010". Unlike the empty-CAP repeats
        ' above, either row supplies the same non-empty value, so which one a lookup returns does
        ' not change the CAP it reads.
        DF_CodiceFiscale_Funzioni.ElencoComuni(644).Comune = "ATRANI"       'A487 - SA
        DF_CodiceFiscale_Funzioni.ElencoComuni(644).Provincia = "SA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(644).Codice = "A487"
        DF_CodiceFiscale_Funzioni.ElencoComuni(644).CAP = "84010"

        DF_CodiceFiscale_Funzioni.ElencoComuni(645).Comune = "ATRI"       'A488 - TE
        DF_CodiceFiscale_Funzioni.ElencoComuni(645).Provincia = "TE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(645).Codice = "A488"
        DF_CodiceFiscale_Funzioni.ElencoComuni(645).CAP = "64032"

        DF_CodiceFiscale_Funzioni.ElencoComuni(646).Comune = "ATRIPALDA"       'A489 - AV
        DF_CodiceFiscale_Funzioni.ElencoComuni(646).Provincia = "AV"
        DF_CodiceFiscale_Funzioni.ElencoComuni(646).Codice = "A489"
        DF_CodiceFiscale_Funzioni.ElencoComuni(646).CAP = "83042"

        DF_CodiceFiscale_Funzioni.ElencoComuni(647).Comune = "ATTIGLIANO"       'A490 - TR
        DF_CodiceFiscale_Funzioni.ElencoComuni(647).Provincia = "TR"
        DF_CodiceFiscale_Funzioni.ElencoComuni(647).Codice = "A490"
        DF_CodiceFiscale_Funzioni.ElencoComuni(647).CAP = "05012"

        DF_CodiceFiscale_Funzioni.ElencoComuni(648).Comune = "ATTIMIS"       'A491 - UD
        DF_CodiceFiscale_Funzioni.ElencoComuni(648).Provincia = "UD"
        DF_CodiceFiscale_Funzioni.ElencoComuni(648).Codice = "A491"
        DF_CodiceFiscale_Funzioni.ElencoComuni(648).CAP = "33040"

        DF_CodiceFiscale_Funzioni.ElencoComuni(649).Comune = "ATZARA"       'A492 - NU
        DF_CodiceFiscale_Funzioni.ElencoComuni(649).Provincia = "NU"
        DF_CodiceFiscale_Funzioni.ElencoComuni(649).Codice = "A492"
        DF_CodiceFiscale_Funzioni.ElencoComuni(649).CAP = "08030"

        ' AUDITORE has a code of its own, A493, and still no CAP. An empty CAP therefore does not
        ' mark a row as the shorter alias of another row; it can be the only row for its code.
        DF_CodiceFiscale_Funzioni.ElencoComuni(650).Comune = "AUDITORE"       'A493 - PU
        DF_CodiceFiscale_Funzioni.ElencoComuni(650).Provincia = "PU"
        DF_CodiceFiscale_Funzioni.ElencoComuni(650).Codice = "A493"
        DF_CodiceFiscale_Funzioni.ElencoComuni(650).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(651).Comune = "AUGUSTA"       'A494 - SR
        DF_CodiceFiscale_Funzioni.ElencoComuni(651).Provincia = "SR"
        DF_CodiceFiscale_Funzioni.ElencoComuni(651).Codice = "A494"
        DF_CodiceFiscale_Funzioni.ElencoComuni(651).CAP = "96011"

        DF_CodiceFiscale_Funzioni.ElencoComuni(652).Comune = "AULETTA"       'A495 - SA
        DF_CodiceFiscale_Funzioni.ElencoComuni(652).Provincia = "SA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(652).Codice = "A495"
        DF_CodiceFiscale_Funzioni.ElencoComuni(652).CAP = "84031"

        DF_CodiceFiscale_Funzioni.ElencoComuni(653).Comune = "AULLA"       'A496 - MS
        DF_CodiceFiscale_Funzioni.ElencoComuni(653).Provincia = "MS"
        DF_CodiceFiscale_Funzioni.ElencoComuni(653).Codice = "A496"
        DF_CodiceFiscale_Funzioni.ElencoComuni(653).CAP = "54011"

        ' AURANO uses one code for two provinces: A497 appears with NO and no CAP at 654, then
        ' with VB and "28812" at 655. Equal names put no constraint on ordering, so the NO row
        ' precedes the VB row purely by its index.
        DF_CodiceFiscale_Funzioni.ElencoComuni(654).Comune = "AURANO"       'A497 - NO
        DF_CodiceFiscale_Funzioni.ElencoComuni(654).Provincia = "NO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(654).Codice = "A497"
        DF_CodiceFiscale_Funzioni.ElencoComuni(654).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(655).Comune = "AURANO"       'A497 - VB
        DF_CodiceFiscale_Funzioni.ElencoComuni(655).Provincia = "VB"
        DF_CodiceFiscale_Funzioni.ElencoComuni(655).Codice = "A497"
        DF_CodiceFiscale_Funzioni.ElencoComuni(655).CAP = "28812"

        ' "AUREMO DI SOPRA" precedes "AURIGO" because the comparison goes character by character,
        ' and at the fourth position E is below I. The words after the space never come into play.
        DF_CodiceFiscale_Funzioni.ElencoComuni(656).Comune = "AUREMO DI SOPRA"       'A498 - TS
        DF_CodiceFiscale_Funzioni.ElencoComuni(656).Provincia = "TS"
        DF_CodiceFiscale_Funzioni.ElencoComuni(656).Codice = "A498"
        DF_CodiceFiscale_Funzioni.ElencoComuni(656).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(657).Comune = "AURIGO"       'A499 - IM
        DF_CodiceFiscale_Funzioni.ElencoComuni(657).Provincia = "IM"
        DF_CodiceFiscale_Funzioni.ElencoComuni(657).Codice = "A499"
        DF_CodiceFiscale_Funzioni.ElencoComuni(657).CAP = "18021"

        DF_CodiceFiscale_Funzioni.ElencoComuni(658).Comune = "AURISINA"       'A500 - TS
        DF_CodiceFiscale_Funzioni.ElencoComuni(658).Provincia = "TS"
        DF_CodiceFiscale_Funzioni.ElencoComuni(658).Codice = "A500"
        DF_CodiceFiscale_Funzioni.ElencoComuni(658).CAP = "34011"

        ' AURONZO and AURONZO DI CADORE share A501 in BL, and only the longer name has a CAP,
        ' "32041". This is the same bare-then-full pairing as ASPRA at 621, except that here one
        ' of the two rows does supply a value.
        DF_CodiceFiscale_Funzioni.ElencoComuni(659).Comune = "AURONZO"       'A501 - BL
        DF_CodiceFiscale_Funzioni.ElencoComuni(659).Provincia = "BL"
        DF_CodiceFiscale_Funzioni.ElencoComuni(659).Codice = "A501"
        DF_CodiceFiscale_Funzioni.ElencoComuni(659).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(660).Comune = "AURONZO DI CADORE"       'A501 - BL
        DF_CodiceFiscale_Funzioni.ElencoComuni(660).Provincia = "BL"
        DF_CodiceFiscale_Funzioni.ElencoComuni(660).Codice = "A501"
        DF_CodiceFiscale_Funzioni.ElencoComuni(660).CAP = "32041"

        DF_CodiceFiscale_Funzioni.ElencoComuni(661).Comune = "AUSONIA"       'A502 - FR
        DF_CodiceFiscale_Funzioni.ElencoComuni(661).Provincia = "FR"
        DF_CodiceFiscale_Funzioni.ElencoComuni(661).Codice = "A502"
        DF_CodiceFiscale_Funzioni.ElencoComuni(661).CAP = "03040"

        DF_CodiceFiscale_Funzioni.ElencoComuni(662).Comune = "AUSTIS"       'A503 - NU
        DF_CodiceFiscale_Funzioni.ElencoComuni(662).Provincia = "NU"
        DF_CodiceFiscale_Funzioni.ElencoComuni(662).Codice = "A503"
        DF_CodiceFiscale_Funzioni.ElencoComuni(662).CAP = "08030"

        ' Some rows hold country names rather than places inside a province. AUSTRALIA and AUSTRIA
        ' carry Provincia "*", a Codice starting with Z and an empty CAP. A filter on a two-letter
        ' Provincia skips them, while a filter on "*" finds them.
        DF_CodiceFiscale_Funzioni.ElencoComuni(663).Comune = "AUSTRALIA"       'Z700 - *
        DF_CodiceFiscale_Funzioni.ElencoComuni(663).Provincia = "*"
        DF_CodiceFiscale_Funzioni.ElencoComuni(663).Codice = "Z700"
        DF_CodiceFiscale_Funzioni.ElencoComuni(663).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(664).Comune = "AUSTRIA"       'Z102 - *
        DF_CodiceFiscale_Funzioni.ElencoComuni(664).Provincia = "*"
        DF_CodiceFiscale_Funzioni.ElencoComuni(664).Codice = "Z102"
        DF_CodiceFiscale_Funzioni.ElencoComuni(664).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(665).Comune = "AUZATE"       'A504 - NO
        DF_CodiceFiscale_Funzioni.ElencoComuni(665).Provincia = "NO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(665).Codice = "A504"
        DF_CodiceFiscale_Funzioni.ElencoComuni(665).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(666).Comune = "AUZZA"       'A505 - GO
        DF_CodiceFiscale_Funzioni.ElencoComuni(666).Provincia = "GO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(666).Codice = "A505"
        DF_CodiceFiscale_Funzioni.ElencoComuni(666).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(667).Comune = "AVEGNO"       'A506 - GE
        DF_CodiceFiscale_Funzioni.ElencoComuni(667).Provincia = "GE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(667).Codice = "A506"
        DF_CodiceFiscale_Funzioni.ElencoComuni(667).CAP = "16030"

        ' The Comune text joins two words with " * ", so it equals neither word on its own;
        ' comparing it with "AVELENGO" fails. The next row follows the same pattern with a
        ' different first word and the same A507, so Codice A507 maps to two names, both in BZ and
        ' both without a CAP.
        DF_CodiceFiscale_Funzioni.ElencoComuni(668).Comune = "AVELENGO * HAFLING"       'A507 - BZ
        DF_CodiceFiscale_Funzioni.ElencoComuni(668).Provincia = "BZ"
        DF_CodiceFiscale_Funzioni.ElencoComuni(668).Codice = "A507"
        DF_CodiceFiscale_Funzioni.ElencoComuni(668).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(669).Comune = "AVELIGNA * HAFLING"       'A507 - BZ
        DF_CodiceFiscale_Funzioni.ElencoComuni(669).Provincia = "BZ"
        DF_CodiceFiscale_Funzioni.ElencoComuni(669).Codice = "A507"
        DF_CodiceFiscale_Funzioni.ElencoComuni(669).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(670).Comune = "AVELLA"       'A508 - AV
        DF_CodiceFiscale_Funzioni.ElencoComuni(670).Provincia = "AV"
        DF_CodiceFiscale_Funzioni.ElencoComuni(670).Codice = "A508"
        DF_CodiceFiscale_Funzioni.ElencoComuni(670).CAP = "83021"

        DF_CodiceFiscale_Funzioni.ElencoComuni(671).Comune = "AVELLINO"       'A509 - AV
        DF_CodiceFiscale_Funzioni.ElencoComuni(671).Provincia = "AV"
        DF_CodiceFiscale_Funzioni.ElencoComuni(671).Codice = "A509"
        DF_CodiceFiscale_Funzioni.ElencoComuni(671).CAP = "83100"

        DF_CodiceFiscale_Funzioni.ElencoComuni(672).Comune = "AVENONE"       'A510 - BS
        DF_CodiceFiscale_Funzioni.ElencoComuni(672).Provincia = "BS"
        DF_CodiceFiscale_Funzioni.ElencoComuni(672).Codice = "A510"
        DF_CodiceFiscale_Funzioni.ElencoComuni(672).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(673).Comune = "AVERARA"       'A511 - BG
        DF_CodiceFiscale_Funzioni.ElencoComuni(673).Provincia = "BG"
        DF_CodiceFiscale_Funzioni.ElencoComuni(673).Codice = "A511"
        DF_CodiceFiscale_Funzioni.ElencoComuni(673).CAP = "24010"

        DF_CodiceFiscale_Funzioni.ElencoComuni(674).Comune = "AVERSA"       'A512 - CE
        DF_CodiceFiscale_Funzioni.ElencoComuni(674).Provincia = "CE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(674).Codice = "A512"
        DF_CodiceFiscale_Funzioni.ElencoComuni(674).CAP = "81031"

        DF_CodiceFiscale_Funzioni.ElencoComuni(675).Comune = "AVESA"       'A513 - VR
        DF_CodiceFiscale_Funzioni.ElencoComuni(675).Provincia = "VR"
        DF_CodiceFiscale_Funzioni.ElencoComuni(675).Codice = "A513"
        DF_CodiceFiscale_Funzioni.ElencoComuni(675).CAP = "37127"

        DF_CodiceFiscale_Funzioni.ElencoComuni(676).Comune = "AVETRANA"       'A514 - TA
        DF_CodiceFiscale_Funzioni.ElencoComuni(676).Provincia = "TA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(676).Codice = "A514"
        DF_CodiceFiscale_Funzioni.ElencoComuni(676).CAP = "74020"

        DF_CodiceFiscale_Funzioni.ElencoComuni(677).Comune = "AVEZZANO"       'A515 - AQ
        DF_CodiceFiscale_Funzioni.ElencoComuni(677).Provincia = "AQ"
        DF_CodiceFiscale_Funzioni.ElencoComuni(677).Codice = "A515"
        DF_CodiceFiscale_Funzioni.ElencoComuni(677).CAP = "67051"

        DF_CodiceFiscale_Funzioni.ElencoComuni(678).Comune = "AVIANO"       'A516 - PN
        DF_CodiceFiscale_Funzioni.ElencoComuni(678).Provincia = "PN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(678).Codice = "A516"
        DF_CodiceFiscale_Funzioni.ElencoComuni(678).CAP = "33081"

        DF_CodiceFiscale_Funzioni.ElencoComuni(679).Comune = "AVIATICO"       'A517 - BG
        DF_CodiceFiscale_Funzioni.ElencoComuni(679).Provincia = "BG"
        DF_CodiceFiscale_Funzioni.ElencoComuni(679).Codice = "A517"
        DF_CodiceFiscale_Funzioni.ElencoComuni(679).CAP = "24020"

        DF_CodiceFiscale_Funzioni.ElencoComuni(680).Comune = "AVIGLIANA"       'A518 - TO
        DF_CodiceFiscale_Funzioni.ElencoComuni(680).Provincia = "TO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(680).Codice = "A518"
        DF_CodiceFiscale_Funzioni.ElencoComuni(680).CAP = "10051"

        DF_CodiceFiscale_Funzioni.ElencoComuni(681).Comune = "AVIGLIANO"       'A519 - PZ
        DF_CodiceFiscale_Funzioni.ElencoComuni(681).Provincia = "PZ"
        DF_CodiceFiscale_Funzioni.ElencoComuni(681).Codice = "A519"
        DF_CodiceFiscale_Funzioni.ElencoComuni(681).CAP = "85021"

        ' Codice values do not follow the table order. AVIGLIANO UMBRO takes M258 between A519 at
        ' 681 and A520 at 683, and AYAS and AYMAVILLES later take A094 and A108 after A524. A
        ' binary search keyed on Codice would miss entries in this array as loaded; only Comune is
        ' in sorted order.
        DF_CodiceFiscale_Funzioni.ElencoComuni(682).Comune = "AVIGLIANO UMBRO"       'M258 - TR
        DF_CodiceFiscale_Funzioni.ElencoComuni(682).Provincia = "TR"
        DF_CodiceFiscale_Funzioni.ElencoComuni(682).Codice = "M258"
        DF_CodiceFiscale_Funzioni.ElencoComuni(682).CAP = "05020"

        DF_CodiceFiscale_Funzioni.ElencoComuni(683).Comune = "AVIO"       'A520 - TN
        DF_CodiceFiscale_Funzioni.ElencoComuni(683).Provincia = "TN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(683).Codice = "A520"
        DF_CodiceFiscale_Funzioni.ElencoComuni(683).CAP = "38063"

        DF_CodiceFiscale_Funzioni.ElencoComuni(684).Comune = "AVISE"       'A521 - AO
        DF_CodiceFiscale_Funzioni.ElencoComuni(684).Provincia = "AO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(684).Codice = "A521"
        DF_CodiceFiscale_Funzioni.ElencoComuni(684).CAP = "11010"

        DF_CodiceFiscale_Funzioni.ElencoComuni(685).Comune = "AVOLA"       'A522 - SR
        DF_CodiceFiscale_Funzioni.ElencoComuni(685).Provincia = "SR"
        DF_CodiceFiscale_Funzioni.ElencoComuni(685).Codice = "A522"
        DF_CodiceFiscale_Funzioni.ElencoComuni(685).CAP = "96012"

        DF_CodiceFiscale_Funzioni.ElencoComuni(686).Comune = "AVOLASCA"       'A523 - AL
        DF_CodiceFiscale_Funzioni.ElencoComuni(686).Provincia = "AL"
        DF_CodiceFiscale_Funzioni.ElencoComuni(686).Codice = "A523"
        DF_CodiceFiscale_Funzioni.ElencoComuni(686).CAP = "15050"

        DF_CodiceFiscale_Funzioni.ElencoComuni(687).Comune = "AVUGLIONE E VERNONE"       'A524 - TO
        DF_CodiceFiscale_Funzioni.ElencoComuni(687).Provincia = "TO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(687).Codice = "A524"
        DF_CodiceFiscale_Funzioni.ElencoComuni(687).CAP = ""

        ' AYAS and AYMAVILLES sort after "AVUGLIONE E VERNONE" because Y comes after V at the
        ' second letter, and before "AZEGLIO" because Y is below Z. The low codes A094 and A108
        ' have no bearing on where these rows sit.
        DF_CodiceFiscale_Funzioni.ElencoComuni(688).Comune = "AYAS"       'A094 - AO
        DF_CodiceFiscale_Funzioni.ElencoComuni(688).Provincia = "AO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(688).Codice = "A094"
        DF_CodiceFiscale_Funzioni.ElencoComuni(688).CAP = "11020"

        DF_CodiceFiscale_Funzioni.ElencoComuni(689).Comune = "AYMAVILLES"       'A108 - AO
        DF_CodiceFiscale_Funzioni.ElencoComuni(689).Provincia = "AO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(689).Codice = "A108"
        DF_CodiceFiscale_Funzioni.ElencoComuni(689).CAP = "11010"

        DF_CodiceFiscale_Funzioni.ElencoComuni(690).Comune = "AZEGLIO"       'A525 - TO
        DF_CodiceFiscale_Funzioni.ElencoComuni(690).Provincia = "TO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(690).Codice = "A525"
        DF_CodiceFiscale_Funzioni.ElencoComuni(690).CAP = "10010"

        ' AZERBAIGIAN has two rows that match on both Comune and Provincia "*" but differ in
        ' Codice: Z141 at 691 and Z253 at 692. Given only the name and "*", a first-match lookup
        ' returns Z141. No field other than the code itself separates the two rows.
        DF_CodiceFiscale_Funzioni.ElencoComuni(691).Comune = "AZERBAIGIAN"       'Z141 - *
        DF_CodiceFiscale_Funzioni.ElencoComuni(691).Provincia = "*"
        DF_CodiceFiscale_Funzioni.ElencoComuni(691).Codice = "Z141"
        DF_CodiceFiscale_Funzioni.ElencoComuni(691).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(692).Comune = "AZERBAIGIAN"       'Z253 - *
        DF_CodiceFiscale_Funzioni.ElencoComuni(692).Provincia = "*"
        DF_CodiceFiscale_Funzioni.ElencoComuni(692).Codice = "Z253"
        DF_CodiceFiscale_Funzioni.ElencoComuni(692).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(693).Comune = "AZZANELLO"       'A526 - CR
        DF_CodiceFiscale_Funzioni.ElencoComuni(693).Provincia = "CR"
        DF_CodiceFiscale_Funzioni.ElencoComuni(693).Codice = "A526"
        DF_CodiceFiscale_Funzioni.ElencoComuni(693).CAP = "26010"

        ' Four bare "AZZANO" rows each have their own province and code and no CAP, and each code
        ' reappears below on a longer name: A527 at 698 and 700, A528 at 702, A529 at 701, A530 at
        ' 699. A530 moves from UD to PN, and A527 from AL to AT and back to AL. As a result, even
        ' Codice plus Provincia matches two rows for A527/AL, at 694 and 700.
        DF_CodiceFiscale_Funzioni.ElencoComuni(694).Comune = "AZZANO"       'A527 - AL
        DF_CodiceFiscale_Funzioni.ElencoComuni(694).Provincia = "AL"
        DF_CodiceFiscale_Funzioni.ElencoComuni(694).Codice = "A527"
        DF_CodiceFiscale_Funzioni.ElencoComuni(694).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(695).Comune = "AZZANO"       'A528 - BG
        DF_CodiceFiscale_Funzioni.ElencoComuni(695).Provincia = "BG"
        DF_CodiceFiscale_Funzioni.ElencoComuni(695).Codice = "A528"
        DF_CodiceFiscale_Funzioni.ElencoComuni(695).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(696).Comune = "AZZANO"       'A529 - BS
        DF_CodiceFiscale_Funzioni.ElencoComuni(696).Provincia = "BS"
        DF_CodiceFiscale_Funzioni.ElencoComuni(696).Codice = "A529"
        DF_CodiceFiscale_Funzioni.ElencoComuni(696).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(697).Comune = "AZZANO"       'A530 - UD
        DF_CodiceFiscale_Funzioni.ElencoComuni(697).Provincia = "UD"
        DF_CodiceFiscale_Funzioni.ElencoComuni(697).Codice = "A530"
        DF_CodiceFiscale_Funzioni.ElencoComuni(697).CAP = ""

        ' The apostrophe sits inside a string literal, where VB does not treat it as the start of
        ' a comment, so the name keeps it. In ordinal comparison the apostrophe (character code
        ' 39) is below every letter. That is why "AZZANO D'ASTI" precedes "AZZANO DECIMO" and
        ' "AZZANO DEL TANARO".
        DF_CodiceFiscale_Funzioni.ElencoComuni(698).Comune = "AZZANO D'ASTI"       'A527 - AT
        DF_CodiceFiscale_Funzioni.ElencoComuni(698).Provincia = "AT"
        DF_CodiceFiscale_Funzioni.ElencoComuni(698).Codice = "A527"
        DF_CodiceFiscale_Funzioni.ElencoComuni(698).CAP = "14030"

        DF_CodiceFiscale_Funzioni.ElencoComuni(699).Comune = "AZZANO DECIMO"       'A530 - PN
        DF_CodiceFiscale_Funzioni.ElencoComuni(699).Provincia = "PN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(699).Codice = "A530"
        DF_CodiceFiscale_Funzioni.ElencoComuni(699).CAP = "33082"

        DF_CodiceFiscale_Funzioni.ElencoComuni(700).Comune = "AZZANO DEL TANARO"       'A527 - AL
        DF_CodiceFiscale_Funzioni.ElencoComuni(700).Provincia = "AL"
        DF_CodiceFiscale_Funzioni.ElencoComuni(700).Codice = "A527"
        DF_CodiceFiscale_Funzioni.ElencoComuni(700).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(701).Comune = "AZZANO MELLA"       'A529 - BS
        DF_CodiceFiscale_Funzioni.ElencoComuni(701).Provincia = "BS"
        DF_CodiceFiscale_Funzioni.ElencoComuni(701).Codice = "A529"
        DF_CodiceFiscale_Funzioni.ElencoComuni(701).CAP = "25020"

        DF_CodiceFiscale_Funzioni.ElencoComuni(702).Comune = "AZZANO SAN PAOLO"       'A528 - BG
        DF_CodiceFiscale_Funzioni.ElencoComuni(702).Provincia = "BG"
        DF_CodiceFiscale_Funzioni.ElencoComuni(702).Codice = "A528"
        DF_CodiceFiscale_Funzioni.ElencoComuni(702).CAP = "24052"

        DF_CodiceFiscale_Funzioni.ElencoComuni(703).Comune = "AZZATE"       'A531 - VA
        DF_CodiceFiscale_Funzioni.ElencoComuni(703).Provincia = "VA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(703).Codice = "A531"
        DF_CodiceFiscale_Funzioni.ElencoComuni(703).CAP = "21022"

        DF_CodiceFiscale_Funzioni.ElencoComuni(704).Comune = "AZZIO"       'A532 - VA
        DF_CodiceFiscale_Funzioni.ElencoComuni(704).Provincia = "VA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(704).Codice = "A532"
        DF_CodiceFiscale_Funzioni.ElencoComuni(704).CAP = "21030"

        DF_CodiceFiscale_Funzioni.ElencoComuni(705).Comune = "AZZONE"       'A533 - BG
        DF_CodiceFiscale_Funzioni.ElencoComuni(705).Provincia = "BG"
        DF_CodiceFiscale_Funzioni.ElencoComuni(705).Codice = "A533"
        DF_CodiceFiscale_Funzioni.ElencoComuni(705).CAP = "24020"

        DF_CodiceFiscale_Funzioni.ElencoComuni(706).Comune = "BACENO"       'A534 - NO
        DF_CodiceFiscale_Funzioni.ElencoComuni(706).Provincia = "NO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(706).Codice = "A534"
        DF_CodiceFiscale_Funzioni.ElencoComuni(706).CAP = ""

        ' BACENO follows the same NO-then-VB sequence as AURANO. A534 appears first with NO and an
        ' empty CAP, then with VB and "28861", so only a filter on "VB" reaches a CAP for this
        ' code.
        DF_CodiceFiscale_Funzioni.ElencoComuni(707).Comune = "BACENO"       'A534 - VB
        DF_CodiceFiscale_Funzioni.ElencoComuni(707).Provincia = "VB"
        DF_CodiceFiscale_Funzioni.ElencoComuni(707).Codice = "A534"
        DF_CodiceFiscale_Funzioni.ElencoComuni(707).CAP = "28861"

        DF_CodiceFiscale_Funzioni.ElencoComuni(708).Comune = "BACOLI"       'A535 - NA
        DF_CodiceFiscale_Funzioni.ElencoComuni(708).Provincia = "NA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(708).Codice = "A535"
        DF_CodiceFiscale_Funzioni.ElencoComuni(708).CAP = "80070"

        DF_CodiceFiscale_Funzioni.ElencoComuni(709).Comune = "BACUCCO"       'A445 - TE
        DF_CodiceFiscale_Funzioni.ElencoComuni(709).Provincia = "TE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(709).Codice = "A445"
        DF_CodiceFiscale_Funzioni.ElencoComuni(709).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(710).Comune = "BADALUCCO"       'A536 - IM
        DF_CodiceFiscale_Funzioni.ElencoComuni(710).Provincia = "IM"
        DF_CodiceFiscale_Funzioni.ElencoComuni(710).Codice = "A536"
        DF_CodiceFiscale_Funzioni.ElencoComuni(710).CAP = "18010"

        DF_CodiceFiscale_Funzioni.ElencoComuni(711).Comune = "BADESI"       'M214 - SS
        DF_CodiceFiscale_Funzioni.ElencoComuni(711).Provincia = "SS"
        DF_CodiceFiscale_Funzioni.ElencoComuni(711).Codice = "M214"
        DF_CodiceFiscale_Funzioni.ElencoComuni(711).CAP = "07030"

        DF_CodiceFiscale_Funzioni.ElencoComuni(712).Comune = "BADIA"       'A538 - PV
        DF_CodiceFiscale_Funzioni.ElencoComuni(712).Provincia = "PV"
        DF_CodiceFiscale_Funzioni.ElencoComuni(712).Codice = "A538"
        DF_CodiceFiscale_Funzioni.ElencoComuni(712).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(713).Comune = "BADIA"       'A539 - RO
        DF_CodiceFiscale_Funzioni.ElencoComuni(713).Provincia = "RO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(713).Codice = "A539"
        DF_CodiceFiscale_Funzioni.ElencoComuni(713).CAP = ""

        ' The BADIA rows sort as the bare name twice (PV, then RO), followed by "BADIA * ABTEI".
        ' The space after BADIA (code 32) is below any letter, and "*" (code 42) is below "C", so
        ' the asterisk form lands before "BADIA CALAVENA". The bare PV and RO rows share A538 and
        ' A539 with BADIA PAVESE and BADIA POLESINE below, which are the rows holding the CAP
        ' values.
        DF_CodiceFiscale_Funzioni.ElencoComuni(714).Comune = "BADIA * ABTEI"       'A537 - BZ
        DF_CodiceFiscale_Funzioni.ElencoComuni(714).Provincia = "BZ"
        DF_CodiceFiscale_Funzioni.ElencoComuni(714).Codice = "A537"
        DF_CodiceFiscale_Funzioni.ElencoComuni(714).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(715).Comune = "BADIA CALAVENA"       'A540 - VR
        DF_CodiceFiscale_Funzioni.ElencoComuni(715).Provincia = "VR"
        DF_CodiceFiscale_Funzioni.ElencoComuni(715).Codice = "A540"
        DF_CodiceFiscale_Funzioni.ElencoComuni(715).CAP = "37030"

        DF_CodiceFiscale_Funzioni.ElencoComuni(716).Comune = "BADIA PAVESE"       'A538 - PV
        DF_CodiceFiscale_Funzioni.ElencoComuni(716).Provincia = "PV"
        DF_CodiceFiscale_Funzioni.ElencoComuni(716).Codice = "A538"
        DF_CodiceFiscale_Funzioni.ElencoComuni(716).CAP = "27010"

        DF_CodiceFiscale_Funzioni.ElencoComuni(717).Comune = "BADIA POLESINE"       'A539 - RO
        DF_CodiceFiscale_Funzioni.ElencoComuni(717).Provincia = "RO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(717).Codice = "A539"
        DF_CodiceFiscale_Funzioni.ElencoComuni(717).CAP = "45021"

        DF_CodiceFiscale_Funzioni.ElencoComuni(718).Comune = "BADIA TEDALDA"       'A541 - AR
        DF_CodiceFiscale_Funzioni.ElencoComuni(718).Provincia = "AR"
        DF_CodiceFiscale_Funzioni.ElencoComuni(718).Codice = "A541"
        DF_CodiceFiscale_Funzioni.ElencoComuni(718).CAP = "52032"

        DF_CodiceFiscale_Funzioni.ElencoComuni(719).Comune = "BADOLATO"       'A542 - CZ
        DF_CodiceFiscale_Funzioni.ElencoComuni(719).Provincia = "CZ"
        DF_CodiceFiscale_Funzioni.ElencoComuni(719).Codice = "A542"
        DF_CodiceFiscale_Funzioni.ElencoComuni(719).CAP = "88060"

        DF_CodiceFiscale_Funzioni.ElencoComuni(720).Comune = "BAGAGGERA"       'A543 - CO
        DF_CodiceFiscale_Funzioni.ElencoComuni(720).Provincia = "CO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(720).Codice = "A543"
        DF_CodiceFiscale_Funzioni.ElencoComuni(720).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(721).Comune = "BAGALADI"       'A544 - RC
        DF_CodiceFiscale_Funzioni.ElencoComuni(721).Provincia = "RC"
        DF_CodiceFiscale_Funzioni.ElencoComuni(721).Codice = "A544"
        DF_CodiceFiscale_Funzioni.ElencoComuni(721).CAP = "89060"

        DF_CodiceFiscale_Funzioni.ElencoComuni(722).Comune = "BAGGIO"       'A545 - MI
        DF_CodiceFiscale_Funzioni.ElencoComuni(722).Provincia = "MI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(722).Codice = "A545"
        DF_CodiceFiscale_Funzioni.ElencoComuni(722).CAP = "20152"

        DF_CodiceFiscale_Funzioni.ElencoComuni(723).Comune = "BAGHERIA"       'A546 - PA
        DF_CodiceFiscale_Funzioni.ElencoComuni(723).Provincia = "PA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(723).Codice = "A546"
        DF_CodiceFiscale_Funzioni.ElencoComuni(723).CAP = "90011"

        DF_CodiceFiscale_Funzioni.ElencoComuni(724).Comune = "BAGNACAVALLO"       'A547 - RA
        DF_CodiceFiscale_Funzioni.ElencoComuni(724).Provincia = "RA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(724).Codice = "A547"
        DF_CodiceFiscale_Funzioni.ElencoComuni(724).CAP = "48012"

        DF_CodiceFiscale_Funzioni.ElencoComuni(725).Comune = "BAGNAIA"       'A548 - VT
        DF_CodiceFiscale_Funzioni.ElencoComuni(725).Provincia = "VT"
        DF_CodiceFiscale_Funzioni.ElencoComuni(725).Codice = "A548"
        DF_CodiceFiscale_Funzioni.ElencoComuni(725).CAP = "01031"

        ' Four bare BAGNARA rows cover BN, PV, RA and RC with codes A549 to A552. Only the BN row
        ' has a CAP, "82010", while "BAGNARA DI BENEVENTO" at 731 with the same A549 has none.
        ' This reverses most pairs in the block, so a first-match lookup by Codice A549 happens to
        ' land on the filled row.
        DF_CodiceFiscale_Funzioni.ElencoComuni(726).Comune = "BAGNARA"       'A549 - BN
        DF_CodiceFiscale_Funzioni.ElencoComuni(726).Provincia = "BN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(726).Codice = "A549"
        DF_CodiceFiscale_Funzioni.ElencoComuni(726).CAP = "82010"

        DF_CodiceFiscale_Funzioni.ElencoComuni(727).Comune = "BAGNARA"       'A550 - PV
        DF_CodiceFiscale_Funzioni.ElencoComuni(727).Provincia = "PV"
        DF_CodiceFiscale_Funzioni.ElencoComuni(727).Codice = "A550"
        DF_CodiceFiscale_Funzioni.ElencoComuni(727).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(728).Comune = "BAGNARA"       'A551 - RA
        DF_CodiceFiscale_Funzioni.ElencoComuni(728).Provincia = "RA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(728).Codice = "A551"
        DF_CodiceFiscale_Funzioni.ElencoComuni(728).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(729).Comune = "BAGNARA"       'A552 - RC
        DF_CodiceFiscale_Funzioni.ElencoComuni(729).Provincia = "RC"
        DF_CodiceFiscale_Funzioni.ElencoComuni(729).Codice = "A552"
        DF_CodiceFiscale_Funzioni.ElencoComuni(729).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(730).Comune = "BAGNARA CALABRA"       'A552 - RC
        DF_CodiceFiscale_Funzioni.ElencoComuni(730).Provincia = "RC"
        DF_CodiceFiscale_Funzioni.ElencoComuni(730).Codice = "A552"
        DF_CodiceFiscale_Funzioni.ElencoComuni(730).CAP = "89011"

        DF_CodiceFiscale_Funzioni.ElencoComuni(731).Comune = "BAGNARA DI BENEVENTO"       'A549 - BN
        DF_CodiceFiscale_Funzioni.ElencoComuni(731).Provincia = "BN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(731).Codice = "A549"
        DF_CodiceFiscale_Funzioni.ElencoComuni(731).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(732).Comune = "BAGNARA DI ROMAGNA"       'A551 - RA
        DF_CodiceFiscale_Funzioni.ElencoComuni(732).Provincia = "RA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(732).Codice = "A551"
        DF_CodiceFiscale_Funzioni.ElencoComuni(732).CAP = "48010"

        DF_CodiceFiscale_Funzioni.ElencoComuni(733).Comune = "BAGNARIA"       'A550 - PV
        DF_CodiceFiscale_Funzioni.ElencoComuni(733).Provincia = "PV"
        DF_CodiceFiscale_Funzioni.ElencoComuni(733).Codice = "A550"
        DF_CodiceFiscale_Funzioni.ElencoComuni(733).CAP = "27050"

        DF_CodiceFiscale_Funzioni.ElencoComuni(734).Comune = "BAGNARIA"       'A553 - UD
        DF_CodiceFiscale_Funzioni.ElencoComuni(734).Provincia = "UD"
        DF_CodiceFiscale_Funzioni.ElencoComuni(734).Codice = "A553"
        DF_CodiceFiscale_Funzioni.ElencoComuni(734).CAP = ""

        ' Row 735 repeats 733 exactly, and row 734 with UD/A553 sits between them, so a forward
        ' scan for "BAGNARIA" meets PV, UD, PV in that order. A550 is also shared with the bare
        ' "BAGNARA" at 727, which has no CAP. A lookup for A550 therefore reaches 727 before
        ' either of the "27050" rows.
        DF_CodiceFiscale_Funzioni.ElencoComuni(735).Comune = "BAGNARIA"       'A550 - PV
        DF_CodiceFiscale_Funzioni.ElencoComuni(735).Provincia = "PV"
        DF_CodiceFiscale_Funzioni.ElencoComuni(735).Codice = "A550"
        DF_CodiceFiscale_Funzioni.ElencoComuni(735).CAP = "27050"

        DF_CodiceFiscale_Funzioni.ElencoComuni(736).Comune = "BAGNARIA ARSA"       'A553 - UD
        DF_CodiceFiscale_Funzioni.ElencoComuni(736).Provincia = "UD"
        DF_CodiceFiscale_Funzioni.ElencoComuni(736).Codice = "A553"
        DF_CodiceFiscale_Funzioni.ElencoComuni(736).CAP = "33050"

        DF_CodiceFiscale_Funzioni.ElencoComuni(737).Comune = "BAGNAROLO"       'A554 - CR
        DF_CodiceFiscale_Funzioni.ElencoComuni(737).Provincia = "CR"
        DF_CodiceFiscale_Funzioni.ElencoComuni(737).Codice = "A554"
        DF_CodiceFiscale_Funzioni.ElencoComuni(737).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(738).Comune = "BAGNASCO"       'A555 - CN
        DF_CodiceFiscale_Funzioni.ElencoComuni(738).Provincia = "CN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(738).Codice = "A555"
        DF_CodiceFiscale_Funzioni.ElencoComuni(738).CAP = "12071"

        DF_CodiceFiscale_Funzioni.ElencoComuni(739).Comune = "BAGNASCO D'ASTI"       'A556 - AL
        DF_CodiceFiscale_Funzioni.ElencoComuni(739).Provincia = "AL"
        DF_CodiceFiscale_Funzioni.ElencoComuni(739).Codice = "A556"
        DF_CodiceFiscale_Funzioni.ElencoComuni(739).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(740).Comune = "BAGNATICA"       'A557 - BG
        DF_CodiceFiscale_Funzioni.ElencoComuni(740).Provincia = "BG"
        DF_CodiceFiscale_Funzioni.ElencoComuni(740).Codice = "A557"
        DF_CodiceFiscale_Funzioni.ElencoComuni(740).CAP = "24060"

        ' The five "BAGNI ..." rows from 741 to 745 each have a distinct code and an empty CAP.
        ' A560 recurs on "BAGNO A CORSENA" at 747, also without a CAP, so neither row with A560
        ' offers a value.
        DF_CodiceFiscale_Funzioni.ElencoComuni(741).Comune = "BAGNI DELLA PORRETTA"       'A558 - BO
        DF_CodiceFiscale_Funzioni.ElencoComuni(741).Provincia = "BO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(741).Codice = "A558"
        DF_CodiceFiscale_Funzioni.ElencoComuni(741).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(742).Comune = "BAGNI DI CASCIANA"       'A559 - PI
        DF_CodiceFiscale_Funzioni.ElencoComuni(742).Provincia = "PI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(742).Codice = "A559"
        DF_CodiceFiscale_Funzioni.ElencoComuni(742).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(743).Comune = "BAGNI DI LUCCA"       'A560 - LU
        DF_CodiceFiscale_Funzioni.ElencoComuni(743).Provincia = "LU"
        DF_CodiceFiscale_Funzioni.ElencoComuni(743).Codice = "A560"
        DF_CodiceFiscale_Funzioni.ElencoComuni(743).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(744).Comune = "BAGNI DI MONTECATINI"       'A561 - PT
        DF_CodiceFiscale_Funzioni.ElencoComuni(744).Provincia = "PT"
        DF_CodiceFiscale_Funzioni.ElencoComuni(744).Codice = "A561"
        DF_CodiceFiscale_Funzioni.ElencoComuni(744).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(745).Comune = "BAGNI SAN GIULIANO"       'A562 - PI
        DF_CodiceFiscale_Funzioni.ElencoComuni(745).Provincia = "PI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(745).Codice = "A562"
        DF_CodiceFiscale_Funzioni.ElencoComuni(745).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(746).Comune = "BAGNO"       'A563 - AQ
        DF_CodiceFiscale_Funzioni.ElencoComuni(746).Provincia = "AQ"
        DF_CodiceFiscale_Funzioni.ElencoComuni(746).Codice = "A563"
        DF_CodiceFiscale_Funzioni.ElencoComuni(746).CAP = "67042"

        DF_CodiceFiscale_Funzioni.ElencoComuni(747).Comune = "BAGNO A CORSENA"       'A560 - LU
        DF_CodiceFiscale_Funzioni.ElencoComuni(747).Provincia = "LU"
        DF_CodiceFiscale_Funzioni.ElencoComuni(747).Codice = "A560"
        DF_CodiceFiscale_Funzioni.ElencoComuni(747).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(748).Comune = "BAGNO A RIPOLI"       'A564 - FI
        DF_CodiceFiscale_Funzioni.ElencoComuni(748).Provincia = "FI"
        DF_CodiceFiscale_Funzioni.ElencoComuni(748).Codice = "A564"
        DF_CodiceFiscale_Funzioni.ElencoComuni(748).CAP = "50012"

        DF_CodiceFiscale_Funzioni.ElencoComuni(749).Comune = "BAGNO DI ROMAGNA"       'A565 - FC
        DF_CodiceFiscale_Funzioni.ElencoComuni(749).Provincia = "FC"
        DF_CodiceFiscale_Funzioni.ElencoComuni(749).Codice = "A565"
        DF_CodiceFiscale_Funzioni.ElencoComuni(749).CAP = ""

        ' BAGNOLI repeats the BAGNARA layout: three bare rows for AV, CB and PD, followed by
        ' longer names reusing their codes. A567 shifts from CB at 751 to IS at 753, so matching
        ' the bare row's Codice and Provincia against the full-name row fails even though the
        ' codes agree.
        DF_CodiceFiscale_Funzioni.ElencoComuni(750).Comune = "BAGNOLI"       'A566 - AV
        DF_CodiceFiscale_Funzioni.ElencoComuni(750).Provincia = "AV"
        DF_CodiceFiscale_Funzioni.ElencoComuni(750).Codice = "A566"
        DF_CodiceFiscale_Funzioni.ElencoComuni(750).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(751).Comune = "BAGNOLI"       'A567 - CB
        DF_CodiceFiscale_Funzioni.ElencoComuni(751).Provincia = "CB"
        DF_CodiceFiscale_Funzioni.ElencoComuni(751).Codice = "A567"
        DF_CodiceFiscale_Funzioni.ElencoComuni(751).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(752).Comune = "BAGNOLI"       'A568 - PD
        DF_CodiceFiscale_Funzioni.ElencoComuni(752).Provincia = "PD"
        DF_CodiceFiscale_Funzioni.ElencoComuni(752).Codice = "A568"
        DF_CodiceFiscale_Funzioni.ElencoComuni(752).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(753).Comune = "BAGNOLI DEL TRIGNO"       'A567 - IS
        DF_CodiceFiscale_Funzioni.ElencoComuni(753).Provincia = "IS"
        DF_CodiceFiscale_Funzioni.ElencoComuni(753).Codice = "A567"
        DF_CodiceFiscale_Funzioni.ElencoComuni(753).CAP = "86091"

        DF_CodiceFiscale_Funzioni.ElencoComuni(754).Comune = "BAGNOLI DI SOPRA"       'A568 - PD
        DF_CodiceFiscale_Funzioni.ElencoComuni(754).Provincia = "PD"
        DF_CodiceFiscale_Funzioni.ElencoComuni(754).Codice = "A568"
        DF_CodiceFiscale_Funzioni.ElencoComuni(754).CAP = "35023"

        DF_CodiceFiscale_Funzioni.ElencoComuni(755).Comune = "BAGNOLI IRPINO"       'A566 - AV
        DF_CodiceFiscale_Funzioni.ElencoComuni(755).Provincia = "AV"
        DF_CodiceFiscale_Funzioni.ElencoComuni(755).Codice = "A566"
        DF_CodiceFiscale_Funzioni.ElencoComuni(755).CAP = "83043"

        ' BAGNOLO has six bare rows, A569 to A574, none with a CAP. Each code returns below on one
        ' longer name. Those longer names run A570, A572, A574, A573, A569, A571, because they
        ' follow the Comune text (CREMASCO, DEL, DI, IN, MELLA, PIEMONTE) and not the code.
        DF_CodiceFiscale_Funzioni.ElencoComuni(756).Comune = "BAGNOLO"       'A569 - BS
        DF_CodiceFiscale_Funzioni.ElencoComuni(756).Provincia = "BS"
        DF_CodiceFiscale_Funzioni.ElencoComuni(756).Codice = "A569"
        DF_CodiceFiscale_Funzioni.ElencoComuni(756).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(757).Comune = "BAGNOLO"       'A570 - CR
        DF_CodiceFiscale_Funzioni.ElencoComuni(757).Provincia = "CR"
        DF_CodiceFiscale_Funzioni.ElencoComuni(757).Codice = "A570"
        DF_CodiceFiscale_Funzioni.ElencoComuni(757).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(758).Comune = "BAGNOLO"       'A571 - CN
        DF_CodiceFiscale_Funzioni.ElencoComuni(758).Provincia = "CN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(758).Codice = "A571"
        DF_CodiceFiscale_Funzioni.ElencoComuni(758).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(759).Comune = "BAGNOLO"       'A572 - LE
        DF_CodiceFiscale_Funzioni.ElencoComuni(759).Provincia = "LE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(759).Codice = "A572"
        DF_CodiceFiscale_Funzioni.ElencoComuni(759).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(760).Comune = "BAGNOLO"       'A573 - RE
        DF_CodiceFiscale_Funzioni.ElencoComuni(760).Provincia = "RE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(760).Codice = "A573"
        DF_CodiceFiscale_Funzioni.ElencoComuni(760).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(761).Comune = "BAGNOLO"       'A574 - RO
        DF_CodiceFiscale_Funzioni.ElencoComuni(761).Provincia = "RO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(761).Codice = "A574"
        DF_CodiceFiscale_Funzioni.ElencoComuni(761).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(762).Comune = "BAGNOLO CREMASCO"       'A570 - CR
        DF_CodiceFiscale_Funzioni.ElencoComuni(762).Provincia = "CR"
        DF_CodiceFiscale_Funzioni.ElencoComuni(762).Codice = "A570"
        DF_CodiceFiscale_Funzioni.ElencoComuni(762).CAP = "26010"

        DF_CodiceFiscale_Funzioni.ElencoComuni(763).Comune = "BAGNOLO DEL SALENTO"       'A572 - LE
        DF_CodiceFiscale_Funzioni.ElencoComuni(763).Provincia = "LE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(763).Codice = "A572"
        DF_CodiceFiscale_Funzioni.ElencoComuni(763).CAP = "73020"

        DF_CodiceFiscale_Funzioni.ElencoComuni(764).Comune = "BAGNOLO DI PO"       'A574 - RO
        DF_CodiceFiscale_Funzioni.ElencoComuni(764).Provincia = "RO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(764).Codice = "A574"
        DF_CodiceFiscale_Funzioni.ElencoComuni(764).CAP = "45022"

        DF_CodiceFiscale_Funzioni.ElencoComuni(765).Comune = "BAGNOLO IN PIANO"       'A573 - RE
        DF_CodiceFiscale_Funzioni.ElencoComuni(765).Provincia = "RE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(765).Codice = "A573"
        DF_CodiceFiscale_Funzioni.ElencoComuni(765).CAP = "42011"

        DF_CodiceFiscale_Funzioni.ElencoComuni(766).Comune = "BAGNOLO MELLA"       'A569 - BS
        DF_CodiceFiscale_Funzioni.ElencoComuni(766).Provincia = "BS"
        DF_CodiceFiscale_Funzioni.ElencoComuni(766).Codice = "A569"
        DF_CodiceFiscale_Funzioni.ElencoComuni(766).CAP = "25021"

        DF_CodiceFiscale_Funzioni.ElencoComuni(767).Comune = "BAGNOLO PIEMONTE"       'A571 - CN
        DF_CodiceFiscale_Funzioni.ElencoComuni(767).Provincia = "CN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(767).Codice = "A571"
        DF_CodiceFiscale_Funzioni.ElencoComuni(767).CAP = "12031"

        DF_CodiceFiscale_Funzioni.ElencoComuni(768).Comune = "BAGNOLO SAN VITO"       'A575 - MN
        DF_CodiceFiscale_Funzioni.ElencoComuni(768).Provincia = "MN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(768).Codice = "A575"
        DF_CodiceFiscale_Funzioni.ElencoComuni(768).CAP = "46031"

        DF_CodiceFiscale_Funzioni.ElencoComuni(769).Comune = "BAGNONE"       'A576 - MS
        DF_CodiceFiscale_Funzioni.ElencoComuni(769).Provincia = "MS"
        DF_CodiceFiscale_Funzioni.ElencoComuni(769).Codice = "A576"
        DF_CodiceFiscale_Funzioni.ElencoComuni(769).CAP = "54021"

        ' BAGNOREA and BAGNOREGIO share A577 in VT, and only the second carries CAP "01022".
        ' "BAGNOREA" comes first because at the eighth letter A is below G.
        DF_CodiceFiscale_Funzioni.ElencoComuni(770).Comune = "BAGNOREA"       'A577 - VT
        DF_CodiceFiscale_Funzioni.ElencoComuni(770).Provincia = "VT"
        DF_CodiceFiscale_Funzioni.ElencoComuni(770).Codice = "A577"
        DF_CodiceFiscale_Funzioni.ElencoComuni(770).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(771).Comune = "BAGNOREGIO"       'A577 - VT
        DF_CodiceFiscale_Funzioni.ElencoComuni(771).Provincia = "VT"
        DF_CodiceFiscale_Funzioni.ElencoComuni(771).Codice = "A577"
        DF_CodiceFiscale_Funzioni.ElencoComuni(771).CAP = "01022"

        DF_CodiceFiscale_Funzioni.ElencoComuni(772).Comune = "BAGOLINO"       'A578 - BS
        DF_CodiceFiscale_Funzioni.ElencoComuni(772).Provincia = "BS"
        DF_CodiceFiscale_Funzioni.ElencoComuni(772).Codice = "A578"
        DF_CodiceFiscale_Funzioni.ElencoComuni(772).CAP = "25072"

        ' BAHAMA appears once with Provincia "*" and once, as "BAHAMA (ISOLE)", with "GB", both
        ' under Z502. Code that treats "*" as the marker for Z rows finds 773 but not 774, while
        ' code keyed on the Z prefix of Codice finds both.
        DF_CodiceFiscale_Funzioni.ElencoComuni(773).Comune = "BAHAMA"       'Z502 - *
        DF_CodiceFiscale_Funzioni.ElencoComuni(773).Provincia = "*"
        DF_CodiceFiscale_Funzioni.ElencoComuni(773).Codice = "Z502"
        DF_CodiceFiscale_Funzioni.ElencoComuni(773).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(774).Comune = "BAHAMA (ISOLE)"       'Z502 - GB
        DF_CodiceFiscale_Funzioni.ElencoComuni(774).Provincia = "GB"
        DF_CodiceFiscale_Funzioni.ElencoComuni(774).Codice = "Z502"
        DF_CodiceFiscale_Funzioni.ElencoComuni(774).CAP = ""

        ' The two BAHREIN rows differ only in Provincia: "GB" at 775 and "*" at 776. Here the GB
        ' row comes first, the reverse of BAHAMA just above, so a first-match lookup by name alone
        ' returns the GB row.
        DF_CodiceFiscale_Funzioni.ElencoComuni(775).Comune = "BAHREIN"       'Z204 - GB
        DF_CodiceFiscale_Funzioni.ElencoComuni(775).Provincia = "GB"
        DF_CodiceFiscale_Funzioni.ElencoComuni(775).Codice = "Z204"
        DF_CodiceFiscale_Funzioni.ElencoComuni(775).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(776).Comune = "BAHREIN"       'Z204 - *
        DF_CodiceFiscale_Funzioni.ElencoComuni(776).Provincia = "*"
        DF_CodiceFiscale_Funzioni.ElencoComuni(776).Codice = "Z204"
        DF_CodiceFiscale_Funzioni.ElencoComuni(776).CAP = ""

        ' "BAIA E LATINA" sorts before "BAIANO" because the space after "BAIA" has a lower code
        ' than the letter N. The same rule places multi-word names ahead of single words that
        ' extend the same prefix throughout this block.
        DF_CodiceFiscale_Funzioni.ElencoComuni(777).Comune = "BAIA E LATINA"       'A579 - CE
        DF_CodiceFiscale_Funzioni.ElencoComuni(777).Provincia = "CE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(777).Codice = "A579"
        DF_CodiceFiscale_Funzioni.ElencoComuni(777).CAP = "81010"

        DF_CodiceFiscale_Funzioni.ElencoComuni(778).Comune = "BAIANO"       'A580 - AV
        DF_CodiceFiscale_Funzioni.ElencoComuni(778).Provincia = "AV"
        DF_CodiceFiscale_Funzioni.ElencoComuni(778).Codice = "A580"
        DF_CodiceFiscale_Funzioni.ElencoComuni(778).CAP = "83022"

        DF_CodiceFiscale_Funzioni.ElencoComuni(779).Comune = "BAIARDO"       'A581 - IM
        DF_CodiceFiscale_Funzioni.ElencoComuni(779).Provincia = "IM"
        DF_CodiceFiscale_Funzioni.ElencoComuni(779).Codice = "A581"
        DF_CodiceFiscale_Funzioni.ElencoComuni(779).CAP = "18031"

        DF_CodiceFiscale_Funzioni.ElencoComuni(780).Comune = "BAIEDO"       'A582 - CO
        DF_CodiceFiscale_Funzioni.ElencoComuni(780).Provincia = "CO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(780).Codice = "A582"
        DF_CodiceFiscale_Funzioni.ElencoComuni(780).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(781).Comune = "BAIO"       'A583 - TO
        DF_CodiceFiscale_Funzioni.ElencoComuni(781).Provincia = "TO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(781).Codice = "A583"
        DF_CodiceFiscale_Funzioni.ElencoComuni(781).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(782).Comune = "BAIO DORA"       'A583 - TO
        DF_CodiceFiscale_Funzioni.ElencoComuni(782).Provincia = "TO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(782).Codice = "A583"
        DF_CodiceFiscale_Funzioni.ElencoComuni(782).CAP = "10010"

        DF_CodiceFiscale_Funzioni.ElencoComuni(783).Comune = "BAIRO"       'A584 - TO
        DF_CodiceFiscale_Funzioni.ElencoComuni(783).Provincia = "TO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(783).Codice = "A584"
        DF_CodiceFiscale_Funzioni.ElencoComuni(783).CAP = "10010"

        DF_CodiceFiscale_Funzioni.ElencoComuni(784).Comune = "BAIRO TORRE"       'A585 - AO
        DF_CodiceFiscale_Funzioni.ElencoComuni(784).Provincia = "AO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(784).Codice = "A585"
        DF_CodiceFiscale_Funzioni.ElencoComuni(784).CAP = ""

        ' Rows 784 and 785 repeat the same AO/A585 values, and neither has a CAP. Unlike 643 and
        ' 644, both copies leave that field empty, and the code shares nothing with BAIRO in TO at
        ' 783 despite the common name prefix.
        DF_CodiceFiscale_Funzioni.ElencoComuni(785).Comune = "BAIRO TORRE"       'A585 - AO
        DF_CodiceFiscale_Funzioni.ElencoComuni(785).Provincia = "AO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(785).Codice = "A585"
        DF_CodiceFiscale_Funzioni.ElencoComuni(785).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(786).Comune = "BAISO"       'A586 - RE
        DF_CodiceFiscale_Funzioni.ElencoComuni(786).Provincia = "RE"
        DF_CodiceFiscale_Funzioni.ElencoComuni(786).Codice = "A586"
        DF_CodiceFiscale_Funzioni.ElencoComuni(786).CAP = "42031"

        DF_CodiceFiscale_Funzioni.ElencoComuni(787).Comune = "BALANGERO"       'A587 - TO
        DF_CodiceFiscale_Funzioni.ElencoComuni(787).Provincia = "TO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(787).Codice = "A587"
        DF_CodiceFiscale_Funzioni.ElencoComuni(787).CAP = "10070"

        ' BALBIDO carries M215, placed between A587 and A588, together with Provincia TN and an
        ' empty CAP. Of the three rows in this block whose Codice starts with M (682, 711, 788),
        ' it is the only one with no CAP.
        DF_CodiceFiscale_Funzioni.ElencoComuni(788).Comune = "BALBIDO"       'M215 - TN
        DF_CodiceFiscale_Funzioni.ElencoComuni(788).Provincia = "TN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(788).Codice = "M215"
        DF_CodiceFiscale_Funzioni.ElencoComuni(788).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(789).Comune = "BALDICHIERI D'ASTI"       'A588 - AT
        DF_CodiceFiscale_Funzioni.ElencoComuni(789).Provincia = "AT"
        DF_CodiceFiscale_Funzioni.ElencoComuni(789).Codice = "A588"
        DF_CodiceFiscale_Funzioni.ElencoComuni(789).CAP = ""

        ' Three bare BALDISSERO rows again precede full names that reuse their codes. Two of them,
        ' 791 and 792, share both Comune and Provincia "TO". When matching bare rows to full ones,
        ' only A590 versus A591 separates "BALDISSERO CANAVESE" from "BALDISSERO TORINESE".
        DF_CodiceFiscale_Funzioni.ElencoComuni(790).Comune = "BALDISSERO"       'A589 - CN
        DF_CodiceFiscale_Funzioni.ElencoComuni(790).Provincia = "CN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(790).Codice = "A589"
        DF_CodiceFiscale_Funzioni.ElencoComuni(790).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(791).Comune = "BALDISSERO"       'A590 - TO
        DF_CodiceFiscale_Funzioni.ElencoComuni(791).Provincia = "TO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(791).Codice = "A590"
        DF_CodiceFiscale_Funzioni.ElencoComuni(791).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(792).Comune = "BALDISSERO"       'A591 - TO
        DF_CodiceFiscale_Funzioni.ElencoComuni(792).Provincia = "TO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(792).Codice = "A591"
        DF_CodiceFiscale_Funzioni.ElencoComuni(792).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(793).Comune = "BALDISSERO CANAVESE"       'A590 - TO
        DF_CodiceFiscale_Funzioni.ElencoComuni(793).Provincia = "TO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(793).Codice = "A590"
        DF_CodiceFiscale_Funzioni.ElencoComuni(793).CAP = "10080"

        DF_CodiceFiscale_Funzioni.ElencoComuni(794).Comune = "BALDISSERO D'ALBA"       'A589 - CN
        DF_CodiceFiscale_Funzioni.ElencoComuni(794).Provincia = "CN"
        DF_CodiceFiscale_Funzioni.ElencoComuni(794).Codice = "A589"
        DF_CodiceFiscale_Funzioni.ElencoComuni(794).CAP = "12040"

        DF_CodiceFiscale_Funzioni.ElencoComuni(795).Comune = "BALDISSERO TORINESE"       'A591 - TO
        DF_CodiceFiscale_Funzioni.ElencoComuni(795).Provincia = "TO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(795).Codice = "A591"
        DF_CodiceFiscale_Funzioni.ElencoComuni(795).CAP = "10020"

        DF_CodiceFiscale_Funzioni.ElencoComuni(796).Comune = "BALESTRATE"       'A592 - PA
        DF_CodiceFiscale_Funzioni.ElencoComuni(796).Provincia = "PA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(796).Codice = "A592"
        DF_CodiceFiscale_Funzioni.ElencoComuni(796).CAP = "90041"

        DF_CodiceFiscale_Funzioni.ElencoComuni(797).Comune = "BALESTRINO"       'A593 - SV
        DF_CodiceFiscale_Funzioni.ElencoComuni(797).Provincia = "SV"
        DF_CodiceFiscale_Funzioni.ElencoComuni(797).Codice = "A593"
        DF_CodiceFiscale_Funzioni.ElencoComuni(797).CAP = "17020"

        DF_CodiceFiscale_Funzioni.ElencoComuni(798).Comune = "BALLABIO"       'A594 - CO
        DF_CodiceFiscale_Funzioni.ElencoComuni(798).Provincia = "CO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(798).Codice = "A594"
        DF_CodiceFiscale_Funzioni.ElencoComuni(798).CAP = ""

        ' BALLABIO uses one code for two provinces, A594 with CO and then with LC. Only the LC row
        ' carries "23811", so a first-match lookup on A594 reaches the CO row, which has no CAP.
        DF_CodiceFiscale_Funzioni.ElencoComuni(799).Comune = "BALLABIO"       'A594 - LC
        DF_CodiceFiscale_Funzioni.ElencoComuni(799).Provincia = "LC"
        DF_CodiceFiscale_Funzioni.ElencoComuni(799).Codice = "A594"
        DF_CodiceFiscale_Funzioni.ElencoComuni(799).CAP = "23811"

        DF_CodiceFiscale_Funzioni.ElencoComuni(800).Comune = "BALLABIO INFERIORE"       'A595 - CO
        DF_CodiceFiscale_Funzioni.ElencoComuni(800).Provincia = "CO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(800).Codice = "A595"
        DF_CodiceFiscale_Funzioni.ElencoComuni(800).CAP = ""

        DF_CodiceFiscale_Funzioni.ElencoComuni(801).Comune = "BALLABIO SUPERIORE"       'A596 - CO
        DF_CodiceFiscale_Funzioni.ElencoComuni(801).Provincia = "CO"
        DF_CodiceFiscale_Funzioni.ElencoComuni(801).Codice = "A596"
        DF_CodiceFiscale_Funzioni.ElencoComuni(801).CAP = ""

        ' 802 is the highest index written here, so the array's upper bound must reach it; with
        ' 602 as the lowest, this fixes the 201-row span. BALLAO's "09040" is one more CAP whose
        ' leading zero only the String field preserves.
        DF_CodiceFiscale_Funzioni.ElencoComuni(802).Comune = "BALLAO"       'A597 - CA
        DF_CodiceFiscale_Funzioni.ElencoComuni(802).Provincia = "CA"
        DF_CodiceFiscale_Funzioni.ElencoComuni(802).Codice = "A597"
        DF_CodiceFiscale_Funzioni.ElencoComuni(802).CAP = "09040"
    End Sub
End Module
