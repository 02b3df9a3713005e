Imports System.Globalization
Imports System.IO
Imports System.Reflection
Imports System.Resources
Imports LansaVikSymLinkClass
Imports System.Security.Principal
Imports System.Security.AccessControl

''' <summary>
''' Walks each archive folder of one scheduled job and moves or copies its files under a new archive
''' root according to migratetype. It repairs the matching shortcuts or symbolic links in the live
''' folders, copies folder permissions, and writes the new destinations back to the job row.
''' startjob is the entry point and runs on a worker thread, while Form1's timer reads status and
''' currentitem. errorcount and run are shared by every step: once run is False, no further folders
''' are entered and the job row is left unchanged.
''' </summary>
Public Class MigrateClass
    ''' <summary>
    ''' Must be set before startjob. Its dataset row and table adapter receive the new destinations,
    ''' and its close and return buttons are toggled when the job ends.
    ''' </summary>
    Public openedby As Form1
    Public jobname As String = ""
    Public status As String = "Idle"
    Public currentitem As String = "None"
    'Job Variables
    Public archivefolders As Array
    Public livefolders As Array
    ''' <summary>
    ''' new_folder handles the values 0 to 4. Any other value moves no files, but subfolders are
    ''' still walked and empty archive folders are still removed.
    ''' </summary>
    Public migratetype As Integer 'Defines the type of migration that will take place.
    Public newarchiveroot As String = ""
    Public oldarchiveroot As String = ""
    ''' <summary>
    ''' Used only by mode 2, as the name of the single folder shortcut archivetext &amp; ".lnk"
    ''' placed in each live folder.
    ''' </summary>
    Public archivetext As String = ""
    Public instloc As String = ""
    ''' <summary>
    ''' Set by startjob to Migratelog.html under instloc. Every line written ends in &lt;br&gt;, so
    ''' the file reads as HTML.
    ''' </summary>
    Public logfile As String = ""
    Private writestream As StreamWriter
    ''' <summary>
    ''' Compared with &gt;=, so with 30 the job stops on the 30th counted error.
    ''' PathTooLongException cases during file handling are logged as warnings and not counted.
    ''' </summary>
    Public maxerrors As Integer = 30 'Maximum errors before program stops running
    ''' <summary>
    ''' Counts logged errors across the whole job, including folder permission failures. Together
    ''' with run, it picks which closing message startjob shows.
    ''' </summary>
    Private errorcount = 0 'Count of all non-specific errors that occur during scan
    ''' <summary>
    ''' Once set False it is never reset within a job. new_folder checks it before handling files
    ''' and before recursing, and startjob checks it before updating the job row.
    ''' </summary>
    Private run As Boolean = True 'If too many errors are found, stop the migration.
    Dim resmgr As ResourceManager
    '************************
    Public IOUtilityObj As IOFunctions
    Public ShortcutCreateObj As Shortcut_Create
    Public ShortcutInspectObj As Shortcut_GetTarget
    Public CopyPermissions As Boolean = True 'Per scheduled job the administrator can specify to copy the file permissions on the destination file or not.
    Public CopyPermissions_IncludeAudit As Boolean = False 'Includes the audit permissions if CopyPermissinos is true
    Public BESecurity As Boolean = True 'False if the administrator should be warned when permissions are unable to be copied
    ''' <summary>
    ''' Both registry values are parsed when the object is constructed, so a non-numeric or
    ''' non-boolean value makes New MigrateClass throw inside Form1's click handler.
    ''' </summary>
    Public MaxPathLength As Integer = Integer.Parse(My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\Software\LansaVik\AMV3", "MaxPathIfLongPathDisabled", "253"))
    Public LongPathEnabled As Boolean = Boolean.Parse(My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\Software\LansaVik\AMV3", "LongPathEnabled", "false"))
    ''' <summary>
    ''' Used only by create_symboliclink and CopyTimes_symboliclink, which serve mode 4.
    ''' </summary>
    Public SymLinkObj As New UtilityClass
    '******************
    Public DuplicatePermissions As Boolean = True 'Modifieable from path dialog to specify setting permissions per job and not per path.

    Public Sub startjob()
        ' Overrides the value read at construction, so every later IOUtilityObj call gets either
        ' 30000 or 250 as its limit.
        If LongPathEnabled.Equals(True) Then
            MaxPathLength = 30000
        Else
            MaxPathLength = 250
        End If
        IOUtilityObj = New IOFunctions
        ShortcutCreateObj = New Shortcut_Create
        ShortcutInspectObj = New Shortcut_GetTarget
        'Set the Resource file
        Dim CurrCultureCode = System.Globalization.CultureInfo.CurrentCulture.ToString
        If CurrCultureCode.Equals("zh-CHT") Then resmgr = New ResourceManager("MigrateUtility.Resource_zh-Hant", System.Reflection.Assembly.GetExecutingAssembly)
        If CurrCultureCode.Equals("zh-CHS") Then resmgr = New ResourceManager("MigrateUtility.Resource_zh-Hans", System.Reflection.Assembly.GetExecutingAssembly)
        If CurrCultureCode.Equals("zh-TW") Then resmgr = New ResourceManager("MigrateUtility.Resource_zh-Hant", System.Reflection.Assembly.GetExecutingAssembly)
        If CurrCultureCode.Equals("zh-ST") Then resmgr = New ResourceManager("MigrateUtility.Resource_zh-Hant", System.Reflection.Assembly.GetExecutingAssembly)
        If CurrCultureCode.Equals("zh-MO") Then resmgr = New ResourceManager("MigrateUtility.Resource_zh-Hant", System.Reflection.Assembly.GetExecutingAssembly)
        If CurrCultureCode.Equals("zh-HK") Then resmgr = New ResourceManager("MigrateUtility.Resource_zh-Hant", System.Reflection.Assembly.GetExecutingAssembly)
        If CurrCultureCode.Equals("zh-CN") Then resmgr = New ResourceManager("MigrateUtility.Resource_zh-Hans", System.Reflection.Assembly.GetExecutingAssembly)
        If CurrCultureCode.Equals("zh-CHS") = False And CurrCultureCode.Equals("zh-CHT") = False And CurrCultureCode.Equals("zh-TW") = False And CurrCultureCode.Equals("zh-ST") = False And CurrCultureCode.Equals("zh-MO") = False And CurrCultureCode.Equals("zh-HK") = False And CurrCultureCode.Equals("zh-CN") = False Then resmgr = New ResourceManager("MigrateUtility.Resource_en-GB", System.Reflection.Assembly.GetExecutingAssembly)

        'Set the installation location and logfile
        instloc = My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\Software\LansaVik\AMV3", "INSTLOC", "C:\Program Files\LansaVik\Archive Manager v3")
        logfile = instloc & "\Migratelog.html"

        status = resmgr.GetString("String9")
        ' startlog opens writestream, which writelog and endlog need. If opening fails,
        ' writestream stays Nothing, and each later writelog goes to its catch and writes to the
        ' Windows event log instead.
        startlog()  'Start logging.
        Dim itemcounter As Integer = 0
        Dim currentarchivetarget As String = ""
        Dim newarchivedestinations As String = ""
        Do While itemcounter < (archivefolders.Length)
            ' The target is built by lowercasing the whole path and replacing the old root
            ' wherever it occurs. For example, archive D:\Arch\Sales with old root D:\Arch and new
            ' root E:\New becomes e:\new\sales. A path without the old root stays the same, only
            ' lowercased.
            currentarchivetarget = archivefolders(itemcounter).ToString.ToLower.Replace(oldarchiveroot.ToLower, newarchiveroot.ToLower)
            ' Each entry is prefixed with a semicolon, so two folders give ";a;b". The leading
            ' separator is stripped before the row is saved.
            newarchivedestinations &= ";" & currentarchivetarget
            'create new archive location
            If IOUtilityObj.DirectoryExists(currentarchivetarget, LongPathEnabled, MaxPathLength) = False Then
                Create_Folder_StepByStep(currentarchivetarget)
            End If
            ' Copy permissions from original archive folder to the first level new archive folder.
            If IOUtilityObj.DirectoryExists(archivefolders(itemcounter), LongPathEnabled, MaxPathLength) Then
                ' fixed is True here, so the top-level target gets a protected ACL that carries
                ' the source rules as explicit entries.
                copy_permissions_folder(IOUtilityObj.GetDirectoryInfo(archivefolders(itemcounter), LongPathEnabled, MaxPathLength), IOUtilityObj.GetDirectoryInfo(currentarchivetarget, LongPathEnabled, MaxPathLength), True)
                'Start Process of inspecting folder and applying action on files.
                new_folder(archivefolders(itemcounter), livefolders(itemcounter), currentarchivetarget, livefolders(itemcounter))
            End If
            itemcounter += 1
        Loop
        'Update the archive destinations for a job.
        If run.Equals(True) = True Then
            ' Rows.Find searches the table by its primary key, using jobname as the key value.
            Dim currentjob As DataRow = openedby.AMDBv3DataSet.JOBS_SCHEDULED.Rows.Find(jobname)
            ' Drops the leading semicolon added by the loop.
            newarchivedestinations = newarchivedestinations.Remove(0, 1)
            currentjob("Job_ArchiveLocation") = newarchiveroot
            currentjob("Job_Destinations") = newarchivedestinations
            currentjob.EndEdit()
            ' Writes the edited row back through the form's table adapter, from this worker
            ' thread.
            openedby.JOBS_SCHEDULEDTableAdapter.Update(openedby.AMDBv3DataSet.JOBS_SCHEDULED)
        End If
        '----
        If run.Equals(True) And errorcount > 0 Then
            MessageBox.Show(resmgr.GetString("String18"), resmgr.GetString("String19"), MessageBoxButtons.OK, MessageBoxIcon.Information)
        ElseIf run.Equals(True) Then
            MessageBox.Show(resmgr.GetString("String10"), resmgr.GetString("String11"), MessageBoxButtons.OK, MessageBoxIcon.Information)
        ElseIf run.Equals(False) And errorcount > 0 Then
            MessageBox.Show(resmgr.GetString("String12"), resmgr.GetString("String13"), MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        ElseIf run.Equals(False) And errorcount = 0 Then
            MessageBox.Show(resmgr.GetString("String14"), resmgr.GetString("String15"), MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If
        ' MessageBox.Show blocks this thread until it is dismissed, so the log is closed and the
        ' buttons change only after the operator answers.
        endlog()
        status = resmgr.GetString("String20")
        currentitem = resmgr.GetString("String21")
        ' Close is disabled and return is enabled, so the operator goes back through btn_return,
        ' which stops Timer1 and reloads the updated job table.
        openedby.btn_close.Enabled = False
        openedby.btn_return.Enabled = True
    End Sub

    Private Function alternate_name(ByVal file As String) 'This function is to ensure that a file doesn't overwrite another.
        Dim newfile As String
        newfile = ""
        Dim dotposition As Integer = 0
        Dim fileextension As String = ""
        Dim dirpath As String = Path.GetDirectoryName(file)
        Dim filecounter As Integer = 1
        Dim filenamewithoutextension As String = ""
        If IOUtilityObj.FileExists(file, LongPathEnabled, MaxPathLength) Then
            filenamewithoutextension = Path.GetFileName(file)
            dotposition = filenamewithoutextension.LastIndexOf(".")
            If Not dotposition.Equals(-1) And Not dotposition.Equals(0) Then
                fileextension = filenamewithoutextension.Remove(0, dotposition)
                filenamewithoutextension = filenamewithoutextension.Remove(dotposition, filenamewithoutextension.Length - dotposition)
                newfile = dirpath & "\" & filenamewithoutextension & "(" & filecounter & ")" & fileextension
                Do While IOUtilityObj.FileExists(newfile, LongPathEnabled, MaxPathLength)
                    filecounter += 1
                    newfile = dirpath & "\" & filenamewithoutextension & "(" & filecounter & ")" & fileextension
                Loop
            Else
                newfile = dirpath & "\" & filenamewithoutextension & "(" & filecounter & ")"
                Do While IOUtilityObj.FileExists(newfile, LongPathEnabled, MaxPathLength)
                    filecounter += 1
                    newfile = dirpath & "\" & filenamewithoutextension & "(" & filecounter & ")"
                Loop
            End If
        Else
            newfile = file
        End If
        Return newfile
    End Function

    Private Sub startlog()
        Try
            ' Append is False, so each job overwrites the previous Migratelog.html. Errors go to
            ' the Windows application event log instead of stopping the job.
            writestream = New StreamWriter(logfile, False)
            writestream.WriteLine("Starting Migration Process:" & jobname)
            writestream.Flush()
            writestream.WriteLine("Start Time:" & DateTime.Now.ToString & "<br>")
            writestream.Flush()
        Catch ex As Exception
            EventLog.WriteEntry("Archive Manager", "Migrate Utility - Error initiating logfile. " & ex.Message, EventLogEntryType.Error, 1051)
        End Try
    End Sub

    Private Sub writelog(ByVal Text As String)
        Try
            ' Flushing after every line keeps the file current if the process ends mid-job.
            writestream.WriteLine(Text & "<br>")
            writestream.Flush()
        Catch ex As Exception
            EventLog.WriteEntry("Archive Manager", "Migrate Utility - Error writing to logfile. " & ex.Message, EventLogEntryType.Error, 1051)
        End Try
    End Sub

    Private Sub endlog()
        Try
            ' After Close, writestream cannot be written again, so endlog must be the last log
            ' call of a job.
            writestream.WriteLine("Job Complete:" & DateTime.Now.ToString & "<br>")
            writestream.Flush()
            writestream.Close()
        Catch ex As Exception
            EventLog.WriteEntry("Archive Manager", "Migrate Utility - Error writing to logfile. " & ex.Message, EventLogEntryType.Error, 1051)
        End Try
    End Sub

    ''' <summary>
    ''' Thin wrapper over the shortcut helper created in startjob; it returns that helper's result
    ''' unchanged.
    ''' </summary>
    Private Function create_shortcut(ByVal shortcutpath As String, ByVal target As String) As String 'Available in Shortcut_Create module
        Return ShortcutCreateObj.create_shortcut(shortcutpath, target)
    End Function

    ''' <summary>
    ''' Used by modes 2 and 3 to read back a shortcut's target for validation.
    ''' </summary>
    Public Function get_shortcut_target(ByVal shortcutpath As String) As String
        Return ShortcutInspectObj.GetTarget(shortcutpath)
    End Function

    ''' <summary>
    ''' Walks up from Dest and collects each missing folder until it finds one that exists, then
    ''' creates them top-down. For example, for E:\A\B\C where only E:\A exists, the list is
    ''' [E:\A\B\C, E:\A\B], and the folders are created as E:\A\B then E:\A\B\C. The first failed
    ''' create is logged, returns False and stops the rest.
    ''' </summary>
    Private Function Create_Folder_StepByStep(ByVal Dest As String)
        Dim status As Boolean = True
        Dim MissingFolders As New ArrayList
        Dim TestPath = Dest
        Do While IOUtilityObj.DirectoryExists(TestPath, LongPathEnabled, MaxPathLength) = False
            MissingFolders.Add(TestPath)
            TestPath = Path.GetDirectoryName(TestPath)
        Loop
        'Create the directories in reverse order
        Dim MissingFolder = MissingFolders.Count - 1
        Try
            Do While MissingFolder >= 0
                IOUtilityObj.CreateDirectory(MissingFolders(MissingFolder), LongPathEnabled, MaxPathLength)
                MissingFolder += -1
            Loop
        Catch ex As Exception
            status = False
            writelog("ERROR - Cannot create directory - " & Dest & " . " & ex.Message)
        End Try
        Return status
    End Function

    ''' <summary>
    ''' Handles one archive folder: moves each file according to migratetype and fixes its live
    ''' shortcut or link, then recurses into each subfolder with matching live and new archive
    ''' paths, and finally deletes this archive folder if it ended up empty.
    ''' </summary>
    Private Sub new_folder(ByVal archivefolder As String, ByVal livefolder As String, ByVal newarchivefolder As String, LiveFolderRoot As String)
        ' DfsrPrivate, the DFS Replication internal folder, is skipped here as a folder and again
        ' below as a file name.
        If System.IO.Path.GetFileName(archivefolder).ToLower.Equals("dfsrprivate") Then Return
        ' The UI shows the folder being processed, not the individual file.
        currentitem = archivefolder
        Dim getfilestatus As Boolean = False
        Dim files() As String
        Dim newfile As String
        Dim newshortcut As String
        newshortcut = ""
        newfile = ""
        Dim filecopied As Boolean = True
        Dim shortcutremoved As Boolean = False
        Dim shortcutfixed As Boolean = True
        'Get an array of files in the specified folder.
        Try
            ' A failed listing is counted and logged and skips this folder's files, but its
            ' subfolders are still tried below.
            files = IOUtilityObj.GetFiles(archivefolder, LongPathEnabled, MaxPathLength)
            getfilestatus = True
        Catch ex As PathTooLongException
            getfilestatus = False
            errorcount += 1
            writelog(ex.Message)
            If errorcount >= maxerrors Then
                writelog("Terminating job, too many errors encountered - " & errorcount)
                run = False
            End If
        Catch ex As Exception
            getfilestatus = False
            errorcount += 1
            writelog(ex.Message)
            If errorcount >= maxerrors Then
                writelog("Terminating job, too many errors encountered - " & errorcount)
                run = False
            End If
        End Try
        ' run is checked only here, so the remaining files in this folder are still handled if the
        ' limit is reached during the loop.
        If getfilestatus.Equals(True) = True AndAlso run.Equals(True) = True Then
            For Each file As String In files
                If System.IO.Path.GetFileName(file).ToLower.Equals("dfsrprivate") Then Continue For
                ' Reset per file so that state from the previous file does not carry over into the
                ' shortcut steps.
                shortcutremoved = False
                shortcutfixed = False
                Select Case migratetype
                    ' Keeps the folder structure. When the target folder has to be created, its
                    ' ACL is copied from the archive folder with fixed False, so its inheritance
                    ' setting follows the source.
                    Case 0 'Move as is
                        newfile = newarchivefolder & "\" & Path.GetFileName(file)
                        Try
                            If Directory.Exists(Path.GetDirectoryName(newfile)) = False Then
                                Create_Folder_StepByStep(Path.GetDirectoryName(newfile)) 'Create the folder in the format that was migrated. This assumes seeds have come across.
                                copy_permissions_folder(IOUtilityObj.GetDirectoryInfo(archivefolder, LongPathEnabled, MaxPathLength), IOUtilityObj.GetDirectoryInfo(Path.GetDirectoryName(newfile), LongPathEnabled, MaxPathLength), False)
                            End If
                            IOUtilityObj.MoveFile(file, newfile, LongPathEnabled, MaxPathLength)
                        Catch ex As PathTooLongException
                            writelog("Warning - " & file)
                            writelog(ex.Message)
                        Catch ex As Exception
                            errorcount += 1
                            writelog("Error - " & file)
                            writelog(ex.Message)
                            If errorcount >= maxerrors Then
                                writelog("Terminating job, too many errors encountered - " & errorcount)
                                run = False
                            End If
                        End Try
                    ' Places the file just as mode 0 does, under newarchivefolder at the same
                    ' relative path, but leaves out the folder permission copy.
                    Case 1 'Flatten migration
                        newfile = newarchivefolder & "\" & Path.GetFileName(file)
                        Try
                            If IOUtilityObj.DirectoryExists(Path.GetDirectoryName(newfile), LongPathEnabled, MaxPathLength) = False Then
                                Create_Folder_StepByStep(Path.GetDirectoryName(newfile)) 'Create the folder in the format that was migrated. This assumes seeds have come across.
                            End If
                            IOUtilityObj.MoveFile(file, newfile, LongPathEnabled, MaxPathLength)
                        Catch ex As PathTooLongException
                            writelog("Warning - " & file)
                            writelog(ex.Message)
                        Catch ex As Exception
                            errorcount += 1
                            writelog("Error - " & file)
                            writelog(ex.Message)
                            If errorcount >= maxerrors Then
                                writelog("Terminating job, too many errors encountered - " & errorcount)
                                run = False
                            End If
                        End Try
                    ' Copies with overwrite, applies the source's access rules, then deletes the
                    ' source, so a failure before the delete leaves the original in place.
                    Case 2 'Replace files with shortcuts.
                        newfile = newarchivefolder & "\" & Path.GetFileName(file)
                        Try
                            If IOUtilityObj.DirectoryExists(Path.GetDirectoryName(newfile), LongPathEnabled, MaxPathLength) = False Then
                                Create_Folder_StepByStep(Path.GetDirectoryName(newfile)) 'Create the folder in the format that was migrated. This assumes seeds have come across.
                            End If
                            IOUtilityObj.CopyFile(file, newfile, True, LongPathEnabled, MaxPathLength)
                            'Copy the permissions of the file into the new file.
                            IOUtilityObj.SetFileAccessControl(newfile, IOUtilityObj.GetFileAccessControl(file, AccessControlSections.Access, LongPathEnabled, MaxPathLength), LongPathEnabled, MaxPathLength)
                            IOUtilityObj.DeleteFile(file, LongPathEnabled, MaxPathLength)
                        Catch ex As PathTooLongException
                            writelog("Warning - " & file)
                            writelog(ex.Message)
                        Catch ex As Exception
                            errorcount += 1
                            writelog("Error - " & file)
                            writelog(ex.Message)
                            If errorcount >= maxerrors Then
                                writelog("Terminating job, too many errors encountered - " & errorcount)
                                run = False
                            End If
                        End Try

                        ' Checked after every file, so the live folder shortcut is rebuilt only
                        ' once the archive folder has no files left. If any file failed to move,
                        ' the folder is not empty and the shortcut stays as it was.
                        If IOUtilityObj.GetFiles(archivefolder, LongPathEnabled, MaxPathLength).Length = 0 Then
                            newshortcut = livefolder & "\" & archivetext & ".lnk"
                            Try
                                ' Attributes are reset to Normal so that a read-only or hidden
                                ' shortcut can be deleted. A missing shortcut makes this throw and
                                ' leads to the live root check below.
                                IOUtilityObj.SetFileAttributes(newshortcut, IO.FileAttributes.Normal, LongPathEnabled, MaxPathLength)
                                IOUtilityObj.DeleteFile(newshortcut, LongPathEnabled, MaxPathLength)
                                create_shortcut(newshortcut, newarchivefolder)
                                If IOUtilityObj.FileExists(newshortcut, LongPathEnabled, MaxPathLength) Then
                                    shortcutfixed = True
                                Else
                                    shortcutfixed = False
                                End If
                            Catch ex As PathTooLongException
                                writelog("Warning - " & file)
                                writelog(ex.Message)
                            Catch ex As Exception
                                ' A failure counts as an error only when LiveFolderRoot cannot be
                                ' found. If the root exists, it is logged as a warning and not
                                ' counted.
                                Try
                                    If IOUtilityObj.DirectoryExists(LiveFolderRoot, LongPathEnabled, MaxPathLength) Then
                                        writelog("Warning - " & file)
                                        writelog(ex.Message)
                                        shortcutfixed = False
                                    Else
                                        errorcount += 1
                                        writelog("Error - " & file)
                                        writelog("Cannot find live shortcut and live folder root (" & LiveFolderRoot & ") appears to be offline: " & ex.Message)
                                        If errorcount >= maxerrors Then
                                            writelog("Terminating job, too many errors encountered - " & errorcount)
                                            run = False
                                        End If
                                        shortcutfixed = False
                                    End If
                                Catch ex2 As Exception
                                    errorcount += 1
                                    writelog("Error - " & file)
                                    writelog("Cannot find live shortcut and a test of the live folder root (" & LiveFolderRoot & ") failed: " & ex.Message)
                                    If errorcount >= maxerrors Then
                                        writelog("Terminating job, too many errors encountered - " & errorcount)
                                        run = False
                                    End If
                                    shortcutfixed = False
                                End Try
                            End Try
                            If shortcutfixed = True Then
                                Try
                                    ' The target is compared with newarchivefolder after trimming
                                    ' and lowercasing both. A mismatch counts as an error but
                                    ' leaves the shortcut in place.
                                    If Not get_shortcut_target(newshortcut).ToString.ToLower.Trim.Equals(newarchivefolder.ToLower.Trim) Then
                                        errorcount += 1
                                        writelog("Error - " & file)
                                        writelog("Error validating shortcut (" & newshortcut & ") = Shortcut target is not valid")
                                        If errorcount >= maxerrors Then
                                            writelog("Terminating job, too many errors encountered - " & errorcount)
                                            run = False
                                        End If
                                    End If
                                Catch ex As Exception
                                    errorcount += 1
                                    writelog("Error - " & file)
                                    writelog("Error validating shortcut (" & newshortcut & ") = " & ex.Message)
                                    If errorcount >= maxerrors Then
                                        writelog("Terminating job, too many errors encountered - " & errorcount)
                                        run = False
                                    End If
                                End Try
                            End If
                        End If
                    ' Copies the file, copies its access rules and deletes the source. filecopied
                    ' becomes True only when all of these succeed and the new file exists.
                    Case 3 'Move as is and replace with shortcut on live system.
                        newfile = newarchivefolder & "\" & Path.GetFileName(file)
                        filecopied = False
                        Try
                            If IOUtilityObj.DirectoryExists(Path.GetDirectoryName(newfile), LongPathEnabled, MaxPathLength) = False Then
                                Create_Folder_StepByStep(Path.GetDirectoryName(newfile)) 'Create the folder in the format that was migrated. This assumes seeds have come across.
                            End If
                            IOUtilityObj.CopyFile(file, newfile, True, LongPathEnabled, MaxPathLength)
                            IOUtilityObj.SetFileAccessControl(newfile, IOUtilityObj.GetFileAccessControl(file, AccessControlSections.Access, LongPathEnabled, MaxPathLength), LongPathEnabled, MaxPathLength)
                            IOUtilityObj.DeleteFile(file, LongPathEnabled, MaxPathLength)
                            If IOUtilityObj.FileExists(newfile, LongPathEnabled, MaxPathLength) Then
                                filecopied = True
                            End If
                        Catch ex As PathTooLongException
                            writelog("Warning - " & file)
                            writelog(ex.Message)
                        Catch ex As Exception
                            errorcount += 1
                            filecopied = False
                            writelog("Error - " & file)
                            writelog(ex.Message)
                            If errorcount >= maxerrors Then
                                writelog("Terminating job, too many errors encountered - " & errorcount)
                                run = False
                            End If
                        End Try

                        If filecopied.Equals(True) Then
                            ' The shortcut name is the full file name plus .lnk, for example
                            ' report.docx gives report.docx.lnk in the matching live folder.
                            newshortcut = livefolder & "\" & Path.GetFileName(file) & ".lnk"
                            Try
                                ' A missing shortcut with the live root present is only a warning.
                                ' With the live root absent, it counts as an error.
                                If IOUtilityObj.FileExists(newshortcut, LongPathEnabled, MaxPathLength) = True Then
                                    IOUtilityObj.SetFileAttributes(newshortcut, IO.FileAttributes.Normal, LongPathEnabled, MaxPathLength)
                                    IOUtilityObj.DeleteFile(newshortcut, LongPathEnabled, MaxPathLength)
                                    shortcutremoved = True
                                ElseIf IOUtilityObj.DirectoryExists(LiveFolderRoot, LongPathEnabled, MaxPathLength) Then
                                    writelog("Warning - " & file)
                                    writelog("The shortcut does not exist, but the live file system is online.")
                                    shortcutremoved = False
                                Else
                                    errorcount += 1
                                    writelog("Error - " & file)
                                    writelog("The shortcut does not exist, and cannot verify the live file system is online.")
                                    If errorcount >= maxerrors Then
                                        writelog("Terminating job, too many errors encountered - " & errorcount)
                                        run = False
                                    End If
                                    shortcutremoved = False
                                End If
                            Catch ex As PathTooLongException
                                writelog("Warning - " & file)
                                writelog(ex.Message)
                            Catch ex As Exception
                                errorcount += 1
                                shortcutremoved = False
                                writelog("Error deleting shortcut - " & newshortcut)
                                writelog(ex.Message)
                                If errorcount >= maxerrors Then
                                    writelog("Terminating job, too many errors encountered - " & errorcount)
                                    run = False
                                End If
                            End Try

                            ' A new shortcut is created only after an existing one was deleted, so
                            ' a file that had no live shortcut gets none.
                            If shortcutremoved.Equals(True) = True Then
                                Try
                                    create_shortcut(newshortcut, newfile)
                                    If IOUtilityObj.FileExists(newshortcut, LongPathEnabled, MaxPathLength) Then 'If file exists then this was created successfully.
                                        shortcutfixed = True
                                    End If
                                Catch ex As PathTooLongException
                                    writelog("Warning - " & file)
                                    writelog(ex.Message)
                                Catch ex As Exception
                                    errorcount += 1
                                    shortcutfixed = False
                                    writelog("Error creating shortcut - " & newshortcut)
                                    writelog(ex.Message)
                                    If errorcount >= maxerrors Then
                                        writelog("Terminating job, too many errors encountered - " & errorcount)
                                        run = False
                                    End If
                                End Try
                            End If

                            If shortcutfixed.Equals(True) Then
                                Try
                                    ' On a mismatch, the actual target is read a second time for
                                    ' the log line.
                                    If Not get_shortcut_target(newshortcut).ToString.ToLower.Trim.Equals(newfile.ToLower.Trim) Then
                                        errorcount += 1
                                        writelog("Error validating shortcut - " & newshortcut)
                                        writelog("Target = " & get_shortcut_target(newshortcut).ToString)
                                        If errorcount >= maxerrors Then
                                            writelog("Terminating job, too many errors encountered - " & errorcount)
                                            run = False
                                        End If
                                    End If
                                Catch ex As PathTooLongException
                                    writelog("Warning - " & file)
                                    writelog(ex.Message)
                                Catch ex As Exception
                                    errorcount += 1
                                    writelog("Error validating shortcut - " & newshortcut)
                                    writelog(ex.Message)
                                    If errorcount >= maxerrors Then
                                        writelog("Terminating job, too many errors encountered - " & errorcount)
                                        run = False
                                    End If
                                End Try
                            End If
                        End If
                    ' Any same-named live entry that is a reparse point is removed first; a live
                    ' entry that is not a reparse point is left untouched. The file is then moved
                    ' into the new archive, and a symbolic link with the file's own name is
                    ' created in the live folder pointing at it.
                    Case 4 'Migrate live shortcut to symbolic link on the live system (Windows Vista/2008 and higher)
                        newfile = newarchivefolder & "\" & Path.GetFileName(file)
                        newshortcut = livefolder & "\" & Path.GetFileName(file) 'No .lnk extension is needed.
                        If IOUtilityObj.FileExists(newshortcut, LongPathEnabled, MaxPathLength) Then
                            ' Bitwise And isolates the ReparsePoint flag from whatever other
                            ' attributes the entry has.
                            If (IOUtilityObj.GetFileAttributes(newshortcut, LongPathEnabled, MaxPathLength) And IO.FileAttributes.ReparsePoint) = FileAttributes.ReparsePoint Then
                                Try
                                    IOUtilityObj.SetFileAttributes(newshortcut, IO.FileAttributes.Normal, LongPathEnabled, MaxPathLength)
                                    IOUtilityObj.DeleteFile(newshortcut, LongPathEnabled, MaxPathLength)   'If this is a reparsepoint it should be deleted with out prompting. Treating the symbolic link as the file and not the actual
                                Catch ex As PathTooLongException
                                    writelog("Warning - " & file)
                                    writelog(ex.Message)
                                Catch ex As Exception
                                    errorcount += 1
                                    writelog("Error - " & newshortcut)
                                    writelog(ex.Message)
                                    If errorcount >= maxerrors Then
                                        writelog("Terminating job, too many errors encountered - " & errorcount)
                                        run = False
                                    End If
                                End Try
                            End If
                        End If

                        Try
                            If IOUtilityObj.DirectoryExists(Path.GetDirectoryName(newfile), LongPathEnabled, MaxPathLength) = False Then
                                Create_Folder_StepByStep(Path.GetDirectoryName(newfile)) 'Create the folder in the format that was migrated. This assumes seeds have come across.
                            End If
                            IOUtilityObj.CopyFile(file, newfile, True, LongPathEnabled, MaxPathLength) 'Copy the file from the live location to its new destination
                            IOUtilityObj.SetFileAccessControl(newfile, IOUtilityObj.GetFileAccessControl(file, AccessControlSections.Access, LongPathEnabled, MaxPathLength), LongPathEnabled, MaxPathLength)
                            IOUtilityObj.DeleteFile(file, LongPathEnabled, MaxPathLength) 'Delete the file 
                            ' create_symboliclink reports failure by returning False, so it is
                            ' turned into an exception here to be counted. A too-long path inside
                            ' it returns False silently and still ends up counted here.
                            If create_symboliclink(newshortcut, newfile).Equals(False) Then Throw New IOException("Cannot create Symlink for file = " & newshortcut) 'Create the symbolic link on the live file system.
                            ' The link's timestamps are copied from the moved file. A failure
                            ' there is only logged as information and never counted.
                            CopyTimes_symboliclink(newfile, newshortcut, IOUtilityObj.GetFileInfo(newshortcut, LongPathEnabled, MaxPathLength)) 'Set the timestamps on the new symbolic link to match that of the file.
                        Catch ex As PathTooLongException
                            writelog("Warning - " & file)
                            writelog(ex.Message)
                        Catch ex As Exception
                            errorcount += 1
                            writelog("Error - " & file)
                            writelog(ex.Message)
                            If errorcount >= maxerrors Then
                                writelog("Terminating job, too many errors encountered - " & errorcount)
                                run = False
                            End If
                        End Try
                End Select
            Next
        End If
        'Loop through sub-directories to provide inspection, this also gets called for each subdirectory.
        Dim getdirectorystatus As Boolean = False
        Dim subdirectories() As String
        Try
            ' A failed listing is counted and stops recursion into this folder's subfolders.
            subdirectories = IOUtilityObj.GetDirectories(archivefolder, LongPathEnabled, MaxPathLength)
            getdirectorystatus = True
        Catch ex As PathTooLongException
            getdirectorystatus = False
            errorcount += 1
            writelog(ex.Message)
            If errorcount >= maxerrors Then
                writelog("Terminating job, too many errors encountered - " & errorcount)
                run = False
            End If
        Catch ex As Exception
            getdirectorystatus = False
            errorcount += 1
            writelog(ex.Message)
            If errorcount >= maxerrors Then
                writelog("Terminating job, too many errors encountered - " & errorcount)
                run = False
            End If
        End Try
        If getdirectorystatus.Equals(True) And run.Equals(True) = True Then
            For Each subdirectory As String In subdirectories
                ' Each subfolder name is appended to both the live path and the new archive path.
                ' For example, archive D:\Arch\Sales\Reports maps to live \\srv\Sales\Reports and
                ' target e:\new\sales\Reports.
                new_folder(subdirectory, livefolder & "\" & Path.GetFileName(subdirectory), newarchivefolder & "\" & Path.GetFileName(subdirectory), LiveFolderRoot)
            Next
        End If
        ' Runs after recursion, so emptied folders are removed bottom-up and a fully migrated tree
        ' disappears from the old root. Listing failures here are silent and only prevent the
        ' delete.
        If run.Equals(True) = True Then
            'Loop through folders and Delete archive folders that may be leftover for flattened migrations
            getdirectorystatus = False
            Try
                subdirectories = IOUtilityObj.GetDirectories(archivefolder, LongPathEnabled, MaxPathLength)
                getdirectorystatus = True
            Catch ex As PathTooLongException
                getdirectorystatus = False
            Catch ex As Exception
                getdirectorystatus = False
            End Try
            Try
                files = IOUtilityObj.GetFiles(archivefolder, LongPathEnabled, MaxPathLength)
                getfilestatus = True
            Catch ex As PathTooLongException
                getfilestatus = False
            Catch ex As Exception
                getfilestatus = False
            End Try

            If getfilestatus.Equals(True) And getdirectorystatus.Equals(True) = True Then
                If files.Length = 0 And subdirectories.Length = 0 Then
                    Try
                        ' Called only when no files or subfolders remain. Files that failed to
                        ' move keep the folder, and a failed delete is ignored.
                        IOUtilityObj.DeleteDirectory(archivefolder, True, LongPathEnabled, MaxPathLength)
                    Catch ex As Exception
                    End Try
                End If

            End If
        End If
    End Sub

    Private Function create_symboliclink(ByVal shortcut As String, ByVal target As String) As Boolean
        Dim status As Boolean = True
        Try
            ' Returns True whenever CreateSymLink does not throw. A PathTooLongException returns
            ' False without a log line, while other errors are logged before returning False.
            SymLinkObj.CreateSymLink(shortcut, target, LongPathEnabled)
        Catch ex As PathTooLongException
            status = False
        Catch ex As Exception
            status = False
            writelog("Error - Cannot create Symlink for file = " & shortcut & " Reason = " & ex.Message)
        End Try
        Return status
    End Function

    Private Function CopyTimes_symboliclink(ByVal SourceFile As String, ByVal DestFile As String, ByRef sourcefileinfo As FileInfo)
        Dim status As Boolean = True
        Try
            ' The caller passes the moved archive file as SourceFile, the new link as DestFile,
            ' and FileInfo read from the link path.
            SymLinkObj.CopyDates(SourceFile, DestFile, LongPathEnabled, sourcefileinfo)
        Catch ex As Exception
            writelog("Information - Cannot update timestamps on symbolic link = " & DestFile & " Reason = " & ex.Message)
            status = False
        End Try
        Return status
    End Function

    Private Sub copy_permissions_file(ByVal sourcefileinfo As FileInfo, ByVal destfileinfo As FileInfo)
        If CopyPermissions.Equals(True) Then
            Dim AccessString As String
            Dim DestFileSystemSecurity As FileSecurity
            Try
                If CopyPermissions_IncludeAudit.Equals(True) Then 'Since new files are created are we concerned with audit permissions? Probably not.
                    AccessString = sourcefileinfo.GetAccessControl(AccessControlSections.All).GetSecurityDescriptorSddlForm(AccessControlSections.All)
                Else
                    AccessString = sourcefileinfo.GetAccessControl(AccessControlSections.Access).GetSecurityDescriptorSddlForm(AccessControlSections.Access)
                End If
                DestFileSystemSecurity = New System.Security.AccessControl.FileSecurity
                DestFileSystemSecurity.SetSecurityDescriptorSddlForm(AccessString)
                'Set the owner of the new folder to be that of the original owner
                DestFileSystemSecurity.SetOwner(sourcefileinfo.GetAccessControl(AccessControlSections.Owner).GetOwner(GetType(System.Security.Principal.NTAccount)))
                IOUtilityObj.SetFileAccessControl(destfileinfo.FullName, DestFileSystemSecurity, LongPathEnabled, MaxPathLength)
            Catch ex As Exception
                If BESecurity.Equals(False) Then
                    errorcount += 1
                    writelog("ERROR - Error encountered syncing the permissions between - " & sourcefileinfo.FullName & " and " & destfileinfo.FullName & ". " & ex.Message)
                End If
            Finally
                AccessString = Nothing
                DestFileSystemSecurity = Nothing
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Does nothing unless CopyPermissions is True. It builds the target's security in memory from
    ''' the source's descriptor and writes it once at the end. A failure anywhere is counted and
    ''' logged but not checked against maxerrors, so it alone does not stop the job.
    ''' </summary>
    Private Sub copy_permissions_folder(ByVal orig_from_folder_info As DirectoryInfo, ByVal orig_to_folder_info As DirectoryInfo, ByVal fixed As Boolean)
        ' Apply access rules to the new folder
        If CopyPermissions.Equals(True) Then
            Dim from_folder_info As DirectoryInfo
            Dim to_folder_info As DirectoryInfo
            Dim from_file_security As DirectorySecurity
            Dim to_file_security As DirectorySecurity
            Dim access_string As String
            Try
                ' Re-fetched through IOUtilityObj so that long path handling applies to both
                ' folders.
                from_folder_info = IOUtilityObj.GetDirectoryInfo(orig_from_folder_info.FullName, LongPathEnabled, MaxPathLength)
                to_folder_info = IOUtilityObj.GetDirectoryInfo(orig_to_folder_info.FullName, LongPathEnabled, MaxPathLength)
                If CopyPermissions_IncludeAudit.Equals(True) Then 'Since new files are created are we concerned with audit permissions? Probably not.
                    from_file_security = IOUtilityObj.GetDirectoryAccessControl(from_folder_info.FullName, AccessControlSections.All, LongPathEnabled, MaxPathLength)
                    to_file_security = IOUtilityObj.GetDirectoryAccessControl(to_folder_info.FullName, AccessControlSections.All, LongPathEnabled, MaxPathLength)
                    access_string = from_file_security.GetSecurityDescriptorSddlForm(AccessControlSections.All)
                    ' Replaces the target's in-memory descriptor for the chosen sections with the
                    ' source's; nothing reaches disk until SetDirectoryAccessControl.
                    to_file_security.SetSecurityDescriptorSddlForm(access_string, AccessControlSections.All)
                Else
                    from_file_security = IOUtilityObj.GetDirectoryAccessControl(from_folder_info.FullName, AccessControlSections.Access, LongPathEnabled, MaxPathLength)
                    to_file_security = IOUtilityObj.GetDirectoryAccessControl(to_folder_info.FullName, AccessControlSections.Access, LongPathEnabled, MaxPathLength)
                    access_string = from_file_security.GetSecurityDescriptorSddlForm(AccessControlSections.Access)
                    to_file_security.SetSecurityDescriptorSddlForm(access_string, AccessControlSections.Access)
                End If

                ' Runs for the top-level folder, or whenever the source blocks inheritance. The
                ' target's current rules, explicit and inherited as read from disk, are removed,
                ' and each of the source's explicit and inherited rules is added as an explicit
                ' entry. A rule that fails to add or remove is skipped silently.
                If fixed.Equals(True) Or from_file_security.AreAccessRulesProtected.Equals(True) Then
                    Dim orig_access_rules As System.Security.AccessControl.AuthorizationRuleCollection = to_folder_info.GetAccessControl().GetAccessRules(True, True, GetType(System.Security.Principal.SecurityIdentifier))
                    Dim deleteaccessrule As System.Security.AccessControl.AccessRule

                    For Each deleteaccessrule In orig_access_rules
                        Try
                            to_file_security.RemoveAccessRule(deleteaccessrule)
                        Catch ex As Exception

                        End Try
                    Next
                    Dim rules As System.Security.AccessControl.AuthorizationRuleCollection = from_folder_info.GetAccessControl().GetAccessRules(True, True, GetType(System.Security.Principal.SecurityIdentifier))
                    Dim addaccessrule As System.Security.AccessControl.AccessRule 'At least one admin is removed for inheritance, hence do not remove the administrator access rule.
                    For Each addaccessrule In rules
                        Try
                            to_file_security.AddAccessRule(addaccessrule)
                        Catch ex As Exception

                        End Try
                    Next
                    Try
                        ' Grants the account running the job Full Control, once inherited by files
                        ' and once by subfolders; failures are ignored.
                        to_file_security.AddAccessRule(New System.Security.AccessControl.FileSystemAccessRule(System.Environment.UserDomainName & "\" & System.Environment.UserName, FileSystemRights.FullControl, InheritanceFlags.ObjectInherit, PropagationFlags.None, AccessControlType.Allow))
                        to_file_security.AddAccessRule(New System.Security.AccessControl.FileSystemAccessRule(System.Environment.UserDomainName & "\" & System.Environment.UserName, FileSystemRights.FullControl, InheritanceFlags.ContainerInherit, PropagationFlags.None, AccessControlType.Allow))
                    Catch ex As Exception
                    End Try

                End If

                If fixed.Equals(True) Then
                    ' Inheritance is turned off and inherited rules are dropped, which leaves only
                    ' the explicit copies added above. Other folders mirror the source's
                    ' protection flag instead.
                    to_file_security.SetAccessRuleProtection(True, False)
                Else
                    to_file_security.SetAccessRuleProtection(from_file_security.AreAccessRulesProtected, False)
                End If


                ' The owner is taken from the original source folder as an NT account and written
                ' together with the ACL in a single call.
                to_file_security.SetOwner(orig_from_folder_info.GetAccessControl(AccessControlSections.Owner).GetOwner(GetType(System.Security.Principal.NTAccount)))
                IOUtilityObj.SetDirectoryAccessControl(to_folder_info.FullName, to_file_security, LongPathEnabled, MaxPathLength)
            Catch ex As Exception
                errorcount += 1
                writelog("ERROR - Error encountered syncing the permissions between - " & orig_from_folder_info.FullName & " and " & orig_to_folder_info.FullName & ". " & ex.Message)
            Finally
                from_folder_info = Nothing
                to_folder_info = Nothing
                from_file_security = Nothing
                to_file_security = Nothing
                access_string = Nothing
            End Try
        End If
    End Sub
End Class
