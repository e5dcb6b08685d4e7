' A COM client's part, late-bound as a script would be: the class is created by its name only.
Module Program

    Sub Main()
        Dim com As Object = CreateObject("JalbeNia.Business.COM")
        Console.WriteLine("version " & com.version())
        Console.WriteLine(com.ReleaseDate)
        Dim Results() As String = Nothing
        Show("search_ComuniCodiciPostali CAP=00054", com.search_ComuniCodiciPostali(Results, CAP:="00054"), Results)
        Show("search_Banche Citta=MILANO", com.search_Banche(Results, Citta:="MILANO"), Results)
        Show("search_ComuniCodiciCatastali Comune=FIUMICINO", com.search_ComuniCodiciCatastali(Results, Comune:="FIUMICINO"), Results)
        Show("search_PrefissiTelefoniciNazionali Regione=LAZIO", com.search_PrefissiTelefoniciNazionali(Results, Regione:="LAZIO"), Results)
        Show("search_PrefissiTelefoniciInternazionali Paese=ITALIA", com.search_PrefissiTelefoniciInternazionali(Results, Paese:="ITALIA"), Results)
    End Sub

    Sub Show(ByVal Job As String, ByVal Count As Integer, ByVal Results() As String)
        Console.WriteLine(Job & ": " & Count)
        For i As Integer = 0 To Count - 1
            Console.WriteLine("  " & Results(i))
        Next
    End Sub

End Module
