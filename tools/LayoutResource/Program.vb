Imports System.IO

''' <summary>
''' Writes the page layout text (argument 1) as a Win32 resource file (argument 2): one resource
''' of type 0xEBB named 101, the string resource that a compiled page reads with ReadStringResource.
''' </summary>
Module Program

    Sub Main(ByVal args() As String)
        Dim layout As Byte() = File.ReadAllBytes(args(0))
        Using writer As New BinaryWriter(File.Create(args(1)))
            WriteEntry(writer, 0, 0, New Byte() {})
            WriteEntry(writer, &HEBB, 101, layout)
        End Using
    End Sub

    ''' <summary>
    ''' One entry: its header (sizes, type and name as ordinals, version, flags, language) and its data,
    ''' padded to four bytes. The first entry of a .res file is the empty one.
    ''' </summary>
    Private Sub WriteEntry(ByVal writer As BinaryWriter, ByVal type As UShort, ByVal name As UShort, ByVal data As Byte())
        writer.Write(data.Length)
        writer.Write(32)
        writer.Write(&HFFFFUS)
        writer.Write(type)
        writer.Write(&HFFFFUS)
        writer.Write(name)
        writer.Write(0)
        writer.Write(If(data.Length = 0, 0US, &H30US))
        writer.Write(0US)
        writer.Write(0)
        writer.Write(0)
        writer.Write(data)
        writer.Write(New Byte((4 - data.Length Mod 4) Mod 4 - 1) {})
    End Sub

End Module
