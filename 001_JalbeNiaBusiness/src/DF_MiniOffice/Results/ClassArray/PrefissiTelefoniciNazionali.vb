' Holds one telephone-district record: DistrettoTelefonico, province, region, prefix and an
' integer id. Text setters trim the value and ignore null or whitespace-only input, so fields
' never become Nothing and cannot be blanked once filled. Region and province are stored here as
' plain strings, unlike the nested Provincia and Regione objects used by ComuniCodiciPostali.
Namespace DF_MiniOffice.Results.ClassArray

    Public Class PrefissiTelefoniciNazionali

        Private _DistrettoTelefonico As String = String.Empty
        Private _Provincia As String = String.Empty
        Private _Prefisso As String = String.Empty
        Private _Regione As String = String.Empty
        Private _id As Integer = 0

        ''' <summary>
        ''' Named ID where the sibling classes use id. VB name lookup is case-insensitive, so VB
        ''' callers see no difference. Code that matches property names by exact case, such as
        ''' reflection with default binding, would see one.
        ''' </summary>
        Public Property ID() As Integer
            Set(ByVal Value As Integer)
                _id = Value
            End Set
            Get
                Return _id
            End Get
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
                    ' Kept as a string, so " 02 " is stored as "02" with the leading zero
                    ' preserved.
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
                    _Regione = value.Trim
                End If
            End Set
            Get
                Return _Regione
            End Get
        End Property

    End Class

End Namespace
