Imports JalbeNia.Business
Imports JalbeNia.Business.DF_MiniOffice.Registration

''' <summary>
''' The searches through the COM class as a COM client calls them, on the shipped data. The copy
''' runs in demo mode: a query matching four rows or more gives four of them and a placeholder row.
''' </summary>
Public Class ComTests

    ''' <summary>
    ''' One row a search: the count with the cap reached, the first composite row and the
    ''' placeholder's composite ("*" stands for the "**Demo limitation" text).
    ''' </summary>
    <Theory>
    <InlineData("ComuniCodiciPostali", "1///ROMA///00100///1///ROMA///RM///1///LAZIO/////////", "0///*///*///0///*///*///0///*/////////")>
    <InlineData("Banche", "1///INTESA SANPAOLO///03069///03200///ROMA FILIALE 1///VIA DEL CORSO 226///ROMA///ROMA///RM///00186///A///", "0///*///*///*///*///*///*///*///*///*///*///")>
    <InlineData("ComuniCodiciCatastali", "1///ROMA/ROMA///RM///ROMA///H501///H501", "0///*/*///*///*///*///*")>
    <InlineData("PrefissiTelefoniciNazionali", "1///ROMA///RM///LAZIO///06", "0///*///*///*///*")>
    <InlineData("PrefissiTelefoniciInternazionali", "10///REPUBBLICA CECA///420", "0///*///*")>
    Public Sub Search_CapReached_GivesFourCompositeRowsThenPlaceholder(ByVal Job As String, ByVal First As String, ByVal Placeholder As String)
        Dim Com As New COM(), Results() As String = Nothing, Count As Integer
        Select Case Job
            Case "ComuniCodiciPostali" : Count = Com.search_ComuniCodiciPostali(Results, Provincia:="RM")
            Case "Banche" : Count = Com.search_Banche(Results, Citta:="ROMA")
            Case "ComuniCodiciCatastali" : Count = Com.search_ComuniCodiciCatastali(Results, Provincia:="RM")
            Case "PrefissiTelefoniciNazionali" : Count = Com.search_PrefissiTelefoniciNazionali(Results, Regione:="LAZIO")
            Case "PrefissiTelefoniciInternazionali" : Count = Com.search_PrefissiTelefoniciInternazionali(Results, Paese:="REPUBBLICA")
        End Select
        Assert.Equal(5, Count)
        Assert.Equal(First, Results(0))
        Assert.Equal(Placeholder.Replace("*", "**Demo limitation"), Results(4))
    End Sub

    <Fact>
    Public Sub ComuniCodiciPostali_LocalitiesAndStreetsAreSubItemsClosedByArraySeparator()
        Dim Results() As String = Nothing
        Assert.Equal(1, New COM().search_ComuniCodiciPostali(Results, CAP:="00054"))
        Assert.Equal("2///FIUMICINO///00054///1///ROMA///RM///1///LAZIO///4|||FOCENE|||00054|||\\\///3|||VIA DELLA SCAFA|||00054|||\\\///", Results(0))
    End Sub

    <Fact>
    Public Sub Search_MatchingNothing_ReturnsZeroAndLeavesResults()
        Dim Results() As String = {"kept"}
        Assert.Equal(0, New COM().search_Banche(Results, ABI:="99999"))
        Assert.Equal(New String() {"kept"}, Results)
    End Sub

    <Fact>
    Public Sub Register_WrongSerial_StaysInDemoMode()
        Dim Com As New COM()
        Com.register("WRONG-SERIAL-0000")
        Assert.True(Registration.isDemo)
        Dim Results() As String = Nothing
        Assert.Equal(5, Com.search_PrefissiTelefoniciInternazionali(Results, Paese:="REPUBBLICA"))
    End Sub

End Class
