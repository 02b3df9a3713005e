' What the tests share: the SQL Server stand-in reached as the programs reach it, the registry values the
' installer would write, forms run as their program runs them, and message boxes closed as a user would.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Module TestHost
    Public Const AmvKey As String = "HKEY_LOCAL_MACHINE\Software\LansaVik\AMV3"

    ''' <summary>Runs a query on the stand-in; master unless a database is given.</summary>
    Public Function Query(sql As String, Optional database As String = "master") As DataTable
        Using connection As New SqlConnection("Data Source=.\SQLEXPRESS;Initial Catalog=" & database & ";Integrated Security=True")
            Dim table As New DataTable
            Call New SqlDataAdapter(sql, connection).Fill(table)
            Return table
        End Using
    End Function

    Public Function Attached(database As String) As Boolean
        Return Query("SELECT name FROM sys.databases WHERE name = N'" & database & "'").Rows.Count = 1
    End Function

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
