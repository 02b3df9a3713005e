Imports MigrateUtility

''' <summary>
''' Exercises the archive migration tool on real temporary folders. Each instance gets fresh roots,
''' and the constructor points INSTLOC at a temporary log folder and writes two archived files under
''' oldroot/finance. AddJob records a job for those files, and then either the form's own controls
''' or the Run helper start a MigrateClass. Results are checked on disk, in the job's database row
''' through JobRow, and in Migratelog.html under instloc.
''' </summary>
Public Class MigrateUtilityTests
    Private ReadOnly root As String = TempFolder()
    Private ReadOnly oldroot As String = root & "/oldroot"
    Private ReadOnly newroot As String = root & "/newroot"
    Private ReadOnly live As String = root & "/live/finance"
    Private ReadOnly instloc As String = TempFolder()

    Public Sub New()
        EnsureInstalled()
        Microsoft.Win32.Registry.SetValue(AmvKey, "INSTLOC", instloc)
        WriteFile(oldroot & "/finance/a.txt", "a")
        WriteFile(oldroot & "/finance/q1/b.doc", "b")
    End Sub

    Private Function JobRow(job As String) As DataRow
        Return Query("SELECT Job_ArchiveLocation, Job_Destinations FROM JOBS_SCHEDULED WHERE Job_Name = @p0", "AMDBv3", job).Rows(0)
    End Function

    ''' <summary>Runs a MigrateClass for the job as the form sets it up, closing the result box that ends it.</summary>
    Private Function Run(job As String, migratetype As Integer, resultTitle As String, Optional maxerrors As Integer = 30, Optional newarchiveroot As String = Nothing) As MigrateClass
        ' The closer is started on a background task before startjob, and the test waits for it
        ' before closing the form through Invoke on the form's thread.
        Dim form As New Form1
        ShowForm(form)
        ' If(newarchiveroot, newroot) uses newroot unless a case passes its own root, as the
        ' long-path case does.
        Dim migrate As New MigrateClass With {.openedby = form, .jobname = job, .archivefolders = {oldroot & "/finance"}, .livefolders = {live},
            .oldarchiveroot = oldroot, .newarchiveroot = If(newarchiveroot, newroot), .migratetype = migratetype, .archivetext = "Archived", .CopyPermissions = False, .maxerrors = maxerrors}
        Dim closer As Task = Task.Run(Sub() CloseMessageBox(resultTitle))
        migrate.startjob()
        closer.Wait()
        form.Invoke(Sub() form.Close())
        Return migrate
    End Function

    <Fact>
    Public Sub MigrateMovesTheArchiveToTheNewRootAndUpdatesTheJob()
        Dim job As String = AddJob(live, oldroot & "/finance", oldroot, 0)
        Dim form As New Form1
        ShowForm(form)
        Dim closer As Task = Task.Run(Sub() CloseMessageBox("Migration Complete"))
        ' The control changes and the click all happen inside Invoke, on the form's own thread.
        form.Invoke(Sub()
                        Dim jobs As ComboBox = CType(form.Controls("cmb_jobs"), ComboBox)
                        jobs.SelectedIndex = jobs.Items.Cast(Of DataRowView).ToList.FindIndex(Function(r) CStr(r("Job_Name")) = job)
                        form.Controls("txt_newroot").Text = newroot
                        CType(form.Controls("chk_copypermissions"), CheckBox).Checked = False
                        CType(form.Controls("btn_migrate"), Button).PerformClick()
                    End Sub)
        closer.Wait()
        WaitFor(Function() form.Controls("btn_return").Enabled)
        form.Invoke(Sub() form.Close())

        Assert.Equal("a", File.ReadAllText(newroot & "/finance/a.txt"))
        Assert.Equal("b", File.ReadAllText(newroot & "/finance/q1/b.doc"))
        Assert.False(Directory.Exists(oldroot & "/finance"))
        Assert.Equal(newroot, JobRow(job)("Job_ArchiveLocation"))
        Assert.Equal(newroot & "/finance", JobRow(job)("Job_Destinations"))
        Assert.Contains("Job Complete", File.ReadAllText(instloc & "/Migratelog.html"))
    End Sub

    <Fact>
    Public Sub DfsrPrivateStaysBehind()
        WriteFile(oldroot & "/finance/DfsrPrivate/state.db", "dfsr")
        Dim job As String = AddJob(live, oldroot & "/finance", oldroot, 0)
        Run(job, 0, "Migration Complete")
        Assert.True(File.Exists(oldroot & "/finance/DfsrPrivate/state.db"))
        Assert.False(Directory.Exists(newroot & "/finance/DfsrPrivate"))
        Assert.True(File.Exists(newroot & "/finance/a.txt"))
    End Sub

    <Fact>
    Public Sub TooManyErrorsStopTheRunAndLeaveTheJobAsItWas()
        ' The a.txt already present in the new root is the conflict here. With maxerrors at 1, the
        ' log must show the run terminated, and the job row must keep the old root.
        WriteFile(newroot & "/finance/a.txt", "already there")
        Dim job As String = AddJob(live, oldroot & "/finance", oldroot, 0)
        Run(job, 0, "Migration Stopped", maxerrors:=1)
        Assert.Equal(oldroot, JobRow(job)("Job_ArchiveLocation"))
        Assert.Equal(oldroot & "/finance", JobRow(job)("Job_Destinations"))
        Assert.True(File.Exists(oldroot & "/finance/q1/b.doc"))
        Assert.Contains("Terminating job, too many errors encountered", File.ReadAllText(instloc & "/Migratelog.html"))
    End Sub

    <Fact>
    Public Sub AFileThatCannotReachTheNewRootKeepsItsLiveShortcut()
        Dim deep As String = newroot ' deep enough that the folder fits the system's path limit and the file does not
        ' Each pass adds 201 characters, so deep ends between 3870 and 4070 characters long. The
        ' file path adds 14 characters for /finance/long/ and 234 for the name, so it is at least
        ' 4118 long.
        Do While deep.Length < 3870
            deep &= "/" & New String("d"c, 200)
        Loop
        Dim name As String = New String("f"c, 230) & ".txt"
        WriteFile(oldroot & "/finance/long/" & name, "f")
        Directory.CreateDirectory(live & "/long")
        ' The live shortcut points at the old archive copy, and after the failed move it must
        ' still point there.
        Call New Shortcut_Create().create_shortcut(live & "/long/" & name & ".lnk", oldroot & "/finance/long/" & name)
        Dim job As String = AddJob(live, oldroot & "/finance", oldroot, 3)
        Run(job, 3, "Migration Complete With Errors", newarchiveroot:=deep)
        Assert.True(File.Exists(oldroot & "/finance/long/" & name))
        Assert.Equal(oldroot & "/finance/long/" & name, New Shortcut_GetTarget().GetTarget(live & "/long/" & name & ".lnk"))
    End Sub

    <Fact>
    Public Sub AShortcutReadsBackTheTargetItWasMadeWith()
        Dim shortcut As String = root & "/Archived.lnk"
        ' A non-ASCII folder name checks that the target comes back unchanged.
        Dim target As String = newroot & "/finance/Überträge 2026"
        Directory.CreateDirectory(target)
        Call New Shortcut_Create().create_shortcut(shortcut, target)
        Assert.Equal(target, New Shortcut_GetTarget().GetTarget(shortcut))
    End Sub
End Class
