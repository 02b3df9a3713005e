' Moves archived files back from archive folders into their matching live folders, then deletes
' archive folders left empty and, depending on the mode, shortcut or stub files on the live side.
' A caller fills the public fields (the paired archivefolders and livefolders arrays, migratetype
' and the filters) and calls startjob. startjob loads localised strings, resets the counters,
' starts an HTML log and runs new_folder for each selected folder pair. new_folder walks one
' archive tree depth-first: it handles the folder's files by migratetype, recurses into each
' subfolder, and then deletes the folder if it is empty. Progress and results are kept in status,
' currentitem, ErrorCount and ReturnedCount, and every log method reopens the log file by its
' path.
Imports System.IO
Imports System.Resources
Imports System.Globalization
Imports System.Security.AccessControl
''' <summary>
''' Set archivefolders, livefolders, migratetype and any filters before calling startjob. startjob
''' runs the whole job on the calling thread and returns only when every selected tree has been
''' walked and the log footer has been written.
''' </summary>
Public Class ReturnClass
    Public openedby As Form1

    Public jobname As String = "" 'Name of the archive job
    ''' <summary>
    ''' startjob overwrites this with resource text, so the literal "Idle" applies only until the
    ''' first job starts.
    ''' </summary>
    Public status As String = "Idle" ' The current status of the JobClass
    ''' <summary>
    ''' new_folder sets this to each archive folder path it enters, or to the literal "Scanning"
    ''' when the filter excludes the folder. startjob sets it to the resource text for "None" when
    ''' the job ends.
    ''' </summary>
    Public currentitem As String = "None" ' The current file being processed in the job

    ''' <summary>
    ''' Paired by index with livefolders: the archive root at index i is returned into the live root
    ''' at the same index. It must be assigned before startjob, which reads its Length.
    ''' </summary>
    Public archivefolders As Array
    ''' <summary>
    ''' Must hold at least as many entries as archivefolders, because startjob indexes both arrays
    ''' with the same counter.
    ''' </summary>
    Public livefolders As Array
    ''' <summary>
    ''' Chooses one of the five handlers (0 to 4) in new_folder's Select Case. Any other value
    ''' matches no case, so every file is passed over without being logged, counted or moved.
    ''' Folders that end up empty are still deleted.
    ''' </summary>
    Public migratetype As Integer
    ''' <summary>
    ''' When not empty, only files in archive folders at or below this path are handled. Folders
    ''' outside it are still walked so that the filtered subtree can be reached.
    ''' </summary>
    Public filterfolder As String = ""
    ''' <summary>
    ''' Used only by mode 2, as the base name of the folder-level shortcut "&lt;archivetext&gt;.lnk"
    ''' in the live folder. That shortcut is deleted once the archive folder holds no files.
    ''' </summary>
    Public archivetext As String = ""
    ''' <summary>
    ''' Replaced in startjob by the registry value, or by its default path. Logs go under
    ''' "&lt;instloc&gt;\Logs\Returns\".
    ''' </summary>
    Public instloc As String = "" 'Install Location
    ''' <summary>
    ''' Built by startjob from a timestamp. startlog, writelog and endlog all open the file by this
    ''' path.
    ''' </summary>
    Public logfile As String = "" 'Path to the current import log file.


    ''' <summary>
    ''' Shared by the three log methods. Each one creates a new writer and closes it before
    ''' returning, so no writer stays open between calls.
    ''' </summary>
    Private writestream As StreamWriter

    ''' <summary>
    ''' Assigned only in startjob. Every GetString call in this class runs after that assignment.
    ''' </summary>
    Private resmgr As ResourceManager 'Resource Manager for localised text


    ''' <summary>
    ''' Reset to zero by startjob. It is raised by one for each caught failure that is also written
    ''' to the log. Failures in copy_permissions_file, in listing folders and in deleting archive
    ''' folders are swallowed and not counted.
    ''' </summary>
    Public ErrorCount As Integer = 0 'Contains how many errors in the current job
    ''' <summary>
    ''' Raised when a file is chosen for return, before any copy or delete runs. It therefore also
    ''' counts files whose return then fails, and files where only the archive copy was deleted
    ''' because the live copy already matched.
    ''' </summary>
    Public ReturnedCount As Integer = 0


    ''' <summary>
    ''' When empty, every archive/live pair is returned in full. Otherwise only the subtree under
    ''' this path is returned, inside each archive root that contains it.
    ''' </summary>
    Public StartFolder As String = "" 'The start folder for restoring.

    ''' <summary>
    ''' A new instance is created at each startjob. Every file-system call in this class goes
    ''' through it, with LongPathEnabled and MaxPathLength passed on each call.
    ''' </summary>
    Public IOUtilityObj As IOFunctions


    ''' <summary>
    ''' Used by modes 3 and 4. When True, a file is returned only if its live side has a per-file
    ''' ".lnk" (mode 3) or a reparse-point stub (mode 4). When False, every file passing the
    ''' extension filter is returned.
    ''' </summary>
    Public ReturnIfLinkExists As Boolean = False

    ''' <summary>
    ''' Matched as a case-insensitive suffix of the full archive path, so ".DOCX" and ".docx" both
    ''' match "Plan.docx". An empty value matches every file. It is ignored when ReturnNoExten is
    ''' True.
    ''' </summary>
    Public FileExten As String = ""
    ''' <summary>
    ''' When True, only files whose Path.GetExtension is empty are returned, for example "README",
    ''' and FileExten plays no part.
    ''' </summary>
    Public ReturnNoExten As Boolean = False

    ''' <summary>
    ''' Read and parsed when the object is constructed, so a registry value that isn't integer text
    ''' makes construction throw. startjob then replaces the value with 30000 or 250 before any file
    ''' work starts.
    ''' </summary>
    Public MaxPathLength As Integer = Integer.Parse(My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\Software\LansaVik\AMV3", "MaxPathIfLongPathDisabled", "253")) 'Maximum Path Length
    ''' <summary>
    ''' Boolean.Parse accepts only "True" or "False", in any letter case. Any other stored text
    ''' makes construction throw.
    ''' </summary>
    Public LongPathEnabled As Boolean = Boolean.Parse(My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\Software\LansaVik\AMV3", "LongPathEnabled", "false")) 'Is Long Paths Enabled?

    ''' <summary>
    ''' Runs one complete return job: it sets path limits, loads the resource strings, resets
    ''' counters, writes the log header, walks the selected pairs and writes the log footer. Calling
    ''' it again on the same instance starts a new log and new counts.
    ''' </summary>
    Public Sub startjob()
        ' Whatever MaxPathLength held from the registry is replaced here: 30000 when long paths
        ' are enabled, otherwise 250.
        If LongPathEnabled.Equals(True) Then
            MaxPathLength = 30000
        Else
            MaxPathLength = 250
        End If

        ' Created before resmgr and before any log or folder call, because startlog and new_folder
        ' both use it.
        IOUtilityObj = New IOFunctions

        Dim currentculture As String = CultureInfo.CurrentCulture.ToString 'What's the current Culture.
        ' The culture name is matched exactly and case-sensitively. zh-CHT, zh-TW, zh-ST, zh-MO
        ' and zh-HK select the Traditional set; zh-CHS and zh-CN use the Simplified set, and
        ' every other culture uses en-GB.
        If currentculture.Equals("zh-CHT") Then
            resmgr = New ResourceManager("ReturnUtility.Resource_zh-Hant", System.Reflection.Assembly.GetExecutingAssembly) 'Load in a resource manager object.
        ElseIf currentculture.Equals("zh-CHS") Then
            resmgr = New ResourceManager("ReturnUtility.Resource_zh-Hans", System.Reflection.Assembly.GetExecutingAssembly) 'Load in a resource manager object.
        ElseIf currentculture.Equals("zh-TW") Then
            resmgr = New ResourceManager("ReturnUtility.Resource_zh-Hant", System.Reflection.Assembly.GetExecutingAssembly) 'Load in a resource manager object.
        ElseIf currentculture.Equals("zh-ST") Then
            resmgr = New ResourceManager("ReturnUtility.Resource_zh-Hant", System.Reflection.Assembly.GetExecutingAssembly) 'Load in a resource manager object.
        ElseIf currentculture.Equals("zh-MO") Then
            resmgr = New ResourceManager("ReturnUtility.Resource_zh-Hant", System.Reflection.Assembly.GetExecutingAssembly) 'Load in a resource manager object.
        ElseIf currentculture.Equals("zh-HK") Then
            resmgr = New ResourceManager("ReturnUtility.Resource_zh-Hant", System.Reflection.Assembly.GetExecutingAssembly) 'Load in a resource manager object.
        ElseIf currentculture.Equals("zh-CN") Then
            resmgr = New ResourceManager("ReturnUtility.Resource_zh-Hans", System.Reflection.Assembly.GetExecutingAssembly) 'Load in a resource manager object.
        Else
            ' Every culture not listed above falls back to this resource set, so German or plain
            ' "zh" still get the en-GB strings.
            resmgr = New ResourceManager("ReturnUtility.Resource_en-GB", System.Reflection.Assembly.GetExecutingAssembly) 'Load in a resource manager object.
        End If


        ' When the value is absent, the default install path is used instead. The log folder is
        ' built from this value.
        instloc = My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\Software\LansaVik\AMV3", "INSTLOC", "C:\Program Files\ArchiverFS")

        ' Both counters are cleared here so a second run on the same instance doesn't add to the
        ' first run's totals.
        ErrorCount = 0

        ReturnedCount = 0

        ' Date.Now.ToString formats the current date and time in the current culture, so the
        ' separators depend on the user's regional settings.
        Dim datestring As String = Date.Now.ToString
        ' ':' and '/' are not allowed in Windows file names, so both become '-'. Other separators,
        ' such as '.', pass through unchanged. Two jobs started in the same second get the same
        ' name, and startlog then overwrites the earlier log.
        datestring = datestring.Replace(":", "-")
        datestring = datestring.Replace("/", "-")

        ' The ".html" extension matches the "<br>" tags that writelog and endlog append to each
        ' line.
        logfile = instloc & "\Logs\Returns\" & datestring & ".html"
        ' The trailing comment shows the English text of this resource key.
        status = resmgr.GetString("String3") '"Returning Migrated Data"
        ' Must run before any new_folder call: it creates the Logs\Returns folder and truncates
        ' the file that writelog later appends to.
        startlog()

        ' One counter indexes archivefolders and livefolders together in both loops below.
        Dim counter As Integer = 0
        ' An empty StartFolder returns every pair. Otherwise only pairs whose archive root is
        ' StartFolder or one of its parent folders, compared case-insensitively, are used.
        If StartFolder.Equals("") Then
            ' Each pair is walked in array order. A later pair runs only after the previous tree
            ' has been fully processed and its empty folders deleted.
            While counter < archivefolders.Length
                new_folder(archivefolders(counter), livefolders(counter))
                counter = counter + 1
            End While
        Else
            ' Counts how many archive roots contain StartFolder. Nested roots can both match, and
            ' each match starts its own walk from StartFolder.
            Dim posmatches As Int16 = 0
            While counter < archivefolders.Length
                ' Both sides get a trailing separator, so a root only matches at a folder
                ' boundary. For example, StartFolder "D:\Arch\Sales" gives "d:\arch\sales\", which
                ' begins with root "D:\Arch" as "d:\arch\" and matches. StartFolder "D:\Archive2"
                ' gives "d:\archive2\", which does not begin with "d:\archive\", so root
                ' "D:\Archive" is not matched.
                If (StartFolder.ToLower & Path.DirectorySeparatorChar).IndexOf(archivefolders(counter).ToLower.TrimEnd(Path.DirectorySeparatorChar) & Path.DirectorySeparatorChar) = 0 Then
                    posmatches = posmatches + 1
                    ' The archive root inside the lowered StartFolder is swapped for the lowered
                    ' live root. With root "D:\Arch", live "E:\Live" and StartFolder
                    ' "D:\Arch\Sales", the walk runs from "d:\arch\sales" into "e:\live\sales".
                    ' Both paths are passed in lower case, so folders the walk creates get
                    ' lower-case names.
                    new_folder(StartFolder.ToLower, StartFolder.ToLower.Replace(archivefolders(counter).ToLower, livefolders(counter).ToLower)) 'Use this to run the migrate from the specified point to the end only.

                End If
                counter = counter + 1
            End While
            ' The warning is shown but the job still goes on to endlog, so a log with zero counts
            ' is written.
            If posmatches = 0 Then
                MessageBox.Show("The path you selected doesn't appear to correspond with the archive folders for the selected archive job, please check you have selected the correct archive job.", "Invalid Entry", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        End If

        ' Runs after every pair has been walked. The footer therefore holds the totals for the
        ' whole job, not per folder.
        endlog()

        ' Both progress fields are reset from resources, so the idle texts follow the same culture
        ' as the running status.
        status = resmgr.GetString("String4") '"Idle"
        currentitem = resmgr.GetString("String5") '"None"

    End Sub


    ''' <summary>
    ''' Returns a path in the same folder that doesn't exist yet, by adding "(n)" before the
    ''' extension and raising n from 1 until FileExists is False. If "C:\Live\report.txt" and
    ''' "C:\Live\report(1).txt" both exist, the result is "C:\Live\report(2).txt".
    ''' </summary>
    Private Function alternate_name(ByVal file As String)
        Dim newname As String = ""
        Dim found_ext As Integer = 0
        Dim extension As String = ""
        Dim folderpath As String = Path.GetDirectoryName(file)
        Dim counter As Integer = 1
        Dim filename As String = ""

        ' When the given path doesn't exist, it is returned unchanged, so callers can always use
        ' the result as the copy target.
        If IOUtilityObj.FileExists(file, LongPathEnabled, MaxPathLength) Then
            filename = Path.GetFileName(file)
            ' LastIndexOf finds the final dot, so "archive.tar.gz" keeps ".gz" as its extension
            ' and "archive.tar" as its stem.
            found_ext = filename.LastIndexOf(".")
            ' A dot at index 0, as in ".profile", is not treated as an extension. Such names take
            ' the branch below and become ".profile(1)".
            If Not found_ext.Equals(-1) And Not found_ext.Equals(0) Then
                ' Remove(0, found_ext) keeps the text from the dot onward, so "report.txt" gives
                ' ".txt". The next line keeps "report".
                extension = filename.Remove(0, found_ext)
                filename = filename.Remove(found_ext, filename.Length - found_ext)
                newname = folderpath & "\" & filename & "(" & counter & ")" & extension
                While IOUtilityObj.FileExists(newname, LongPathEnabled, MaxPathLength) = True
                    counter = counter + 1
                    newname = folderpath & "\" & filename & "(" & counter & ")" & extension
                End While
            Else
                ' Names with no dot, or only a leading dot, get the counter at the very end:
                ' "README" becomes "README(1)", then "README(2)".
                newname = folderpath & "\" & filename & "(" & counter & ")"
                While IOUtilityObj.FileExists(newname, LongPathEnabled, MaxPathLength) = True
                    counter = counter + 1
                    newname = folderpath & "\" & filename & "(" & counter & ")"
                End While
            End If

        Else
            ' The brackets only escape the parameter name. The original path comes back as it was
            ' given.
            newname = [file]
        End If

        Return newname
    End Function
    Private Sub startlog()
        'This starts off a new log file, with the start time of the process.
        'It checks to see if the appropriate Log file subdir exists - if not, it creates it for the user.
        If Not IOUtilityObj.DirectoryExists(instloc & "\Logs\Returns\", LongPathEnabled, MaxPathLength) = True Then
            IOUtilityObj.CreateDirectory(instloc & "\Logs\Returns\", LongPathEnabled, MaxPathLength)
        End If

        ' Append is False, so any existing log with the same name is truncated before the header
        ' is written.
        writestream = New StreamWriter(logfile, False)
        writestream.WriteLine("Starting Return Process:" & [jobname])
        writestream.WriteLine("Start Time:" & System.DateTime.Now.ToString & "<br>")
        writestream.Close()
    End Sub
    Private Sub writelog(ByVal Text As String)
        'This writes passed text to the current log file, with a line break html tag after it.
        writestream = New StreamWriter(logfile, True)
        ' Each call opens the file in append mode and closes it again. Every entry therefore
        ' reaches the disk as it is logged, even if the job stops part way through.
        writestream.WriteLine(Text & "<br>")
        writestream.Close()
    End Sub
    Private Sub endlog()
        'This writes out end of job statistics for the current job
        writestream = New StreamWriter(logfile, True)
        ' ReturnedCount counts files chosen for return, not confirmed copies. A failed return
        ' raises both this figure and the error count.
        writestream.WriteLine("Files Returned:" & [ReturnedCount] & "<br>")
        writestream.WriteLine("Error Count:" & [ErrorCount] & "<br>")
        writestream.WriteLine("Job Complete:" & System.DateTime.Now.ToString & "<br>")

        writestream.Close()
    End Sub
    ''' <summary>
    ''' Returns one archive folder into its live counterpart and then calls itself for each
    ''' subfolder. Files are handled first, then subfolders, and last the folder itself is deleted
    ''' if it has become empty. Because of this post-order, a parent folder sees its emptied
    ''' children already gone.
    ''' </summary>
    Private Sub new_folder(ByVal archivefolder As String, ByVal livefolder As String)
        Dim filelistvalid As Boolean = False
        Dim archivefileinfo As FileInfo, livefileinfo As FileInfo, lnkfileinfo As FileInfo
        Dim archive_file_list() As String, archivefolder_dir_list() As String
        Dim counter As Integer, destination_file_name As String = ""
        Dim lnkfilename As String = ""
        Dim foldervalid As Boolean = False
        Dim filterstring As String = ""

        ' Folders named "dfsrprivate" (the DFS Replication working folder) are left completely
        ' alone. The early exit also skips their subfolders and the empty-folder deletion.
        If Path.GetFileName(archivefolder).ToLower.Equals("dfsrprivate") Then
            Exit Sub
        End If

        If filterfolder.Equals("") Then
            foldervalid = True
        Else

            ' A separator is added to both sides so the filter only matches at folder boundaries.
            ' With filterfolder "D:\Arch\Sales", "D:\Arch\Sales\Q1\" matches at index 0, but
            ' "D:\Arch\SalesOld\" and the parent "D:\Arch\" do not.
            filterstring = filterfolder & "\"
            counter = (archivefolder & "\").ToLower.IndexOf(filterstring.ToLower)
            If counter.Equals(0) Then
                foldervalid = True
            End If

        End If
        ' An excluded folder skips only its own files. The subfolder recursion below still runs,
        ' so folders under the filter can be reached from roots above it.
        If foldervalid.Equals(True) Then

            ' Exposes the folder now being processed to anything that reads this public field
            ' during the job.
            currentitem = archivefolder

            Try
                ' If the folder can't be listed, its files are skipped without being counted as
                ' errors. Recursion and the deletion check below still run.
                archive_file_list = IOUtilityObj.GetFiles(archivefolder, LongPathEnabled, MaxPathLength)
                filelistvalid = True
            Catch pathex As PathTooLongException
                filelistvalid = False
            Catch ex As Exception
                filelistvalid = False
            End Try

            ' returnlnk is declared once for the whole loop. Mode 4 resets it for each file, so a
            ' branch that fails leaves it False at the return test.
            Dim returnlnk As Boolean = False
            If filelistvalid.Equals(True) Then
                Dim filevalid As Boolean = False
                ' Each file passes the name and extension tests first. It is then handled by the
                ' migratetype case inside a Try that isolates failures to that one file.
                For Each archivefile As String In archive_file_list

                    ' Cleared for each file, so the previous file's result can't carry over.
                    filevalid = False
                    ' A file named "dfsrprivate" is skipped the same way as the folder of that
                    ' name.
                    If Not IOUtilityObj.GetFileName(archivefile, LongPathEnabled, MaxPathLength).ToLower.Equals("dfsrprivate") Then
                        ' With ReturnNoExten False, a file passes when FileExten is empty or is a
                        ' suffix of the path in any letter case. With ReturnNoExten True, this
                        ' branch never applies and only files without an extension pass below.
                        If (FileExten.Equals("") Or archivefile.ToLower.EndsWith(FileExten.ToLower)) And ReturnNoExten.Equals(False) Then
                            filevalid = True
                        ElseIf Path.GetExtension(archivefile).ToLower.Equals("") And ReturnNoExten.Equals(True) Then
                            filevalid = True
                        End If

                        ' Catches anything the inner Try blocks miss, such as a failed GetFileInfo
                        ' or listing. The error is counted once, logged, and the loop moves on to
                        ' the next file.
                        Try
                            If filevalid.Equals(True) Then
                                ' Cleared per file so that a shortcut's details from an earlier
                                ' file can't be used for permissions on this one.
                                lnkfileinfo = Nothing

                                ' Modes 0 and 1 run the same steps. Mode 2 adds removal of a
                                ' folder-level shortcut. Modes 3 and 4 decide per file whether to
                                ' return it, and they also copy permissions.
                                Select Case migratetype 'Migration or copy the file.
                                    Case 0
                                        ' The file is logged and counted before any copy is tried,
                                        ' so these entries mark an attempt, not a success.
                                        writelog("Returning File: " & archivefile)
                                        ReturnedCount += 1
                                        ' The live target keeps the archive file's name, placed in
                                        ' the live folder that matches this archive folder.
                                        destination_file_name = livefolder & "\" & Path.GetFileName(archivefile)
                                        If IOUtilityObj.FileExists(destination_file_name, LongPathEnabled, MaxPathLength) Then
                                            archivefileinfo = IOUtilityObj.GetFileInfo(archivefile, LongPathEnabled, MaxPathLength)
                                            livefileinfo = IOUtilityObj.GetFileInfo(destination_file_name, LongPathEnabled, MaxPathLength)
                                            ' Equal LastWriteTime and equal Length are taken to
                                            ' mean the live copy already holds this content.
                                            ' Nothing is copied: the access time is carried over
                                            ' and only the archive copy is deleted.
                                            If livefileinfo.LastWriteTime.CompareTo(archivefileinfo.LastWriteTime) = 0 And livefileinfo.Length = archivefileinfo.Length Then
                                                Try
                                                    livefileinfo.LastAccessTime = archivefileinfo.LastAccessTime
                                                    ' The attributes are set to Normal first, so a
                                                    ' read-only or system flag on the archive file
                                                    ' doesn't block the delete.
                                                    IOUtilityObj.SetFileAttributes(archivefile, FileAttributes.Normal, LongPathEnabled, MaxPathLength)
                                                    IOUtilityObj.DeleteFile(archivefile, LongPathEnabled, MaxPathLength)
                                                Catch ex As Exception
                                                    ErrorCount += 1
                                                    writelog(ex.Message)
                                                End Try


                                                ' Leaves the Select so the copy path below is not
                                                ' run for a file already present.
                                                Exit Select
                                            End If
                                            ' A different file occupies the live name, so both are
                                            ' kept: the archive copy is returned as "name(n).ext"
                                            ' next to it.
                                            destination_file_name = alternate_name(destination_file_name)

                                            Try
                                                archivefileinfo = IOUtilityObj.GetFileInfo(archivefile, LongPathEnabled, MaxPathLength)
                                                ' The live folder may be missing, for example when
                                                ' it was deleted after archiving. It is created
                                                ' before the copy so the copy can succeed.
                                                If Not IOUtilityObj.DirectoryExists(Path.GetDirectoryName(destination_file_name), LongPathEnabled, MaxPathLength) Then
                                                    IOUtilityObj.CreateDirectory(Path.GetDirectoryName(destination_file_name), LongPathEnabled, MaxPathLength)
                                                End If
                                                IOUtilityObj.CopyFile(archivefile, destination_file_name, False, LongPathEnabled, MaxPathLength)
                                                ' The copy's access and write times are set to the
                                                ' archive file's times. A later run then sees the
                                                ' two files as equal in the test above and doesn't
                                                ' copy them again.
                                                livefileinfo = IOUtilityObj.GetFileInfo(destination_file_name, LongPathEnabled, MaxPathLength)
                                                livefileinfo.LastAccessTime = archivefileinfo.LastAccessTime
                                                livefileinfo.LastWriteTime = archivefileinfo.LastWriteTime
                                                ' The archive file is deleted only after the copy
                                                ' and the time settings succeed. If any earlier step
                                                ' throws, the catch leaves the archive file where it
                                                ' is.
                                                IOUtilityObj.SetFileAttributes(archivefile, FileAttributes.Normal, LongPathEnabled, MaxPathLength)
                                                IOUtilityObj.DeleteFile(archivefile, LongPathEnabled, MaxPathLength)
                                            Catch ex As Exception
                                                ErrorCount += 1
                                                writelog(ex.Message)
                                            End Try
                                            ' Leaves the Select so the plain copy below runs only
                                            ' when no live file exists.
                                            Exit Select
                                        End If
                                        ' No live file exists, so the archive file is copied under
                                        ' its own name, then given its original times and deleted
                                        ' from the archive.
                                        Try
                                            archivefileinfo = IOUtilityObj.GetFileInfo(archivefile, LongPathEnabled, MaxPathLength)
                                            If Not IOUtilityObj.DirectoryExists(Path.GetDirectoryName(destination_file_name), LongPathEnabled, MaxPathLength) Then
                                                IOUtilityObj.CreateDirectory(Path.GetDirectoryName(destination_file_name), LongPathEnabled, MaxPathLength)
                                            End If
                                            IOUtilityObj.CopyFile(archivefile, destination_file_name, False, LongPathEnabled, MaxPathLength)
                                            livefileinfo = IOUtilityObj.GetFileInfo(destination_file_name, LongPathEnabled, MaxPathLength)
                                            livefileinfo.LastAccessTime = archivefileinfo.LastAccessTime
                                            livefileinfo.LastWriteTime = archivefileinfo.LastWriteTime
                                            IOUtilityObj.SetFileAttributes(archivefile, FileAttributes.Normal, LongPathEnabled, MaxPathLength)
                                            IOUtilityObj.DeleteFile(archivefile, LongPathEnabled, MaxPathLength)
                                        Catch ex As Exception
                                            ErrorCount += 1
                                            writelog(ex.Message)
                                        End Try
                                    ' Runs exactly the same steps as mode 0, including the early
                                    ' Exit Select for matching files and the "(n)" renaming for
                                    ' conflicts.
                                    Case 1
                                        writelog("Returning File: " & archivefile)
                                        ReturnedCount += 1
                                        destination_file_name = livefolder & "\" & Path.GetFileName(archivefile)
                                        If IOUtilityObj.FileExists(destination_file_name, LongPathEnabled, MaxPathLength) Then
                                            archivefileinfo = IOUtilityObj.GetFileInfo(archivefile, LongPathEnabled, MaxPathLength)
                                            livefileinfo = IOUtilityObj.GetFileInfo(destination_file_name, LongPathEnabled, MaxPathLength)
                                            If livefileinfo.LastWriteTime.CompareTo(archivefileinfo.LastWriteTime) = 0 And livefileinfo.Length = archivefileinfo.Length Then
                                                Try
                                                    livefileinfo.LastAccessTime = archivefileinfo.LastAccessTime
                                                    IOUtilityObj.SetFileAttributes(archivefile, FileAttributes.Normal, LongPathEnabled, MaxPathLength)
                                                    IOUtilityObj.DeleteFile(archivefile, LongPathEnabled, MaxPathLength)
                                                Catch ex As Exception
                                                    ErrorCount += 1
                                                    writelog(ex.Message)
                                                End Try

                                                Exit Select
                                            End If

                                            destination_file_name = alternate_name(destination_file_name)
                                            Try
                                                archivefileinfo = IOUtilityObj.GetFileInfo(archivefile, LongPathEnabled, MaxPathLength)

                                                If Not IOUtilityObj.DirectoryExists(Path.GetDirectoryName(destination_file_name), LongPathEnabled, MaxPathLength) Then
                                                    IOUtilityObj.CreateDirectory(Path.GetDirectoryName(destination_file_name), LongPathEnabled, MaxPathLength)
                                                End If

                                                IOUtilityObj.CopyFile(archivefile, destination_file_name, False, LongPathEnabled, MaxPathLength)
                                                livefileinfo = IOUtilityObj.GetFileInfo(destination_file_name, LongPathEnabled, MaxPathLength)
                                                livefileinfo.LastAccessTime = archivefileinfo.LastAccessTime
                                                livefileinfo.LastWriteTime = archivefileinfo.LastWriteTime
                                                IOUtilityObj.SetFileAttributes(archivefile, FileAttributes.Normal, LongPathEnabled, MaxPathLength)
                                                IOUtilityObj.DeleteFile(archivefile, LongPathEnabled, MaxPathLength)
                                            Catch ex As Exception
                                                ErrorCount += 1
                                                writelog(ex.Message)
                                            End Try
                                            Exit Select
                                        End If
                                        Try
                                            archivefileinfo = IOUtilityObj.GetFileInfo(archivefile, LongPathEnabled, MaxPathLength)
                                            If Not IOUtilityObj.DirectoryExists(Path.GetDirectoryName(destination_file_name), LongPathEnabled, MaxPathLength) Then
                                                IOUtilityObj.CreateDirectory(Path.GetDirectoryName(destination_file_name), LongPathEnabled, MaxPathLength)
                                            End If
                                            IOUtilityObj.CopyFile(archivefile, destination_file_name, False, LongPathEnabled, MaxPathLength)
                                            livefileinfo = IOUtilityObj.GetFileInfo(destination_file_name, LongPathEnabled, MaxPathLength)
                                            livefileinfo.LastAccessTime = archivefileinfo.LastAccessTime
                                            livefileinfo.LastWriteTime = archivefileinfo.LastWriteTime
                                            IOUtilityObj.SetFileAttributes(archivefile, FileAttributes.Normal, LongPathEnabled, MaxPathLength)
                                            IOUtilityObj.DeleteFile(archivefile, LongPathEnabled, MaxPathLength)
                                        Catch ex As Exception
                                            ErrorCount += 1
                                            writelog(ex.Message)
                                        End Try
                                    ' Returns each file the same way as modes 0 and 1, using
                                    ' If/Else in place of Exit Select. After each file it also
                                    ' checks whether the folder-level shortcut can be removed.
                                    Case 2
                                        writelog("Returning File: " & archivefile)
                                        ReturnedCount += 1
                                        destination_file_name = livefolder & "\" & Path.GetFileName(archivefile)
                                        If IOUtilityObj.FileExists(destination_file_name, LongPathEnabled, MaxPathLength) Then
                                            archivefileinfo = IOUtilityObj.GetFileInfo(archivefile, LongPathEnabled, MaxPathLength)
                                            livefileinfo = IOUtilityObj.GetFileInfo(destination_file_name, LongPathEnabled, MaxPathLength)
                                            ' For a matching live copy only the archive copy is
                                            ' deleted. Otherwise the Else branch returns the file
                                            ' under an alternate name.
                                            If livefileinfo.LastWriteTime.CompareTo(archivefileinfo.LastWriteTime) = 0 And livefileinfo.Length = archivefileinfo.Length Then
                                                Try
                                                    livefileinfo.LastAccessTime = archivefileinfo.LastAccessTime
                                                    IOUtilityObj.SetFileAttributes(archivefile, FileAttributes.Normal, LongPathEnabled, MaxPathLength)
                                                    IOUtilityObj.DeleteFile(archivefile, LongPathEnabled, MaxPathLength)
                                                Catch ex As Exception
                                                    ErrorCount += 1
                                                    writelog(ex.Message)
                                                End Try
                                            Else

                                                destination_file_name = alternate_name(destination_file_name)

                                                Try
                                                    archivefileinfo = IOUtilityObj.GetFileInfo(archivefile, LongPathEnabled, MaxPathLength)
                                                    If Not IOUtilityObj.DirectoryExists(Path.GetDirectoryName(destination_file_name), LongPathEnabled, MaxPathLength) Then
                                                        IOUtilityObj.CreateDirectory(Path.GetDirectoryName(destination_file_name), LongPathEnabled, MaxPathLength)
                                                    End If

                                                    IOUtilityObj.CopyFile(archivefile, destination_file_name, False, LongPathEnabled, MaxPathLength)
                                                    livefileinfo = IOUtilityObj.GetFileInfo(destination_file_name, LongPathEnabled, MaxPathLength)
                                                    livefileinfo.LastAccessTime = archivefileinfo.LastAccessTime
                                                    livefileinfo.LastWriteTime = archivefileinfo.LastWriteTime
                                                    IOUtilityObj.SetFileAttributes(archivefile, FileAttributes.Normal, LongPathEnabled, MaxPathLength)
                                                    IOUtilityObj.DeleteFile(archivefile, LongPathEnabled, MaxPathLength)
                                                Catch ex As Exception
                                                    ErrorCount += 1
                                                    writelog(ex.Message)
                                                End Try
                                            End If
                                        Else

                                            ' No live file exists, so the archive file is copied
                                            ' under its own name. Times are carried over before
                                            ' the archive copy is deleted.
                                            Try
                                                archivefileinfo = IOUtilityObj.GetFileInfo(archivefile, LongPathEnabled, MaxPathLength)
                                                If Not IOUtilityObj.DirectoryExists(Path.GetDirectoryName(destination_file_name), LongPathEnabled, MaxPathLength) Then
                                                    IOUtilityObj.CreateDirectory(Path.GetDirectoryName(destination_file_name), LongPathEnabled, MaxPathLength)
                                                End If

                                                IOUtilityObj.CopyFile(archivefile, destination_file_name, False, LongPathEnabled, MaxPathLength)
                                                livefileinfo = IOUtilityObj.GetFileInfo(destination_file_name, LongPathEnabled, MaxPathLength)
                                                livefileinfo.LastAccessTime = archivefileinfo.LastAccessTime
                                                livefileinfo.LastWriteTime = archivefileinfo.LastWriteTime
                                                IOUtilityObj.SetFileAttributes(archivefile, FileAttributes.Normal, LongPathEnabled, MaxPathLength)
                                                IOUtilityObj.DeleteFile(archivefile, LongPathEnabled, MaxPathLength)

                                            Catch ex As Exception
                                                ErrorCount += 1
                                                writelog(ex.Message)
                                            End Try
                                        End If

                                        ' The archive folder is listed again after each file. Only
                                        ' once its last file has gone does the check pass and
                                        ' "<archivetext>.lnk" in the live folder get deleted. A
                                        ' failed listing here is caught by the outer Try and
                                        ' counted.
                                        If IOUtilityObj.GetFiles(archivefolder, LongPathEnabled, MaxPathLength).Length = 0 Then
                                            lnkfilename = livefolder & "\" & archivetext & ".lnk"
                                            If IOUtilityObj.FileExists(lnkfilename, LongPathEnabled, MaxPathLength) Then 'Attempt to delete the lnk file.
                                                Try
                                                    IOUtilityObj.SetFileAttributes(lnkfilename, FileAttributes.Normal, LongPathEnabled, MaxPathLength)
                                                    IOUtilityObj.DeleteFile(lnkfilename, LongPathEnabled, MaxPathLength)
                                                Catch ex As Exception
                                                    ErrorCount += 1
                                                    writelog(ex.Message)
                                                End Try
                                            End If
                                        End If

                                    ' Works with per-file shortcuts: a live file "name.ext" may
                                    ' have a shortcut "name.ext.lnk" next to it. Files passed over
                                    ' here are neither logged nor counted.
                                    Case 3
                                        destination_file_name = livefolder & "\" & Path.GetFileName(archivefile)
                                        ' returnlnk records whether that per-file shortcut exists.
                                        ' It drives both the return decision and which permissions
                                        ' the copy receives.
                                        returnlnk = IOUtilityObj.FileExists(destination_file_name & ".lnk", LongPathEnabled, MaxPathLength)
                                        ' There are three outcomes. With a shortcut, the file is
                                        ' returned. With no shortcut and ReturnIfLinkExists False,
                                        ' it is also returned. With no shortcut and
                                        ' ReturnIfLinkExists True, it is skipped and left in the
                                        ' archive.
                                        If returnlnk.Equals(True) Or (ReturnIfLinkExists.Equals(False) And returnlnk.Equals(False)) Then
                                            writelog("Returning File: " & archivefile)
                                            ReturnedCount += 1
                                            If IOUtilityObj.FileExists(destination_file_name, LongPathEnabled, MaxPathLength) Then
                                                archivefileinfo = IOUtilityObj.GetFileInfo(archivefile, LongPathEnabled, MaxPathLength)
                                                livefileinfo = IOUtilityObj.GetFileInfo(destination_file_name, LongPathEnabled, MaxPathLength)
                                                ' When the live file matches, only the archive copy
                                                ' is deleted. Unlike modes 0 to 2, the access time
                                                ' is not carried over here. Any shortcut is removed
                                                ' later, at the shared cleanup after the If.
                                                If livefileinfo.LastWriteTime.CompareTo(archivefileinfo.LastWriteTime) = 0 And livefileinfo.Length = archivefileinfo.Length Then
                                                    Try
                                                        IOUtilityObj.SetFileAttributes(archivefile, FileAttributes.Normal, LongPathEnabled, MaxPathLength)
                                                        IOUtilityObj.DeleteFile(archivefile, LongPathEnabled, MaxPathLength)
                                                    Catch ex As Exception
                                                        ErrorCount += 1
                                                        writelog(ex.Message)
                                                    End Try
                                                Else
                                                    destination_file_name = alternate_name(destination_file_name)
                                                    Try
                                                        archivefileinfo = IOUtilityObj.GetFileInfo(archivefile, LongPathEnabled, MaxPathLength)
                                                        ' The shortcut name comes from the original file
                                                        ' name, not from the "(n)" alternate name picked
                                                        ' above.
                                                        lnkfilename = livefolder & "\" & Path.GetFileName(archivefile) & ".lnk"
                                                        If Not IOUtilityObj.DirectoryExists(Path.GetDirectoryName(destination_file_name), LongPathEnabled, MaxPathLength) Then
                                                            IOUtilityObj.CreateDirectory(Path.GetDirectoryName(destination_file_name), LongPathEnabled, MaxPathLength)
                                                        End If

                                                        IOUtilityObj.CopyFile(archivefile, destination_file_name, False, LongPathEnabled, MaxPathLength)
                                                        livefileinfo = IOUtilityObj.GetFileInfo(destination_file_name, LongPathEnabled, MaxPathLength)

                                                        ' The returned copy takes its access rules and owner
                                                        ' from the shortcut when one exists, otherwise from
                                                        ' the archive file. A failure is ignored, so the
                                                        ' return goes on with whatever permissions the copy
                                                        ' already has.
                                                        If IOUtilityObj.FileExists(lnkfilename, LongPathEnabled, MaxPathLength) Then
                                                            Try
                                                                lnkfileinfo = IOUtilityObj.GetFileInfo(lnkfilename, LongPathEnabled, MaxPathLength)
                                                                copy_permissions_file(lnkfileinfo, livefileinfo)
                                                            Catch ex As Exception
                                                            End Try
                                                        Else
                                                            Try
                                                                copy_permissions_file(archivefileinfo, livefileinfo)
                                                            Catch ex As Exception
                                                            End Try
                                                        End If
                                                        livefileinfo.LastAccessTime = archivefileinfo.LastAccessTime
                                                        livefileinfo.LastWriteTime = archivefileinfo.LastWriteTime
                                                        IOUtilityObj.SetFileAttributes(archivefile, FileAttributes.Normal, LongPathEnabled, MaxPathLength)
                                                        IOUtilityObj.DeleteFile(archivefile, LongPathEnabled, MaxPathLength)
                                                        ' The shortcut is deleted only after the archive
                                                        ' file is confirmed gone. If the archive delete
                                                        ' fails, the shortcut stays in place alongside the
                                                        ' archived file.
                                                        If IOUtilityObj.FileExists(lnkfilename, LongPathEnabled, MaxPathLength) And Not IOUtilityObj.FileExists(archivefile, LongPathEnabled, MaxPathLength) Then
                                                            Try
                                                                IOUtilityObj.SetFileAttributes(lnkfilename, FileAttributes.Normal, LongPathEnabled, MaxPathLength)
                                                                IOUtilityObj.DeleteFile(lnkfilename, LongPathEnabled, MaxPathLength)
                                                            Catch ex As Exception
                                                                ErrorCount += 1
                                                                writelog(ex.Message)
                                                            End Try
                                                        End If
                                                    Catch ex As Exception
                                                        ErrorCount += 1
                                                        writelog(ex.Message)
                                                    End Try
                                                End If
                                            Else
                                                ' No live file exists. The copy keeps the original
                                                ' name and gets permissions from the shortcut or the
                                                ' archive file, then its times, before the archive
                                                ' copy is deleted.
                                                Try
                                                    archivefileinfo = IOUtilityObj.GetFileInfo(archivefile, LongPathEnabled, MaxPathLength)
                                                    lnkfilename = livefolder & "\" & Path.GetFileName(archivefile) & ".lnk"
                                                    If Not IOUtilityObj.DirectoryExists(Path.GetDirectoryName(destination_file_name), LongPathEnabled, MaxPathLength) Then
                                                        IOUtilityObj.CreateDirectory(Path.GetDirectoryName(destination_file_name), LongPathEnabled, MaxPathLength)
                                                    End If

                                                    IOUtilityObj.CopyFile(archivefile, destination_file_name, False, LongPathEnabled, MaxPathLength)
                                                    livefileinfo = IOUtilityObj.GetFileInfo(destination_file_name, LongPathEnabled, MaxPathLength)
                                                    If IOUtilityObj.FileExists(lnkfilename, LongPathEnabled, MaxPathLength) Then
                                                        Try
                                                            lnkfileinfo = IOUtilityObj.GetFileInfo(lnkfilename, LongPathEnabled, MaxPathLength)
                                                            copy_permissions_file(lnkfileinfo, livefileinfo)
                                                        Catch ex As Exception
                                                        End Try
                                                    Else
                                                        Try
                                                            copy_permissions_file(archivefileinfo, livefileinfo)
                                                        Catch ex As Exception
                                                        End Try
                                                    End If


                                                    livefileinfo.LastAccessTime = archivefileinfo.LastAccessTime
                                                    livefileinfo.LastWriteTime = archivefileinfo.LastWriteTime
                                                    IOUtilityObj.SetFileAttributes(archivefile, FileAttributes.Normal, LongPathEnabled, MaxPathLength)
                                                    IOUtilityObj.DeleteFile(archivefile, LongPathEnabled, MaxPathLength)
                                                Catch ex As Exception
                                                    ErrorCount += 1
                                                    writelog(ex.Message)
                                                End Try
                                            End If

                                            ' Shared cleanup for both branches above. It is the
                                            ' step that removes the shortcut when the live file
                                            ' already matched. If the shortcut was already deleted
                                            ' in the conflict branch, FileExists is False and
                                            ' nothing more happens.
                                            lnkfilename = livefolder & "\" & Path.GetFileName(archivefile) & ".lnk"
                                            If IOUtilityObj.FileExists(lnkfilename, LongPathEnabled, MaxPathLength) And Not IOUtilityObj.FileExists(archivefile, LongPathEnabled, MaxPathLength) Then 'Attempt to delete the lnk file as the original file has gone.
                                                Try
                                                    IOUtilityObj.SetFileAttributes(lnkfilename, FileAttributes.Normal, LongPathEnabled, MaxPathLength)
                                                    IOUtilityObj.DeleteFile(lnkfilename, LongPathEnabled, MaxPathLength)
                                                Catch ex As Exception
                                                    ErrorCount += 1
                                                    writelog(ex.Message)
                                                End Try
                                            End If
                                        End If

                                    ' Works with reparse-point stubs. A live file that is a
                                    ' reparse point is deleted and replaced by the archived
                                    ' content. A live file that is an ordinary file is handled
                                    ' like a conflict.
                                    Case 4

                                        ' Reset for each file. Any branch below that fails
                                        ' therefore leaves it False when the return test runs.
                                        returnlnk = False
                                        destination_file_name = livefolder & "\" & Path.GetFileName(archivefile)
                                        If IOUtilityObj.FileExists(destination_file_name, LongPathEnabled, MaxPathLength) Then
                                            ' Masks the ReparsePoint bit out of the attributes.
                                            ' For example, Archive plus ReparsePoint ANDed with
                                            ' ReparsePoint gives ReparsePoint, so the file counts
                                            ' as a stub. A file with only Archive gives 0 and
                                            ' takes the Else branch.
                                            If (IOUtilityObj.GetFileAttributes(destination_file_name, LongPathEnabled, MaxPathLength) And FileAttributes.ReparsePoint) = FileAttributes.ReparsePoint Then 'the live file is already a migrated file
                                                Try
                                                    livefileinfo = IOUtilityObj.GetFileInfo(destination_file_name, LongPathEnabled, MaxPathLength)
                                                    ' The stub's access control is read before it is
                                                    ' deleted. If this read throws, the stub is left in
                                                    ' place and returnlnk stays False.
                                                    Dim filesddl As String = livefileinfo.GetAccessControl(System.Security.AccessControl.AccessControlSections.All).GetSecurityDescriptorSddlForm(System.Security.AccessControl.AccessControlSections.All)
                                                    IOUtilityObj.SetFileAttributes(destination_file_name, FileAttributes.Normal, LongPathEnabled, MaxPathLength)
                                                    ' With the stub deleted, the FileExists test further
                                                    ' down is False. The file is then returned through
                                                    ' the plain copy branch under its own name.
                                                    IOUtilityObj.DeleteFile(destination_file_name, LongPathEnabled, MaxPathLength)
                                                    livefileinfo = Nothing
                                                    returnlnk = True
                                                Catch ex As Exception
                                                    ErrorCount += 1
                                                    writelog(ex.Message)
                                                End Try
                                            Else
                                                Try
                                                    archivefileinfo = IOUtilityObj.GetFileInfo(archivefile, LongPathEnabled, MaxPathLength)
                                                    ' If this read fails the error is logged and
                                                    ' returnlnk stays False, so the return below runs
                                                    ' only when ReturnIfLinkExists is False.
                                                    Dim filesddl As String = archivefileinfo.GetAccessControl(System.Security.AccessControl.AccessControlSections.All).GetSecurityDescriptorSddlForm(System.Security.AccessControl.AccessControlSections.All)
                                                    livefileinfo = Nothing
                                                    returnlnk = False
                                                Catch ex As Exception
                                                    ErrorCount += 1
                                                    writelog(ex.Message)
                                                End Try
                                            End If
                                        Else
                                            ' No live file exists. The archive file's access
                                            ' control is read, and a failure is logged and
                                            ' counted. returnlnk is False either way, so
                                            ' ReturnIfLinkExists alone decides the return.
                                            Try
                                                archivefileinfo = IOUtilityObj.GetFileInfo(archivefile, LongPathEnabled, MaxPathLength)
                                                Dim filesddl As String = archivefileinfo.GetAccessControl(System.Security.AccessControl.AccessControlSections.All).GetSecurityDescriptorSddlForm(System.Security.AccessControl.AccessControlSections.All)
                                                archivefileinfo = Nothing
                                                returnlnk = False
                                            Catch ex As Exception
                                                ErrorCount += 1
                                                writelog(ex.Message)
                                            End Try
                                        End If

                                        ' Same three outcomes as mode 3: a deleted stub always
                                        ' leads to a return, and an absent stub leads to one only
                                        ' when ReturnIfLinkExists is False.
                                        If returnlnk.Equals(True) Or (returnlnk.Equals(False) And ReturnIfLinkExists.Equals(False)) Then
                                            writelog("Returning File: " & archivefile)
                                            ReturnedCount += 1
                                            ' After a stub has been deleted above, this is False
                                            ' and the plain copy branch runs.
                                            If IOUtilityObj.FileExists(destination_file_name, LongPathEnabled, MaxPathLength) Then 'If the return already exists
                                                archivefileinfo = IOUtilityObj.GetFileInfo(archivefile, LongPathEnabled, MaxPathLength)
                                                livefileinfo = IOUtilityObj.GetFileInfo(destination_file_name, LongPathEnabled, MaxPathLength)
                                                ' When the live ordinary file matches in write time
                                                ' and length, the access time is carried over and
                                                ' only the archive copy is deleted.
                                                If livefileinfo.LastWriteTime.CompareTo(archivefileinfo.LastWriteTime) = 0 And livefileinfo.Length = archivefileinfo.Length Then 'The archive file is the same as what is present in the archive
                                                    Try
                                                        livefileinfo.LastAccessTime = archivefileinfo.LastAccessTime
                                                        IOUtilityObj.SetFileAttributes(archivefile, FileAttributes.Normal, LongPathEnabled, MaxPathLength)
                                                        IOUtilityObj.DeleteFile(archivefile, LongPathEnabled, MaxPathLength)
                                                    Catch ex As Exception
                                                        ErrorCount += 1
                                                        writelog(ex.Message)
                                                    End Try

                                                Else
                                                    ' The live ordinary file differs, so the archive
                                                    ' copy is returned beside it under a "(n)" name. Its
                                                    ' permissions and times come from the archive file.
                                                    destination_file_name = alternate_name(destination_file_name)
                                                    Try
                                                        archivefileinfo = IOUtilityObj.GetFileInfo(archivefile, LongPathEnabled, MaxPathLength)
                                                        If Not IOUtilityObj.DirectoryExists(Path.GetDirectoryName(destination_file_name), LongPathEnabled, MaxPathLength) Then
                                                            IOUtilityObj.CreateDirectory(Path.GetDirectoryName(destination_file_name), LongPathEnabled, MaxPathLength)
                                                        End If
                                                        IOUtilityObj.CopyFile(archivefile, destination_file_name, False, LongPathEnabled, MaxPathLength)
                                                        livefileinfo = IOUtilityObj.GetFileInfo(destination_file_name, LongPathEnabled, MaxPathLength)
                                                        Try
                                                            ' In this mode permissions always come from the
                                                            ' archive file. Failures are ignored and do not stop
                                                            ' the return.
                                                            copy_permissions_file(archivefileinfo, livefileinfo)
                                                        Catch ex As Exception
                                                        End Try
                                                        livefileinfo.LastAccessTime = archivefileinfo.LastAccessTime
                                                        livefileinfo.LastWriteTime = archivefileinfo.LastWriteTime
                                                        IOUtilityObj.SetFileAttributes(archivefile, FileAttributes.Normal, LongPathEnabled, MaxPathLength)
                                                        IOUtilityObj.DeleteFile(archivefile, LongPathEnabled, MaxPathLength)
                                                    Catch ex As Exception
                                                        ErrorCount += 1
                                                        writelog(ex.Message)
                                                    End Try
                                                End If
                                            Else 'The live file doesn't exist, copy it.
                                                ' Copies under the original name, whether the live
                                                ' file never existed or was a stub deleted above.
                                                Try
                                                    archivefileinfo = IOUtilityObj.GetFileInfo(archivefile, LongPathEnabled, MaxPathLength)
                                                    If Not IOUtilityObj.DirectoryExists(Path.GetDirectoryName(destination_file_name), LongPathEnabled, MaxPathLength) Then
                                                        IOUtilityObj.CreateDirectory(Path.GetDirectoryName(destination_file_name), LongPathEnabled, MaxPathLength)
                                                    End If
                                                    IOUtilityObj.CopyFile(archivefile, destination_file_name, False, LongPathEnabled, MaxPathLength)
                                                    livefileinfo = IOUtilityObj.GetFileInfo(destination_file_name, LongPathEnabled, MaxPathLength)
                                                    Try
                                                        copy_permissions_file(archivefileinfo, livefileinfo)
                                                    Catch ex As Exception
                                                    End Try
                                                    livefileinfo.LastAccessTime = archivefileinfo.LastAccessTime
                                                    livefileinfo.LastWriteTime = archivefileinfo.LastWriteTime
                                                    IOUtilityObj.SetFileAttributes(archivefile, FileAttributes.Normal, LongPathEnabled, MaxPathLength)
                                                    IOUtilityObj.DeleteFile(archivefile, LongPathEnabled, MaxPathLength)
                                                Catch ex As Exception
                                                    ErrorCount += 1
                                                    writelog(ex.Message)
                                                End Try
                                            End If
                                        End If

                                End Select
                            End If
                        Catch ex As Exception 'An error wasn't caught, display it.
                            ErrorCount += 1
                            writelog(ex.Message)
                        End Try
                    End If
                Next

            End If
        Else
            ' Only reached when the filter excludes this folder. Its files are skipped, and the
            ' subfolders below are still visited.
            currentitem = "Scanning"
        End If

        'Now, same again for the subdirectories on the archive folder AND to delete the archive dir if required.
        Dim subdirvalid As Boolean = False
        ' Subfolders are listed after the files have been handled. A listing failure skips
        ' recursion and, through subdirvalid, the deletion of this folder too.
        Try
            archivefolder_dir_list = IOUtilityObj.GetDirectories(archivefolder, LongPathEnabled, MaxPathLength)
            subdirvalid = True
        Catch pathex As PathTooLongException
            subdirvalid = False
        Catch ex As Exception
            subdirvalid = False
        End Try

        If subdirvalid.Equals(True) Then
            For Each archivefolder_dir As String In archivefolder_dir_list
                ' Each subfolder maps to a live folder of the same name under livefolder. The
                ' names line up level by level down the tree, and recursion goes as deep as the
                ' archive tree.
                new_folder(archivefolder_dir, livefolder & "\" & Path.GetFileName(archivefolder_dir))
            Next
        End If

        ' The folder is listed again because the recursive calls above may have deleted subfolders
        ' that became empty.
        subdirvalid = False
        Try
            archivefolder_dir_list = IOUtilityObj.GetDirectories(archivefolder, LongPathEnabled, MaxPathLength)
            subdirvalid = True
        Catch pathex As PathTooLongException
            subdirvalid = False
        Catch ex As Exception
            subdirvalid = False
        End Try

        'Archive Folder Deletion Section
        Try
            ' The files are listed again because returns earlier in this call removed files from
            ' the folder.
            archive_file_list = IOUtilityObj.GetFiles(archivefolder, LongPathEnabled, MaxPathLength)
            filelistvalid = True
        Catch pathex As PathTooLongException
            filelistvalid = False
        Catch ex As Exception
            filelistvalid = False
        End Try
        ' The folder is deleted only when both fresh listings succeeded. A failed listing never
        ' counts as an empty folder.
        If filelistvalid.Equals(True) And subdirvalid.Equals(True) Then
            ' Emptiness cascades upward. If "D:\Arch\A\B" loses its last file, B is deleted in its
            ' own call. A's call then sees no subfolders and, if it has no files either, deletes
            ' A. The archive root itself can be deleted this way.
            If archive_file_list.Length = 0 And archivefolder_dir_list.Length = 0 Then ' No Files and no folders in archive folder, remove it. 
                Try
                    ' Deletion failures are swallowed: they are neither logged nor counted in
                    ' ErrorCount.
                    IOUtilityObj.DeleteDirectory(archivefolder, True, LongPathEnabled, MaxPathLength)
                Catch ex As Exception
                End Try

            End If
        End If
        'END Archive Folder Deletetion Section
    End Sub

    ''' <summary>
    ''' Copies the access rules and owner from one file onto another. Callers use it for returned
    ''' copies in modes 3 and 4, wrapped in their own Try, and any failure inside is also swallowed
    ''' here.
    ''' </summary>
    Private Sub copy_permissions_file(ByVal sourcefileinfo As FileInfo, ByVal destfileinfo As FileInfo)
        Dim filesddl As String
        Dim usersecurity As FileSecurity
        Try
            ' Only the Access section (the DACL) is read, as SDDL text. It is then loaded into a
            ' new FileSecurity, so nothing else from the source's descriptor is applied.
            filesddl = sourcefileinfo.GetAccessControl(System.Security.AccessControl.AccessControlSections.Access).GetSecurityDescriptorSddlForm(System.Security.AccessControl.AccessControlSections.Access)
            usersecurity = New FileSecurity()
            usersecurity.SetSecurityDescriptorSddlForm(filesddl)
            ' The owner is looked up as an NTAccount. If that lookup throws, control jumps to the
            ' catch before SetFileAccessControl runs, so the destination keeps its current
            ' permissions.
            usersecurity.SetOwner(sourcefileinfo.GetAccessControl(System.Security.AccessControl.AccessControlSections.Owner).GetOwner(GetType(System.Security.Principal.NTAccount)))
            ' Applied by full path through IOUtilityObj, using the same long-path settings as
            ' every other file call in the job.
            IOUtilityObj.SetFileAccessControl(destfileinfo.FullName, usersecurity, LongPathEnabled, MaxPathLength)
        Catch ex As Exception
        Finally
            filesddl = Nothing
            usersecurity = Nothing
        End Try
    End Sub

End Class
