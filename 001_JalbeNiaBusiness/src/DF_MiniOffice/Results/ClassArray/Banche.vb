' Holds one bank-branch record as trimmed text fields plus an integer id, with no behaviour beyond
' property access. Every string setter applies the same rule: a null, empty or whitespace-only
' value is ignored and the field keeps what it had; any other value is trimmed and stored. Every
' field starts as String.Empty, so a getter never returns Nothing. Once a field holds text, its
' property cannot set it back to empty.
Imports JalbeNia.Business.DF_MiniOffice.Search.Parameters

Namespace DF_MiniOffice.Results.ClassArray

    Public Class Banche

        ''' <summary>
        ''' Because the string fields start as String.Empty rather than Nothing, callers can read or
        ''' concatenate any property without a null check, even if it was never assigned.
        ''' </summary>
        Private _ABI As String = String.Empty
        Private _CAB As String = String.Empty
        Private _Provincia As String = String.Empty
        Private _CAP As String = String.Empty
        Private _Citta As String = String.Empty
        Private _Filiale As String = String.Empty
        Private _Indirizzo As String = String.Empty
        Private _Istituto As String = String.Empty
        Private _CinABI As String = String.Empty
        Private _Localita As String = String.Empty
        ''' <summary>
        ''' The id has no guard, so any Integer, including zero or a negative number, is stored as
        ''' given. Zero is also what an object whose id was never set reports.
        ''' </summary>
        Private _id As Integer = 0

        Public Property id() As Integer
            Set(ByVal Value As Integer)
                _id = Value
            End Set
            Get
                Return _id
            End Get
        End Property

        Public Property Localita() As String
            Set(ByVal value As String)
                ' The Nothing test must come first: AndAlso short-circuits, so Trim is never
                ' called on Nothing. For example, "  Centro " stores "Centro". A later "   " trims
                ' to length 0 and is skipped, so "Centro" remains.
                If Not value Is Nothing AndAlso value.Trim.Length > 0 Then
                    _Localita = value.Trim
                End If
            End Set
            Get
                Return _Localita
            End Get
        End Property

      Public Property CinABI() As String
         Set(ByVal value As String)
            If Not value Is Nothing AndAlso value.Trim.Length > 0 Then
               _CinABI = value.Trim
            End If
         End Set
         Get
            Return _CinABI
         End Get
         End Property

      Public Property Istituto() As String
         Set(ByVal value As String)
            If Not value Is Nothing AndAlso value.Trim.Length > 0 Then
               _Istituto = value.Trim
            End If
         End Set
         Get
            Return _Istituto
         End Get
         End Property

      Public Property Indirizzo() As String
         Set(ByVal value As String)
            If Not value Is Nothing AndAlso value.Trim.Length > 0 Then
               _Indirizzo = value.Trim
            End If
         End Set
         Get
            Return _Indirizzo
         End Get
         End Property

      Public Property Filiale() As String
         Set(ByVal value As String)
            If Not value Is Nothing AndAlso value.Trim.Length > 0 Then
               _Filiale = value.Trim
            End If
         End Set
         Get
            Return _Filiale
         End Get
         End Property

      Public Property Citta() As String
         Set(ByVal value As String)
            If Not value Is Nothing AndAlso value.Trim.Length > 0 Then
               _Citta = value.Trim
            End If
         End Set
         Get
            Return _Citta
         End Get
         End Property

      Public Property ABI() As String
         Set(ByVal value As String)
            If Not value Is Nothing AndAlso value.Trim.Length > 0 Then
               ' ABI is kept as text with no length or digit check. Any leading zeros survive,
               ' since trimming removes only outer whitespace.
               _ABI = value.Trim
            End If
         End Set
         Get
            Return _ABI
         End Get
         End Property

      Public Property CAB() As String
         Set(ByVal value As String)
            If Not value Is Nothing AndAlso value.Trim.Length > 0 Then
               _CAB = value.Trim
            End If
         End Set
         Get
            Return _CAB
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

      Public Property CAP() As String
         Set(ByVal value As String)
            If Not value Is Nothing AndAlso value.Trim.Length > 0 Then
               ' CAP is a string as well, so " 00100 " becomes "00100" with its leading zeros
               ' intact.
               _CAP = value.Trim
            End If
         End Set
         Get
            Return _CAP
         End Get
         End Property
    End Class

End Namespace
