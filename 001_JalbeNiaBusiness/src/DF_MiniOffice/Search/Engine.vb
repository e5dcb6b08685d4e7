Namespace DF_MiniOffice.Search
Public Class Engine

#Region " private members "

    Private _Banche As JalbeNia.Business.DF_MiniOffice.Search.Parameters.Banche = New JalbeNia.Business.DF_MiniOffice.Search.Parameters.Banche()
    ''' <summary>
    ''' Banche
    ''' </summary>
    ''' <value>JalbeNia.Business.DF_MiniOffice.Search.Parameters.Banche</value>
    ''' <returns>JalbeNia.Business.DF_MiniOffice.Search.Parameters.Banche</returns>
    ''' <remarks>Set the appropriate properties in order to perform a search on: <see>JalbeNia.Business.DF_MiniOffice.Types.Banca</see></remarks>
    Public Property Banche() As JalbeNia.Business.DF_MiniOffice.Search.Parameters.Banche
        Get
            Return Me._Banche
        End Get
        Set(ByVal value As JalbeNia.Business.DF_MiniOffice.Search.Parameters.Banche)
            Me._Banche = value
        End Set
    End Property

    Private _ComuniCodiciPostali As JalbeNia.Business.DF_MiniOffice.Search.Parameters.ComuniCodiciPostali = New JalbeNia.Business.DF_MiniOffice.Search.Parameters.ComuniCodiciPostali()
    ''' <summary>
    ''' Comuni Codici Postali
    ''' </summary>
    ''' <value>JalbeNia.Business.DF_MiniOffice.Search.Parameters.ComuniCodiciPostali</value>
    ''' <returns>JalbeNia.Business.DF_MiniOffice.Search.Parameters.ComuniCodiciPostali</returns>
    ''' <remarks>Set the appropriate properties in order to perform a search on: <see>JalbeNia.Business.DF_MiniOffice.Types.ComuneCodicePostale</see></remarks>
    Public Property ComuniCodiciPostali() As JalbeNia.Business.DF_MiniOffice.Search.Parameters.ComuniCodiciPostali
        Get
            Return Me._ComuniCodiciPostali
        End Get
        Set(ByVal value As JalbeNia.Business.DF_MiniOffice.Search.Parameters.ComuniCodiciPostali)
            Me._ComuniCodiciPostali = value
        End Set
    End Property

    Private _ComuniCodiciFiscali As JalbeNia.Business.DF_MiniOffice.Search.Parameters.ComuniCodiciFiscali = New JalbeNia.Business.DF_MiniOffice.Search.Parameters.ComuniCodiciFiscali()
    ''' <summary>
    ''' Comuni Codici Fiscali
    ''' </summary>
    ''' <value>JalbeNia.Business.DF_MiniOffice.Search.Parameters.ComuniCodiciFiscali</value>
    ''' <returns>JalbeNia.Business.DF_MiniOffice.Search.Parameters.ComuniCodiciFiscali</returns>
    ''' <remarks>Set the appropriate properties in order to perform a search on: <see>JalbeNia.Business.DF_MiniOffice.Types.ComuneCodiceFiscale</see></remarks>
    Public Property ComuniCodiciFiscali() As JalbeNia.Business.DF_MiniOffice.Search.Parameters.ComuniCodiciFiscali
        Get
            Return Me._ComuniCodiciFiscali
        End Get
        Set(ByVal value As JalbeNia.Business.DF_MiniOffice.Search.Parameters.ComuniCodiciFiscali)
            Me._ComuniCodiciFiscali = value
        End Set
    End Property

    Private _ComuniCodiciCatastali As JalbeNia.Business.DF_MiniOffice.Search.Parameters.ComuniCodiciCatastali = New JalbeNia.Business.DF_MiniOffice.Search.Parameters.ComuniCodiciCatastali()
    ''' <summary>
    ''' Comuni Codici Catastali
    ''' </summary>
    ''' <value>JalbeNia.Business.DF_MiniOffice.Search.Parameters.ComuniCodiciCatastali</value>
    ''' <returns>JalbeNia.Business.DF_MiniOffice.Search.Parameters.ComuniCodiciCatastali</returns>
    ''' <remarks>Set the appropriate properties in order to perform a search on: <see>JalbeNia.Business.DF_MiniOffice.Types.ComuneCodiceCatastale</see></remarks>
    Public Property ComuniCodiciCatastali() As JalbeNia.Business.DF_MiniOffice.Search.Parameters.ComuniCodiciCatastali
        Get
            Return Me._ComuniCodiciCatastali
        End Get
        Set(ByVal value As JalbeNia.Business.DF_MiniOffice.Search.Parameters.ComuniCodiciCatastali)
            Me._ComuniCodiciCatastali = value
        End Set
    End Property

    Private _PrefissiTelefoniciNazionali As JalbeNia.Business.DF_MiniOffice.Search.Parameters.PrefissiTelefoniciNazionali = New JalbeNia.Business.DF_MiniOffice.Search.Parameters.PrefissiTelefoniciNazionali
    ''' <summary>
    ''' Prefissi Telefonici Nazionali
    ''' </summary>
    ''' <value>JalbeNia.Business.DF_MiniOffice.Search.Parameters.PrefissiTelefoniciNazionali</value>
    ''' <returns>JalbeNia.Business.DF_MiniOffice.Search.Parameters.PrefissiTelefoniciNazionali</returns>
    ''' <remarks>Set the appropriate properties in order to perform a search on: <see>JalbeNia.Business.DF_MiniOffice.Types.PrefissoTelefonicoNazionale</see></remarks>
    Public Property PrefissiTelefoniciNazionali() As JalbeNia.Business.DF_MiniOffice.Search.Parameters.PrefissiTelefoniciNazionali
        Get
            Return Me._PrefissiTelefoniciNazionali
        End Get
        Set(ByVal value As JalbeNia.Business.DF_MiniOffice.Search.Parameters.PrefissiTelefoniciNazionali)
            Me._PrefissiTelefoniciNazionali = value
        End Set
    End Property

    Private _PrefissiTelefoniciInternazionali As JalbeNia.Business.DF_MiniOffice.Search.Parameters.PrefissiTelefoniciInternazionali = New JalbeNia.Business.DF_MiniOffice.Search.Parameters.PrefissiTelefoniciInternazionali
    ''' <summary>
    ''' Prefissi Telefonici Internazionali
    ''' </summary>
    ''' <value>JalbeNia.Business.DF_MiniOffice.Search.Parameters.PrefissiTelefoniciInternazionali</value>
    ''' <returns>JalbeNia.Business.DF_MiniOffice.Search.Parameters.PrefissiTelefoniciInternazionali</returns>
    ''' <remarks>Set the appropriate properties in order to perform a search on: <see>JalbeNia.Business.DF_MiniOffice.Types.PrefissoTelefonicoInternazionale</see></remarks>
    Public Property PrefissiTelefoniciInternazionali() As JalbeNia.Business.DF_MiniOffice.Search.Parameters.PrefissiTelefoniciInternazionali
        Get
            Return Me._PrefissiTelefoniciInternazionali
        End Get
        Set(ByVal value As JalbeNia.Business.DF_MiniOffice.Search.Parameters.PrefissiTelefoniciInternazionali)
            Me._PrefissiTelefoniciInternazionali = value
        End Set
    End Property
#End Region

End Class
End Namespace
