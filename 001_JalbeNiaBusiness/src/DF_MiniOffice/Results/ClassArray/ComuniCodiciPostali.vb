' Holds one postal-code result: a comune name, a CAP string, a nested Provincia object and two
' ArrayLists named Toponimo and Localita. Text setters trim and skip blank input, while the object
' and list setters skip only Nothing. Every reference field is created with the object and Nothing
' is always rejected, so these getters never return Nothing. A chain such as Provincia.Regione can
' be read without null checks.
Namespace DF_MiniOffice.Results.ClassArray

    Public Class ComuniCodiciPostali

        Private _Comune As String = String.Empty
        Private _CAP As String = String.Empty
        Private _Provincia As New Provincia
        ''' <summary>
        ''' Both lists are untyped ArrayLists, so nothing here restricts what is added. Readers must
        ''' cast each item themselves.
        ''' </summary>
        Private _Toponimo As New ArrayList
        Private _Localita As New ArrayList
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

        Public Property CAP() As String
            Set(ByVal value As String)
                If Not value Is Nothing AndAlso value.Trim.Length > 0 Then
                    _CAP = value.Trim
                End If
            End Set
            Get
                Return _CAP
            End Get
        End Property

        Public Property Provincia() As Provincia
            Set(ByVal value As Provincia)
                ' A Nothing assignment is ignored and the current Provincia instance stays in
                ' place.
                If Not value Is Nothing Then
                    _Provincia = value
                End If
            End Set
            Get
                Return _Provincia
            End Get
        End Property

        Public Property Toponimo() As ArrayList
            Set(ByVal value As ArrayList)
                ' The getter hands out the stored list itself, so Add or Clear on the returned
                ' ArrayList changes this object. The setter stores the caller's reference, so the
                ' caller's later changes to that list show up here too.
                If Not value Is Nothing Then
                    _Toponimo = value
                End If
            End Set
            Get
                Return _Toponimo
            End Get
        End Property

        Public Property Localita() As ArrayList
            Set(ByVal value As ArrayList)
                If Not value Is Nothing Then
                    _Localita = value
                End If
            End Set
            Get
                Return _Localita
            End Get
        End Property

    End Class

End Namespace
