Imports System.IO
Imports System.Runtime.Serialization
Imports System.Runtime.Serialization.Formatters.Binary

Namespace DF_MiniOffice.Utility.Prot.Dec
    Friend Class Ser

        ''' <summary>
        ''' A missing file returns Nothing instead of throwing. The Using block closes the stream
        ''' even when deserialization fails.
        ''' </summary>
        Friend Shared Function DeSer(ByVal fileName As String) As Object
            Try
                If Not File.Exists(fileName) Then Return Nothing
                Using FileStream As Stream = File.Open(fileName, FileMode.Open)
                    Dim BinaryFormatter As IFormatter = New BinaryFormatter()
                    Return BinaryFormatter.Deserialize(FileStream)
                End Using
            Catch ex As System.Exception
                Throw ex
            End Try
        End Function

        ''' <summary>
        ''' The caller owns the stream. It is read from its current position and is not closed here.
        ''' </summary>
        Friend Shared Function DeSer(ByVal FileStream As Stream) As Object
            Try
                Dim BinaryFormatter As BinaryFormatter = New BinaryFormatter()
                ' The Simple assembly format lets serialized types load without an exact match on
                ' assembly version.
                BinaryFormatter.AssemblyFormat = Formatters.FormatterAssemblyStyle.Simple
                Return BinaryFormatter.Deserialize(FileStream)
            Catch ex As System.Exception
                Throw ex
            End Try
        End Function

    End Class
End Namespace
