' Stand-in for the maker's own symbolic-link library (namespace LansaVikSymLinkClass), a separate DLL that can't be
' had here; MigrateUtility takes this file into its build.
Imports System.Runtime.InteropServices

Namespace Global.LansaVikSymLinkClass
    ''' <summary>
    ''' Symbolic links on Windows: makes a link to a file, and puts the file's times on the link itself
    ''' rather than on the file it points to.
    ''' </summary>
    Public Class UtilityClass
        Private Declare Unicode Function CreateSymbolicLink Lib "kernel32.dll" Alias "CreateSymbolicLinkW" (ByVal lpSymlinkFileName As String, ByVal lpTargetFileName As String, ByVal dwFlags As Integer) As Boolean
        Private Declare Unicode Function CreateFile Lib "kernel32.dll" Alias "CreateFileW" (ByVal lpFileName As String, ByVal dwDesiredAccess As Integer, ByVal dwShareMode As Integer, ByVal lpSecurityAttributes As IntPtr, ByVal dwCreationDisposition As Integer, ByVal dwFlagsAndAttributes As Integer, ByVal hTemplateFile As IntPtr) As Microsoft.Win32.SafeHandles.SafeFileHandle
        Private Declare Function SetFileTime Lib "kernel32.dll" (ByVal hFile As Microsoft.Win32.SafeHandles.SafeFileHandle, ByRef lpCreationTime As Long, ByRef lpLastAccessTime As Long, ByRef lpLastWriteTime As Long) As Boolean

        Private Const FILE_WRITE_ATTRIBUTES As Integer = &H100
        Private Const OPEN_EXISTING As Integer = 3
        Private Const FILE_FLAG_OPEN_REPARSE_POINT As Integer = &H200000
        Private Const FILE_FLAG_BACKUP_SEMANTICS As Integer = &H2000000

        Private Function LongPath(ByVal path As String, ByVal LongPathEnabled As Boolean) As String
            If LongPathEnabled = False OrElse path.StartsWith("\\?\") Then Return path
            If path.StartsWith("\\") Then Return "\\?\UNC\" & path.Substring(2)
            Return "\\?\" & path
        End Function

        Public Sub CreateSymLink(ByVal link As String, ByVal target As String, ByVal LongPathEnabled As Boolean)
            If Not CreateSymbolicLink(LongPath(link, LongPathEnabled), LongPath(target, LongPathEnabled), 0) Then
                Throw New ComponentModel.Win32Exception(Marshal.GetLastWin32Error)
            End If
        End Sub

        Public Sub CopyDates(ByVal source As String, ByVal dest As String, ByVal LongPathEnabled As Boolean, ByVal sourcefileinfo As IO.FileInfo)
            Using handle As Microsoft.Win32.SafeHandles.SafeFileHandle = CreateFile(LongPath(dest, LongPathEnabled), FILE_WRITE_ATTRIBUTES, 7, IntPtr.Zero, OPEN_EXISTING, FILE_FLAG_OPEN_REPARSE_POINT Or FILE_FLAG_BACKUP_SEMANTICS, IntPtr.Zero)
                If handle.IsInvalid Then Throw New ComponentModel.Win32Exception(Marshal.GetLastWin32Error)
                Dim file As New IO.FileInfo(LongPath(source, LongPathEnabled))
                If Not SetFileTime(handle, file.CreationTimeUtc.ToFileTimeUtc, file.LastAccessTimeUtc.ToFileTimeUtc, file.LastWriteTimeUtc.ToFileTimeUtc) Then
                    Throw New ComponentModel.Win32Exception(Marshal.GetLastWin32Error)
                End If
            End Using
            sourcefileinfo.Refresh() 'The caller's view of the link now shows the new times.
        End Sub
    End Class
End Namespace
