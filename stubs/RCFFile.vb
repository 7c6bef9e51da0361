' Stand-in for the maker's RCF archive reader, which can't be had; written after
' shared/rcf-format.md (version 1.2, little-endian).
Public Class RCFEntry
    Public Name As String
    Public Offset, Length As Integer
End Class

Public Class RCFFile
    Public ReadOnly Path As String
    Public ReadOnly Entries As New List(Of RCFEntry)

    Public Sub New(Path As String)
        Me.Path = Path
        Using Reader As New BinaryReader(File.OpenRead(Path))
            If Text.Encoding.ASCII.GetString(Reader.ReadBytes(32)).TrimEnd(ChrW(0)) <> "RADCORE CEMENT LIBRARY" Then
                Throw New InvalidDataException(Path & " is not an RCF archive.")
            End If
            Reader.BaseStream.Position = &H24
            Reader.BaseStream.Position = Reader.ReadInt32()
            Dim Count As Integer = Reader.ReadInt32()
            Dim NamesOffset As Integer = Reader.ReadInt32()
            Reader.BaseStream.Position += 8
            For i As Integer = 1 To Count
                Reader.ReadInt32() ' the name hash, not needed
                Entries.Add(New RCFEntry With {.Offset = Reader.ReadInt32(), .Length = Reader.ReadInt32()})
            Next
            Reader.BaseStream.Position = NamesOffset + 8
            For Each Entry As RCFEntry In Entries
                Dim Length As Integer = Reader.ReadInt32()
                Entry.Name = Text.Encoding.ASCII.GetString(Reader.ReadBytes(Length - 1))
                Reader.BaseStream.Position += 5 ' the closing zero and the time stamp
            Next
        End Using
    End Sub

    Public Function GetBytes(Entry As RCFEntry) As Byte()
        Using Reader As New BinaryReader(File.OpenRead(Path))
            Reader.BaseStream.Position = Entry.Offset
            Return Reader.ReadBytes(Entry.Length)
        End Using
    End Function
End Class
