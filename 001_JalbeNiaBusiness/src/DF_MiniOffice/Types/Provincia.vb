Namespace DF_MiniOffice.Types
    ''' <summary>
    ''' Rappresenta le informazioni distribuite relative a una Provincia
    ''' </summary>
    <Serializable()> Public Structure Provincia
        ''' <summary>Nome intero della provincia utilizzato dalla ricerca</summary>
        Friend EN_Provincia() As Byte
        Friend idOriginale As Int32
        ''' <summary>Identificativo univoco del record</summary>
        Public id As Int32
        ''' <summary>Contiene il nome della provincia</summary>
        Public Provincia As String
        ''' <summary>Sigla automobilistica della provincia</summary>
        Public Sigla As String
        ''' <summary>Regione a cui appartiene la provincia</summary>
        Public Regione As Regione
    End Structure

    ''' <summary>
    ''' Rappresenta una Regione italiana
    ''' </summary>
    <Serializable()> Public Structure Regione
        ''' <summary>Nome intero della Regione di riferimento per le ricerche</summary>
        Friend EN_Regione() As Byte
        Friend idOriginale As Int32
        ''' <summary>Contiene il nome della Regione italiana</summary>
        Public Regione As String
        ''' <summary>Identificativo univoco del record</summary>
        Public id As Int32
    End Structure
End Namespace
