' Holds a Denominazione text with its CAP and an integer id. Both text setters trim their input
' and skip null or whitespace-only values, keeping the previous text.
Namespace DF_MiniOffice.Results.ClassArray

   Public Class Toponimo

      Private _CAP As String = String.Empty
      Private _Denominazione As String = String.Empty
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
               _CAP = value.Trim
            End If
         End Set
         Get
            Return _CAP
         End Get
      End Property

      Public Property Denominazione() As String
         Set(ByVal value As String)
            If Not value Is Nothing AndAlso value.Trim.Length > 0 Then
               ' Trim removes only leading and trailing whitespace, so "  Via  Roma  " becomes
               ' "Via  Roma" with the inner double space kept.
               _Denominazione = value.Trim
            End If
         End Set
         Get
            Return _Denominazione
         End Get
      End Property

   End Class

End Namespace
