' Carries the criteria for a search over comune records: six text criteria matching the result
' class of the same name, plus a sort choice, on top of the Search base class. Text setters trim
' their input and drop null or blank values. A criterion therefore stays String.Empty until real
' text is given and cannot be reset to empty afterwards on the same object. Sort starts as
' NotSorted and accepts any SortBy value without a check.
Imports JalbeNia.Business.DF_MiniOffice.BaseClasses

Namespace DF_MiniOffice.Search.Parameters
    Public Class ComuniCodiciCatastali
        Inherits JalbeNia.Business.DF_MiniOffice.BaseClasses.Search

        Private _Comune As String = String.Empty
        Private _Provincia As String = String.Empty
        Private _ProvinciaEstesa As String = String.Empty
        Private _Territoriale As String = String.Empty
        Private _Urbano As String = String.Empty
        Private _Localita As String = String.Empty
        ''' <summary>
        ''' NotSorted has the value 0, the default of any SortBy variable. An unset Sort and an
        ''' explicit NotSorted cannot be told apart.
        ''' </summary>
        Private _Sort As SortBy = SortBy.NotSorted

        ''' <summary>
        ''' Each parameter class nests its own SortBy with different members and numbers: Provincia
        ''' is 3 here but 2 in the ComuniCodiciFiscali parameters. Numeric values must not be
        ''' carried from one class's enum to another's.
        ''' </summary>
        Public Enum SortBy
            NotSorted = 0
            Comune = 1
            Localita = 2
            Provincia = 3
        End Enum
        Public Property Sort() As SortBy
            Get
                Return _Sort
            End Get
            Set(ByVal Value As SortBy)
                ' No range check is made, so an integer outside 0 to 3 converted to SortBy is
                ' stored as is.
                _Sort = Value
            End Set
        End Property

        Public Property Localita() As String
            Set(ByVal value As String)
                If Not value Is Nothing AndAlso value.Trim.Length > 0 Then
                    ' Setting Localita to "  " after "Centro" leaves "Centro" in place, because
                    ' blank input is dropped before assignment.
                    _Localita = value.Trim
                End If
            End Set
            Get
                Return _Localita
            End Get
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

        Public Property Urbano() As String
            Set(ByVal value As String)
                If Not value Is Nothing AndAlso value.Trim.Length > 0 Then
                    _Urbano = value.Trim
                End If
            End Set
            Get
                Return _Urbano
            End Get
        End Property

        Public Property Territoriale() As String
            Set(ByVal value As String)
                If Not value Is Nothing AndAlso value.Trim.Length > 0 Then
                    _Territoriale = value.Trim
                End If
            End Set
            Get
                Return _Territoriale
            End Get
        End Property

        Public Property ProvinciaEstesa() As String
            Set(ByVal value As String)
                If Not value Is Nothing AndAlso value.Trim.Length > 0 Then
                    ' ProvinciaEstesa is not linked to Provincia. Both can be set to unrelated
                    ' text and each is kept separately.
                    _ProvinciaEstesa = value.Trim
                End If
            End Set
            Get
                Return _ProvinciaEstesa
            End Get
        End Property

    End Class
End Namespace
