Imports System.IO

''' <summary>
''' Writes a page's markup, byte for byte, into a Win32 .res file as the string resource
''' (type 101, name 101, language 0) that a compiled page reads with ReadStringResource.
''' Usage: StringResource page.aspx page.res
''' </summary>
Module Program

    Function Main(ByVal args As String()) As Integer
        Dim text As Byte() = File.ReadAllBytes(args(0))
        Using writer As New BinaryWriter(File.Create(args(1)))
            ' A .res file opens with an empty entry.
            WriteEntry(writer, 0, New Byte() {})
            WriteEntry(writer, 101, text)
        End Using
        Return 0
    End Function

    ''' <summary>Writes one entry whose type and name are both the number id.</summary>
    Sub WriteEntry(ByVal writer As BinaryWriter, ByVal id As UShort, ByVal data As Byte())
        writer.Write(data.Length)   ' DataSize
        writer.Write(32)            ' HeaderSize
        writer.Write(&HFFFFUS)      ' Type, by number
        writer.Write(id)
        writer.Write(&HFFFFUS)      ' Name, by number
        writer.Write(id)
        writer.Write(0)             ' DataVersion
        writer.Write(0US)           ' MemoryFlags
        writer.Write(0US)           ' LanguageId
        writer.Write(0)             ' Version
        writer.Write(0)             ' Characteristics
        writer.Write(data)
        writer.Write(New Byte((4 - data.Length Mod 4) Mod 4 - 1) {})
    End Sub
End Module
