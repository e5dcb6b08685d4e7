Namespace DF_MiniOffice.Types
    ''' <summary>
    ''' Rappresenta una località di un comune con il relativo CAP
    ''' </summary>
    <Serializable()> Public Structure Localita
        ''' <summary>
        ''' CAP utilizzato dalla ricerca
        ''' </summary>
        Friend EN_CAP() As Byte
        ''' <summary>
        ''' Identificativo originale del comune di appartenenza
        ''' </summary>
        Friend idOriginaleComune As Int32
        ''' <summary>
        ''' Identificativo univoco del record
        ''' </summary>
        Public id As Int32
        ''' <summary>
        ''' Nome della località
        ''' </summary>
        Public Localita As String
        ''' <summary>
        ''' CAP della località
        ''' </summary>
        Public CAP As String
    End Structure
End Namespace
