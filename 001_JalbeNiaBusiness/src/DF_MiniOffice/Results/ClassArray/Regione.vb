' Holds one region name with an integer id. The name setter trims input and ignores null or blank
' values, so the name starts as String.Empty and cannot be cleared once set.
Namespace DF_MiniOffice.Results.ClassArray

   Public Class Regione

      Private _Regione As String = String.Empty
      Private _id As Integer = 0

      Public Property id() As Integer
         Set(ByVal Value As Integer)
            _id = Value
         End Set
         Get
            Return _id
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
