' Carries the criteria for a search over national telephone districts by DistrettoTelefonico,
' province, prefix or region, plus a sort choice, on top of the Search base class. Text setters
' trim input and skip null or whitespace-only values. Each criterion stays String.Empty until
' given real text and cannot be reset to empty afterwards. Sort starts at NotSorted and takes any
' SortBy value unchecked.
Imports JalbeNia.Business.DF_MiniOffice.BaseClasses

Namespace DF_MiniOffice.Search.Parameters
    Public Class PrefissiTelefoniciNazionali
        Inherits JalbeNia.Business.DF_MiniOffice.BaseClasses.Search

        Private _DistrettoTelefonico As String = String.Empty
        Private _Provincia As String = String.Empty
        Private _Prefisso As String = String.Empty
        Private _Regione As String = String.Empty
        Private _Sort As SortBy = SortBy.NotSorted

        ''' <summary>
        ''' The order here differs from the property order: Prefisso is 2 and Provincia is 3. Code
        ''' that maps these numbers elsewhere must use these exact values.
        ''' </summary>
        Public Enum SortBy
            NotSorted = 0
            DistrettoTelefonico = 1
            Prefisso = 2
            Provincia = 3
            Regione = 4
        End Enum
        Public Property Sort() As SortBy
            Get
                Return _Sort
            End Get
            Set(ByVal Value As SortBy)
                ' No range check is made, so a converted integer such as 9 is stored even though
                ' no member has that value.
                _Sort = Value
            End Set
        End Property

        Public Property DistrettoTelefonico() As String
            Set(ByVal value As String)
                If Not value Is Nothing AndAlso value.Trim.Length > 0 Then
                    _DistrettoTelefonico = value.Trim
                End If
            End Set
            Get
                Return _DistrettoTelefonico
            End Get
        End Property

        Public Property Provincia() As String
            Set(ByVal value As String)
                If Not value Is Nothing AndAlso value.Trim.Length > 0 Then
                    _Provincia = value.Trim
                End If
            End Set
            Get
                Return _Provincia
            End Get
        End Property

        Public Property Prefisso() As String
            Set(ByVal value As String)
                If Not value Is Nothing AndAlso value.Trim.Length > 0 Then
                    _Prefisso = value.Trim
                End If
            End Set
            Get
                Return _Prefisso
            End Get
        End Property

        Public Property Regione() As String
            Set(ByVal value As String)
                If Not value Is Nothing AndAlso value.Trim.Length > 0 Then
                    ' Regione and Provincia are independent strings. Setting one neither fills nor
                    ' checks the other.
                    _Regione = value.Trim
                End If
            End Set
            Get
                Return _Regione
            End Get
        End Property
    End Class
End Namespace
