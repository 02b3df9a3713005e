Imports ReturnUtility

''' <summary>
''' Exercises the tool that moves archived files back into live folders. Each instance gets fresh
''' temporary archive, live and log folders, with INSTLOC pointed at the log folder. Most cases
''' build a ReturnClass through Run, set options through its configure callback and call startjob;
''' the first case drives Form1's job list and start button instead. Outcomes are read from the live
''' and archive folders and from the log under Logs/Returns.
''' </summary>
Public Class ReturnUtilityTests
    Private ReadOnly root As String = TempFolder()
    Private ReadOnly archive As String = root & "/archive/finance"
    Private ReadOnly live As String = root & "/live/finance"
    Private ReadOnly instloc As String = TempFolder()

    Public Sub New()
        EnsureInstalled()
        Microsoft.Win32.Registry.SetValue(AmvKey, "INSTLOC", instloc)
    End Sub

    ''' <summary>The job's log so far, read without keeping the job from writing it.</summary>
    Private Function Log() As String
        ' A missing Returns folder gives an empty log. Single throws if more than one log file
        ' exists, so each instance expects exactly one.
        Dim logs As String() = If(Directory.Exists(instloc & "/Logs/Returns"), Directory.GetFiles(instloc & "/Logs/Returns"), {})
        If logs.Length = 0 Then Return ""
        ' FileShare.ReadWrite lets this open succeed while the job still holds the log open for
        ' writing.
        Using reader As New StreamReader(New FileStream(logs.Single, FileMode.Open, FileAccess.Read, FileShare.ReadWrite))
            Return reader.ReadToEnd
        End Using
    End Function

    Private Function Run(migratetype As Integer, Optional configure As Action(Of ReturnClass) = Nothing) As ReturnClass
        Dim job As New ReturnClass With {.jobname = "Finance", .archivefolders = {archive}, .livefolders = {live}, .migratetype = migratetype, .archivetext = "Archived"}
        If configure IsNot Nothing Then configure(job)
        job.startjob()
        Return job
    End Function

    <Fact>
    Public Sub StartReturnsTheChosenJobsFilesAndLogsTheCounts()
        WriteFile(archive & "/a.txt", "a")
        WriteFile(archive & "/q1/b.doc", "b")
        Dim job As String = AddJob(live, archive, root & "/archive", 0)
        Dim form As New Form1
        ShowForm(form)
        form.Invoke(Sub()
                        Dim jobs As ComboBox = CType(form.Controls("cmb_jobs"), ComboBox)
                        jobs.SelectedIndex = jobs.Items.Cast(Of DataRowView).ToList.FindIndex(Function(r) CStr(r("Job_Name")) = job)
                        CType(form.Controls("btn_start"), Button).PerformClick()
                    End Sub)
        ' The test polls the log for Job Complete before it closes the form and checks the files.
        WaitFor(Function() Log().Contains("Job Complete"))
        form.Invoke(Sub() form.Close())

        Assert.Equal("a", File.ReadAllText(live & "/a.txt"))
        Assert.Equal("b", File.ReadAllText(live & "/q1/b.doc"))
        Assert.False(Directory.Exists(archive))
        Assert.Contains("Files Returned:2", Log())
        Assert.Contains("Error Count:0", Log())
    End Sub

    <Fact>
    Public Sub SameFileLiveOnlyLosesTheArchiveCopyAndADifferentOneGetsANumberedName()
        WriteFile(archive & "/same.txt", "same")
        WriteFile(live & "/same.txt", "same")
        WriteFile(archive & "/report.txt", "archived")
        WriteFile(live & "/report.txt", "changed since")
        Run(0)
        ' same.txt was identical in both places, so only the live copy remains. report.txt
        ' differed, so the archived copy arrives as report(1).txt beside the changed live file.
        Assert.Equal({"report(1).txt", "report.txt", "same.txt"}, Directory.GetFiles(live).Select(Function(f) Path.GetFileName(f)).OrderBy(Function(f) f))
        Assert.Equal("archived", File.ReadAllText(live & "/report(1).txt"))
        Assert.Equal("changed since", File.ReadAllText(live & "/report.txt"))
        Assert.False(Directory.Exists(archive))
    End Sub

    <Fact>
    Public Sub StartFolderInsideTheArchiveReturnsOnlyItAndOneOutsideWarns()
        WriteFile(archive & "/q1/a.txt", "a")
        WriteFile(archive & "/q2/b.txt", "b")
        Run(0, Sub(j) j.StartFolder = archive & "/q1")
        Assert.True(File.Exists(live & "/q1/a.txt"))
        Assert.True(File.Exists(archive & "/q2/b.txt"))

        ' A start folder outside every archive folder brings up the Invalid Entry box and returns
        ' nothing, so q2/b.txt stays in the archive.
        Dim closer As Task = Task.Run(Sub() CloseMessageBox("Invalid Entry"))
        Run(0, Sub(j) j.StartFolder = root & "/elsewhere")
        closer.Wait()
        Assert.True(File.Exists(archive & "/q2/b.txt"))

        ' A sibling archive folder whose name begins with this one's belongs to its own pair only.
        WriteFile(archive & "-old/q3/c.txt", "c")
        Run(0, Sub(j)
                   j.archivefolders = {archive, archive & "-old"}
                   j.livefolders = {live, root & "/live/accounts"}
                   j.StartFolder = archive & "-old/q3"
               End Sub)
        ' The file from archive-old/q3 must land under the second live folder, root/live/accounts,
        ' and no live-old folder may appear.
        Assert.True(File.Exists(root & "/live/accounts/q3/c.txt"))
        Assert.False(Directory.Exists(live & "-old"))
    End Sub

    <Fact>
    Public Sub ExtensionAndNoExtensionFiltersChooseTheFiles()
        WriteFile(archive & "/a.txt", "a")
        WriteFile(archive & "/b.doc", "b")
        WriteFile(archive & "/c", "c")
        ' The .TXT filter matches a.txt regardless of case. The second run with ReturnNoExten adds
        ' c, and b.doc stays archived through both runs.
        Run(0, Sub(j) j.FileExten = ".TXT")
        Assert.Equal({"a.txt"}, Directory.GetFiles(live).Select(Function(f) Path.GetFileName(f)))
        Run(0, Sub(j) j.ReturnNoExten = True)
        Assert.Equal({"a.txt", "c"}, Directory.GetFiles(live).Select(Function(f) Path.GetFileName(f)).OrderBy(Function(f) f))
        Assert.True(File.Exists(archive & "/b.doc"))
    End Sub

    <Fact>
    Public Sub ShortcutsGoWhenTheirFilesComeBack()
        WriteFile(archive & "/a.txt", "a")
        WriteFile(live & "/Archived.lnk", "folder shortcut")
        ' Archived.lnk matches the archivetext that Run sets.
        Run(2)
        Assert.True(File.Exists(live & "/a.txt"))
        Assert.False(File.Exists(live & "/Archived.lnk"))

        WriteFile(archive & "/linked.txt", "l")
        WriteFile(live & "/linked.txt.lnk", "file shortcut")
        WriteFile(archive & "/unlinked.txt", "u")
        ' With ReturnIfLinkExists set, only linked.txt, which has a .lnk in live, comes back and
        ' loses its shortcut.
        Run(3, Sub(j) j.ReturnIfLinkExists = True)
        Assert.True(File.Exists(live & "/linked.txt"))
        Assert.False(File.Exists(live & "/linked.txt.lnk"))
        Assert.False(File.Exists(live & "/unlinked.txt"))
        Assert.True(File.Exists(archive & "/unlinked.txt"))
    End Sub

    <Fact>
    Public Sub DfsrPrivateIsLeftInTheArchive()
        WriteFile(archive & "/DfsrPrivate/state.db", "dfsr")
        WriteFile(archive & "/a.txt", "a")
        Run(0)
        Assert.True(File.Exists(live & "/a.txt"))
        Assert.True(File.Exists(archive & "/DfsrPrivate/state.db"))
        Assert.False(Directory.Exists(live & "/DfsrPrivate"))
    End Sub

    <Fact>
    Public Sub LongSharePathsAreRewrittenOnlyPastTheLimit()
        Dim io As New IOFunctions
        Dim share As String = "\\srv\share\" & New String("x"c, 250) & "\f.txt"
        ' The share path is 12 + 250 + 6 = 268 characters long. Against a limit of 260 it becomes
        ' the \\?\UNC form, against 300 it stays as given, and with the flag False it also stays
        ' as given at 260.
        Assert.Equal("\\?\UNC\srv\share\" & New String("x"c, 250) & "\f.txt", io.GetFileInfo(share, True, 260).ToString)
        Assert.Equal(share, io.GetFileInfo(share, True, 300).ToString)
        Assert.Equal(share, io.GetFileInfo(share, False, 260).ToString)
    End Sub
End Class
