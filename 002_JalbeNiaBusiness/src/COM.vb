' Exposes Italian reference-data lookups (postal codes, banks, cadastral codes, and national and
' international phone prefixes) to COM clients as flat strings. Each search method trims its
' criteria, loads them into the section of a new Search.Engine that matches one data kind, and
' runs that kind's search. It then passes each result object to a private Composite builder and
' fills the caller's ByRef array with the strings. The separator properties give clients the
' tokens that the builders write, so clients can split each string back into fields. Version,
' release date and registration calls are passed straight to the business layer.
#Region " Imports "

Imports JalbeNia.Business.DF_MiniOffice
Imports JalbeNia.Business.DF_MiniOffice.Utilities

#End Region
#Region " COM (.NET Class) "

'''<summary>
'''My COM Class.
'''</summary>
<ComClass(COM.ClassId, COM.InterfaceId, COM.EventsId)>
Public Class COM


#Region " COM GUIDs "

    ' NEVER CHANGE THESE GUIDS --- NEVER ---
    ' These GUIDs provide the COM identity for this class 
    ' and its COM interfaces. If you change them, existing 
    ' clients will no longer be able to locate and bind to 
    ' the class.
    ' ---- NEVER CHANGE THESE GUIDS --- NEVER ----
    Public Const ClassId As String = "33d17a5d-08ae-456a-884a-586629b9be5e"
    ''' <summary>
    ''' The ComClass attribute on the class reads all three constants. InterfaceId identifies the
    ''' interface generated from the public members, and EventsId identifies the event source
    ''' interface.
    ''' </summary>
    Public Const InterfaceId As String = "ec7217ab-8844-4ebd-9deb-b5e3ad83e3fa"
    Public Const EventsId As String = "a4513b9f-1292-45f5-80bc-6f53dc8e3c3a"

#End Region

#Region " IMiniOffice Implementation "

#Region " Properties "

#Region " Minioffice Info & Tools "

#Region " Release Date "

    '''<summary>
    '''Release Date.
    '''</summary>
    ReadOnly Property ReleaseDate() As String
        Get
            ' The value comes from a shared member of BaseObject, so every instance reports the
            ' same release date.
            Return JalbeNia.Business.DF_MiniOffice.BaseClasses.BaseObject.ReleaseDateFull
        End Get
    End Property

#End Region

#End Region
#Region " Items Separator "

    '''<summary>
    '''Item Separator.
    '''</summary>
    ReadOnly Property ItemSeparator() As String
        Get
            ' Ends each top-level field in a composite string. Clients split on this token to get
            ' fields back, so changing it breaks any client that has the old value hard-coded.
            Return "///"
        End Get
    End Property

#End Region
#Region " Items Array Separator "

    '''<summary>
    '''Item Array Separator.
    '''</summary>
    ReadOnly Property ItemArraySeparator() As String
        Get
            ' Written once after the last sub-item of a nested list, to close that list. It is
            ' only written when the list has at least one entry.
            Return "\\\"
        End Get
    End Property

#End Region
#Region " Sub-Items Separator "

    '''<summary>
    '''Sub-Item Separator.
    '''</summary>
    ReadOnly Property SubItemSeparator() As String
        Get
            ' Follows every sub-field inside a nested list, including the last sub-field of the
            ' last entry.
            Return "|||"
        End Get
    End Property

#End Region

#End Region
#Region " Functions and Subs "

#Region " Version "

    '''<summary>
    '''Get the MiniOffice version.
    '''</summary>
    Function version() As String
        ' The version string comes straight from the Registration class.
        Return JalbeNia.Business.DF_MiniOffice.Registration.Registration.version
    End Function

#End Region

#Region " Search "

#Region " ComuniCodiciPostali "

    '''<summary>
    '''Searches on the ComuniCodiciPostali database.
    '''</summary>
    Function search_ComuniCodiciPostali(ByRef Results() As String, _
            Optional ByVal Comune As String = "", _
            Optional ByVal Provincia As String = "", _
            Optional ByVal CAP As String = "", _
            Optional ByVal Localita As String = "", _
            Optional ByVal Toponimo As String = "", _
            Optional ByVal Top As Integer = -1, _
            Optional ByVal WordsCriteria As Types.Search.WordsMatchCriteria = Types.Search.WordsMatchCriteria.All, _
            Optional ByVal CrossSearchCriteria As Types.Search.CrossSearchFieldsCriteria = Types.Search.CrossSearchFieldsCriteria.AllFields) As Integer
        ' The Try also covers the Trim calls. A Nothing argument from a COM client makes Trim
        ' throw, and the Catch below turns that into a return of 0.
        Try
            ' Creates the Search Object.
            Dim Search As New Search.Engine
            Search.ComuniCodiciPostali.Comune = Comune.Trim
            Search.ComuniCodiciPostali.Provincia = Provincia.Trim
            Search.ComuniCodiciPostali.CAP = CAP.Trim
            Search.ComuniCodiciPostali.Localita = Localita.Trim
            Search.ComuniCodiciPostali.Toponimo = Toponimo.Trim
            ' Top is keyed by the data kind and passed on unchanged. The default of -1 is not
            ' checked here; the search engine decides what it means.
            Search.ComuniCodiciPostali.Top(Types.Kind.ComuniCodiciPostali) = Top
            Search.ComuniCodiciPostali.WordsCriteria = WordsCriteria
            Search.ComuniCodiciPostali.CrossSearchCriteria = CrossSearchCriteria

            ' Executes the query.
            Dim Results_ComuniCodiciPostali As List(Of Types.ComuneCodicePostale) = Comuni.CodiciPostali.search(Search).List.ComuniCodiciPostali

            ' When nothing matches, Results is not resized, so the caller's array keeps whatever
            ' it held before the call.
            If Results_ComuniCodiciPostali.Count > 0 Then
                ' ReDim without Preserve throws away the caller's contents. With 3 matches the
                ' upper bound is 2, which gives slots 0 to 2.
                ReDim Results(Results_ComuniCodiciPostali.Count - 1)

                Dim Index As Integer = 0
                ' The new instance is replaced at once by the loop variable; the loop only needs
                ' the declaration.
                Dim Item As New Types.ComuneCodicePostale
                For Each Item In Results_ComuniCodiciPostali
                    ' Index follows list order, so Results(i) is the composite of the i-th item
                    ' the search returned.
                    Results(Index) = Composite_ComuniCodiciPostali(Item)
                    Index += 1
                Next

                ' The returned count always equals Results.Length on this path.
                Return Results_ComuniCodiciPostali.Count

            End If

        Catch ex As Exception
            ' Any exception, whether from the search or from a composite builder, gives 0. If it
            ' happens after the ReDim, Results may already be resized and partly filled.
            Return 0

        End Try

        ' Reached only when the search returns an empty list.
        Return 0

    End Function

    '''<summary>
    '''Build the Composite field (Item).
    '''</summary>
    Private Function Composite_ComuniCodiciPostali(ByVal Item As Types.ComuneCodicePostale) As String

        ' Build a Composite Object.
        Dim Composite As String = String.Empty

        ' Eight scalar fields come first, each followed by "///". The province and region values
        ' are read through nested objects, so a Nothing Provincia or Regione throws, and the
        ' calling search catches it.
        Composite &= Item.id & ItemSeparator
        Composite &= Item.Comune & ItemSeparator
        Composite &= Item.CAP & ItemSeparator
        Composite &= Item.Provincia.id & ItemSeparator
        Composite &= Item.Provincia.Provincia & ItemSeparator
        Composite &= Item.Provincia.Sigla & ItemSeparator
        Composite &= Item.Provincia.Regione.id & ItemSeparator
        Composite &= Item.Provincia.Regione.Regione & ItemSeparator

        If Item.Localita IsNot Nothing AndAlso Item.Localita.Count > 0 Then

            Dim Localita As Types.Localita
            For Each Localita In Item.Localita
                ' Each locality adds three sub-fields. For id 5, name Ostia and CAP 00121 this
                ' gives "5|||Ostia|||00121|||".
                Composite &= Localita.id & SubItemSeparator
                Composite &= Localita.Localita & SubItemSeparator
                Composite &= Localita.CAP & SubItemSeparator
            Next

            ' A single "\\\" follows the last locality, which marks where the list ends before the
            ' next "///".
            Composite &= ItemArraySeparator

        End If

        ' This separator is written whether or not there are localities, so the field count stays
        ' fixed. The full string always holds ten "///", and splitting on it gives eleven parts,
        ' the last one empty.
        Composite &= ItemSeparator

        ' Street names (toponimi) use the same layout as localities: three sub-fields each
        ' followed by "|||", then "\\\" when the list is not empty.
        If Item.Toponimi IsNot Nothing AndAlso Item.Toponimi.Count > 0 Then

            Dim Toponimo As Types.Toponimo
            For Each Toponimo In Item.Toponimi
                Composite &= Toponimo.id & SubItemSeparator
                Composite &= Toponimo.Denominazione & SubItemSeparator
                Composite &= Toponimo.CAP & SubItemSeparator
            Next

            Composite &= ItemArraySeparator

        End If

        ' The trailing separator is always written, so splitting on "///" ends with an empty part.
        Composite &= ItemSeparator

        Return Composite

    End Function

#End Region
#Region " Banche "

    '''<summary>
    '''Searches on the Banche database.
    '''</summary>
    Function search_Banche(ByRef Results() As String, _
       Optional ByVal ABI As String = "", _
       Optional ByVal CAB As String = "", _
       Optional ByVal CAP As String = "", _
       Optional ByVal Citta As String = "", _
       Optional ByVal Filiale As String = "", _
       Optional ByVal Indirizzo As String = "", _
       Optional ByVal Istituto As String = "", _
       Optional ByVal Provincia As String = "", _
       Optional ByVal Top As Integer = -1, _
       Optional ByVal WordsCriteria As JalbeNia.Business.DF_MiniOffice.Types.Search.WordsMatchCriteria = JalbeNia.Business.DF_MiniOffice.Types.Search.WordsMatchCriteria.All, _
       Optional ByVal CrossSearchCriteria As JalbeNia.Business.DF_MiniOffice.Types.Search.CrossSearchFieldsCriteria = JalbeNia.Business.DF_MiniOffice.Types.Search.CrossSearchFieldsCriteria.AllFields) As Integer
        Try
            ' Create the Search Object.
            Dim Search As New Search.Engine
            ' Every criterion is trimmed before the search, so leading and trailing spaces never
            ' reach the engine. A Nothing argument throws here and the method returns 0.
            Search.Banche.ABI = ABI.Trim
            Search.Banche.CAB = CAB.Trim
            Search.Banche.CAP = CAP.Trim
            Search.Banche.Citta = Citta.Trim
            Search.Banche.Filiale = Filiale.Trim
            Search.Banche.Indirizzo = Indirizzo.Trim
            Search.Banche.Istituto = Istituto.Trim
            Search.Banche.Provincia = Provincia.Trim
            ' Passes Top with the Banche kind, so the limit applies to the bank section of this
            ' engine.
            Search.Banche.Top(Types.Kind.Banche) = Top
            Search.Banche.WordsCriteria = WordsCriteria
            Search.Banche.CrossSearchCriteria = CrossSearchCriteria

            ' Execute the Query.
            Dim Results_Banche As List(Of Types.Banca) = Banche.search(Search).List.Banche

            If Results_Banche.Count > 0 Then
                ReDim Results(Results_Banche.Count - 1)

                Dim Index As Integer = 0
                Dim Banca As New Types.Banca
                For Each Banca In Results_Banche
                    Results(Index) = Composite_Banche(Banca)
                    Index += 1
                Next

                Return Results_Banche.Count

            End If

        Catch ex As Exception
            Return 0

        End Try

        Return 0

    End Function

    '''<summary>
    '''Build the Composite field (Item).
    '''</summary>
    Private Function Composite_Banche(ByVal Item As Types.Banca) As String

        ' Build a Composite Object.
        Dim Composite As String = String.Empty

        ' Eleven scalar fields, each followed by "///" including the last one. Splitting on "///"
        ' gives twelve parts, the last one empty. Nested lists are not used, so the sub-item and
        ' array separators never appear.
        Composite &= Item.id & ItemSeparator
        Composite &= Item.Istituto & ItemSeparator
        Composite &= Item.ABI & ItemSeparator
        Composite &= Item.CAB & ItemSeparator
        Composite &= Item.Filiale & ItemSeparator
        Composite &= Item.Indirizzo & ItemSeparator
        Composite &= Item.Citta & ItemSeparator
        Composite &= Item.Localita & ItemSeparator
        Composite &= Item.Provincia & ItemSeparator
        Composite &= Item.CAP & ItemSeparator
        ' CinABI is the last field, after CAP. Clients rely on position, so adding or reordering
        ' fields shifts every index after the change.
        Composite &= Item.CinABI & ItemSeparator

        Return Composite

    End Function

#End Region
#Region " CodiciCatastali "

    '''<summary>
    '''Searches on the CodiciCatastali database.
    '''</summary>
    Function search_ComuniCodiciCatastali(ByRef Results() As String, _
            Optional ByVal Comune As String = "", _
            Optional ByVal Provincia As String = "", _
            Optional ByVal ProvinciaEstesa As String = "", _
            Optional ByVal Territoriale As String = "", _
            Optional ByVal Urbano As String = "", _
            Optional ByVal Localita As String = "", _
            Optional ByVal Top As Integer = -1, _
            Optional ByVal WordsCriteria As Types.Search.WordsMatchCriteria = Types.Search.WordsMatchCriteria.All, _
            Optional ByVal CrossSearchCriteria As Types.Search.CrossSearchFieldsCriteria = Types.Search.CrossSearchFieldsCriteria.AllFields) As Integer
        Try
            ' Creates the Search Object.
            Dim Search As New Search.Engine
            ' As in the other searches, each criterion is trimmed and written to the section named
            ' for this kind before the engine is passed to the search.
            Search.ComuniCodiciCatastali.Comune = Comune.Trim
            Search.ComuniCodiciCatastali.Localita = Localita.Trim
            Search.ComuniCodiciCatastali.Provincia = Provincia.Trim
            Search.ComuniCodiciCatastali.ProvinciaEstesa = ProvinciaEstesa.Trim
            Search.ComuniCodiciCatastali.Territoriale = Territoriale.Trim
            Search.ComuniCodiciCatastali.Urbano = Urbano.Trim
            ' The Top key uses the kind member spelled ComuniCodiceCatastali.
            Search.ComuniCodiciCatastali.Top(Types.Kind.ComuniCodiceCatastali) = Top
            Search.ComuniCodiciCatastali.WordsCriteria = WordsCriteria
            Search.ComuniCodiciCatastali.CrossSearchCriteria = CrossSearchCriteria

            ' Executes the query.
            Dim Results_ComuniCodiciCatastali As List(Of Types.ComuneCodiceCatastale) = Comuni.CodiciCatastali.search(Search).List.ComuniCodiciCatastali

            ' The result handling is the same as in the other searches: the array is resized only
            ' when there are matches, and the count is returned.
            If Results_ComuniCodiciCatastali.Count > 0 Then
                ReDim Results(Results_ComuniCodiciCatastali.Count - 1)

                Dim Index As Integer = 0
                Dim Item As New Types.ComuneCodiceCatastale
                For Each Item In Results_ComuniCodiciCatastali
                    Results(Index) = Composite_CodiciCatastali(Item)
                    Index += 1
                Next

                Return Results_ComuniCodiciCatastali.Count

            End If

        Catch ex As Exception
            Return 0

        End Try

        Return 0

    End Function

    '''<summary>
    '''Build the Composite field (Item).
    '''</summary>
    Private Function Composite_CodiciCatastali(ByVal Item As Types.ComuneCodiceCatastale) As String

        ' Build a Composite Object.
        Dim Composite As String = String.Empty

        Composite &= Item.id & ItemSeparator
        ' Comune and Localita share the second field, joined by a single "/". For Comune Roma and
        ' Localita Ostia the field is "Roma/Ostia"; with a blank Localita it is just "Roma".
        Composite &= Item.Comune
        ' The blank test uses a trimmed copy, but the untrimmed Localita is what gets appended. A
        ' Nothing Localita throws here, and the search catches it.
        If Item.Localita.Trim.Length > 0 Then Composite &= "/" & Item.Localita
        Composite &= ItemSeparator
        Composite &= Item.Provincia & ItemSeparator
        Composite &= Item.ProvinciaEstesa & ItemSeparator
        Composite &= Item.Territoriale & ItemSeparator
        ' Urbano is the last of six fields and has no trailing separator, so splitting on "///"
        ' gives exactly six parts.
        Composite &= Item.Urbano

        Return Composite

    End Function

#End Region
#Region " PrefissiTelefoniciNazionali "

    '''<summary>
    '''Searches on the PrefissiTelefoniciNazionali database.
    '''</summary>
    Function search_PrefissiTelefoniciNazionali(ByRef Results() As String, _
            Optional ByVal DistrettoTelefonico As String = "", _
            Optional ByVal Provincia As String = "", _
            Optional ByVal Prefisso As String = "", _
            Optional ByVal Regione As String = "", _
            Optional ByVal Top As Integer = -1, _
            Optional ByVal WordsCriteria As Types.Search.WordsMatchCriteria = Types.Search.WordsMatchCriteria.All, _
            Optional ByVal CrossSearchCriteria As Types.Search.CrossSearchFieldsCriteria = Types.Search.CrossSearchFieldsCriteria.AllFields) As Integer
        Try
            ' Creates the Search Object.
            Dim Search As New Search.Engine
            ' Four trimmed criteria and the shared paging and matching options are loaded into the
            ' national-prefix section.
            Search.PrefissiTelefoniciNazionali.DistrettoTelefonico = DistrettoTelefonico.Trim
            Search.PrefissiTelefoniciNazionali.Provincia = Provincia.Trim
            Search.PrefissiTelefoniciNazionali.Prefisso = Prefisso.Trim
            Search.PrefissiTelefoniciNazionali.Regione = Regione.Trim
            ' Top is passed under the PrefissiTelefoniciNazionali kind, without a range check.
            Search.PrefissiTelefoniciNazionali.Top(Types.Kind.PrefissiTelefoniciNazionali) = Top
            Search.PrefissiTelefoniciNazionali.WordsCriteria = WordsCriteria
            Search.PrefissiTelefoniciNazionali.CrossSearchCriteria = CrossSearchCriteria

            ' Executes the query.
            Dim Results_PrefissiTelefoniciNazionali As List(Of Types.PrefissoTelefonicoNazionale) = PrefissiTelefonici.Nazionali.search(Search).List.PrefissiTelefoniciNazionali

            ' If the list is empty, Results is not resized and the method falls through to the
            ' final return of 0.
            If Results_PrefissiTelefoniciNazionali.Count > 0 Then
                ReDim Results(Results_PrefissiTelefoniciNazionali.Count - 1)

                Dim Index As Integer = 0
                Dim Item As New Types.PrefissoTelefonicoNazionale
                For Each Item In Results_PrefissiTelefoniciNazionali
                    Results(Index) = Composite_PrefissiTelefoniciNazionali(Item)
                    Index += 1
                Next

                Return Results_PrefissiTelefoniciNazionali.Count

            End If

        Catch ex As Exception
            Return 0

        End Try

        Return 0

    End Function

    '''<summary>
    '''Build the Composite field (Item).
    '''</summary>
    Private Function Composite_PrefissiTelefoniciNazionali(ByVal Item As Types.PrefissoTelefonicoNazionale) As String

        ' Build a Composite Object.
        Dim Composite As String = String.Empty

        ' The composite has five fields and no trailing separator. Regione comes before Prefisso
        ' here, which is not the order of the method's parameters, so clients must use this field
        ' order.
        Composite &= Item.id & ItemSeparator
        Composite &= Item.DistrettoTelefonico & ItemSeparator
        Composite &= Item.Provincia & ItemSeparator
        Composite &= Item.Regione & ItemSeparator
        ' Prefisso is the last field, so it is not followed by "///".
        Composite &= Item.Prefisso

        Return Composite

    End Function

#End Region
#Region " PrefissiTelefoniciInternazionali "

    '''<summary>
    '''Searches on the PrefissiTelefoniciInternazionali database.
    '''</summary>
    Function search_PrefissiTelefoniciInternazionali(ByRef Results() As String, _
            Optional ByVal Paese As String = "", _
            Optional ByVal Prefisso As String = "", _
            Optional ByVal Top As Integer = -1, _
            Optional ByVal WordsCriteria As Types.Search.WordsMatchCriteria = Types.Search.WordsMatchCriteria.All, _
            Optional ByVal CrossSearchCriteria As Types.Search.CrossSearchFieldsCriteria = Types.Search.CrossSearchFieldsCriteria.AllFields) As Integer
        Try
            ' Creates the Search Object.
            Dim Search As New Search.Engine
            ' Only country and prefix are available as criteria for the international data.
            Search.PrefissiTelefoniciInternazionali.Paese = Paese.Trim
            Search.PrefissiTelefoniciInternazionali.Prefisso = Prefisso.Trim
            ' Top is passed under the PrefissiTelefoniciInternazionali kind.
            Search.PrefissiTelefoniciInternazionali.Top(Types.Kind.PrefissiTelefoniciInternazionali) = Top
            Search.PrefissiTelefoniciInternazionali.WordsCriteria = WordsCriteria
            Search.PrefissiTelefoniciInternazionali.CrossSearchCriteria = CrossSearchCriteria

            ' Executes the query.
            Dim Results_PrefissiTelefoniciInternazionali As List(Of Types.PrefissoTelefonicoInternazionale) = PrefissiTelefonici.Internazionali.search(Search).List.PrefissiTelefoniciInternazionali

            ' Same result handling as the other searches: resize only on matches, and return the
            ' count.
            If Results_PrefissiTelefoniciInternazionali.Count > 0 Then
                ReDim Results(Results_PrefissiTelefoniciInternazionali.Count - 1)

                Dim Index As Integer = 0
                Dim Item As New Types.PrefissoTelefonicoInternazionale
                For Each Item In Results_PrefissiTelefoniciInternazionali
                    Results(Index) = Composite_PrefissiTelefoniciInternazionali(Item)
                    Index += 1
                Next

                Return Results_PrefissiTelefoniciInternazionali.Count

            End If

        Catch ex As Exception
            Return 0

        End Try

        Return 0

    End Function

    '''<summary>
    '''Build the Composite field (Item).
    '''</summary>
    Private Function Composite_PrefissiTelefoniciInternazionali(ByVal Item As Types.PrefissoTelefonicoInternazionale) As String

        ' Build a Composite Object.
        Dim Composite As String = String.Empty

        ' Three fields, id, country and prefix, separated by "///" with no trailing separator.
        ' Splitting gives three parts.
        Composite &= Item.id & ItemSeparator
        Composite &= Item.Paese & ItemSeparator
        Composite &= Item.Prefisso

        Return Composite

    End Function

#End Region

#End Region
#Region " Register "

    '''<summary>
    '''Register the MiniOffice copy.
    '''</summary>
    Function register(ByVal Serial As String) As Boolean
        ' The serial is passed on as given. Unlike the search criteria it is not trimmed here, and
        ' the Boolean result comes directly from Registration.register.
        Return Registration.Registration.register(Serial)
    End Function

#End Region

#End Region

#End Region

End Class

#End Region
