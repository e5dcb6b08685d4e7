Imports System.Runtime.Serialization.Formatters.Binary
Imports System.IO
Imports System.Runtime.Serialization
Imports System.Runtime.Serialization.Formatters


Namespace JalbeNia.Business.Utilities.Security.Encryption
    ''' <summary>
    ''' Writes an object graph to a file with BinaryFormatter and reads one back from a file or
    ''' stream. Every type in the graph must be serializable, or Serialize throws.
    ''' </summary>
    Public Class Serialization

        Public Sub Serialize(ByVal fileName As String, ByVal ToSerialize As Object)
            Try
                ' FileMode.Create replaces an existing file or creates a new one. Using closes the
                ' file even when serialization fails.
                Using _streamOutput As Stream = File.Open(fileName, FileMode.Create)
                    Dim formatter As IFormatter = New BinaryFormatter()
                    formatter.Serialize(_streamOutput, ToSerialize)
                End Using
            Catch ex As Exception
                Throw ex
            End Try
        End Sub

        Public Function DeSerialize(ByVal fileName As String) As Object
            Try
                ' A missing file returns Nothing instead of throwing.
                If Not File.Exists(fileName) Then Return Nothing

                Using _streamOutput As Stream = File.Open(fileName, FileMode.Open)
                    Dim formatter As IFormatter = New BinaryFormatter()
                    ' The result is assigned to the function name, so the Using block closes the
                    ' file before the function returns.
                    DeSerialize = formatter.Deserialize(_streamOutput)
                End Using
            Catch ex As Exception
                Throw ex
            End Try
        End Function

        Public Function DeSerialize(ByVal FileStream As Stream) As Object
            Try
                ' The Simple assembly format resolves types without an exact assembly version
                ' match. The caller owns the stream, and it is left open.
                Dim formatter As IFormatter = New BinaryFormatter() With {.AssemblyFormat = FormatterAssemblyStyle.Simple}
                Return formatter.Deserialize(FileStream)
            Catch ex As Exception
                Throw ex
            End Try
        End Function
    End Class
End Namespace
