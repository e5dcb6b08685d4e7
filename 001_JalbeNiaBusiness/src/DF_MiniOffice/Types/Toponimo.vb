Namespace DF_MiniOffice.Types
    ''' <summary>
    ''' Rappresenta un toponimo di un comune con il relativo CAP
    ''' </summary>
    <Serializable()> Public Structure Toponimo
        ''' <summary>
        ''' Identificativo originale del comune di appartenenza
        ''' </summary>
        Friend idOriginaleComune As Int64
        ''' <summary>
        ''' Denominazione utilizzata dalla ricerca
        ''' </summary>
        Friend EN_Denominazione() As Byte
        ''' <summary>
        ''' Identificativo univoco del record
        ''' </summary>
        Public id As Int32
        ''' <summary>
        ''' Denominazione del toponimo
        ''' </summary>
        Public Denominazione As String
        ''' <summary>
        ''' CAP del toponimo
        ''' </summary>
        Public CAP As String
    End Structure
End Namespace
