' Holds one municipality record: comune, province in short and extended form, territorial and
' urban values, a locality and an integer id. Each text setter trims its input and ignores null or
' blank values, so a field keeps its previous content, which starts as String.Empty.
' DF_MiniOffice.Search.Parameters has a separate class with the same name and the same text
' properties. Code that imports both namespaces must qualify which one it means.
Namespace DF_MiniOffice.Results.ClassArray

    Public Class ComuniCodiciCatastali

        Private _Comune As String = String.Empty
        Private _Provincia As String = String.Empty
        Private _ProvinciaEstesa As String = String.Empty
        Private _Territoriale As String = String.Empty
        Private _Urbano As String = String.Empty
        Private _Localita As String = String.Empty
        ''' <summary>
        ''' Zero is both the initial id and a value that can be assigned, so it does not by itself
        ''' show whether an id was set.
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
                ' AndAlso stops at the first false operand, so Nothing never reaches Trim. A
                ' tab-only value trims to an empty string and leaves _Localita unchanged.
                If Not value Is Nothing AndAlso value.Trim.Length > 0 Then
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
                    ' Provincia and ProvinciaEstesa are independent fields. Setting one never
                    ' fills or checks the other, so the two can disagree.
                    _ProvinciaEstesa = value.Trim
                End If
            End Set
            Get
                Return _ProvinciaEstesa
            End Get
        End Property

    End Class

End Namespace
