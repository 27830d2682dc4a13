' Build step of App.vbproj: writes a text file as a Win32 resource file (.res) holding one resource of
' type 0xEBB, name 101, language 0, the form in which ASP.NET's ReadStringResource finds a page's strings.
' Usage: StringResource <source text file> <output .res file>
Imports System.IO

Module Program
    Sub Main(args As String())
        Dim data As Byte() = File.ReadAllBytes(args(0))
        Using w As New BinaryWriter(File.Create(args(1)))
            ' A .res file starts with an empty entry; each entry is a 32-byte header, then its data padded to 4 bytes.
            For Each entry As Integer() In {New Integer() {0, 0, 0}, New Integer() {data.Length, &HEBB, 101}}
                w.Write(entry(0))
                w.Write(32)
                w.Write(&HFFFFUS) : w.Write(CUShort(entry(1)))
                w.Write(&HFFFFUS) : w.Write(CUShort(entry(2)))
                w.Write(0) : w.Write(0US) : w.Write(0US) : w.Write(0) : w.Write(0)
            Next
            w.Write(data)
            w.Write(New Byte(3) {}, 0, (4 - data.Length Mod 4) Mod 4)
        End Using
    End Sub
End Module
