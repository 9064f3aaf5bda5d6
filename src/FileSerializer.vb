Imports System.IO
Imports System.Runtime.Serialization.Formatters.Binary

''' <summary>
''' Reads and writes a .pio vocab list: the List(Of Vocab_Data) stored through a field-based
''' binary serializer, so that each entry's private fields are what the file holds.
''' </summary>
Public Class FileSerializer

    Public Shared Sub Serialize(ByVal filename As String, ByVal vocab As List(Of Vocab_Data))
        Using stream As New FileStream(filename, FileMode.Create)
            Dim formatter As New BinaryFormatter()
            formatter.Serialize(stream, vocab)
        End Using
    End Sub

    Public Shared Function Deserialize(ByVal filename As String) As List(Of Vocab_Data)
        Using stream As New FileStream(filename, FileMode.Open, FileAccess.Read)
            Dim formatter As New BinaryFormatter()
            Return CType(formatter.Deserialize(stream), List(Of Vocab_Data))
        End Using
    End Function
End Class
