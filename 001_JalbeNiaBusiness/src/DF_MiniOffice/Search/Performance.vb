Namespace DF_MiniOffice.Search
    Friend Class Performance
        Friend Shared Function StartSearch() As JalbeNia.Business.DF_MiniOffice.Results.Results
            Try
                Dim Results As JalbeNia.Business.DF_MiniOffice.Results.Results = New JalbeNia.Business.DF_MiniOffice.Results.Results()
                ' Start time and ticks are recorded here; EndAt and the elapsed time hold
                ' placeholder values until EndSearch overwrites them.
                Results.Statistics.StartAt = Now
                Dim c As New Microsoft.VisualBasic.Devices.Clock()
                Results.Statistics.StartAtTicks = c.TickCount
                Results.Statistics.EndAt = Now
                Results.Statistics.ElapsedMillSeconds = 0

                ' All six lists start empty, so a search of one kind returns empty lists, not null
                ' ones, for the other kinds.
                Results.List.Banche = New List(Of JalbeNia.Business.DF_MiniOffice.Types.Banca)
                Results.List.ComuniCodiciPostali = New List(Of JalbeNia.Business.DF_MiniOffice.Types.ComuneCodicePostale)
                Results.List.ComuniCodiciCatastali = New List(Of JalbeNia.Business.DF_MiniOffice.Types.ComuneCodiceCatastale)
                Results.List.ComuniCodiciFiscali = New List(Of JalbeNia.Business.DF_MiniOffice.Types.ComuneCodiceFiscale)
                Results.List.PrefissiTelefoniciNazionali = New List(Of JalbeNia.Business.DF_MiniOffice.Types.PrefissoTelefonicoNazionale)
                Results.List.PrefissiTelefoniciInternazionali = New List(Of JalbeNia.Business.DF_MiniOffice.Types.PrefissoTelefonicoInternazionale)

                Return Results

            Catch ex As System.Exception
                ' On failure it returns a fresh Results without this setup.
                Return New JalbeNia.Business.DF_MiniOffice.Results.Results() 'empty results
            End Try
        End Function
        Friend Shared Function EndSearch(ByVal Results As JalbeNia.Business.DF_MiniOffice.Results.Results) As JalbeNia.Business.DF_MiniOffice.Results.Results
            Try
                Results.Statistics.EndAt = Now
                Dim c As New Microsoft.VisualBasic.Devices.Clock()
                Results.Statistics.EndAtTicks = c.TickCount
                ' TickCount counts milliseconds, so ticks of 1000 at the start and 1250 at the end
                ' give 250.
                Results.Statistics.ElapsedMillSeconds = Results.Statistics.EndAtTicks - Results.Statistics.StartAtTicks
            Catch ex As System.Exception
                ' On failure the Results come back holding only what was set before the error.
                Return Results
            End Try
            Return Results
        End Function
    End Class
End Namespace
