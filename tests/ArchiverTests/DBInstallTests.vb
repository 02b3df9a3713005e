''' <summary>
''' Checks the database installer form against the instance. After the databases are detached and a
''' new install folder is made, one run of DBInstall.Form1 must attach both databases with the
''' expected logins, sysadmin member, role members and empty job table, and a second run must still
''' find them attached. The other case points DBCONSTRING at an unreachable instance and expects the
''' connection error box.
''' </summary>
Public Class DBInstallTests
    <Fact>
    Public Sub AttachesBothDatabasesAndTheLoginsThenFindsThemOnTheNextRun()
        DetachDatabases()
        NewInstallFolder()
        Dim form As New DBInstall.Form1
        RunForm(form)

        Assert.True(Attached("AMDBv3") AndAlso Attached("AMDBv3REPORTING"))
        Assert.Equal(3, Query("SELECT name FROM sys.server_principals", "master").Rows.Count)
        Assert.Equal({"BUILTIN\Administrators"}, Query("SELECT member_name FROM sys.server_role_members WHERE role_name = N'sysadmin'", "master").Rows.Cast(Of DataRow).Select(Function(r) CStr(r(0))))
        Assert.Equal(4, Query("SELECT member_name FROM sys.database_role_members", "AMDBv3").Rows.Count) ' Users and Authenticated Users read and write AMDBv3
        Assert.Equal(0, Query("SELECT * FROM JOBS_SCHEDULED", "AMDBv3").Rows.Count)

        Dim again As New DBInstall.Form1
        RunForm(again)
        Assert.True(Attached("AMDBv3") AndAlso Attached("AMDBv3REPORTING"))
    End Sub

    <Fact>
    Public Sub WarnsAndClosesWhenTheInstanceCannotBeReached()
        Microsoft.Win32.Registry.SetValue(AmvKey, "DBCONSTRING", "Data Source=.\SQLEXPRESS2;Initial Catalog=AMDBv3;Integrated Security=True;Connect Timeout=2")
        Try
            Dim form As New DBInstall.Form1
            Dim closer As Task = Task.Run(Sub() CloseMessageBox("SQL Express Connection Error"))
            RunForm(form)
            closer.Wait()
        Finally
            ' The value is removed in Finally so the unreachable instance never carries over into
            ' later tests.
            Microsoft.Win32.Registry.LocalMachine.OpenSubKey("Software\LansaVik\AMV3", True).DeleteValue("DBCONSTRING")
        End Try
    End Sub
End Class
