' Fills a contiguous block of the ElencoComuni table, indices 4019 through 4219, with fixed rows
' of four strings each: Comune, Provincia, Codice and CAP. Rows are placed in ascending ordinal
' order of Comune, so an entry added here must go at the index that keeps that order, with every
' later index in the block moved up by one. Codice is not unique: one value can appear on several
' rows under different Comune spellings or different Provincia values, and one Comune can carry
' different Codice values in different Provincia. A CAP is present on some rows and is an empty
' string on the rest.
Partial Module CodiciComuni

    ''' <summary>
    ''' Writes 201 rows, one per index from 4019 to 4219, each index exactly once and none skipped,
    ''' with no branching and no reads of existing values, so running it again gives the same
    ''' result. Every index written must already exist in ElencoComuni when this runs, or the first
    ''' assignment past its upper bound throws. Being Private, it can be called only from code
    ''' inside CodiciComuni, which spans every partial part of the module.
    ''' </summary>
    Private Sub Codici_20()
        ' Rows 4019 and 4020 share Codice "D025" under two different Comune spellings, and only
        ' the second has a CAP. A lookup by Codice alone can therefore return more than one row,
        ' and code that needs a CAP has to choose a row whose CAP is not empty rather than take
        ' the first match.
        ElencoComuni(4019).Comune = "CORNIGLIANO"
        ElencoComuni(4019).Provincia = "GE"
        ElencoComuni(4019).Codice = "D025"
        ' The empty CAP is set explicitly to "", not left as Nothing, so on this row CAP.Length is
        ' 0 and a test such as CAP = "" is true without a null check. The same empty-string rule
        ' holds for every row in this block that has no CAP.
        ElencoComuni(4019).CAP = ""

        ElencoComuni(4020).Comune = "CORNIGLIANO LIGURE"
        ElencoComuni(4020).Provincia = "GE"
        ElencoComuni(4020).Codice = "D025"
        ElencoComuni(4020).CAP = "16152"

        ElencoComuni(4021).Comune = "CORNIGLIO"
        ElencoComuni(4021).Provincia = "PR"
        ElencoComuni(4021).Codice = "D026"
        ElencoComuni(4021).CAP = "43021"

        ElencoComuni(4022).Comune = "CORNO DI ROSAZZO"
        ElencoComuni(4022).Provincia = "UD"
        ElencoComuni(4022).Codice = "D027"
        ElencoComuni(4022).CAP = "33040"

        ' Rows 4023 and 4024 have the same Comune and the same Codice "D028" but different
        ' Provincia ("MI" then "LO"). Rows with the same Comune are not ordered by Provincia,
        ' since "MI" comes before "LO" here. In every such same-name, same-code pair in this
        ' block, only the second row carries a CAP, for example "26846" on 4024.
        ElencoComuni(4023).Comune = "CORNO GIOVINE"
        ElencoComuni(4023).Provincia = "MI"
        ElencoComuni(4023).Codice = "D028"
        ElencoComuni(4023).CAP = ""

        ElencoComuni(4024).Comune = "CORNO GIOVINE"
        ElencoComuni(4024).Provincia = "LO"
        ElencoComuni(4024).Codice = "D028"
        ElencoComuni(4024).CAP = "26846"

        ElencoComuni(4025).Comune = "CORNOVECCHIO"
        ElencoComuni(4025).Provincia = "MI"
        ElencoComuni(4025).Codice = "D029"
        ElencoComuni(4025).CAP = ""

        ElencoComuni(4026).Comune = "CORNOVECCHIO"
        ElencoComuni(4026).Provincia = "LO"
        ElencoComuni(4026).Codice = "D029"
        ElencoComuni(4026).CAP = "26847"

        ElencoComuni(4027).Comune = "CORNUDA"
        ElencoComuni(4027).Provincia = "TV"
        ElencoComuni(4027).Codice = "D030"
        ElencoComuni(4027).CAP = "31041"

        ElencoComuni(4028).Comune = "CORONA"
        ElencoComuni(4028).Provincia = "GO"
        ElencoComuni(4028).Codice = "D031"
        ElencoComuni(4028).CAP = "34070"

        ' The Comune value joins two name forms with " * ", so the whole string is stored as one
        ' value. A search on either form alone will not equal this string, and only a substring or
        ' split match on " * " would find it. The CAP is empty.
        ElencoComuni(4029).Comune = "CORONA ALLA MUTA * GRAUN"
        ElencoComuni(4029).Provincia = "BZ"
        ElencoComuni(4029).Codice = "D032"
        ElencoComuni(4029).CAP = ""

        ElencoComuni(4030).Comune = "CORONATE"
        ElencoComuni(4030).Provincia = "MI"
        ElencoComuni(4030).Codice = "D033"
        ElencoComuni(4030).CAP = ""

        ElencoComuni(4031).Comune = "CORPI SANTI DI CREMONA"
        ElencoComuni(4031).Provincia = "CR"
        ElencoComuni(4031).Codice = "D034"
        ElencoComuni(4031).CAP = ""

        ElencoComuni(4032).Comune = "CORPI SANTI DI MILANO"
        ElencoComuni(4032).Provincia = "MI"
        ElencoComuni(4032).Codice = "D035"
        ElencoComuni(4032).CAP = ""

        ElencoComuni(4033).Comune = "CORPI SANTI DI PAVIA"
        ElencoComuni(4033).Provincia = "PV"
        ElencoComuni(4033).Codice = "D036"
        ElencoComuni(4033).CAP = ""

        ' Row 4034 repeats every field of row 4033 ("CORPI SANTI DI PAVIA", "PV", "D036", ""). Any
        ' comparison on one or more of the four fields therefore matches both indices. A count of
        ' distinct rows in this block is one lower than the count of indices.
        ElencoComuni(4034).Comune = "CORPI SANTI DI PAVIA"
        ElencoComuni(4034).Provincia = "PV"
        ElencoComuni(4034).Codice = "D036"
        ElencoComuni(4034).CAP = ""

        ElencoComuni(4035).Comune = "CORREGGIO"
        ElencoComuni(4035).Provincia = "RE"
        ElencoComuni(4035).Codice = "D037"
        ElencoComuni(4035).CAP = "42015"

        ElencoComuni(4036).Comune = "CORREZZANA"
        ElencoComuni(4036).Provincia = "MI"
        ElencoComuni(4036).Codice = "D038"
        ElencoComuni(4036).CAP = "20050"

        ElencoComuni(4037).Comune = "CORREZZO"
        ElencoComuni(4037).Provincia = "VR"
        ElencoComuni(4037).Codice = "D039"
        ElencoComuni(4037).CAP = "37060"

        ElencoComuni(4038).Comune = "CORREZZOLA"
        ElencoComuni(4038).Provincia = "PD"
        ElencoComuni(4038).Codice = "D040"
        ElencoComuni(4038).CAP = "35020"

        ElencoComuni(4039).Comune = "CORRIDO"
        ElencoComuni(4039).Provincia = "CO"
        ElencoComuni(4039).Codice = "D041"
        ElencoComuni(4039).CAP = "22010"

        ElencoComuni(4040).Comune = "CORRIDONIA"
        ElencoComuni(4040).Provincia = "MC"
        ElencoComuni(4040).Codice = "D042"
        ElencoComuni(4040).CAP = "62014"

        ElencoComuni(4041).Comune = "CORROPOLI"
        ElencoComuni(4041).Provincia = "TE"
        ElencoComuni(4041).Codice = "D043"
        ElencoComuni(4041).CAP = "64013"

        ElencoComuni(4042).Comune = "CORSANO"
        ElencoComuni(4042).Provincia = "LE"
        ElencoComuni(4042).Codice = "D044"
        ElencoComuni(4042).CAP = "73033"

        ElencoComuni(4043).Comune = "CORSICO"
        ElencoComuni(4043).Provincia = "MI"
        ElencoComuni(4043).Codice = "D045"
        ElencoComuni(4043).CAP = "20094"

        ElencoComuni(4044).Comune = "CORSIONE"
        ElencoComuni(4044).Provincia = "AT"
        ElencoComuni(4044).Codice = "D046"
        ElencoComuni(4044).CAP = "14020"

        ElencoComuni(4045).Comune = "CORTABBIO"
        ElencoComuni(4045).Provincia = "CO"
        ElencoComuni(4045).Codice = "D047"
        ElencoComuni(4045).CAP = ""

        ' Rows 4046 and 4047 both use Codice "D048" with " * "-joined names of different lengths.
        ' The longer name sorts after the shorter one because the strings agree up to the end of
        ' the shorter name's first part and then differ at the space versus " S". Neither row has
        ' a CAP.
        ElencoComuni(4046).Comune = "CORTACCIA * KURTATSCH"
        ElencoComuni(4046).Provincia = "BZ"
        ElencoComuni(4046).Codice = "D048"
        ElencoComuni(4046).CAP = ""

        ElencoComuni(4047).Comune = "CORTACCIA SULLA STRADA DEL VINO * KURTATSCH AN DER WEINSTRASSE"
        ElencoComuni(4047).Provincia = "BZ"
        ElencoComuni(4047).Codice = "D048"
        ElencoComuni(4047).CAP = ""

        ElencoComuni(4048).Comune = "CORTALE"
        ElencoComuni(4048).Provincia = "CZ"
        ElencoComuni(4048).Codice = "D049"
        ElencoComuni(4048).CAP = "88024"

        ElencoComuni(4049).Comune = "CORTANDONE"
        ElencoComuni(4049).Provincia = "AT"
        ElencoComuni(4049).Codice = "D050"
        ElencoComuni(4049).CAP = "14013"

        ElencoComuni(4050).Comune = "CORTANZE"
        ElencoComuni(4050).Provincia = "AT"
        ElencoComuni(4050).Codice = "D051"
        ElencoComuni(4050).CAP = "14020"

        ElencoComuni(4051).Comune = "CORTAZZONE"
        ElencoComuni(4051).Provincia = "AT"
        ElencoComuni(4051).Codice = "D052"
        ElencoComuni(4051).CAP = "14010"

        ElencoComuni(4052).Comune = "CORTE"
        ElencoComuni(4052).Provincia = "BG"
        ElencoComuni(4052).Codice = "D053"
        ElencoComuni(4052).CAP = ""

        ElencoComuni(4053).Comune = "CORTE BRUGNATELLA"
        ElencoComuni(4053).Provincia = "PC"
        ElencoComuni(4053).Codice = "D054"
        ElencoComuni(4053).CAP = "29020"

        ElencoComuni(4054).Comune = "CORTE DE' CORTESI"
        ElencoComuni(4054).Provincia = "CR"
        ElencoComuni(4054).Codice = "D055"
        ElencoComuni(4054).CAP = "26020"

        ElencoComuni(4055).Comune = "CORTE DE' CORTESI CON CIGNONE"
        ElencoComuni(4055).Provincia = "CR"
        ElencoComuni(4055).Codice = "D056"
        ElencoComuni(4055).CAP = ""

        ElencoComuni(4056).Comune = "CORTE DE' FRATI"
        ElencoComuni(4056).Provincia = "CR"
        ElencoComuni(4056).Codice = "D057"
        ElencoComuni(4056).CAP = "26010"

        ElencoComuni(4057).Comune = "CORTE FRANCA"
        ElencoComuni(4057).Provincia = "BS"
        ElencoComuni(4057).Codice = "D058"
        ElencoComuni(4057).CAP = ""

        ElencoComuni(4058).Comune = "CORTE IN PUSTERIA * HOFERN"
        ElencoComuni(4058).Provincia = "BZ"
        ElencoComuni(4058).Codice = "D059"
        ElencoComuni(4058).CAP = ""

        ElencoComuni(4059).Comune = "CORTE MADAMA"
        ElencoComuni(4059).Provincia = "CR"
        ElencoComuni(4059).Codice = "D060"
        ElencoComuni(4059).CAP = ""

        ' Codice "D068" sits between "D060" and "D070" at this point, while "D061" through "D067"
        ' appear further down (4063 to 4071). Codice order does not follow row order, and no
        ' Codice can be worked out from an index. The sequence is fixed solely by the Comune sort.
        ElencoComuni(4060).Comune = "CORTE PALASIO"
        ElencoComuni(4060).Provincia = "MI"
        ElencoComuni(4060).Codice = "D068"
        ElencoComuni(4060).CAP = ""

        ElencoComuni(4061).Comune = "CORTE PALASIO"
        ElencoComuni(4061).Provincia = "LO"
        ElencoComuni(4061).Codice = "D068"
        ElencoComuni(4061).CAP = "26834"

        ' "CORTE SANT'ANDREA" comes before "CORTEMAGGIORE" because, after the shared "CORTE", a
        ' space (code 32) sorts below the letter "M" (code 77). Likewise, "CORTE DE' CORTESI"
        ' comes before "CORTE DE' CORTESI CON CIGNONE" because it is a prefix of the longer
        ' string. New rows must follow this character-code order, not a dictionary order that
        ' skips spaces.
        ElencoComuni(4062).Comune = "CORTE SANT'ANDREA"
        ElencoComuni(4062).Provincia = "MI"
        ElencoComuni(4062).Codice = "D070"
        ElencoComuni(4062).CAP = ""

        ElencoComuni(4063).Comune = "CORTEMAGGIORE"
        ElencoComuni(4063).Provincia = "PC"
        ElencoComuni(4063).Codice = "D061"
        ElencoComuni(4063).CAP = "29016"

        ElencoComuni(4064).Comune = "CORTEMILIA"
        ElencoComuni(4064).Provincia = "CN"
        ElencoComuni(4064).Codice = "D062"
        ElencoComuni(4064).CAP = "12074"

        ElencoComuni(4065).Comune = "CORTENEDOLO"
        ElencoComuni(4065).Provincia = "BS"
        ElencoComuni(4065).Codice = "D063"
        ElencoComuni(4065).CAP = "25048"

        ElencoComuni(4066).Comune = "CORTENO"
        ElencoComuni(4066).Provincia = "BS"
        ElencoComuni(4066).Codice = "D064"
        ElencoComuni(4066).CAP = ""

        ElencoComuni(4067).Comune = "CORTENO GOLGI"
        ElencoComuni(4067).Provincia = "BS"
        ElencoComuni(4067).Codice = "D064"
        ElencoComuni(4067).CAP = "25040"

        ElencoComuni(4068).Comune = "CORTENOVA"
        ElencoComuni(4068).Provincia = "CO"
        ElencoComuni(4068).Codice = "D065"
        ElencoComuni(4068).CAP = ""

        ElencoComuni(4069).Comune = "CORTENOVA"
        ElencoComuni(4069).Provincia = "LC"
        ElencoComuni(4069).Codice = "D065"
        ElencoComuni(4069).CAP = "23813"

        ElencoComuni(4070).Comune = "CORTENUOVA"
        ElencoComuni(4070).Provincia = "BG"
        ElencoComuni(4070).Codice = "D066"
        ElencoComuni(4070).CAP = "24050"

        ElencoComuni(4071).Comune = "CORTEOLONA"
        ElencoComuni(4071).Provincia = "PV"
        ElencoComuni(4071).Codice = "D067"
        ElencoComuni(4071).CAP = "27014"

        ElencoComuni(4072).Comune = "CORTERANZO"
        ElencoComuni(4072).Provincia = "AL"
        ElencoComuni(4072).Codice = "D069"
        ElencoComuni(4072).CAP = ""

        ElencoComuni(4073).Comune = "CORTETANO"
        ElencoComuni(4073).Provincia = "CR"
        ElencoComuni(4073).Codice = "D071"
        ElencoComuni(4073).CAP = ""

        ' Codice "D059" appears on row 4058 and again here on 4074, with Comune values that differ
        ' only in "CORTE" versus "CORTI". Because the sort is by name, rows sharing a Codice can
        ' be many indices apart. Gathering all rows for one Codice means scanning the whole table,
        ' not stepping to neighbouring indices.
        ElencoComuni(4074).Comune = "CORTI IN PUSTERIA * HOFERN"
        ElencoComuni(4074).Provincia = "BZ"
        ElencoComuni(4074).Codice = "D059"
        ElencoComuni(4074).CAP = ""

        ' "CORTICELLE" appears twice with different Codice values: "D072" for Provincia "AL" and
        ' "D073" for "BS". "D072" is also reused on 4078 by a different Comune in a third
        ' Provincia, "AT". Neither Comune nor Codice alone singles out a row here; Comune together
        ' with Provincia does (4075 versus 4076).
        ElencoComuni(4075).Comune = "CORTICELLE"
        ElencoComuni(4075).Provincia = "AL"
        ElencoComuni(4075).Codice = "D072"
        ElencoComuni(4075).CAP = ""

        ElencoComuni(4076).Comune = "CORTICELLE"
        ElencoComuni(4076).Provincia = "BS"
        ElencoComuni(4076).Codice = "D073"
        ElencoComuni(4076).CAP = ""

        ElencoComuni(4077).Comune = "CORTICELLE PIEVE"
        ElencoComuni(4077).Provincia = "BS"
        ElencoComuni(4077).Codice = "D073"
        ElencoComuni(4077).CAP = "25020"

        ElencoComuni(4078).Comune = "CORTIGLIONE"
        ElencoComuni(4078).Provincia = "AT"
        ElencoComuni(4078).Codice = "D072"
        ElencoComuni(4078).CAP = "14045"

        ElencoComuni(4079).Comune = "CORTILE SAN MARTINO"
        ElencoComuni(4079).Provincia = "PR"
        ElencoComuni(4079).Codice = "D074"
        ElencoComuni(4079).CAP = "43100"

        ElencoComuni(4080).Comune = "CORTINA ALL'ADIGE * KURTINIG"
        ElencoComuni(4080).Provincia = "BZ"
        ElencoComuni(4080).Codice = "D075"
        ElencoComuni(4080).CAP = ""

        ' Codice "A266" breaks the run of "D" values around it. The first letter of a Codice is
        ' not tied to the first letter of the Comune or to this row's place in the block, so a
        ' range check on the Codice prefix cannot be used to find this block.
        ElencoComuni(4081).Comune = "CORTINA D'AMPEZZO"
        ElencoComuni(4081).Provincia = "BL"
        ElencoComuni(4081).Codice = "A266"
        ElencoComuni(4081).CAP = "32043"

        ElencoComuni(4082).Comune = "CORTINA SULLA STRADA DEL VINO * KURTINIG AN DER WEINSTRASSE"
        ElencoComuni(4082).Provincia = "BZ"
        ElencoComuni(4082).Codice = "D075"
        ElencoComuni(4082).CAP = ""

        ElencoComuni(4083).Comune = "CORTINO"
        ElencoComuni(4083).Provincia = "TE"
        ElencoComuni(4083).Codice = "D076"
        ElencoComuni(4083).CAP = "64040"

        ElencoComuni(4084).Comune = "CORTONA"
        ElencoComuni(4084).Provincia = "AR"
        ElencoComuni(4084).Codice = "D077"
        ElencoComuni(4084).CAP = "52044"

        ElencoComuni(4085).Comune = "CORVARA"
        ElencoComuni(4085).Provincia = "PE"
        ElencoComuni(4085).Codice = "D078"
        ElencoComuni(4085).CAP = "65020"

        ElencoComuni(4086).Comune = "CORVARA IN BADIA * CORVARA"
        ElencoComuni(4086).Provincia = "BZ"
        ElencoComuni(4086).Codice = "D079"
        ElencoComuni(4086).CAP = ""

        ElencoComuni(4087).Comune = "CORVARA IN PASSIRIA * RABENSTEIN"
        ElencoComuni(4087).Provincia = "BZ"
        ElencoComuni(4087).Codice = "D080"
        ElencoComuni(4087).CAP = ""

        ElencoComuni(4088).Comune = "CORVINO"
        ElencoComuni(4088).Provincia = "PV"
        ElencoComuni(4088).Codice = "D081"
        ElencoComuni(4088).CAP = ""

        ElencoComuni(4089).Comune = "CORVINO SAN QUIRICO"
        ElencoComuni(4089).Provincia = "PV"
        ElencoComuni(4089).Codice = "D081"
        ElencoComuni(4089).CAP = "27050"

        ElencoComuni(4090).Comune = "CORZANO"
        ElencoComuni(4090).Provincia = "BS"
        ElencoComuni(4090).Codice = "D082"
        ElencoComuni(4090).CAP = "25030"

        ElencoComuni(4091).Comune = "COSBANA"
        ElencoComuni(4091).Provincia = "GO"
        ElencoComuni(4091).Codice = "D084"
        ElencoComuni(4091).CAP = ""

        ElencoComuni(4092).Comune = "COSBANA NEL COLLIO"
        ElencoComuni(4092).Provincia = "GO"
        ElencoComuni(4092).Codice = "D084"
        ElencoComuni(4092).CAP = ""

        ElencoComuni(4093).Comune = "COSEANO"
        ElencoComuni(4093).Provincia = "UD"
        ElencoComuni(4093).Codice = "D085"
        ElencoComuni(4093).CAP = "33030"

        ElencoComuni(4094).Comune = "COSENZA"
        ElencoComuni(4094).Provincia = "CS"
        ElencoComuni(4094).Codice = "D086"
        ElencoComuni(4094).CAP = "87100"

        ' "COSIO" appears with Provincia "IM" and Codice "D087", and again with "SO" and "D088".
        ' Each of those codes reappears a few rows later on a longer name: "COSIO D'ARROSCIA"
        ' (4097, "D087") and "COSIO VALTELLINO" (4098, "D088"). Only 4098 of the four rows has a
        ' CAP.
        ElencoComuni(4095).Comune = "COSIO"
        ElencoComuni(4095).Provincia = "IM"
        ElencoComuni(4095).Codice = "D087"
        ElencoComuni(4095).CAP = ""

        ElencoComuni(4096).Comune = "COSIO"
        ElencoComuni(4096).Provincia = "SO"
        ElencoComuni(4096).Codice = "D088"
        ElencoComuni(4096).CAP = ""

        ElencoComuni(4097).Comune = "COSIO D'ARROSCIA"
        ElencoComuni(4097).Provincia = "IM"
        ElencoComuni(4097).Codice = "D087"
        ElencoComuni(4097).CAP = ""

        ElencoComuni(4098).Comune = "COSIO VALTELLINO"
        ElencoComuni(4098).Provincia = "SO"
        ElencoComuni(4098).Codice = "D088"
        ElencoComuni(4098).CAP = "23013"

        ElencoComuni(4099).Comune = "COSOLETO"
        ElencoComuni(4099).Provincia = "RC"
        ElencoComuni(4099).Codice = "D089"
        ElencoComuni(4099).CAP = "89050"

        ElencoComuni(4100).Comune = "COSSANA"
        ElencoComuni(4100).Provincia = "TS"
        ElencoComuni(4100).Codice = "D090"
        ElencoComuni(4100).CAP = ""

        ElencoComuni(4101).Comune = "COSSANO"
        ElencoComuni(4101).Provincia = "CO"
        ElencoComuni(4101).Codice = "D091"
        ElencoComuni(4101).CAP = ""

        ElencoComuni(4102).Comune = "COSSANO"
        ElencoComuni(4102).Provincia = "TO"
        ElencoComuni(4102).Codice = "D092"
        ElencoComuni(4102).CAP = ""

        ElencoComuni(4103).Comune = "COSSANO BELBO"
        ElencoComuni(4103).Provincia = "CN"
        ElencoComuni(4103).Codice = "D093"
        ElencoComuni(4103).CAP = "12054"

        ElencoComuni(4104).Comune = "COSSANO CANAVESE"
        ElencoComuni(4104).Provincia = "TO"
        ElencoComuni(4104).Codice = "D092"
        ElencoComuni(4104).CAP = "10010"

        ElencoComuni(4105).Comune = "COSSATO"
        ElencoComuni(4105).Provincia = "VC"
        ElencoComuni(4105).Codice = "D094"
        ElencoComuni(4105).CAP = ""

        ElencoComuni(4106).Comune = "COSSATO"
        ElencoComuni(4106).Provincia = "BI"
        ElencoComuni(4106).Codice = "D094"
        ElencoComuni(4106).CAP = "13836"

        ElencoComuni(4107).Comune = "COSSERIA"
        ElencoComuni(4107).Provincia = "SV"
        ElencoComuni(4107).Codice = "D095"
        ElencoComuni(4107).CAP = "17017"

        ElencoComuni(4108).Comune = "COSSIGNANO"
        ElencoComuni(4108).Provincia = "AP"
        ElencoComuni(4108).Codice = "D096"
        ElencoComuni(4108).CAP = "63030"

        ElencoComuni(4109).Comune = "COSSILA"
        ElencoComuni(4109).Provincia = "VC"
        ElencoComuni(4109).Codice = "D097"
        ElencoComuni(4109).CAP = ""

        ElencoComuni(4110).Comune = "COSSIRANO"
        ElencoComuni(4110).Provincia = "BS"
        ElencoComuni(4110).Codice = "D098"
        ElencoComuni(4110).CAP = "25030"

        ElencoComuni(4111).Comune = "COSSOGNO"
        ElencoComuni(4111).Provincia = "NO"
        ElencoComuni(4111).Codice = "D099"
        ElencoComuni(4111).CAP = ""

        ElencoComuni(4112).Comune = "COSSOGNO"
        ElencoComuni(4112).Provincia = "VB"
        ElencoComuni(4112).Codice = "D099"
        ElencoComuni(4112).CAP = "28801"

        ' CAP "07010" begins with a zero. Because CAP is stored as a string, that leading zero is
        ' kept. Converting it to a number would give 7010, which no longer matches the
        ' five-character value or compares equal to the string. The same holds for "06021" on 4140
        ' and "02040" on 4151.
        ElencoComuni(4113).Comune = "COSSOINE"
        ElencoComuni(4113).Provincia = "SS"
        ElencoComuni(4113).Codice = "D100"
        ElencoComuni(4113).CAP = "07010"

        ElencoComuni(4114).Comune = "COSSOMBRATO"
        ElencoComuni(4114).Provincia = "AT"
        ElencoComuni(4114).Codice = "D101"
        ElencoComuni(4114).CAP = "14020"

        ' Four rows named exactly "COSTA" carry four different Codice values, "D102" through
        ' "D105", one for each Provincia "AL", "BG", "IM" and "RO". Each code returns later on a
        ' longer name with the same Provincia: "D102" on 4137, "D103" on 4136, "D104" on 4126 and
        ' "D105" on 4127. None of the four plain "COSTA" rows has a CAP.
        ElencoComuni(4115).Comune = "COSTA"
        ElencoComuni(4115).Provincia = "AL"
        ElencoComuni(4115).Codice = "D102"
        ElencoComuni(4115).CAP = ""

        ElencoComuni(4116).Comune = "COSTA"
        ElencoComuni(4116).Provincia = "BG"
        ElencoComuni(4116).Codice = "D103"
        ElencoComuni(4116).CAP = ""

        ElencoComuni(4117).Comune = "COSTA"
        ElencoComuni(4117).Provincia = "IM"
        ElencoComuni(4117).Codice = "D104"
        ElencoComuni(4117).CAP = ""

        ElencoComuni(4118).Comune = "COSTA"
        ElencoComuni(4118).Provincia = "RO"
        ElencoComuni(4118).Codice = "D105"
        ElencoComuni(4118).CAP = ""

        ElencoComuni(4119).Comune = "COSTA AL LAMBRO"
        ElencoComuni(4119).Provincia = "MI"
        ElencoComuni(4119).Codice = "D106"
        ElencoComuni(4119).CAP = ""

        ' Here Provincia holds "*" instead of two letters. In this block the rows with Provincia
        ' "*" (4120, 4132, 4217) each have a Codice starting with "Z" and an empty CAP. Code that
        ' reads Provincia as a two-letter value has to allow for "*".
        ElencoComuni(4120).Comune = "COSTA D'AVORIO"
        ElencoComuni(4120).Provincia = "*"
        ElencoComuni(4120).Codice = "Z313"
        ElencoComuni(4120).CAP = ""

        ElencoComuni(4121).Comune = "COSTA DE' NOBILI"
        ElencoComuni(4121).Provincia = "PV"
        ElencoComuni(4121).Codice = "D109"
        ElencoComuni(4121).CAP = "27010"

        ' The Comune string joins two names with "=" rather than " * ". The row has a two-letter
        ' Provincia, "GB", together with a Codice starting with "Z". So in this block a "Z" Codice
        ' is not limited to rows whose Provincia is "*".
        ElencoComuni(4122).Comune = "COSTA DEI PIRATI=TRUCIAL STATES"
        ElencoComuni(4122).Provincia = "GB"
        ElencoComuni(4122).Codice = "Z215"
        ElencoComuni(4122).CAP = ""

        ElencoComuni(4123).Comune = "COSTA DI MEZZATE"
        ElencoComuni(4123).Provincia = "BG"
        ElencoComuni(4123).Codice = "D110"
        ElencoComuni(4123).CAP = "24060"

        ' Row 4124 repeats every field of row 4123, CAP "24060" included. Both sit next to row
        ' 4125, which shares Codice "D110" under a different Comune with an empty CAP. A Codice
        ' lookup for "D110" therefore returns three rows, two of them identical.
        ElencoComuni(4124).Comune = "COSTA DI MEZZATE"
        ElencoComuni(4124).Provincia = "BG"
        ElencoComuni(4124).Codice = "D110"
        ElencoComuni(4124).CAP = "24060"

        ElencoComuni(4125).Comune = "COSTA DI MONTICELLI"
        ElencoComuni(4125).Provincia = "BG"
        ElencoComuni(4125).Codice = "D110"
        ElencoComuni(4125).CAP = ""

        ElencoComuni(4126).Comune = "COSTA DI ONEGLIA"
        ElencoComuni(4126).Provincia = "IM"
        ElencoComuni(4126).Codice = "D104"
        ElencoComuni(4126).CAP = ""

        ElencoComuni(4127).Comune = "COSTA DI ROVIGO"
        ElencoComuni(4127).Provincia = "RO"
        ElencoComuni(4127).Codice = "D105"
        ElencoComuni(4127).CAP = "45023"

        ElencoComuni(4128).Comune = "COSTA LOMBARDA"
        ElencoComuni(4128).Provincia = "MI"
        ElencoComuni(4128).Codice = "D106"
        ElencoComuni(4128).CAP = ""

        ElencoComuni(4129).Comune = "COSTA MASNAGA"
        ElencoComuni(4129).Provincia = "CO"
        ElencoComuni(4129).Codice = "D112"
        ElencoComuni(4129).CAP = ""

        ElencoComuni(4130).Comune = "COSTA MASNAGA"
        ElencoComuni(4130).Provincia = "LC"
        ElencoComuni(4130).Codice = "D112"
        ElencoComuni(4130).CAP = "23845"

        ElencoComuni(4131).Comune = "COSTA RAINERA"
        ElencoComuni(4131).Provincia = "IM"
        ElencoComuni(4131).Codice = "D114"
        ElencoComuni(4131).CAP = ""

        ' This row, with Provincia "*", falls between "COSTA RAINERA" and "COSTA SAN ZENONE" only
        ' because of its Comune text. Rows with Provincia "*" are not grouped together but mixed
        ' in by name order, so finding all of them requires checking Provincia on every row.
        ElencoComuni(4132).Comune = "COSTA RICA"
        ElencoComuni(4132).Provincia = "*"
        ElencoComuni(4132).Codice = "Z503"
        ElencoComuni(4132).CAP = ""

        ElencoComuni(4133).Comune = "COSTA SAN ZENONE"
        ElencoComuni(4133).Provincia = "PV"
        ElencoComuni(4133).Codice = "D109"
        ElencoComuni(4133).CAP = ""

        ElencoComuni(4134).Comune = "COSTA SANT'ABRAMO"
        ElencoComuni(4134).Provincia = "CR"
        ElencoComuni(4134).Codice = "D115"
        ElencoComuni(4134).CAP = ""

        ElencoComuni(4135).Comune = "COSTA SERINA"
        ElencoComuni(4135).Provincia = "BG"
        ElencoComuni(4135).Codice = "D111"
        ElencoComuni(4135).CAP = ""

        ElencoComuni(4136).Comune = "COSTA VALLE IMAGNA"
        ElencoComuni(4136).Provincia = "BG"
        ElencoComuni(4136).Codice = "D103"
        ElencoComuni(4136).CAP = "24030"

        ElencoComuni(4137).Comune = "COSTA VESCOVATO"
        ElencoComuni(4137).Provincia = "AL"
        ElencoComuni(4137).Codice = "D102"
        ElencoComuni(4137).CAP = "15050"

        ElencoComuni(4138).Comune = "COSTA VOLPINO"
        ElencoComuni(4138).Provincia = "BG"
        ElencoComuni(4138).Codice = "D117"
        ElencoComuni(4138).CAP = "24062"

        ElencoComuni(4139).Comune = "COSTABISSARA"
        ElencoComuni(4139).Provincia = "VI"
        ElencoComuni(4139).Codice = "D107"
        ElencoComuni(4139).CAP = "36030"

        ElencoComuni(4140).Comune = "COSTACCIARO"
        ElencoComuni(4140).Provincia = "PG"
        ElencoComuni(4140).Codice = "D108"
        ElencoComuni(4140).CAP = "06021"

        ElencoComuni(4141).Comune = "COSTANZANA"
        ElencoComuni(4141).Provincia = "VC"
        ElencoComuni(4141).Codice = "D113"
        ElencoComuni(4141).CAP = "13033"

        ' "COSTARAINERA" and "COSTA RAINERA" (4131) differ only by the space and share Codice
        ' "D114". Since the space sorts first, the spaced form comes eleven rows earlier. Only
        ' this later row has a CAP ("18017"), so a name match that ignores spaces would find both.
        ElencoComuni(4142).Comune = "COSTARAINERA"
        ElencoComuni(4142).Provincia = "IM"
        ElencoComuni(4142).Codice = "D114"
        ElencoComuni(4142).CAP = "18017"

        ElencoComuni(4143).Comune = "COSTASAVINA"
        ElencoComuni(4143).Provincia = "TN"
        ElencoComuni(4143).Codice = "D116"
        ElencoComuni(4143).CAP = "38057"

        ElencoComuni(4144).Comune = "COSTERMANO"
        ElencoComuni(4144).Provincia = "VR"
        ElencoComuni(4144).Codice = "D118"
        ElencoComuni(4144).CAP = "37010"

        ElencoComuni(4145).Comune = "COSTIGLIOLE D'ASTI"
        ElencoComuni(4145).Provincia = "AT"
        ElencoComuni(4145).Codice = "D119"
        ElencoComuni(4145).CAP = "14055"

        ElencoComuni(4146).Comune = "COSTIGLIOLE SALUZZO"
        ElencoComuni(4146).Provincia = "CN"
        ElencoComuni(4146).Codice = "D120"
        ElencoComuni(4146).CAP = "12024"

        ElencoComuni(4147).Comune = "COTIGNOLA"
        ElencoComuni(4147).Provincia = "RA"
        ElencoComuni(4147).Codice = "D121"
        ElencoComuni(4147).CAP = "48010"

        ElencoComuni(4148).Comune = "COTRONE"
        ElencoComuni(4148).Provincia = "CZ"
        ElencoComuni(4148).Codice = "D122"
        ElencoComuni(4148).CAP = ""

        ElencoComuni(4149).Comune = "COTRONEI"
        ElencoComuni(4149).Provincia = "CZ"
        ElencoComuni(4149).Codice = "D123"
        ElencoComuni(4149).CAP = ""

        ElencoComuni(4150).Comune = "COTRONEI"
        ElencoComuni(4150).Provincia = "KR"
        ElencoComuni(4150).Codice = "D123"
        ElencoComuni(4150).CAP = "88836"

        ElencoComuni(4151).Comune = "COTTANELLO"
        ElencoComuni(4151).Provincia = "RI"
        ElencoComuni(4151).Codice = "D124"
        ElencoComuni(4151).CAP = "02040"

        ' Codice values "D012" here and "C401" on the next row are not in the surrounding "D12x"
        ' range. This again shows that a row's Codice follows neither from its index nor from its
        ' neighbours' codes.
        ElencoComuni(4152).Comune = "COURMAYEUR"
        ElencoComuni(4152).Provincia = "AO"
        ElencoComuni(4152).Codice = "D012"
        ElencoComuni(4152).CAP = "11013"

        ElencoComuni(4153).Comune = "COVELANO * GOEFLAN"
        ElencoComuni(4153).Provincia = "BZ"
        ElencoComuni(4153).Codice = "C401"
        ElencoComuni(4153).CAP = ""

        ElencoComuni(4154).Comune = "COVELO"
        ElencoComuni(4154).Provincia = "TN"
        ElencoComuni(4154).Codice = "D125"
        ElencoComuni(4154).CAP = ""

        ElencoComuni(4155).Comune = "COVO"
        ElencoComuni(4155).Provincia = "BG"
        ElencoComuni(4155).Codice = "D126"
        ElencoComuni(4155).CAP = "24050"

        ElencoComuni(4156).Comune = "COZZO"
        ElencoComuni(4156).Provincia = "PV"
        ElencoComuni(4156).Codice = "D127"
        ElencoComuni(4156).CAP = "27030"

        ElencoComuni(4157).Comune = "CRACO"
        ElencoComuni(4157).Provincia = "MT"
        ElencoComuni(4157).Codice = "D128"
        ElencoComuni(4157).CAP = "75010"

        ElencoComuni(4158).Comune = "CRANA"
        ElencoComuni(4158).Provincia = "NO"
        ElencoComuni(4158).Codice = "D129"
        ElencoComuni(4158).CAP = ""

        ElencoComuni(4159).Comune = "CRANA CATTUGNO"
        ElencoComuni(4159).Provincia = "NO"
        ElencoComuni(4159).Codice = "D130"
        ElencoComuni(4159).CAP = ""

        ElencoComuni(4160).Comune = "CRANDOLA"
        ElencoComuni(4160).Provincia = "CO"
        ElencoComuni(4160).Codice = "D131"
        ElencoComuni(4160).CAP = ""

        ' Codice "D131" appears on three consecutive rows: "CRANDOLA" and "CRANDOLA VALSASSINA"
        ' with Provincia "CO", then "CRANDOLA VALSASSINA" with "LC". Only the last of the three
        ' has a CAP ("23832"), which fits the same-name pair rule seen earlier in the block.
        ElencoComuni(4161).Comune = "CRANDOLA VALSASSINA"
        ElencoComuni(4161).Provincia = "CO"
        ElencoComuni(4161).Codice = "D131"
        ElencoComuni(4161).CAP = ""

        ElencoComuni(4162).Comune = "CRANDOLA VALSASSINA"
        ElencoComuni(4162).Provincia = "LC"
        ElencoComuni(4162).Codice = "D131"
        ElencoComuni(4162).CAP = "23832"

        ElencoComuni(4163).Comune = "CRAVAGLIANA"
        ElencoComuni(4163).Provincia = "VC"
        ElencoComuni(4163).Codice = "D132"
        ElencoComuni(4163).CAP = "13020"

        ElencoComuni(4164).Comune = "CRAVANZANA"
        ElencoComuni(4164).Provincia = "CN"
        ElencoComuni(4164).Codice = "D133"
        ElencoComuni(4164).CAP = "12050"

        ElencoComuni(4165).Comune = "CRAVEGGIA"
        ElencoComuni(4165).Provincia = "NO"
        ElencoComuni(4165).Codice = "D134"
        ElencoComuni(4165).CAP = ""

        ElencoComuni(4166).Comune = "CRAVEGGIA"
        ElencoComuni(4166).Provincia = "VB"
        ElencoComuni(4166).Codice = "D134"
        ElencoComuni(4166).CAP = "28852"

        ElencoComuni(4167).Comune = "CRAVEGNA"
        ElencoComuni(4167).Provincia = "NO"
        ElencoComuni(4167).Codice = "D135"
        ElencoComuni(4167).CAP = ""

        ElencoComuni(4168).Comune = "CREAZZO"
        ElencoComuni(4168).Provincia = "VI"
        ElencoComuni(4168).Codice = "D136"
        ElencoComuni(4168).CAP = "36051"

        ElencoComuni(4169).Comune = "CRECCHIO"
        ElencoComuni(4169).Provincia = "CH"
        ElencoComuni(4169).Codice = "D137"
        ElencoComuni(4169).CAP = "66014"

        ElencoComuni(4170).Comune = "CREDA"
        ElencoComuni(4170).Provincia = "GO"
        ElencoComuni(4170).Codice = "D138"
        ElencoComuni(4170).CAP = ""

        ElencoComuni(4171).Comune = "CREDARO"
        ElencoComuni(4171).Provincia = "BG"
        ElencoComuni(4171).Codice = "D139"
        ElencoComuni(4171).CAP = "24060"

        ElencoComuni(4172).Comune = "CREDERA"
        ElencoComuni(4172).Provincia = "CR"
        ElencoComuni(4172).Codice = "D140"
        ElencoComuni(4172).CAP = ""

        ' Codice "M252" sits between "D140" (4172) and "D141" (4174). The row's position comes
        ' from "CREDERA CON" sorting between "CREDERA" and "CREDERA RUBBIANO", since a space comes
        ' before "R".
        ElencoComuni(4173).Comune = "CREDERA CON ROVERETO"
        ElencoComuni(4173).Provincia = "CR"
        ElencoComuni(4173).Codice = "M252"
        ElencoComuni(4173).CAP = ""

        ElencoComuni(4174).Comune = "CREDERA RUBBIANO"
        ElencoComuni(4174).Provincia = "CR"
        ElencoComuni(4174).Codice = "D141"
        ElencoComuni(4174).CAP = "26010"

        ElencoComuni(4175).Comune = "CREMA"
        ElencoComuni(4175).Provincia = "CR"
        ElencoComuni(4175).Codice = "D142"
        ElencoComuni(4175).CAP = "26013"

        ElencoComuni(4176).Comune = "CREMELLA"
        ElencoComuni(4176).Provincia = "CO"
        ElencoComuni(4176).Codice = "D143"
        ElencoComuni(4176).CAP = ""

        ElencoComuni(4177).Comune = "CREMELLA"
        ElencoComuni(4177).Provincia = "LC"
        ElencoComuni(4177).Codice = "D143"
        ElencoComuni(4177).CAP = "23894"

        ElencoComuni(4178).Comune = "CREMENAGA"
        ElencoComuni(4178).Provincia = "VA"
        ElencoComuni(4178).Codice = "D144"
        ElencoComuni(4178).CAP = "21030"

        ElencoComuni(4179).Comune = "CREMENO"
        ElencoComuni(4179).Provincia = "CO"
        ElencoComuni(4179).Codice = "D145"
        ElencoComuni(4179).CAP = ""

        ElencoComuni(4180).Comune = "CREMENO"
        ElencoComuni(4180).Provincia = "LC"
        ElencoComuni(4180).Codice = "D145"
        ElencoComuni(4180).CAP = "23814"

        ElencoComuni(4181).Comune = "CREMEZZANO"
        ElencoComuni(4181).Provincia = "BS"
        ElencoComuni(4181).Codice = "D146"
        ElencoComuni(4181).CAP = ""

        ElencoComuni(4182).Comune = "CREMIA"
        ElencoComuni(4182).Provincia = "CO"
        ElencoComuni(4182).Codice = "D147"
        ElencoComuni(4182).CAP = "22010"

        ElencoComuni(4183).Comune = "CREMNAGO"
        ElencoComuni(4183).Provincia = "CO"
        ElencoComuni(4183).Codice = "D148"
        ElencoComuni(4183).CAP = "22044"

        ElencoComuni(4184).Comune = "CREMOLINO"
        ElencoComuni(4184).Provincia = "AL"
        ElencoComuni(4184).Codice = "D149"
        ElencoComuni(4184).CAP = "15010"

        ElencoComuni(4185).Comune = "CREMONA"
        ElencoComuni(4185).Provincia = "CR"
        ElencoComuni(4185).Codice = "D150"
        ElencoComuni(4185).CAP = "26100"

        ' "CREMONA ED UNITI" shares Codice "D150" with "CREMONA" on the row above, but here the
        ' first row carries the CAP ("26100") and the second does not. When two different Comune
        ' values share a code, the CAP can be on either row, so code must not assume it is on the
        ' later one.
        ElencoComuni(4186).Comune = "CREMONA ED UNITI"
        ElencoComuni(4186).Provincia = "CR"
        ElencoComuni(4186).Codice = "D150"
        ElencoComuni(4186).CAP = ""

        ElencoComuni(4187).Comune = "CREMOSANO"
        ElencoComuni(4187).Provincia = "CR"
        ElencoComuni(4187).Codice = "D151"
        ElencoComuni(4187).CAP = "26010"

        ElencoComuni(4188).Comune = "CRENNA"
        ElencoComuni(4188).Provincia = "VA"
        ElencoComuni(4188).Codice = "D152"
        ElencoComuni(4188).CAP = ""

        ElencoComuni(4189).Comune = "CRENOVIZZA"
        ElencoComuni(4189).Provincia = "TS"
        ElencoComuni(4189).Codice = "D153"
        ElencoComuni(4189).CAP = ""

        ElencoComuni(4190).Comune = "CRESCENTINO"
        ElencoComuni(4190).Provincia = "VC"
        ElencoComuni(4190).Codice = "D154"
        ElencoComuni(4190).CAP = "13044"

        ElencoComuni(4191).Comune = "CRESCENZAGO"
        ElencoComuni(4191).Provincia = "MI"
        ElencoComuni(4191).Codice = "D155"
        ElencoComuni(4191).CAP = "20127"

        ElencoComuni(4192).Comune = "CRESPADORO"
        ElencoComuni(4192).Provincia = "VI"
        ElencoComuni(4192).Codice = "D156"
        ElencoComuni(4192).CAP = "36070"

        ElencoComuni(4193).Comune = "CRESPANO"
        ElencoComuni(4193).Provincia = "TV"
        ElencoComuni(4193).Codice = "D157"
        ElencoComuni(4193).CAP = ""

        ElencoComuni(4194).Comune = "CRESPANO DEL GRAPPA"
        ElencoComuni(4194).Provincia = "TV"
        ElencoComuni(4194).Codice = "D157"
        ElencoComuni(4194).CAP = "31017"

        ' Codice "D157" covers three consecutive "CRESPANO" spellings, and only the middle one
        ' (4194) has a CAP ("31017"). Choosing a CAP by Codice therefore means skipping empty
        ' values in both directions, not just taking the first or last row of the group.
        ElencoComuni(4195).Comune = "CRESPANO VENETO"
        ElencoComuni(4195).Provincia = "TV"
        ElencoComuni(4195).Codice = "D157"
        ElencoComuni(4195).CAP = ""

        ElencoComuni(4196).Comune = "CRESPELLANO"
        ElencoComuni(4196).Provincia = "BO"
        ElencoComuni(4196).Codice = "D158"
        ElencoComuni(4196).CAP = "40056"

        ElencoComuni(4197).Comune = "CRESPIATICA"
        ElencoComuni(4197).Provincia = "MI"
        ElencoComuni(4197).Codice = "D159"
        ElencoComuni(4197).CAP = ""

        ElencoComuni(4198).Comune = "CRESPIATICA"
        ElencoComuni(4198).Provincia = "LO"
        ElencoComuni(4198).Codice = "D159"
        ElencoComuni(4198).CAP = "26835"

        ElencoComuni(4199).Comune = "CRESPINA"
        ElencoComuni(4199).Provincia = "PI"
        ElencoComuni(4199).Codice = "D160"
        ElencoComuni(4199).CAP = "56040"

        ElencoComuni(4200).Comune = "CRESPINO"
        ElencoComuni(4200).Provincia = "RO"
        ElencoComuni(4200).Codice = "D161"
        ElencoComuni(4200).CAP = "45030"

        ElencoComuni(4201).Comune = "CRESSA"
        ElencoComuni(4201).Provincia = "NO"
        ElencoComuni(4201).Codice = "D162"
        ElencoComuni(4201).CAP = "28012"

        ElencoComuni(4202).Comune = "CRESSOGNO"
        ElencoComuni(4202).Provincia = "CO"
        ElencoComuni(4202).Codice = "D163"
        ElencoComuni(4202).CAP = ""

        ElencoComuni(4203).Comune = "CRETO"
        ElencoComuni(4203).Provincia = "TN"
        ElencoComuni(4203).Codice = "D164"
        ElencoComuni(4203).CAP = ""

        ElencoComuni(4204).Comune = "CREVACUORE"
        ElencoComuni(4204).Provincia = "VC"
        ElencoComuni(4204).Codice = "D165"
        ElencoComuni(4204).CAP = ""

        ElencoComuni(4205).Comune = "CREVACUORE"
        ElencoComuni(4205).Provincia = "BI"
        ElencoComuni(4205).Codice = "D165"
        ElencoComuni(4205).CAP = "13864"

        ElencoComuni(4206).Comune = "CREVALCORE"
        ElencoComuni(4206).Provincia = "BO"
        ElencoComuni(4206).Codice = "D166"
        ElencoComuni(4206).CAP = "40014"

        ElencoComuni(4207).Comune = "CREVENNA"
        ElencoComuni(4207).Provincia = "CO"
        ElencoComuni(4207).Codice = "D167"
        ElencoComuni(4207).CAP = ""

        ' "CREVOLA" appears with Provincia "NO" and Codice "D168", and again with "VC" and "D169".
        ' "D168" is then reused on 4210, 4212 and 4213, and "D169" on 4211, so these six rows form
        ' two Codice groups that overlap in name order.
        ElencoComuni(4208).Comune = "CREVOLA"
        ElencoComuni(4208).Provincia = "NO"
        ElencoComuni(4208).Codice = "D168"
        ElencoComuni(4208).CAP = ""

        ElencoComuni(4209).Comune = "CREVOLA"
        ElencoComuni(4209).Provincia = "VC"
        ElencoComuni(4209).Codice = "D169"
        ElencoComuni(4209).CAP = ""

        ElencoComuni(4210).Comune = "CREVOLA D'OSSOLA"
        ElencoComuni(4210).Provincia = "NO"
        ElencoComuni(4210).Codice = "D168"
        ElencoComuni(4210).CAP = ""

        ElencoComuni(4211).Comune = "CREVOLA SESIA"
        ElencoComuni(4211).Provincia = "VC"
        ElencoComuni(4211).Codice = "D169"
        ElencoComuni(4211).CAP = ""

        ElencoComuni(4212).Comune = "CREVOLADOSSOLA"
        ElencoComuni(4212).Provincia = "NO"
        ElencoComuni(4212).Codice = "D168"
        ElencoComuni(4212).CAP = ""

        ' This row ends the four-row "D168" group (4208, 4210, 4212, 4213). It is the only row in
        ' that group with Provincia "VB" and the only one with a CAP ("28865").
        ElencoComuni(4213).Comune = "CREVOLADOSSOLA"
        ElencoComuni(4213).Provincia = "VB"
        ElencoComuni(4213).Codice = "D168"
        ElencoComuni(4213).CAP = "28865"

        ElencoComuni(4214).Comune = "CRISPANO"
        ElencoComuni(4214).Provincia = "NA"
        ElencoComuni(4214).Codice = "D170"
        ElencoComuni(4214).CAP = "80020"

        ElencoComuni(4215).Comune = "CRISPIANO"
        ElencoComuni(4215).Provincia = "TA"
        ElencoComuni(4215).Codice = "D171"
        ElencoComuni(4215).CAP = "74012"

        ElencoComuni(4216).Comune = "CRISSOLO"
        ElencoComuni(4216).Provincia = "CN"
        ElencoComuni(4216).Codice = "D172"
        ElencoComuni(4216).CAP = "12030"

        ' The last row in this block with Provincia "*". Like 4120 and 4132, it pairs that
        ' Provincia with a "Z" Codice and an empty CAP.
        ElencoComuni(4217).Comune = "CROAZIA"
        ElencoComuni(4217).Provincia = "*"
        ElencoComuni(4217).Codice = "Z149"
        ElencoComuni(4217).CAP = ""

        ElencoComuni(4218).Comune = "CROCE"
        ElencoComuni(4218).Provincia = "CO"
        ElencoComuni(4218).Codice = "D173"
        ElencoComuni(4218).CAP = ""

        ' Index 4219 is the last one this procedure writes. Entries beyond it are not set here, so
        ' whatever fills ElencoComuni from 4220 onward must keep the ascending Comune order after
        ' "CROCE DI MOSSO".
        ElencoComuni(4219).Comune = "CROCE DI MOSSO"
        ElencoComuni(4219).Provincia = "VC"
        ElencoComuni(4219).Codice = "D174"
        ElencoComuni(4219).CAP = ""

    End Sub

End Module
