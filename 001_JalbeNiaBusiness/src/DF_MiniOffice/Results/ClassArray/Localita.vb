' Holds one Localita name with its CAP and an integer id. Text setters trim input and ignore null
' or blank values, so each field keeps its prior text, starting from String.Empty.
Namespace DF_MiniOffice.Results.ClassArray

   Public Class Localita

      Private _CAP As String = String.Empty
      Private _Localita As String = String.Empty
      Private _id As Integer = 0

      Public Property id() As Integer
         Set(ByVal Value As Integer)
            _id = Value
         End Set
         Get
            Return _id
         End Get
      End Property

      Public Property CAP() As String
         Set(ByVal value As String)
            If Not value Is Nothing AndAlso value.Trim.Length > 0 Then
               ' For example, " 20100 " stores "20100", while a later Nothing or "" leaves it
               ' unchanged.
               _CAP = value.Trim
            End If
         End Set
         Get
            Return _CAP
         End Get
      End Property

      Public Property Localita() As String
         Set(ByVal value As String)
            If Not value Is Nothing AndAlso value.Trim.Length > 0 Then
               _Localita = value.Trim
            End If
         End Set
         Get
            Return _Localita
         End Get
      End Property

   End Class

End Namespace
