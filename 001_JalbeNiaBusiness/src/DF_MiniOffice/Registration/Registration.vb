Namespace DF_MiniOffice.Registration
    '*
    '* ************************************************************************************************************
    '* why did you recreate this class?
    '* ************************************************************************************************************
    '* there is now a different serial number for each product: the default KeyGen class with the
    '* DalvotecSerialGenerator is not good
    '* ************************************************************************************************************
    '*
    Public Class Registration
        Private Shared _IsDemo As Boolean = True
        Public Shared Function register(Serial As String) As Boolean
            DoIt(Serial)
            Return isDemo
        End Function
        Private Shared Sub DoIt(sr As String)
            _IsDemo = (Not DalvotecKeyGen.register(sr, DoIt2()))
        End Sub
        Public Shared ReadOnly Property isDemo() As Boolean
            Get
                Return _IsDemo
            End Get
        End Property
        Private Shared Function DoIt2() As String
            Return "DF_MiniOffice"
        End Function
        Public Shared Function version() As String
            Return CStr(DalvotecKeyGen.version(False))
        End Function
    End Class
End Namespace
