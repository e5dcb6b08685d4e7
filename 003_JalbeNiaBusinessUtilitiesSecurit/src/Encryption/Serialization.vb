Option Explicit On 
Option Strict On
Imports System
Imports System.IO
Imports System.Runtime.Serialization
Imports System.Runtime.Serialization.Formatters.Binary


Namespace Encryption

    ''' <summary>
    ''' An object serialization class utilizing the BinaryFormatter from .NET
    ''' Serialize() takes the name of the file to create and the *Serializable* object
    ''' that you want to serialize.  All serialization is done using standard .NET binary
    ''' Serialization.  No other types of serialization exist for optimal speed.
    ''' DeSerialize takes the name of the file to read and returns an un-Serialized object.
    ''' </summary>
    Public Class Serialization

        Public Sub Serialize(ByVal fileName As String, ByVal ToSerialize As Object)
            Try
                Using stream As Stream = File.Open(fileName, FileMode.Create)
                    Dim formatter As IFormatter = New BinaryFormatter
                    formatter.Serialize(stream, ToSerialize)
                End Using
            Catch err As Exception
                Throw (err)
            End Try
        End Sub
        Public Function DeSerialize(ByVal fileName As String) As Object

            Try
                If File.Exists(fileName) Then
                    Using stream As Stream = File.Open(fileName, FileMode.Open)
                        Dim formatter As IFormatter = New BinaryFormatter
                        DeSerialize = formatter.Deserialize(stream)
                    End Using
                Else
                    DeSerialize = Nothing
                End If
            Catch err As Exception
                Throw (err)
            End Try
        End Function
        Public Function DeSerialize(ByVal FileStream As System.IO.Stream) As Object

            Try
                Dim Formatter As New System.Runtime.Serialization.Formatters.Binary.BinaryFormatter
                Formatter.AssemblyFormat = System.Runtime.Serialization.Formatters.FormatterAssemblyStyle.Simple
                DeSerialize = Formatter.Deserialize(FileStream)

            Catch err As Exception
                Throw err
            End Try
        End Function


    End Class
End Namespace
