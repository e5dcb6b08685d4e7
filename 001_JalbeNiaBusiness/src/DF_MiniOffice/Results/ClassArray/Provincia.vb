' Holds one province: its name, its Sigla, an integer id and a nested Regione object. Text setters
' trim and skip blank input, while the Regione setter skips only Nothing. _Regione is created with
' the object and can never be replaced by Nothing, so Regione always returns an instance. That
' instance may still have only empty fields.
Namespace DF_MiniOffice.Results.ClassArray

   Public Class Provincia

      Private _Provincia As String = String.Empty
      Private _Sigla As String = String.Empty
      Private _Regione As New Regione
      Private _id As Integer = 0

      Public Property id() As Integer
         Set(ByVal Value As Integer)
            _id = Value
         End Set
         Get
            Return _id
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

      Public Property Sigla() As String
         Set(ByVal value As String)
            If Not value Is Nothing AndAlso value.Trim.Length > 0 Then
               _Sigla = value.Trim
            End If
         End Set
         Get
            Return _Sigla
         End Get
      End Property

      Public Property Regione() As Regione
         Set(ByVal value As Regione)
            If Not value Is Nothing Then
               ' The given Regione instance itself is stored. A Regione shared by several
               ' Provincia objects therefore reflects edits made through any of them.
               _Regione = value
            End If
         End Set
         Get
            Return _Regione
         End Get
      End Property

   End Class

End Namespace
