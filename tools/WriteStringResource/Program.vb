Imports System.IO

''' <summary>
''' Writes the text file named first into the .res file named second as resource type 0xEBB, name
''' 101: the resource that the page's ReadStringResource and WriteUTF8ResourceString read.
''' </summary>
Module Program
    Sub Main(args As String())
        Dim data As Byte() = File.ReadAllBytes(args(0))
        Using writer As New BinaryWriter(File.Create(args(1)))
            ' The empty entry that starts every .res file, then the resource: data size, header
            ' size, type and name as ordinals, data version, memory flags with language, version,
            ' characteristics; then the data, padded to four bytes.
            For Each value As Integer In {0, 32, &HFFFF, &HFFFF, 0, 0, 0, 0, data.Length, 32, &HEBBFFFF, &H65FFFF, 0, &H30, 0, 0}
                writer.Write(value)
            Next
            writer.Write(data)
            writer.Write(New Byte((3 - (data.Length + 3) Mod 4) - 1) {})
        End Using
    End Sub
End Module
