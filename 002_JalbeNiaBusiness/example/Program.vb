' A COM client's part, late-bound as a script would be: the class is created by its name only.
Module Program

    Sub Main()
        Dim com As Object = CreateObject("JalbeNia.Business.COM")
        Console.WriteLine("version " & com.version())
        Console.WriteLine(com.ReleaseDate)
        Dim Results() As String = Nothing
        Show("search_ComuniCodiciPostali", com.search_ComuniCodiciPostali(Results, Comune:="ROMA"), Results)
    End Sub

    Sub Show(ByVal Job As String, ByVal Count As Integer, ByVal Results() As String)
        Console.WriteLine(Job & ": " & Count)
        For i As Integer = 0 To Count - 1
            Console.WriteLine("  " & Results(i))
        Next
    End Sub

End Module
