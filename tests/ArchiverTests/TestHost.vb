' What the tests share: the SQL Server stand-in reached as the programs reach it, the registry values the
' installer would write, forms run as their program runs them, and message boxes closed as a user would.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Module TestHost
    Public Const AmvKey As String = "HKEY_LOCAL_MACHINE\Software\LansaVik\AMV3"

    ''' <summary>Runs a query on the stand-in with @p0, @p1, ... as its values.</summary>
    Public Function Query(sql As String, database As String, ParamArray values As Object()) As DataTable
        Using connection As New SqlConnection("Data Source=.\SQLEXPRESS;Initial Catalog=" & database & ";Integrated Security=True")
            Dim table As New DataTable
            Call New SqlDataAdapter(Command(sql, connection, values)).Fill(table)
            Return table
        End Using
    End Function

    ''' <summary>Runs a statement on the stand-in with @p0, @p1, ... as its values.</summary>
    Public Sub Execute(sql As String, database As String, ParamArray values As Object())
        Using connection As New SqlConnection("Data Source=.\SQLEXPRESS;Initial Catalog=" & database & ";Integrated Security=True")
            Dim statement As SqlCommand = Command(sql, connection, values)
            connection.Open()
            statement.ExecuteNonQuery()
        End Using
    End Sub

    Private Function Command(sql As String, connection As SqlConnection, values As Object()) As SqlCommand
        Dim result As New SqlCommand(sql, connection)
        For i As Integer = 0 To values.Length - 1
            result.Parameters.AddWithValue("@p" & i, values(i))
        Next
        Return result
    End Function

    ''' <summary>A new JOBS_SCHEDULED row in AMDBv3 with the columns a job needs; returns its name.</summary>
    Public Function AddJob(sources As String, destinations As String, archiveRoot As String, migrateType As Integer) As String
        EnsureInstalled()
        Dim name As String = "Job " & Guid.NewGuid.ToString("N")
        Execute("INSERT INTO JOBS_SCHEDULED (Job_Name, Job_Sources, Job_Destinations, Job_ArchiveLocation, Control_ArchiveDays, Control_ArchiveMonths, " &
                "Control_ArchiveYears, Control_UseModified, Control_MigrateType, Control_DeleteEmpty, Control_Utilization, Control_Archivetext, Control_Schedule_Type, " &
                "Control_Schedule_Time, Control_Job_Type, Control_TestRun, Control_ArchiveNoExten, Stats_LastRunResult, Control_BESecurity) " &
                "VALUES (@p0, @p1, @p2, @p3, 0, 6, 0, 0, @p4, 1, 0, N'Archived', 0, @p5, 0, 0, 0, 0, 1)", "AMDBv3",
                name, sources, destinations, archiveRoot, migrateType, Now)
        Return name
    End Function

    Public Function Attached(database As String) As Boolean
        Return Query("SELECT name FROM sys.databases WHERE name = @p0", "master", database).Rows.Count = 1
    End Function

    Public Sub DetachDatabases()
        For Each database As String In {"AMDBv3", "AMDBv3REPORTING"}
            If Attached(database) Then Execute("EXEC sp_detach_db @dbname = @p0", "master", database)
        Next
    End Sub

    ''' <summary>A fresh install folder holding the shipped database files, set as INSTLOC.</summary>
    Public Function NewInstallFolder() As String
        Dim folder As String = TempFolder()
        Dim shipped As String = Path.GetDirectoryName(GetType(DBInstall.dbInstall).Assembly.Location)
        For Each name As String In {"AMDBv3.mdf", "AMDBv3_log.ldf", "AMDBv3Reporting.mdf", "AMDBv3Reporting_log.ldf"}
            File.Copy(Path.Combine(shipped, name), Path.Combine(folder, name))
        Next
        Microsoft.Win32.Registry.SetValue(AmvKey, "INSTLOC", folder)
        Return folder
    End Function

    ''' <summary>Both databases attached from a fresh install folder, by DBInstall as it runs.</summary>
    Public Sub EnsureInstalled()
        If Attached("AMDBv3") AndAlso Attached("AMDBv3REPORTING") Then Return
        NewInstallFolder()
        RunForm(New DBInstall.Form1)
    End Sub

    Public Function TempFolder() As String
        Dim folder As String = Path.Combine(Path.GetTempPath(), "archiver-tests", Guid.NewGuid.ToString("N"))
        Directory.CreateDirectory(folder)
        Return folder
    End Function

    ''' <summary>Shows a form on its own STA thread, as the program would, and returns once it is up.</summary>
    Public Function ShowForm(form As Form) As Threading.Thread
        SqlConnection.ClearAllPools()
        Dim ui As New Threading.Thread(Sub() Application.Run(form))
        ui.SetApartmentState(Threading.ApartmentState.STA)
        ui.Start()
        Dim deadline As Date = Now.AddSeconds(30)
        Do Until (form.IsHandleCreated AndAlso form.Visible) OrElse Now > deadline
            Threading.Thread.Sleep(100)
        Loop
        Return ui
    End Function

    ''' <summary>Waits until the condition holds (at most a minute).</summary>
    Public Sub WaitFor(condition As Func(Of Boolean))
        Dim deadline As Date = Now.AddMinutes(1)
        Do Until condition() OrElse Now > deadline
            Threading.Thread.Sleep(100)
        Loop
        Assert.True(condition())
    End Sub

    ''' <summary>Writes a file with the given text and last-write time.</summary>
    Public Sub WriteFile(fileName As String, text As String, Optional written As Date = #1/1/2020#)
        Directory.CreateDirectory(Path.GetDirectoryName(fileName))
        File.WriteAllText(fileName, text)
        File.SetLastWriteTime(fileName, written)
    End Sub

    ''' <summary>Runs a form's message loop on its own STA thread until the form closes (at most two minutes).</summary>
    Public Sub RunForm(form As Form)
        SqlConnection.ClearAllPools() ' each program starts with no pooled connections, as its own process would
        Dim failure As Exception = Nothing
        Dim ui As New Threading.Thread(Sub()
                                           Try
                                               Application.Run(form)
                                           Catch ex As Exception
                                               failure = ex
                                           End Try
                                       End Sub)
        ui.SetApartmentState(Threading.ApartmentState.STA)
        ui.Start()
        Assert.True(ui.Join(TimeSpan.FromMinutes(2)), "the window did not close")
        If failure IsNot Nothing Then Throw failure
    End Sub

    ''' <summary>Waits for the message box with this title, then closes it; fails when none comes.</summary>
    Public Sub CloseMessageBox(title As String, Optional seconds As Integer = 60)
        Dim deadline As Date = Now.AddSeconds(seconds)
        Do While Now < deadline
            For Each open As Form In Application.OpenForms.Cast(Of Form).ToList
                If open.Text = title Then
                    open.Invoke(Sub() open.Close())
                    Return
                End If
            Next
            Threading.Thread.Sleep(200)
        Loop
        Throw New TimeoutException("no message box titled " & title)
    End Sub
End Module
