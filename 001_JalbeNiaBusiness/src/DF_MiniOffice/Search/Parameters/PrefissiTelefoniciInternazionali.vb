' Carries the criteria for a search over international dialling prefixes by Paese or Prefisso,
' plus a sort choice, on top of the Search base class. Text setters trim input and ignore null or
' blank values, so each criterion keeps its earlier text, starting as String.Empty.
Imports JalbeNia.Business.DF_MiniOffice.BaseClasses

Namespace DF_MiniOffice.Search.Parameters
    Public Class PrefissiTelefoniciInternazionali
        Inherits JalbeNia.Business.DF_MiniOffice.BaseClasses.Search

        Private _Paese As String = String.Empty
        Private _Prefisso As String = String.Empty
        Private _Sort As SortBy = SortBy.NotSorted

        ''' <summary>
        ''' Paese is 1 and Prefisso is 2; NotSorted is 0, which is also what Sort holds until
        ''' assigned.
        ''' </summary>
        Public Enum SortBy
            NotSorted = 0
            Paese = 1
            Prefisso = 2
        End Enum
        Public Property Sort() As SortBy
            Get
                Return _Sort
            End Get
            Set(ByVal Value As SortBy)
                _Sort = Value
            End Set
        End Property

        Public Property Paese() As String
            Set(ByVal value As String)
                If Not value Is Nothing AndAlso value.Trim.Length > 0 Then
                    _Paese = value.Trim
                End If
            End Set
            Get
                Return _Paese
            End Get
        End Property

        Public Property Prefisso() As String
            Set(ByVal value As String)
                If Not value Is Nothing AndAlso value.Trim.Length > 0 Then
                    ' Prefisso is trimmed text; any leading "+" or zeros are kept exactly as
                    ' given.
                    _Prefisso = value.Trim
                End If
            End Set
            Get
                Return _Prefisso
            End Get
        End Property

    End Class
End Namespace
