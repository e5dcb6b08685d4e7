' Holds one comune with its province and a CodiceComune value, plus an integer id, as a plain data
' object. Each text setter trims its input and silently skips null or whitespace-only values. The
' field then keeps its previous content, which starts as String.Empty.
Namespace DF_MiniOffice.Results.ClassArray

    Public Class ComuniCodiciFiscali

        Private _Comune As String = String.Empty
        Private _Provincia As String = String.Empty
        Private _CodiceComune As String = String.Empty
        Private _id As Integer = 0

        Public Property id() As Integer
            Set(ByVal Value As Integer)
                _id = Value
            End Set
            Get
                Return _id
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

        Public Property CodiceComune() As String
            Set(ByVal value As String)
                ' Any non-blank text is accepted after trimming; no format or length check is
                ' made. For example, " x9 " is stored as "x9".
                If Not value Is Nothing AndAlso value.Trim.Length > 0 Then
                    _CodiceComune = value.Trim
                End If
            End Set
            Get
                Return _CodiceComune
            End Get
        End Property

    End Class

End Namespace
