''' <summary>
''' Keeps job settings in value-type structures and wraps System.IO file and directory calls in
''' overridable methods that can rewrite long UNC paths first. Every IOFunctions method takes a
''' LongPath flag and a length limit. When the flag is True and a path is longer than the limit,
''' each "\\" pair in it is replaced with "\\?\UNC\", unless that prefix is already present. The
''' result then goes straight to the matching System.IO call. No state is kept between calls, and
''' only SetFileAttributes calls another member, reading the current attributes through
''' GetFileAttributes.
''' </summary>
Public Class Utility
    ''' <summary>
    ''' Assigning a JobObj copies its fields, but the two Array fields are references, so both
    ''' copies share the same folder arrays.
    ''' </summary>
    Structure JobObj
        Dim jobname As String
        Dim livefolders As Array
        Dim archivefolders As Array
        Dim migratetype As Integer
        Dim archivetext As String
        Dim archiveroot As String
        Dim BESecurity As Boolean
        Dim SyncPermissions As Boolean
        Dim SyncPermissions_IncludeAudit As Boolean
        Dim ReadOnlyShortcuts As Boolean
    End Structure

    Structure LicenceTrackerAddObj
        Dim Size As Long
    End Structure
End Class

Public Class IOFunctions
    ''' <summary>
    ''' Source and Destination are tested separately, so one can be prefixed while the other stays
    ''' as given. With a limit of 260, a 300-character "\\srv\share\..." path becomes
    ''' "\\?\UNC\srv\share\...", while a 260-character path is left alone because the test is
    ''' strictly greater than.
    ''' </summary>
    Public Overridable Sub CopyFile(Source As String, Destination As String, Overwrite As Boolean, LongPath As Boolean, MaxPathIfLongPathDisabled As Integer)
        ' And does not short-circuit, so Length is read even when LongPath is False, and a Nothing
        ' path throws here rather than inside System.IO.
        If LongPath.Equals(True) And (Source.Length > MaxPathIfLongPathDisabled) Then
            ' This check stops a path that already has the prefix from being prefixed a second
            ' time. Without it, "\\?\UNC\srv" would turn into "\\?\UNC\?\UNC\srv" on the next
            ' call. Drive-letter paths such as "C:\a" contain no "\\" pair, so Replace leaves them
            ' unchanged.
            If Source.IndexOf("\\?\UNC\").Equals(-1) Then
                Source = Source.Replace("\\", "\\?\UNC\")
            End If
        End If
        If LongPath.Equals(True) And (Destination.Length > MaxPathIfLongPathDisabled) Then
            If Destination.IndexOf("\\?\UNC\").Equals(-1) Then
                Destination = Destination.Replace("\\", "\\?\UNC\")
            End If
        End If

        ' Overwrite False makes File.Copy throw when Destination already exists.
        System.IO.File.Copy(Source, Destination, Overwrite)
    End Sub

    ''' <summary>
    ''' There is no overwrite option, because the two-argument File.Move throws when Destination
    ''' already exists.
    ''' </summary>
    Public Overridable Sub MoveFile(Source As String, Destination As String, LongPath As Boolean, MaxPathIfLongPathDisabled As Integer)
        If LongPath.Equals(True) And (Source.Length > MaxPathIfLongPathDisabled) Then
            If Source.IndexOf("\\?\UNC\").Equals(-1) Then
                Source = Source.Replace("\\", "\\?\UNC\")
            End If
        End If
        If LongPath.Equals(True) And (Destination.Length > MaxPathIfLongPathDisabled) Then
            If Destination.IndexOf("\\?\UNC\").Equals(-1) Then
                Destination = Destination.Replace("\\", "\\?\UNC\")
            End If
        End If

        System.IO.File.Move(Source, Destination)
    End Sub

    ''' <summary>
    ''' File.Delete does not throw when the file is missing, but it does throw when the folder in
    ''' the path is missing.
    ''' </summary>
    Public Overridable Sub DeleteFile(Target As String, LongPath As Boolean, MaxPathIfLongPathDisabled As Integer)
        If LongPath.Equals(True) And (Target.Length > MaxPathIfLongPathDisabled) Then
            If Target.IndexOf("\\?\UNC\").Equals(-1) Then
                Target = Target.Replace("\\", "\\?\UNC\")
            End If
        End If
        System.IO.File.Delete(Target)
    End Sub

    ''' <summary>
    ''' With Recursive False, Directory.Delete throws if the folder still holds files or subfolders.
    ''' </summary>
    Public Overridable Sub DeleteDirectory(Target As String, Recursive As Boolean, LongPath As Boolean, MaxPathIfLongPathDisabled As Integer)
        If LongPath.Equals(True) And (Target.Length > MaxPathIfLongPathDisabled) Then
            If Target.IndexOf("\\?\UNC\").Equals(-1) Then
                Target = Target.Replace("\\", "\\?\UNC\")
            End If
        End If
        System.IO.Directory.Delete(Target, Recursive)
    End Sub

    ''' <summary>
    ''' File.Exists returns False, rather than throwing, for a missing path, a bad path or denied
    ''' access. A False result therefore does not prove that the file is absent.
    ''' </summary>
    Public Overridable Function FileExists(Target As String, LongPath As Boolean, MaxPathIfLongPathDisabled As Integer) As Boolean
        If LongPath.Equals(True) And (Target.Length > MaxPathIfLongPathDisabled) Then
            If Target.IndexOf("\\?\UNC\").Equals(-1) Then
                Target = Target.Replace("\\", "\\?\UNC\")
            End If
        End If
        Return System.IO.File.Exists(Target)
    End Function

    Public Overridable Function DirectoryExists(Target As String, LongPath As Boolean, MaxPathIfLongPathDisabled As Integer) As Boolean
        If LongPath.Equals(True) And (Target.Length > MaxPathIfLongPathDisabled) Then
            If Target.IndexOf("\\?\UNC\").Equals(-1) Then
                Target = Target.Replace("\\", "\\?\UNC\")
            End If
        End If
        Return System.IO.Directory.Exists(Target)
    End Function

    ''' <summary>
    ''' The path is rewritten here and then passed to GetFileAttributes with the same flags. The
    ''' IndexOf test there sees the prefix and leaves the path alone.
    ''' </summary>
    Public Overridable Sub SetFileAttributes(Target As String, Attribute As System.IO.FileAttributes, LongPath As Boolean, MaxPathIfLongPathDisabled As Integer)
        If LongPath.Equals(True) And (Target.Length > MaxPathIfLongPathDisabled) Then
            If Target.IndexOf("\\?\UNC\").Equals(-1) Then
                Target = Target.Replace("\\", "\\?\UNC\")
            End If
        End If
        Dim CurrentAttribute As System.IO.FileAttributes = GetFileAttributes(Target, LongPath, MaxPathIfLongPathDisabled)
        ' The flags are ORed, so this method can only add attributes and never clears one. For
        ' example, existing ReadOnly plus Hidden gives ReadOnly Or Hidden. Clearing ReadOnly is
        ' done by RemoveFileReadOnly.
        CurrentAttribute = CurrentAttribute Or Attribute
        System.IO.File.SetAttributes(Target, CurrentAttribute)
    End Sub

    Public Overridable Function GetFileAttributes(Target As String, LongPath As Boolean, MaxPathIfLongPathDisabled As Integer) As System.IO.FileAttributes
        If LongPath.Equals(True) And (Target.Length > MaxPathIfLongPathDisabled) Then
            If Target.IndexOf("\\?\UNC\").Equals(-1) Then
                Target = Target.Replace("\\", "\\?\UNC\")
            End If
        End If
        Return System.IO.File.GetAttributes(Target)
    End Function

    Public Overridable Sub RemoveFileReadOnly(Target As String, LongPath As Boolean, MaxPathIfLongPathDisabled As Integer)
        If LongPath.Equals(True) And (Target.Length > MaxPathIfLongPathDisabled) Then
            If Target.IndexOf("\\?\UNC\").Equals(-1) Then
                Target = Target.Replace("\\", "\\?\UNC\")
            End If
        End If
        ' Setting IsReadOnly to False clears only the ReadOnly flag and keeps the file's other
        ' attributes.
        Dim TmpFileInfo As New System.IO.FileInfo(Target)
        TmpFileInfo.IsReadOnly = False
    End Sub

    ''' <summary>
    ''' The returned FileInfo holds the rewritten path, so its FullName carries the "\\?\UNC\"
    ''' prefix whenever the rewrite happened.
    ''' </summary>
    Public Overridable Function GetFileInfo(Target As String, LongPath As Boolean, MaxPathIfLongPathDisabled As Integer) As System.IO.FileInfo
        If LongPath.Equals(True) And (Target.Length > MaxPathIfLongPathDisabled) Then
            If Target.IndexOf("\\?\UNC\").Equals(-1) Then
                Target = Target.Replace("\\", "\\?\UNC\")
            End If
        End If
        Return New System.IO.FileInfo(Target)
    End Function

    ''' <summary>
    ''' As with GetFileInfo, the returned DirectoryInfo keeps any prefix that was added, and its
    ''' members work on that form of the path.
    ''' </summary>
    Public Overridable Function GetDirectoryInfo(Target As String, LongPath As Boolean, MaxPathIfLongPathDisabled As Integer) As System.IO.DirectoryInfo
        If LongPath.Equals(True) And (Target.Length > MaxPathIfLongPathDisabled) Then
            If Target.IndexOf("\\?\UNC\").Equals(-1) Then
                Target = Target.Replace("\\", "\\?\UNC\")
            End If
        End If
        Return New System.IO.DirectoryInfo(Target)
    End Function

    ''' <summary>
    ''' Directory.CreateDirectory also creates any missing parent folders, and it does nothing if
    ''' the folder already exists.
    ''' </summary>
    Public Overridable Sub CreateDirectory(target As String, LongPath As Boolean, MaxPathIfLongPathDisabled As Integer)
        If LongPath.Equals(True) And (target.Length > MaxPathIfLongPathDisabled) Then
            If target.IndexOf("\\?\UNC\").Equals(-1) Then
                target = target.Replace("\\", "\\?\UNC\")
            End If
        End If
        System.IO.Directory.CreateDirectory(target)
    End Sub

    ''' <summary>
    ''' Level chooses which parts of the security descriptor are read, such as Access or Owner.
    ''' Reading Audit needs extra privilege on the calling account.
    ''' </summary>
    Public Overridable Function GetFileAccessControl(Target As String, Level As System.Security.AccessControl.AccessControlSections, LongPath As Boolean, MaxPathIfLongPathDisabled As Integer) As System.Security.AccessControl.FileSecurity
        If LongPath.Equals(True) And (Target.Length > MaxPathIfLongPathDisabled) Then
            If Target.IndexOf("\\?\UNC\").Equals(-1) Then
                Target = Target.Replace("\\", "\\?\UNC\")
            End If
        End If
        Return System.IO.File.GetAccessControl(Target, Level)
    End Function

    Public Overridable Function GetDirectoryAccessControl(Target As String, Level As System.Security.AccessControl.AccessControlSections, LongPath As Boolean, MaxPathIfLongPathDisabled As Integer) As System.Security.AccessControl.DirectorySecurity
        If LongPath.Equals(True) And (Target.Length > MaxPathIfLongPathDisabled) Then
            If Target.IndexOf("\\?\UNC\").Equals(-1) Then
                Target = Target.Replace("\\", "\\?\UNC\")
            End If
        End If
        Return System.IO.Directory.GetAccessControl(Target, Level)
    End Function

    ''' <summary>
    ''' File.SetAccessControl writes only the sections that were changed in TargetFileSecurity. A
    ''' FileSecurity read through GetFileAccessControl and then edited can be passed back here.
    ''' </summary>
    Public Overridable Sub SetFileAccessControl(Target As String, TargetFileSecurity As System.Security.AccessControl.FileSecurity, LongPath As Boolean, MaxPathIfLongPathDisabled As Integer)
        If LongPath.Equals(True) And (Target.Length > MaxPathIfLongPathDisabled) Then
            If Target.IndexOf("\\?\UNC\").Equals(-1) Then
                Target = Target.Replace("\\", "\\?\UNC\")
            End If
        End If
        System.IO.File.SetAccessControl(Target, TargetFileSecurity)
    End Sub

    Public Overridable Sub SetDirectoryAccessControl(Target As String, TargetFileSecurity As System.Security.AccessControl.DirectorySecurity, LongPath As Boolean, MaxPathIfLongPathDisabled As Integer)
        If LongPath.Equals(True) And (Target.Length > MaxPathIfLongPathDisabled) Then
            If Target.IndexOf("\\?\UNC\").Equals(-1) Then
                Target = Target.Replace("\\", "\\?\UNC\")
            End If
        End If
        System.IO.Directory.SetAccessControl(Target, TargetFileSecurity)
    End Sub

    ''' <summary>
    ''' Only the top level of Target is listed. Each returned path is built from Target as
    ''' rewritten, so the entries keep the prefix when one was added.
    ''' </summary>
    Public Overridable Function GetFiles(Target As String, LongPath As Boolean, MaxPathIfLongPathDisabled As Integer) As String()
        If LongPath.Equals(True) And (Target.Length > MaxPathIfLongPathDisabled) Then
            If Target.IndexOf("\\?\UNC\").Equals(-1) Then
                Target = Target.Replace("\\", "\\?\UNC\")
            End If
        End If
        Return System.IO.Directory.GetFiles(Target)
    End Function

    ''' <summary>
    ''' Subfolders are listed from the top level only, with the same prefix behaviour as GetFiles.
    ''' </summary>
    Public Overridable Function GetDirectories(Target As String, LongPath As Boolean, MaxPathIfLongPathDisabled As Integer) As String()
        If LongPath.Equals(True) And (Target.Length > MaxPathIfLongPathDisabled) Then
            If Target.IndexOf("\\?\UNC\").Equals(-1) Then
                Target = Target.Replace("\\", "\\?\UNC\")
            End If
        End If
        Return System.IO.Directory.GetDirectories(Target)
    End Function

    ''' <summary>
    ''' File.WriteAllBytes creates the file or replaces its whole content, but it does not create
    ''' missing folders.
    ''' </summary>
    Public Overridable Sub WriteAllFileBytes(Path As String, Bytes() As Byte, LongPath As Boolean, MaxPathIfLongPathDisabled As Integer)
        If LongPath.Equals(True) And (Path.Length > MaxPathIfLongPathDisabled) Then
            If Path.IndexOf("\\?\UNC\").Equals(-1) Then
                Path = Path.Replace("\\", "\\?\UNC\")
            End If
        End If
        System.IO.File.WriteAllBytes(Path, Bytes)
    End Sub

    ''' <summary>
    ''' CreationTime is treated as local time by File.SetCreationTime.
    ''' </summary>
    Public Overridable Sub SetFileCreatedTime(target As String, CreationTime As System.DateTime, LongPath As Boolean, MaxPathIfLongPathDisabled As Integer)
        If LongPath.Equals(True) And (target.Length > MaxPathIfLongPathDisabled) Then
            If target.IndexOf("\\?\UNC\").Equals(-1) Then
                target = target.Replace("\\", "\\?\UNC\")
            End If
        End If
        System.IO.File.SetCreationTime(target, CreationTime)
    End Sub

    ''' <summary>
    ''' LastWriteTime is treated as local time. When it is set after a copy, it overrides the time
    ''' that the copy wrote.
    ''' </summary>
    Public Overridable Sub SetFileLastWriteTime(target As String, LastWriteTime As System.DateTime, LongPath As Boolean, MaxPathIfLongPathDisabled As Integer)
        If LongPath.Equals(True) And (target.Length > MaxPathIfLongPathDisabled) Then
            If target.IndexOf("\\?\UNC\").Equals(-1) Then
                target = target.Replace("\\", "\\?\UNC\")
            End If
        End If
        System.IO.File.SetLastWriteTime(target, LastWriteTime)
    End Sub

    ''' <summary>
    ''' LastAccessTime is treated as local time, and later reads of the file may move it again.
    ''' </summary>
    Public Overridable Sub SetFileLastAccessTime(target As String, LastAccessTime As System.DateTime, LongPath As Boolean, MaxPathIfLongPathDisabled As Integer)
        If LongPath.Equals(True) And (target.Length > MaxPathIfLongPathDisabled) Then
            If target.IndexOf("\\?\UNC\").Equals(-1) Then
                target = target.Replace("\\", "\\?\UNC\")
            End If
        End If
        System.IO.File.SetLastAccessTime(target, LastAccessTime)
    End Sub

    ''' <summary>
    ''' Path.GetFileName works on the string alone and never touches the disk. It returns the text
    ''' after the last separator, so the rewrite only changes the result if a "\\" pair sits in that
    ''' final segment.
    ''' </summary>
    Public Overridable Function GetFileName(target As String, LongPath As Boolean, MaxPathIfLongPathDisabled As Integer) As String
        If LongPath.Equals(True) And (target.Length > MaxPathIfLongPathDisabled) Then
            If target.IndexOf("\\?\UNC\").Equals(-1) Then
                target = target.Replace("\\", "\\?\UNC\")
            End If
        End If
        Return System.IO.Path.GetFileName(target)
    End Function

End Class
