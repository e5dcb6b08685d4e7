' Shared helpers for the data lookup classes: fixed update texts per data kind, the text matcher
' used by every search filter, loading of serialized tables from embedded resources, and the key
' material used to decode them. Banche calls LoadIt, then get_SecretKey and get_Vector, then
' Contains for each criterion, and get_LimitedMessage when demo results are capped.
' AggiornamentoDati backs Banche.get_ReleaseDate.
Option Strict On
Option Explicit On

Imports JalbeNia.Business.DF_MiniOffice

Friend Module FunctionsShared

    Private Function AggiornamentoBanche() As String
        Return "Informazioni bancarie aggiornate: marzo 2006"
    End Function

    Private Function AggiornamentoComuniCodiciPostali() As String
        Return "Informazioni comuni aggiornate: ottobre 2006"
    End Function

    Private Function AggiornamentoPrefissiTelefoniciNazionali() As String
        Return "Informazioni prefissi telefonici nazionali aggiornate: marzo 2006"
    End Function

    Private Function AggiornamentoPrefissiTelefoniciInternazionali() As String
        Return "Informazioni prefissi telefonici internazionali aggiornatie marzo 2006"
    End Function

    Private Function AggiornamentoComuniCodiciCatastali() As String
        Return "Informazioni codici catastali aggiornate: marzo 2006"
    End Function

    Private Function AggiornamentoComuniCodiciFiscali() As String
        Return "Informazioni codici comuni aggiornati: marzo 2006"
    End Function

    ''' <summary>
    ''' Maps a data kind to its fixed update text; a kind that is not listed returns an empty
    ''' string.
    ''' </summary>
    Friend Function AggiornamentoDati(ByVal TipoDiDato As Types.Kind) As String
        Select Case TipoDiDato
            Case Types.Kind.Banche
                Return FunctionsShared.AggiornamentoBanche
            Case Types.Kind.ComuniCodiciPostali
                Return FunctionsShared.AggiornamentoComuniCodiciPostali
            Case Types.Kind.PrefissiTelefoniciNazionali
                Return FunctionsShared.AggiornamentoPrefissiTelefoniciNazionali
            Case Types.Kind.PrefissiTelefoniciInternazionali
                Return FunctionsShared.AggiornamentoPrefissiTelefoniciInternazionali
            Case Types.Kind.ComuniCodiceCatastali
                Return FunctionsShared.AggiornamentoComuniCodiciCatastali
            Case Types.Kind.ComuniCodiciFiscali
                Return FunctionsShared.AggiornamentoComuniCodiciFiscali
        End Select

        Return String.Empty
    End Function

    ''' <summary>
    ''' Joins all six texts with a newline between each pair and none after the last; the order
    ''' differs from the Select in AggiornamentoDati.
    ''' </summary>
    Friend Function AggiornamentoDatiCompleto() As String
        Dim s As New System.Text.StringBuilder
        s.Append(FunctionsShared.AggiornamentoBanche)
        s.Append(ControlChars.NewLine)
        s.Append(FunctionsShared.AggiornamentoComuniCodiciPostali)
        s.Append(ControlChars.NewLine)
        s.Append(FunctionsShared.AggiornamentoComuniCodiciCatastali)
        s.Append(ControlChars.NewLine)
        s.Append(FunctionsShared.AggiornamentoComuniCodiciFiscali)
        s.Append(ControlChars.NewLine)
        s.Append(FunctionsShared.AggiornamentoPrefissiTelefoniciNazionali)
        s.Append(ControlChars.NewLine)
        s.Append(FunctionsShared.AggiornamentoPrefissiTelefoniciInternazionali)
        Return s.ToString
    End Function

    ''' <summary>
    ''' Verifica una ricerca di testo parziale su di una stringa a partire
    ''' da uno o più criteri di ricerca, anche suddivisi in singole parole.
    ''' </summary>
    ''' <returns></returns>
    ''' <param name="BaseString"></param>
    ''' <param name="StringToFind"></param>
    ''' <param name="WordsCriteria"></param>

    Friend Function Contains(ByVal BaseString As String, ByVal StringToFind As String, ByVal WordsCriteria As Types.Search.WordsMatchCriteria) As Boolean
        Try
            ' controllo di esistenza
            If BaseString = String.Empty OrElse StringToFind = String.Empty Then Return False
            ' The check above also rejects Nothing, since VB string equality treats Nothing as
            ' equal to an empty string. Both sides are uppercased with the current culture, so
            ' every criterion ignores case.
            BaseString = BaseString.ToUpper
            StringToFind = StringToFind.ToUpper

            ' controllo di tipo 
            Select Case WordsCriteria
                Case Types.Search.WordsMatchCriteria.Exact
                    ' Exact compares the whole strings after uppercasing.
                    Return (BaseString = StringToFind)
                Case Types.Search.WordsMatchCriteria.Contained
                    Return BaseString.Contains(StringToFind)
                Case Types.Search.WordsMatchCriteria.Any, Types.Search.WordsMatchCriteria.All
                    ' Splitting on single spaces means double spaces yield blank terms, which the
                    ' loop skips. Example: for base BANCA DI ROMA, the search roma banca is True
                    ' under All and under Any, while roma napoli is False under All and True under
                    ' Any.
                    Dim Words() As String = StringToFind.Split(" "c)
                    If Words.Length > 1 Then
                        'qui controllo le stringhe di parole
                        'e lo faccio in funzione del criterio utente ...
                        For Each term As String In Words
                            If term.Trim.Length > 0 Then
                                If WordsCriteria = Types.Search.WordsMatchCriteria.All Then
                                    If Not BaseString.Contains(term) Then Return False
                                Else
                                    If BaseString.Contains(term) Then Return True
                                End If
                            End If
                        Next
                        ' All reaches this line only when no term was missing, and a search made
                        ' only of spaces also returns True here. Any falls through to the final
                        ' False when no term was found.
                        If WordsCriteria = Types.Search.WordsMatchCriteria.All Then Return True
                    Else
                        ' qui faccio il controllo della singola parola.
                        If (Words(0).ToString = StringToFind) OrElse (Words(0) = "") Then Return BaseString.Contains(StringToFind)
                    End If
                    ' esco negativo
                    Return False
            End Select
        Catch ex As Exception
            ' Any exception yields False instead of propagating. A criterion not handled by the
            ' Select leaves the function without a Return, so it also returns False.
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Text written into every field of the demo placeholder row built by Banche.get_Limited.
    ''' </summary>
    Friend Function get_LimitedMessage() As String
        Return "**Demo limitation"
    End Function

    Friend Function LoadIt(ByVal Tipo As Types.Kind) As Object
        Try
            ' Resources are read from the assembly running this code, which is where the
            ' serialized tables are embedded.
            Dim ass As System.Reflection.Assembly = System.Reflection.Assembly.GetExecutingAssembly
            ' The stream goes straight to DeSer, and the caller casts the result to the list type
            ' it expects.
            Return Utility.Prot.Dec.Ser.DeSer(ass.GetManifestResourceStream(LookUpIt(Tipo)))
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Builds the resource name by prefixing JalbeNia.Business. to a name that already starts with
    ''' it, so Banche gives JalbeNia.Business.JalbeNia.Business.01.dat. The full string must match
    ''' the embedded resource name exactly, and a kind that is not listed yields an empty name.
    ''' </summary>
    Private Function LookUpIt(ByVal Tipo As Types.Kind) As String
        Dim NameSpaceBase As String = "JalbeNia.Business."
        Select Case Tipo
            Case Types.Kind.ComuniCodiciPostali
                Return NameSpaceBase & "JalbeNia.Business.06.dat"
            Case Types.Kind.ComuniCodiceCatastali
                Return NameSpaceBase & "JalbeNia.Business.02.dat"
            Case Types.Kind.ComuniCodiciFiscali
                Return NameSpaceBase & "JalbeNia.Business.05.dat"
            Case Types.Kind.PrefissiTelefoniciInternazionali
                Return NameSpaceBase & "JalbeNia.Business.03.dat"
            Case Types.Kind.PrefissiTelefoniciNazionali
                Return NameSpaceBase & "JalbeNia.Business.04.dat"
            Case Types.Kind.Banche
                Return NameSpaceBase & "JalbeNia.Business.01.dat"
        End Select
        Return String.Empty
    End Function

    ''' <summary>
    ''' Turns Nothing into an empty string and returns any other value unchanged, so DataRow fields
    ''' receive text rather than a null reference.
    ''' </summary>
    Friend Function convert_ToStringEmpty(ByVal value As String) As String
        Try
            If value Is Nothing Then Return String.Empty
        Catch ex As Exception
            Return value
        End Try
        Return value
    End Function

    ''' <summary>
    ''' Passed with get_Vector to the decoder for every encoded Istituto in Banche.UnDoIt, so it must
    ''' stay paired with the embedded data.
    ''' </summary>
    Friend Function get_SecretKey() As String
        Return "faWk9Yer66RA7xM3H2LQl74XifG6zGCQUbBCOZTsL7v="
    End Function

    Friend Function get_Vector() As String
        Return "MAbmnlr909JZYhlpfJ1SdgF="
    End Function

End Module
