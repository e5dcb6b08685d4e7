Namespace DF_MiniOffice.Types
    ''' <summary>
    ''' Comune e relativo codice catastale
    ''' </summary>
    <Serializable()> Public Structure ComuneCodiceCatastale
        ''' <summary>
        ''' Nome intero del comune utilizzato dalla ricerca
        ''' </summary>
        Friend EN_Comune() As Byte
        ''' <summary>
        ''' Identificativo univoco di comune
        ''' </summary>
        Public id As Int32
        ''' <summary>
        ''' Comune di riferimento
        ''' </summary>
        Public Comune As String
        ''' <summary>
        ''' Codice catastale territoriale
        ''' </summary>
        Public Territoriale As String
        ''' <summary>
        ''' Codice catastale urbano
        ''' </summary>
        Public Urbano As String
        ''' <summary>
        ''' Sigla della provincia del comune
        ''' </summary>
        Public Provincia As String
        ''' <summary>
        ''' Nome esteso della provincia del comune
        ''' </summary>
        Public ProvinciaEstesa As String
        ''' <summary>
        ''' Località di riferimento
        ''' </summary>
        Public Localita As String
    End Structure

    ''' <summary>
    ''' Codice fiscale italiano, riferito al comune
    ''' </summary>
    <Serializable()> Public Structure ComuneCodiceFiscale
        ''' <summary>
        ''' Nome intero da comune utilizzato dalla ricerca
        ''' </summary>
        ''' <remarks>Non impostare in input. Serve esclusivamente per il ricercatore</remarks>
        Friend EN_Comune() As Byte
        ''' <summary>
        ''' Identificativo univoco di comune
        ''' </summary>
        Public id As Int32
        ''' <summary>
        ''' Comune di riferimento
        ''' </summary>
        Public Comune As String
        ''' <summary>
        ''' Provincia del comune
        ''' </summary>
        Public Provincia As String
        ''' <summary>
        ''' Codice fiscale di riferimento
        ''' </summary>
        Public CodiceComune As String
    End Structure

    ''' <summary>
    ''' Rappresenta i dati correlanti al comune e ai codici di avviamento postale
    ''' </summary>
    <Serializable()> Public Structure ComuneCodicePostale
        Friend idOriginale As Int64
        ''' <summary>
        ''' Nome intero del comune utilizzato dalla ricerca
        ''' </summary>
        Friend EN_Comune() As Byte
        ''' <summary>
        ''' Identificativo univoco del comune
        ''' </summary>
        Public id As Int32
        ''' <summary>
        ''' Riferimento al nome
        ''' </summary>
        Public Comune As String
        ''' <summary>
        ''' CAP di riferimento
        ''' </summary>
        Public CAP As String
        ''' <summary>
        ''' Informazioni connesse alla provincia
        ''' </summary>
        Public Provincia As Provincia
        ''' <summary>
        ''' Località connesse al comune
        ''' </summary>
        Public Localita As List(Of Localita)
        ''' <summary>
        ''' Toponimi connessi al nome
        ''' </summary>
        Public Toponimi As List(Of Toponimo)
    End Structure
End Namespace
