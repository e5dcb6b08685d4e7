Imports JalbeNia.Business.DF_MiniOffice.CodiceFiscale

''' <summary>
''' A host of the codice fiscale dialog: opens it and runs until ChiusuraLayout is raised.
''' </summary>
Module Program

    Private WithEvents Componente As CodiceFiscale

    Sub Main()
        Componente = New CodiceFiscale
        Componente.VisualizzaLayout()
        Application.Run()
    End Sub

    Private Sub Componente_ChiusuraLayout() Handles Componente.ChiusuraLayout
        Application.ExitThread()
    End Sub

End Module
