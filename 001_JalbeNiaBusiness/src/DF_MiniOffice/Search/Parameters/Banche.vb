Namespace DF_MiniOffice.Search.Parameters
''' <summary>
''' Holds the criteria and the sort choice for a bank search. Each text criterion starts as
''' String.Empty and is stored trimmed.
''' </summary>
Public Class Banche
    Inherits JalbeNia.Business.DF_MiniOffice.BaseClasses.Search

#Region " search parameters "

    ''' <summary>
    ''' The empty default means the criterion was not given.
    ''' </summary>
    Private _ABI As String = String.Empty
    ''' <summary>
    ''' Codice ABI
    ''' </summary>
    ''' <value>string</value>
    ''' <returns>string</returns>
    ''' <remarks></remarks>
    Public Property ABI() As String
        Get
            Return Me._ABI
        End Get
        Set(ByVal value As String)
            ' Null or whitespace-only input is ignored and the earlier value is kept, so once set,
            ' a criterion cannot be cleared through this setter. Other input is trimmed, so "  123
            ' " is stored as "123".
            If (Not value Is Nothing) AndAlso (value.Trim().Length > 0) Then _
                Me._ABI = value.Trim()
        End Set
    End Property

    Private _CAB As String = String.Empty
    ''' <summary>
    ''' Codice CAB
    ''' </summary>
    ''' <value>string</value>
    ''' <returns>string</returns>
    ''' <remarks></remarks>
    Public Property CAB() As String
        Get
            Return Me._CAB
        End Get
        Set(ByVal value As String)
            ' Follows the same rule as ABI: blank input leaves the current CAB unchanged.
            If (Not value Is Nothing) AndAlso (value.Trim().Length > 0) Then _
                Me._CAB = value.Trim()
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

    ''' <summary>
    ''' Citta, Istituto and Provincia are the text criteria that also have a matching SortBy member;
    ''' ABI, CAB, CAP, Filiale and Indirizzo have no sort option.
    ''' </summary>
    Private _Citta As String = String.Empty
    ''' <summary>
    ''' Città
    ''' </summary>
    ''' <value>string</value>
    ''' <returns>string</returns>
    ''' <remarks></remarks>
    Public Property Citta() As String
        Get
            Return Me._Citta
        End Get
        Set(ByVal value As String)
            If (Not value Is Nothing) AndAlso (value.Trim().Length > 0) Then _
                Me._Citta = value.Trim()
        End Set
    End Property

    Private _Filiale As String = String.Empty
    ''' <summary>
    ''' Filiale
    ''' </summary>
    ''' <value>string</value>
    ''' <returns>string</returns>
    ''' <remarks></remarks>
    Public Property Filiale() As String
        Get
            Return Me._Filiale
        End Get
        Set(ByVal value As String)
            ' Follows the same trim-and-ignore-blank rule as the other criteria.
            If (Not value Is Nothing) AndAlso (value.Trim().Length > 0) Then _
                Me._Filiale = value.Trim()
        End Set
    End Property

    Private _Indirizzo As String = String.Empty
    ''' <summary>
    ''' Indirizzo
    ''' </summary>
    ''' <value>string</value>
    ''' <returns>string</returns>
    ''' <remarks></remarks>
    Public Property Indirizzo() As String
        Get
            Return Me._Indirizzo
        End Get
        Set(ByVal value As String)
            If (Not value Is Nothing) AndAlso (value.Trim().Length > 0) Then _
                Me._Indirizzo = value.Trim()
        End Set
    End Property

    Private _Istituto As String = String.Empty
    ''' <summary>
    ''' Istituto
    ''' </summary>
    ''' <value>string</value>
    ''' <returns>string</returns>
    ''' <remarks></remarks>
    Public Property Istituto() As String
        Get
            Return Me._Istituto
        End Get
        Set(ByVal value As String)
            If (Not value Is Nothing) AndAlso (value.Trim().Length > 0) Then _
                Me._Istituto = value.Trim()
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
        ''' NotSorted is 0, the default value of the enum, which matches the initial value of _Sort.
        ''' </summary>
        NotSorted = 0
        Citta = 1
        Istituto = 2
        Provincia = 3
    End Enum

    ''' <summary>
    ''' Unlike the text criteria, Sort stores any value exactly as given, including values outside
    ''' the enum, since its setter has no checks.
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
            Me._Sort = value
        End Set
    End Property
#End Region

End Class
End Namespace
