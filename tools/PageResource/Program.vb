''' <summary>
''' Writes the page's string resource: the bytes of the script file (args(0)) as a Win32 .res file
''' (args(1)) with one resource, name ID 101, where ReadStringResource finds it.
''' </summary>
Module Program

    Sub Main(ByVal args As String())
        Dim data As Byte() = System.IO.File.ReadAllBytes(args(0))
        Using w As New System.IO.BinaryWriter(System.IO.File.Create(args(1)))
            ' The empty entry every .res file begins with.
            w.Write(0) : w.Write(32) : w.Write(&HFFFF) : w.Write(&HFFFF)
            w.Write(0) : w.Write(0) : w.Write(0) : w.Write(0)
            ' One entry: type 0xEBB, name 101, neutral language.
            w.Write(data.Length) : w.Write(32)
            w.Write(CUShort(&HFFFF)) : w.Write(CUShort(&HEBB))
            w.Write(CUShort(&HFFFF)) : w.Write(CUShort(101))
            w.Write(0) : w.Write(CUShort(&H30)) : w.Write(CUShort(0)) : w.Write(0) : w.Write(0)
            w.Write(data)
            w.Write(New Byte((3 - (data.Length + 3) Mod 4) - 1) {})
        End Using
    End Sub

End Module
