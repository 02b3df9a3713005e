''' <summary>
''' Makes a Windows shortcut (.lnk, the Shell Link format) that points at a file or folder: a link header
''' followed by a LinkInfo block holding the target as its local base path, in ANSI and in Unicode.
''' </summary>
Public Class Shortcut_Create
    Public Function create_shortcut(ByVal shortcutpath As String, ByVal target As String) As String
        Dim ansi As Byte() = Text.Encoding.Default.GetBytes(target & ChrW(0))
        Dim unicode As Byte() = Text.Encoding.Unicode.GetBytes(target & ChrW(0))
        Dim linkinfo As New IO.MemoryStream
        Dim info As New IO.BinaryWriter(linkinfo)
        Dim volumeid As Byte() = {&H11, 0, 0, 0, 3, 0, 0, 0, 0, 0, 0, 0, &H10, 0, 0, 0, 0} 'Fixed drive, no serial number, empty label.
        Dim pathoffset As Integer = &H24 + volumeid.Length
        info.Write(pathoffset + ansi.Length + 1 + unicode.Length + 2) 'LinkInfoSize
        info.Write(&H24) 'LinkInfoHeaderSize, with the Unicode offsets
        info.Write(1) 'VolumeIDAndLocalBasePath
        info.Write(&H24) 'VolumeIDOffset
        info.Write(pathoffset) 'LocalBasePathOffset
        info.Write(0) 'CommonNetworkRelativeLinkOffset
        info.Write(pathoffset + ansi.Length) 'CommonPathSuffixOffset
        info.Write(pathoffset + ansi.Length + 1) 'LocalBasePathOffsetUnicode
        info.Write(pathoffset + ansi.Length + 1 + unicode.Length) 'CommonPathSuffixOffsetUnicode
        info.Write(volumeid)
        info.Write(ansi)
        info.Write(CByte(0))
        info.Write(unicode)
        info.Write(CShort(0))

        Using link As New IO.BinaryWriter(IO.File.Create(shortcutpath))
            link.Write(&H4C) 'HeaderSize
            link.Write(New Guid("00021401-0000-0000-C000-000000000046").ToByteArray) 'LinkCLSID
            link.Write(&H82) 'HasLinkInfo, IsUnicode
            link.Write(If(IO.Directory.Exists(target), &H10, &H20)) 'Directory or archive attribute
            link.Write(New Byte(31) {}) 'Creation, access and write times, file size, icon index
            link.Write(1) 'ShowCommand: normal window
            link.Write(New Byte(11) {}) 'Hot key and reserved
            link.Write(linkinfo.ToArray)
            link.Write(0) 'TerminalBlock
        End Using
        Return shortcutpath
    End Function
End Class
