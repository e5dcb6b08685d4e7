' Carries the criteria for a search over comune records by comune name, province or CodiceComune,
' plus a sort choice, on top of the Search base class. Text setters trim input and skip null or
' whitespace-only values. A criterion therefore stays String.Empty until given real text and
' cannot be emptied again through its property.
Imports JalbeNia.Business.DF_MiniOffice.BaseClasses

Namespace DF_MiniOffice.Search.Parameters
    Public Class ComuniCodiciFiscali
        Inherits JalbeNia.Business.DF_MiniOffice.BaseClasses.Search

        Private _Comune As String = String.Empty
        Private _Provincia As String = String.Empty
        Private _CodiceComune As String = String.Empty
        Private _Sort As SortBy = SortBy.NotSorted

        ''' <summary>
        ''' CodiceComune has no sort member here; only Comune and Provincia can be chosen. NotSorted
        ''' at 0 is also the default.
        ''' </summary>
        Public Enum SortBy
            NotSorted = 0
            Comune = 1
            Provincia = 2
        End Enum
        Public Property Sort() As SortBy
            Get
                Return _Sort
            End Get
            Set(ByVal Value As SortBy)
                ' The value is stored without validation, so any SortBy, including an out-of-range
                ' integer converted to it, is accepted.
                _Sort = Value
            End Set
        End Property

        Public Property Comune() As String
            Set(ByVal value As String)
                If Not value Is Nothing AndAlso value.Trim.Length > 0 Then
                    _Comune = value.Trim
                End If
            End Set
            Get
                Return _Comune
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

        Public Property CodiceComune() As String
            Set(ByVal value As String)
                If Not value Is Nothing AndAlso value.Trim.Length > 0 Then
                    ' " x9 " is stored as "x9"; a blank value leaves the earlier code in place.
                    _CodiceComune = value.Trim
                End If
            End Set
            Get
                Return _CodiceComune
            End Get
        End Property

    End Class
End Namespace
