' Gives every derived object shared access to the registration version string and to the full
' data-update text from FunctionsShared.
Namespace DF_MiniOffice.BaseClasses
    Public MustInherit Class BaseObject
        Public Shared Function version() As String
            Return JalbeNia.Business.DF_MiniOffice.Registration.Registration.version
        End Function
        Public Shared ReadOnly Property ReleaseDateFull() As String
            Get
                Return FunctionsShared.AggiornamentoDatiCompleto()
            End Get
        End Property
    End Class
End Namespace
