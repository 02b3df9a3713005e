''' <summary>
''' Runs DBUninstall.Form1 against the installed databases. One case records each database file from
''' sys.databases, expects both databases detached, waits up to 30 seconds for the finished status
''' and checks that every recorded file is still on disk. Another shows that a connection string
''' naming another server leaves both attached. A third expects the error box when a database cannot
''' be opened.
''' </summary>
Public Class DBUninstallTests
    <Fact>
    Public Sub DetachesBothDatabasesAndKeepsTheirFiles()
        EnsureInstalled()
        ' The paths are read before the uninstall, while the databases are still listed in
        ' sys.databases.
        Dim files As List(Of String) = Query("SELECT physical_name FROM sys.databases", "master").Rows.Cast(Of DataRow).Select(Function(r) CStr(r(0))).ToList
        Dim form As New DBUninstall.Form1
        RunForm(form)
        Assert.False(Attached("AMDBv3") OrElse Attached("AMDBv3REPORTING")) ' the window stays until both are done
        Dim deadline As Date = Now.AddSeconds(30)
        ' Polls every 100 ms for at most 30 seconds. If the status never arrives, the loop just
        ' ends and the Progress assertion below fails instead of hanging.
        Do Until form.uninstallobj.status = "Database uninstall finished" OrElse Now > deadline
            Threading.Thread.Sleep(100)
        Loop

        Assert.Equal(18, form.uninstallobj.Progress)
        Assert.All(files, Sub(f) Assert.True(File.Exists(f)))
    End Sub

    <Fact>
    Public Sub LeavesDatabasesOnOtherServersAloneAndCloses()
        EnsureInstalled()
        ' This name is searched for in the reporting file after the second uninstall.
        Execute("INSERT INTO sys.schemas (name) VALUES (N'BUILTIN\Users')", "AMDBv3REPORTING")
        Dim reporting As String = CStr(Query("SELECT physical_name FROM sys.databases WHERE name = N'AMDBv3REPORTING'", "master").Rows(0)(0))
        Try
            Microsoft.Win32.Registry.SetValue(AmvKey, "DBCONSTRING", "Data Source=otherserver\ARCHIVE;Initial Catalog=AMDBv3;Integrated Security=True;Connect Timeout=2")
            RunForm(New DBUninstall.Form1)
            Assert.True(Attached("AMDBv3") AndAlso Attached("AMDBv3REPORTING"))

            Microsoft.Win32.Registry.LocalMachine.OpenSubKey("Software\LansaVik\AMV3", True).DeleteValue("DBCONSTRING")
            Microsoft.Win32.Registry.SetValue(AmvKey, "REPORTDBCONSTRING", "Data Source=localhost;Initial Catalog=AMDBv3REPORTING;Integrated Security=True")
            RunForm(New DBUninstall.Form1)
            Assert.False(Attached("AMDBv3") OrElse Attached("AMDBv3REPORTING"))
            Assert.Contains("BUILTIN\Users", File.ReadAllText(reporting)) ' its schema was left to the server the string names
        Finally
            ' Passing False lets either value already be gone without DeleteValue throwing.
            Microsoft.Win32.Registry.LocalMachine.OpenSubKey("Software\LansaVik\AMV3", True).DeleteValue("DBCONSTRING", False)
            Microsoft.Win32.Registry.LocalMachine.OpenSubKey("Software\LansaVik\AMV3", True).DeleteValue("REPORTDBCONSTRING", False)
        End Try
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
