' Detaches the application's main and reporting databases from the local SQL Server Express
' instance, for use during uninstall. startuninstall picks a localized resource set, reads each
' connection string from the registry, and only proceeds when the main one points at the local
' named instance. For each database it drops the BUILTIN\Users schema and user inside the
' database, then reconnects to master to force single-user mode and detach it. It updates the
' public status, Progress and running fields as it goes, so another thread can poll them.
Imports System.Data.SqlClient
Imports System.Text
Imports System.Security.AccessControl
Imports Microsoft.Win32
Imports System.Windows.Forms.DataFormats
Imports System.Data.Common
Imports System.Resources

''' <summary>
''' Caller polls the public status, Progress and running fields while startuninstall runs; Progress
''' counts 1 to 18 across both databases.
''' </summary>
Public Class dbuninstall
    ''' <summary>
    ''' Holds localized resource text at the start and end of startuninstall, with the literal
    ''' "Completed" in between.
    ''' </summary>
    Public status As String = "Idle"
    Public Progress As Integer = 1
    ''' <summary>
    ''' Starts True before startuninstall is called. It is cleared after the last detach, on a
    ''' non-local connection string, or in the Catch.
    ''' </summary>
    Public running As Boolean = True
    ''' <summary>
    ''' Assigned at the top of startuninstall. The Catch and the final status line both depend on it
    ''' being set first.
    ''' </summary>
    Dim resmgr As ResourceManager
    Sub startuninstall()
        ' Compared by exact name, so a culture such as "zh-SG" matches no branch and gets the
        ' en-GB resources.
        Dim CurrLang As String = System.Globalization.CultureInfo.CurrentCulture().ToString
        If CurrLang.Equals("zh-CHT") Then
            resmgr = New ResourceManager("DBUninstall.Resource_zh-Hant", System.Reflection.Assembly.GetExecutingAssembly)
        ElseIf CurrLang.Equals("zh-CHS") Then
            resmgr = New ResourceManager("DBUninstall.Resource_zh-Hans", System.Reflection.Assembly.GetExecutingAssembly)
        ElseIf CurrLang.Equals("zh-TW") Then
            resmgr = New ResourceManager("DBUninstall.Resource_zh-Hant", System.Reflection.Assembly.GetExecutingAssembly)
        ElseIf CurrLang.Equals("zh-ST") Then
            resmgr = New ResourceManager("DBUninstall.Resource_zh-Hant", System.Reflection.Assembly.GetExecutingAssembly)
        ElseIf CurrLang.Equals("zh-MO") Then
            resmgr = New ResourceManager("DBUninstall.Resource_zh-Hant", System.Reflection.Assembly.GetExecutingAssembly)
        ElseIf CurrLang.Equals("zh-HK") Then
            resmgr = New ResourceManager("DBUninstall.Resource_zh-Hant", System.Reflection.Assembly.GetExecutingAssembly)
        ElseIf CurrLang.Equals("zh-CN") Then
            resmgr = New ResourceManager("DBUninstall.Resource_zh-Hans", System.Reflection.Assembly.GetExecutingAssembly)
        Else
            resmgr = New ResourceManager("DBUninstall.Resource_en-GB", System.Reflection.Assembly.GetExecutingAssembly)
        End If
        status = resmgr.GetString("String3")
        Try
            ' The default applies only when the value is missing. If the key itself is absent,
            ' GetValue returns Nothing, and ToLower throws into the Catch.
            Dim constring As String = My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\Software\LansaVik\AMV3", "DBCONSTRING", "Data Source=.\SQLExpress;Initial Catalog=AMDBv3;Integrated Security=True;Encrypt=False;TrustServerCertificate=True")
            ' Case-insensitive match on the local named instance. Any other server skips all work,
            ' leaving Progress at 1.
            If constring.ToLower.Contains(".\sqlexpress") Then
                Progress = 1
                Dim dbconn As New SqlConnection(constring)
                ' The schema is dropped before the user because a user that owns a schema cannot
                ' be dropped.
                Dim myComm As New SqlCommand("IF  EXISTS (SELECT * FROM sys.schemas WHERE name = N'BUILTIN\Users') DROP SCHEMA [BUILTIN\Users]", dbconn)
                dbconn.Open()
                Progress = 2
                myComm.ExecuteNonQuery()
                Progress = 3
                Dim myComm2 As New SqlCommand("IF  EXISTS (SELECT * FROM sys.database_principals WHERE name = N'BUILTIN\Users') DROP USER [BUILTIN\Users]", dbconn)
                myComm2.ExecuteNonQuery()
                Progress = 4
                dbconn.Close()
                ' Switches to master because a database cannot be detached over a connection that
                ' is using it. The closed connection can take a new connection string.
                dbconn.ConnectionString = "Data Source=.\SQLEXPRESS;Initial Catalog=Master;Integrated Security=True;TrustServerCertificate=True"
                ' ROLLBACK IMMEDIATE ends other sessions and rolls back their open transactions,
                ' so the detach is not blocked by other connections.
                Dim myComm3 As New SqlCommand("IF  EXISTS (SELECT name FROM sys.databases WHERE name = N'AMDBv3') ALTER DATABASE AMDBV3 SET SINGLE_USER WITH ROLLBACK IMMEDIATE", dbconn)
                Progress = 5
                dbconn.Open()
                Progress = 6
                myComm3.ExecuteNonQuery()
                ' sp_detach_db removes the database from the instance but leaves its data and log
                ' files on disk.
                Dim myComm4 As New SqlCommand("IF  EXISTS (SELECT name FROM sys.databases WHERE name = N'AMDBv3')EXEC master.dbo.sp_detach_db @dbname = N'AMDBv3', @keepfulltextindexfile=N'false'", dbconn)
                myComm4.ExecuteNonQuery()
                Progress = 7
                dbconn.Close()
                Progress = 8
                status = "Completed"
                Progress = 9

                constring = My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\Software\LansaVik\AMV3", "REPORTDBCONSTRING", "Data Source=.\SQLExpress;Initial Catalog=AMDBv3REPORTING;Integrated Security=True;Encrypt=False;TrustServerCertificate=True")
                Progress = 10
                ' If the reporting string is not local, the user cleanup is skipped. The reporting
                ' database is still detached from the local instance through the reused connection
                ' object.
                If constring.ToLower.Contains(".\sqlexpress") Then
                    dbconn = New SqlConnection(constring)
                    myComm = New SqlCommand("IF  EXISTS (SELECT * FROM sys.schemas WHERE name = N'BUILTIN\Users') DROP SCHEMA [BUILTIN\Users]", dbconn)
                    dbconn.Open()
                    Progress = 11
                    myComm.ExecuteNonQuery()
                    Progress = 12
                    myComm2 = New SqlCommand("IF  EXISTS (SELECT * FROM sys.database_principals WHERE name = N'BUILTIN\Users') DROP USER [BUILTIN\Users]", dbconn)
                    myComm2.ExecuteNonQuery()
                    Progress = 13
                    dbconn.Close()
                End If
                dbconn.ConnectionString = "Data Source=.\SQLEXPRESS;Initial Catalog=Master;Integrated Security=True;Encrypt=False;TrustServerCertificate=True"
                myComm3 = New SqlCommand("IF  EXISTS (SELECT name FROM sys.databases WHERE name = N'AMDBv3REPORTING') ALTER DATABASE AMDBV3REPORTING SET SINGLE_USER WITH ROLLBACK IMMEDIATE", dbconn)
                Progress = 14
                dbconn.Open()
                Progress = 15
                myComm3.ExecuteNonQuery()
                myComm4 = New SqlCommand("IF  EXISTS (SELECT name FROM sys.databases WHERE name = N'AMDBv3REPORTING')EXEC master.dbo.sp_detach_db @dbname = N'AMDBv3REPORTING', @keepfulltextindexfile=N'false'", dbconn)
                myComm4.ExecuteNonQuery()
                Progress = 16
                dbconn.Close()
                Progress = 17
                status = "Completed"
                ' running is cleared before Progress reaches 18, so a poller that stops on running
                ' may last read 17.
                running = False
                Progress = 18
            Else
                running = False
            End If
        Catch ex As Exception
            ' Any failed step lands here. Progress keeps the last value reached, which shows how
            ' far the work got.
            MessageBox.Show(resmgr.GetString("String5") & ex.Message, resmgr.GetString("String6"), MessageBoxButtons.OK)
            running = False
        End Try
        ' Runs on every path, so the final status is always String4's text, replacing "Completed".
        status = resmgr.GetString("String4")

    End Sub
End Class
