Imports System.IO

''' <summary>
''' Packs a page's markup text into a .res file as the Win32 resource (type 0xEBB, id 101) that
''' ASP.NET's TemplateControl.ReadStringResource reads: WriteStringResource markup-file res-file.
''' </summary>
Module Program
    Sub Main(ByVal args As String())
        Dim data As Byte() = File.ReadAllBytes(args(0))
        Using writer As New BinaryWriter(File.Create(args(1)))
            ' An empty entry comes first, then the markup's entry; each header is 32 bytes.
            For Each entry As Integer() In {New Integer() {0, 0, 0, 0}, New Integer() {data.Length, &HEBB, 101, &H30}}
                writer.Write(entry(0))
                writer.Write(32)
                writer.Write(&HFFFFUS)
                writer.Write(CUShort(entry(1)))
                writer.Write(&HFFFFUS)
                writer.Write(CUShort(entry(2)))
                writer.Write(0)
                writer.Write(CUShort(entry(3)))
                writer.Write(0US)
                writer.Write(0L)
            Next
            writer.Write(data)
            writer.Write(New Byte(2 - (data.Length + 3) Mod 4) {})
        End Using
    End Sub
End Module
