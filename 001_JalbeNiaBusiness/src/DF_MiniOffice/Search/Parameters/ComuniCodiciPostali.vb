Namespace DF_MiniOffice.Search.Parameters
''' <summary>
''' Holds the criteria and the sort choice for a search of municipalities with postal codes. Each
''' text criterion starts as String.Empty, which means it was not given.
''' </summary>
Public Class ComuniCodiciPostali
    Inherits JalbeNia.Business.DF_MiniOffice.BaseClasses.Search

#Region " search parameters "

    Private _Comune As String = String.Empty
    ''' <summary>
    ''' Nome Comune
    ''' </summary>
    ''' <value>string</value>
    ''' <returns>string</returns>
    ''' <remarks></remarks>
    Public Property Comune() As String
        Get
            Return Me._Comune
        End Get
        Set(ByVal value As String)
            ' Null or whitespace-only input is ignored and the previous value is kept; other input
            ' is trimmed, so " Roma " is stored as "Roma". The same rule applies to every text
            ' criterion in this class.
            If (Not value Is Nothing) AndAlso (value.Trim().Length > 0) Then _
                Me._Comune = value.Trim()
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

    Private _CAP As String = String.Empty
    ''' <summary>
    ''' Codice Avviamento Postale
    ''' </summary>
    ''' <value>string</value>
    ''' <returns>string</returns>
    ''' <remarks></remarks>
    Public Property CAP() As String
        Get
            Return Me._CAP
        End Get
        Set(ByVal value As String)
            If (Not value Is Nothing) AndAlso (value.Trim().Length > 0) Then _
                Me._CAP = value.Trim()
        End Set
    End Property

    Private _Toponimo As String = String.Empty
    ''' <summary>
    ''' Toponimo
    ''' </summary>
    ''' <value>string</value>
    ''' <returns>string</returns>
    ''' <remarks></remarks>
    Public Property Toponimo() As String
        Get
            Return Me._Toponimo
        End Get
        Set(ByVal value As String)
            If (Not value Is Nothing) AndAlso (value.Trim().Length > 0) Then _
                Me._Toponimo = value.Trim()
        End Set
    End Property

    Private _Localita As String = String.Empty
    ''' <summary>
    ''' Località
    ''' </summary>
    ''' <value>string</value>
    ''' <returns>string</returns>
    ''' <remarks></remarks>
    Public Property Localita() As String
        Get
            Return Me._Localita
        End Get
        Set(ByVal value As String)
            If (Not value Is Nothing) AndAlso (value.Trim().Length > 0) Then _
                Me._Localita = value.Trim()
        End Set
    End Property

#End Region

#Region " Sort "
    ''' <summary>
    ''' Fields to sort the output
    ''' </summary>
    ''' <remarks></remarks>
    Public Enum SortBy
        NotSorted = 0
        Comune = 1
        Provincia = 2
        ''' <summary>
        ''' Regione can be chosen as a sort field even though this class has no Regione criterion.
        ''' </summary>
        Regione = 3
    End Enum

    ''' <summary>
    ''' Defaults to NotSorted, the zero value of the enum.
    ''' </summary>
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
            ' Stored without validation.
            Me._Sort = value
        End Set
    End Property
#End Region

End Class
End Namespace
