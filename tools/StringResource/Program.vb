' Writes the page's string resource (the literal text that the page compiler kept out of the
' code) into a Win32 .res file as RT_RCDATA (10), id 101, which ReadStringResource reads.
' Usage: StringResource <text file> <.res file>
Module Program
    Sub Main(args As String())
        Dim data As Byte() = System.IO.File.ReadAllBytes(args(0))
        Using w As New System.IO.BinaryWriter(System.IO.File.Create(args(1)))
            ' A .res file opens with an empty entry; each entry is a 32-byte header and its data.
            For Each entry As Byte() In {New Byte() {}, data}
                Dim empty As Boolean = entry.Length = 0
                w.Write(entry.Length) : w.Write(32)
                w.Write(&HFFFFUS) : w.Write(CUShort(If(empty, 0, 10)))
                w.Write(&HFFFFUS) : w.Write(CUShort(If(empty, 0, 101)))
                w.Write(0) : w.Write(CUShort(If(empty, 0, &H30))) : w.Write(0US) : w.Write(0) : w.Write(0)
                w.Write(entry)
                w.Write(New Byte(((4 - entry.Length Mod 4) Mod 4) - 1) {})
            Next
        End Using
    End Sub
End Module
