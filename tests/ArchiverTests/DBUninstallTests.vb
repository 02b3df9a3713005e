Public Class DBUninstallTests
    <Fact>
    Public Sub DetachesBothDatabasesAndKeepsTheirFiles()
        EnsureInstalled()
        Dim files As List(Of String) = Query("SELECT physical_name FROM sys.databases", "master").Rows.Cast(Of DataRow).Select(Function(r) CStr(r(0))).ToList
        Dim form As New DBUninstall.Form1
        RunForm(form)
        Dim deadline As Date = Now.AddSeconds(30)
        Do Until form.uninstallobj.status = "Database uninstall finished" OrElse Now > deadline
            Threading.Thread.Sleep(100)
        Loop

        Assert.Equal(18, form.uninstallobj.Progress)
        Assert.False(Attached("AMDBv3") OrElse Attached("AMDBv3REPORTING"))
        Assert.All(files, Sub(f) Assert.True(File.Exists(f)))
    End Sub

    <Fact>
    Public Sub ShowsTheErrorBoxWhenADatabaseCannotBeOpened()
        DetachDatabases()
        Dim form As New DBUninstall.Form1
        Dim closer As Task = Task.Run(Sub() CloseMessageBox("Database Uninstall Error"))
        RunForm(form)
        closer.Wait()
        Assert.Equal(1, form.uninstallobj.Progress)
    End Sub
End Class
