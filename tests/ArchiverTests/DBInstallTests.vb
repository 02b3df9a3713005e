Public Class DBInstallTests
    <Fact>
    Public Sub AttachesBothDatabasesAndTheLoginsThenFindsThemOnTheNextRun()
        For Each database As String In {"AMDBv3", "AMDBv3REPORTING"}
            If Attached(database) Then Query("EXEC sp_detach_db @dbname = N'" & database & "'")
        Next
        NewInstallFolder()
        Dim form As New DBInstall.Form1
        RunForm(form)

        Assert.Equal("Database installation complete", form.installobj.status)
        Assert.True(Attached("AMDBv3") AndAlso Attached("AMDBv3REPORTING"))
        Assert.Equal(3, Query("SELECT member_name FROM sys.server_role_members WHERE role_name = N'sysadmin'").Rows.Count)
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
            Assert.False(form.installobj.running)
        Finally
            Microsoft.Win32.Registry.LocalMachine.OpenSubKey("Software\LansaVik\AMV3", True).DeleteValue("DBCONSTRING")
        End Try
    End Sub
End Class
