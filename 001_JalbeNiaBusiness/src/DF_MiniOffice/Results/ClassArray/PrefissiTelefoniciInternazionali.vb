' Holds a Paese name and its Prefisso, plus an integer id. Each text setter trims and stores only
' non-blank input. A null or whitespace value is skipped and the earlier text, initially
' String.Empty, remains.
Namespace DF_MiniOffice.Results.ClassArray

    Public Class PrefissiTelefoniciInternazionali

        Private _Paese As String = String.Empty
        Private _Prefisso As String = String.Empty
        Private _id As Integer = 0

        Public Property id() As Integer
            Set(ByVal Value As Integer)
                _id = Value
            End Set
            Get
                Return _id
            End Get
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
                    ' Prefisso is plain text. Whatever leading characters it has, such as "+" or
                    ' "00", are kept after trimming with no normalisation.
                    _Prefisso = value.Trim
                End If
            End Set
            Get
                Return _Prefisso
            End Get
        End Property

    End Class

End Namespace
