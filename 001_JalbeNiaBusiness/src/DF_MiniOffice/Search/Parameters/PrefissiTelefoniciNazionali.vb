Namespace DF_MiniOffice.Search.Parameters
''' <summary>
''' Holds the criteria and the sort choice read by Nazionali.searchLocale and Nazionali.Sort. An
''' empty criterion string is skipped there, so only fields set to non-blank text filter the
''' results.
''' </summary>
Public Class PrefissiTelefoniciNazionali
    Inherits JalbeNia.Business.DF_MiniOffice.BaseClasses.Search

#Region " search parameters "

    Private _DistrettoTelefonico As String = String.Empty
    ''' <summary>
    ''' Distretto telefonico
    ''' </summary>
    ''' <value>string</value>
    ''' <returns>string</returns>
    ''' <remarks></remarks>
    Public Property DistrettoTelefonico() As String
        Get
            Return Me._DistrettoTelefonico
        End Get
        Set(ByVal value As String)
            ' Null or whitespace-only input is ignored and the previous value is kept. Other input
            ' is trimmed before it is stored, and matching uses this trimmed text.
            If (Not value Is Nothing) AndAlso (value.Trim().Length > 0) Then _
                Me._DistrettoTelefonico = value.Trim()
        End Set
    End Property

    Private _Prefisso As String = String.Empty
    ''' <summary>
    ''' Prefisso
    ''' </summary>
    ''' <value>string</value>
    ''' <returns>string</returns>
    ''' <remarks></remarks>
    Public Property Prefisso() As String
        Get
            Return Me._Prefisso
        End Get
        Set(ByVal value As String)
            If (Not value Is Nothing) AndAlso (value.Trim().Length > 0) Then _
                Me._Prefisso = value.Trim()
        End Set
    End Property

    Private _Provincia As String = String.Empty
    ''' <summary>
    ''' Provincia
    ''' </summary>
    ''' <value>string</value>
    ''' <returns>string</returns>
    ''' <remarks></remarks>
    Public Property Provincia() As String
        Get
            Return Me._Provincia
        End Get
        Set(ByVal value As String)
            If (Not value Is Nothing) AndAlso (value.Trim().Length > 0) Then _
                Me._Provincia = value.Trim()
        End Set
    End Property

    Private _Regione As String = String.Empty
    ''' <summary>
    ''' Regione
    ''' </summary>
    ''' <value>string</value>
    ''' <returns>string</returns>
    ''' <remarks></remarks>
    Public Property Regione() As String
        Get
            Return Me._Regione
        End Get
        Set(ByVal value As String)
            If (Not value Is Nothing) AndAlso (value.Trim().Length > 0) Then _
                Me._Regione = value.Trim()
        End Set
    End Property

#End Region

#Region " Sort "
    ''' <summary>
    ''' Fields to sort the output
    ''' </summary>
    ''' <remarks></remarks>
    Public Enum SortBy
        ''' <summary>
        ''' NotSorted, like any value not listed here, makes Nazionali.Sort return the matches in
        ''' their scan order.
        ''' </summary>
        NotSorted = 0
        ''' <summary>
        ''' Each non-zero member selects the item field of the same name as the sort key.
        ''' </summary>
        DistrettoTelefonico = 1
        Prefisso = 2
        Provincia = 3
        Regione = 4
    End Enum

    Private _Sort As SortBy = SortBy.NotSorted
    ''' <summary>
    ''' field to sort, Fields to sort the output
    ''' </summary>
    ''' <value>SortBy</value>
    ''' <returns>SortBy</returns>
    ''' <remarks></remarks>
    Public Property Sort() As SortBy
        Get
            Return Me._Sort
        End Get
        Set(ByVal value As SortBy)
            Me._Sort = value
        End Set
    End Property
#End Region

End Class
End Namespace
