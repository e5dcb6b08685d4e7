Imports JalbeNia.Business
Imports JalbeNia.Business.DF_MiniOffice
Imports JalbeNia.Business.DF_MiniOffice.Types.Search

Public Class SearchTests

    Private Const Placeholder As String = "**Demo limitation"

    ' One search a job, each on the shipped data, below the demo cap of 4 rows.

    <Fact>
    Public Sub Banche_FindsBranchesByDecodedIstituto()
        Dim e As New Search.Engine
        e.Banche.Istituto = "UNICREDIT"
        Dim l = Banche.search(e).List.Banche
        Assert.Equal({"ROMA", "MILANO"}, l.Select(Function(b) b.Citta))
    End Sub

    <Fact>
    Public Sub CodiciPostali_FindsTownWithProvinceAndRegion()
        Dim e As New Search.Engine
        e.ComuniCodiciPostali.Comune = "NAPOLI"
        Dim c = Assert.Single(Comuni.CodiciPostali.search(e).List.ComuniCodiciPostali)
        Assert.Equal({"80100", "NAPOLI", "NA", "CAMPANIA"}, {c.CAP, c.Provincia.Provincia, c.Provincia.Sigla, c.Provincia.Regione.Regione})
    End Sub

    <Theory>
    <InlineData(Types.Kind.ComuniCodiceCatastali, "MILANO", "territoriale", "F205")>
    <InlineData(Types.Kind.ComuniCodiciFiscali, "MILANO", "codicecomune", "F205")>
    <InlineData(Types.Kind.PrefissiTelefoniciNazionali, "NAPOLI", "prefisso", "081")>
    <InlineData(Types.Kind.PrefissiTelefoniciInternazionali, "ITALIA", "prefisso", "39")>
    Public Sub Search_FindsTheCodeOfOneName(kind As Types.Kind, name As String, column As String, code As String)
        Dim e As New Search.Engine
        e.ComuniCodiciCatastali.Comune = name
        e.ComuniCodiciFiscali.Comune = name
        e.PrefissiTelefoniciNazionali.DistrettoTelefonico = name
        e.PrefissiTelefoniciInternazionali.Paese = name
        Dim r As Results.Results
        Select Case kind
            Case Types.Kind.ComuniCodiceCatastali : r = Comuni.CodiciCatastali.search(e)
            Case Types.Kind.ComuniCodiciFiscali : r = Comuni.CodiciFiscali.search(e)
            Case Types.Kind.PrefissiTelefoniciNazionali : r = PrefissiTelefonici.Nazionali.search(e)
            Case Else : r = PrefissiTelefonici.Internazionali.search(e)
        End Select
        Assert.Equal(code, Assert.Single(r.DataSet.Dati.Tables(0).Rows.Cast(Of DataRow)())(column))
    End Sub

    ' The rules the searches rest on.

    <Theory>
    <InlineData("VIA ROMA 1", "roma via", WordsMatchCriteria.All, True)>
    <InlineData("VIA ROMA 1", "ROMA NAPOLI", WordsMatchCriteria.All, False)>
    <InlineData("VIA ROMA 1", "ROMA NAPOLI", WordsMatchCriteria.Any, True)>
    <InlineData("VIA ROMA 1", "NAPOLI TORINO", WordsMatchCriteria.Any, False)>
    <InlineData("ROMA CENTRO", "ROMA", WordsMatchCriteria.Exact, False)>
    <InlineData("ROMA", "roma", WordsMatchCriteria.Exact, True)>
    <InlineData("VIA ROMA", "A R", WordsMatchCriteria.Contained, True)>
    <InlineData("VIA ROMA", "", WordsMatchCriteria.Contained, False)>
    Public Sub Contains_FollowsItsCriteria(field As String, find As String, criteria As WordsMatchCriteria, expected As Boolean)
        Assert.Equal(expected, FunctionsShared.Contains(field, find, criteria))
    End Sub

    <Theory>
    <InlineData(CrossSearchFieldsCriteria.AnyFields, 2)>
    <InlineData(CrossSearchFieldsCriteria.AllFields, 0)>
    Public Sub CrossSearch_AnyFieldsOrsAllFieldsAnds(cross As CrossSearchFieldsCriteria, expected As Integer)
        Dim e As New Search.Engine
        e.PrefissiTelefoniciInternazionali.Paese = "ITALIA"
        e.PrefissiTelefoniciInternazionali.Prefisso = "378"
        e.PrefissiTelefoniciInternazionali.CrossSearchCriteria = cross
        Assert.Equal(expected, PrefissiTelefonici.Internazionali.search(e).List.PrefissiTelefoniciInternazionali.Count)
    End Sub

    <Fact>
    Public Sub DemoCap_KeepsFourRowsAndAddsPlaceholder()
        Dim e As New Search.Engine
        e.Banche.Citta = "ROMA"
        Dim r = Banche.search(e)
        Assert.Equal(5, r.Statistics.Found)
        Assert.Equal({1, 2, 3, 4, 0}, r.List.Banche.Select(Function(b) b.id))
        Assert.Equal(Placeholder, r.List.Banche(4).Istituto)
    End Sub

    <Fact>
    Public Sub Sort_OrdersTheCappedRows()
        Dim e As New Search.Engine
        e.PrefissiTelefoniciInternazionali.Paese = "REPUBBLICA"
        e.PrefissiTelefoniciInternazionali.Sort = Search.Parameters.PrefissiTelefoniciInternazionali.SortBy.Paese
        Dim l = PrefissiTelefonici.Internazionali.search(e).List.PrefissiTelefoniciInternazionali
        Assert.Equal({Placeholder, "REPUBBLICA CECA", "REPUBBLICA DI COREA", "REPUBBLICA DOMINICANA", "REPUBBLICA POPOLARE CINESE"}, l.Select(Function(p) p.Paese))
    End Sub

    <Fact>
    Public Sub DatasetAndClassArray_CarryTheRowsAndPlaceholder()
        Dim e As New Search.Engine
        e.ComuniCodiciPostali.Provincia = "RM"
        e.ComuniCodiciPostali.Output = Kind.All
        Dim r = Comuni.CodiciPostali.search(e)
        Dim rows = r.DataSet.Dati.Tables(0).Rows
        Assert.Equal(5, rows.Count)
        Assert.Equal(Placeholder, rows(4)("comune"))
        Assert.Equal(5, r.ClassArray.Count)
        Assert.Equal(Placeholder, CType(r.ClassArray(4), Results.ClassArray.ComuniCodiciPostali).Comune)
    End Sub

    <Fact>
    Public Sub CodiciPostali_JoinsMatchingLocalitiesAndStreetsToTheirTowns()
        Dim e As New Search.Engine
        e.ComuniCodiciPostali.Comune = "FIUMICINO"
        Comuni.CodiciPostali.search(e)
        e = New Search.Engine
        e.ComuniCodiciPostali.Localita = "FREGENE"
        Dim c = Assert.Single(Comuni.CodiciPostali.search(e).List.ComuniCodiciPostali)
        Assert.Equal("FIUMICINO", c.Comune)
        Assert.Equal("00050", Assert.Single(c.Localita).CAP)

        e = New Search.Engine
        e.ComuniCodiciPostali.Comune = "ROMA"
        e.ComuniCodiciPostali.Toponimo = "CORSO"
        Dim l = Comuni.CodiciPostali.search(e).List.ComuniCodiciPostali
        Assert.Equal({"ROMA", "MILANO"}, l.Select(Function(t) t.Comune))
        Assert.Equal({"VIA DEL CORSO", "CORSO BUENOS AIRES"}, l.Select(Function(t) Assert.Single(t.Toponimi).Denominazione))
    End Sub

    <Theory>
    <InlineData(False, "O", "FOCENE|OSTIA|POSILLIPO|VILLANOVA")>
    <InlineData(True, "VIA", "VIA DEL COLLEGIO|VIA DEL CORSO|VIA DELLA SCAFA|VIA NAZIONALE")>
    Public Sub CodiciPostali_CapReachedOnLocalitiesOrStreets_KeepsFourThenPlaceholder(Streets As Boolean, Find As String, Expected As String)
        Dim e As New Search.Engine
        e.ComuniCodiciPostali.CrossSearchCriteria = CrossSearchFieldsCriteria.AnyFields
        If Streets Then e.ComuniCodiciPostali.Toponimo = Find Else e.ComuniCodiciPostali.Localita = Find
        Dim l = Comuni.CodiciPostali.search(e).List.ComuniCodiciPostali
        Dim Names = If(Streets, l.SelectMany(Function(c) c.Toponimi).Select(Function(t) t.Denominazione), l.SelectMany(Function(c) c.Localita).Select(Function(c) c.Localita))
        Assert.Equal({Placeholder}.Concat(Expected.Split("|"c)), Names.OrderBy(Function(n) n, StringComparer.Ordinal))
    End Sub

End Class
