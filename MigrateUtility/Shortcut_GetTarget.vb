''' <summary>
''' Reads the target of a Windows shortcut (.lnk) from its LinkInfo block: the Unicode local base path
''' where the block has one, else the ANSI one, followed by the common path suffix.
''' </summary>
Public Class Shortcut_GetTarget
    Public Function GetTarget(ByVal shortcutpath As String) As String
        Dim link As Byte() = IO.File.ReadAllBytes(shortcutpath)
        Dim flags As Integer = BitConverter.ToInt32(link, &H14)
        Dim at As Integer = &H4C
        If (flags And 1) = 1 Then at += 2 + BitConverter.ToUInt16(link, at) 'Skip the LinkTargetIDList.
        If (flags And 2) = 0 Then Return ""
        If BitConverter.ToInt32(link, at + 4) >= &H24 Then
            Return Unicode(link, at + BitConverter.ToInt32(link, at + &H1C)) & Unicode(link, at + BitConverter.ToInt32(link, at + &H20))
        End If
        Return Ansi(link, at + BitConverter.ToInt32(link, at + &H10)) & Ansi(link, at + BitConverter.ToInt32(link, at + &H18))
    End Function

    Private Function Ansi(ByVal link As Byte(), ByVal start As Integer) As String
        Return Text.Encoding.Default.GetString(link, start, Array.IndexOf(link, CByte(0), start) - start)
    End Function

    Private Function Unicode(ByVal link As Byte(), ByVal start As Integer) As String
        Dim finish As Integer = start
        Do While link(finish) <> 0 OrElse link(finish + 1) <> 0
            finish += 2
        Loop
        Return Text.Encoding.Unicode.GetString(link, start, finish - start)
    End Function
End Class
