''' <summary>
''' Turns the page's string resource text into a .res file holding it as Win32 resource 101 of type
''' RCDATA, for the compiler to embed (Win32Resource). Line ends are taken as LF, whatever the
''' checkout has, so the span offsets the page class uses stay byte offsets of the text.
''' Usage: StringResource text-file res-file
''' </summary>
Module Program

    Sub Main(args As String())
        Dim data As Byte() = New UTF8Encoding(False).GetBytes(File.ReadAllText(args(0)).Replace(vbCrLf, vbLf))
        Directory.CreateDirectory(Path.GetDirectoryName(Path.GetFullPath(args(1))))
        Using w As New BinaryWriter(File.Create(args(1)))
            ' A .res file opens with an empty entry; then the RCDATA entry named 101.
            WriteEntry(w, 0US, 0US, 0US, New Byte() {})
            WriteEntry(w, 10US, 101US, &H30US, data)
        End Using
    End Sub

    ''' <summary>
    ''' One entry: DataSize, HeaderSize, TYPE and NAME (each &amp;HFFFF then an ordinal), DataVersion,
    ''' MemoryFlags, LanguageId, Version, Characteristics, then the data padded to a DWORD.
    ''' </summary>
    Private Sub WriteEntry(w As BinaryWriter, type As UShort, name As UShort, flags As UShort, data As Byte())
        w.Write(data.Length)
        w.Write(32)
        w.Write(&HFFFFUS) : w.Write(type)
        w.Write(&HFFFFUS) : w.Write(name)
        w.Write(0)
        w.Write(flags)
        w.Write(0US)
        w.Write(0)
        w.Write(0)
        w.Write(data)
        w.Write(New Byte((3 - (data.Length + 3) Mod 4) - 1) {})
    End Sub

End Module
