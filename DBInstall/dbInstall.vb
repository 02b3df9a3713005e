Imports System.Globalization
Imports System.Security.Principal

Public Class dbInstall
    ''' <summary>
    ''' Holds the text of the current phase. It starts as "Idle", is set to the String6 resource
    ''' text once the culture is chosen, and is set to the String5 resource text at the very end of
    ''' startinstall, on every path.
    ''' </summary>
    Public status As String = "Idle"
    ''' <summary>
    ''' Step counter raised as startinstall advances. Attaching the main database steps it from 2 to
    ''' 9, and attaching the reporting database sets it to 10 and then 11. A failed connection to
    ''' the instance jumps it straight to 9. The value can also stop early at any step where an
    ''' exception escapes to the outer Catch.
    ''' </summary>
    Public Progress As Integer = 1
    ''' <summary>
    ''' Starts True and is set False only by startinstall. On the instance-failure path that happens
    ''' twice: once immediately, and again after the final five-second pause.
    ''' </summary>
    Public running As Boolean = True
    Public DBCONSTRING As String = ""
    Public REPORTDBCONSTRING As String = ""
    Public instloc As String = ""
    ''' <summary>
    ''' Created by startinstall before any GetString call, so the String3 to String6 lookups always
    ''' use the resource set chosen for the current culture.
    ''' </summary>
    Dim resmgr As System.Resources.ResourceManager
    Public Declare Function LookupAccountSid Lib "advapi32.dll" Alias "LookupAccountSidA" _
                             (ByVal systemName As String, _
                              ByVal psid() As Byte, _
                              ByVal accountName As String, _
                              ByRef cbAccount As Integer, _
                              ByVal domainName As String, _
                              ByRef cbDomainName As Integer, _
                              ByRef use As Integer) As Boolean

    Public Sub startinstall()
        Dim cultstr As String
        Dim thiscult As String
        ' CultureInfo.ToString gives the culture name, for example "zh-HK". That name is compared
        ' exactly against the listed ones, so any name not listed, including any other Chinese
        ' name, falls through to the en-GB resources.
        cultstr = CultureInfo.CurrentCulture.ToString
        If cultstr.Equals("zh-CHT") Then
            'Taiwain
            thiscult = "zh-Hant"
            ' The culture is mapped to one of three embedded resource sets. For example, "zh-MO"
            ' gives thiscult "zh-Hant" and the base name "DBInstall.Resource_zh-Hant".
            resmgr = New System.Resources.ResourceManager("DBInstall.Resource_" & thiscult, System.Reflection.Assembly.GetExecutingAssembly())
        ElseIf cultstr.Equals("zh-CHS") Then
            thiscult = "zh-Hans"
            resmgr = New System.Resources.ResourceManager("DBInstall.Resource_" & thiscult, System.Reflection.Assembly.GetExecutingAssembly())
        ElseIf cultstr.Equals("zh-TW") Then
            'Chinese (Traditional)_Taiwan 
            thiscult = "zh-Hant"
            resmgr = New System.Resources.ResourceManager("DBInstall.Resource_" & thiscult, System.Reflection.Assembly.GetExecutingAssembly())
        ElseIf cultstr.Equals("zh-ST") Then
            'Chinese (Traditional)_United States 
            thiscult = "zh-Hant"
            resmgr = New System.Resources.ResourceManager("DBInstall.Resource_" & thiscult, System.Reflection.Assembly.GetExecutingAssembly())
        ElseIf cultstr.Equals("zh-MO") Then
            'Chinese (Traditional)_Macao SAR
            thiscult = "zh-Hant"
            resmgr = New System.Resources.ResourceManager("DBInstall.Resource_" & thiscult, System.Reflection.Assembly.GetExecutingAssembly())
        ElseIf cultstr.Equals("zh-HK") Then
            'Chinese (Traditional)_Hong Kong (SAR of China) 
            thiscult = "zh-Hant"
            resmgr = New System.Resources.ResourceManager("DBInstall.Resource_" & thiscult, System.Reflection.Assembly.GetExecutingAssembly())
        ElseIf cultstr.Equals("zh-CN") Then
            'Chinese (Simplified)_People’s Republic of China
            thiscult = "zh-Hans"
            resmgr = New System.Resources.ResourceManager("DBInstall.Resource_" & thiscult, System.Reflection.Assembly.GetExecutingAssembly())
        Else
            'Default
            thiscult = "en-GB"
            resmgr = New System.Resources.ResourceManager("DBInstall.Resource_" & thiscult, System.Reflection.Assembly.GetExecutingAssembly())
        End If

        ' If() returns the default string when GetValue yields Nothing. That happens when the
        ' DBCONSTRING value is missing, and also when the whole key is missing, because GetValue
        ' returns Nothing in that case whatever default it is given.
        Dim strConn As String = If(My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\Software\LansaVik\AMV3", "DBCONSTRING", Nothing), "Data Source=.\SQLExpress;Initial Catalog=AMDBv3;Integrated Security=True;Encrypt=False;TrustServerCertificate=True")
        ' The INSTLOC value supplies the folder where the .mdf and .ldf files to attach are
        ' expected. If the value is absent, "NotInstalled" is used as the folder.
        Dim strInstLoc As String = My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\Software\LansaVik\AMV3", "INSTLOC", "NotInstalled")
        ' Pointing the catalog at Master tests whether the SQL instance itself is reachable, even
        ' if AMDBv3 does not exist yet. The Replace is case-sensitive, so a stored string spelling
        ' the catalog differently is left unchanged.
        strConn = strConn.Replace("Catalog=AMDBv3", "Catalog=Master")
        status = resmgr.GetString("String6")
        Try
            Dim SourceIsValid, DestinationIsValid As Boolean
            Dim dbConnection As New SqlClient.SqlConnection(strConn)
            'Check for DB before attempting attach
            Try
                ' Open followed by Close is used only as a probe. Any exception counts as
                ' "unreachable" and is otherwise discarded.
                dbConnection.Open()
                dbConnection.Close()
                SourceIsValid = True
            Catch ex As Exception
                SourceIsValid = False
            End Try
            'Did connect to SQL instance?
            If SourceIsValid.Equals(False) Then
                'No, Was it SQLEXPRESS?
                If strConn.ToLower.Contains(".\sqlexpress") Then
                    ' The instance check is a lowercase substring test on ".\sqlexpress". It only
                    ' chooses which message to show, because no attach is attempted when the
                    ' instance itself cannot be reached.
                    MessageBox.Show("An attempt to connect to the local SQL Express instance failed (Instance = .\SQLEXPRESS ). Please ensure SQL Express is installed then run 'DBInstall.exe' from the ArchiverFS program folder.", "SQL Express Connection Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Else
                    MessageBox.Show("An attempt to connect to the SQL instance specified in the 'HKEY_LOCAL_MACHINE\Software\LansaVik\AMV3\DBCONSTRING' registry entry failed. Once the SQL instance is available please run 'DBInstall.exe' from the ArchiverFS program folder.", "SQL Connection Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                End If
                ' On this path the reporting database is never checked. Execution goes straight to
                ' the final status, pause and running = False.
                Progress = 9
                running = False
            Else
                '----------------- First do our AmDB database --------------------------
                'Is AMDBv3 db available now?
                strConn = strConn.Replace("Catalog=Master", "Catalog=AMDBv3")
                dbConnection.ConnectionString = strConn
                Try
                    dbConnection.Open()
                    dbConnection.Close()
                    DestinationIsValid = True
                Catch ex As Exception
                    DestinationIsValid = False
                End Try
                ' An attach is attempted only for a local SQL Express instance that is up but has
                ' no reachable AMDBv3. For an unreachable database on any other server, the
                ' message at the ElseIf is shown instead.
                If DestinationIsValid.Equals(False) And strConn.ToLower.Contains(".\sqlexpress") Then
                    'Attempt to connect to AmDB didn't work, must be a new instal on a DB that's attached but dTch, and is SQLEXPRESS
                    Progress = 2
                    'Company DB doesn't exist, so attempt attach now.
                    dbConnection = New SqlClient.SqlConnection(strConn.Replace("Catalog=AMDBv3", "Catalog=Master"))
                    ' sp_attach_db must run against master, because the target database cannot be
                    ' opened. The file paths are passed as parameters, while the database name is
                    ' fixed in the text.
                    Dim strSQL = "EXEC sp_attach_db @dbname = N'AMDBv3', @filename1 = @filename1, @filename2 = @filename2"
                    Dim dbCommand As New SqlClient.SqlCommand(strSQL, dbConnection)
                    ' For example, an INSTLOC of "C:\App" gives "C:\App\AMDBv3.mdf" and
                    ' "C:\App\AMDBv3_log.ldf".
                    dbCommand.Parameters.AddWithValue("@filename1", strInstLoc & "\AMDBv3.mdf")
                    dbCommand.Parameters.AddWithValue("@filename2", strInstLoc & "\AMDBv3_log.ldf")
                    Progress = 3
                    dbConnection.Open()
                    ' If the attach fails, the exception skips all the login steps and the
                    ' reporting database and lands in the outer Catch.
                    dbCommand.ExecuteNonQuery()
                    ' The same command and open connection are reused for each login statement.
                    ' Clearing removes the file-path parameters, so only statement-specific
                    ' parameters are sent.
                    dbCommand.Parameters.Clear()
                    Dim accountName As String = ""
                    ' Each grant step runs in its own Try with an empty Catch. A failure, such as
                    ' an existing login or a SID that cannot be translated, is ignored, and the
                    ' next step still runs.
                    Try
                        ' The well-known SID is translated to the account name in "DOMAIN\Name"
                        ' form as Windows reports it. Any "]" in the name is doubled so it stays
                        ' valid inside a bracketed identifier.
                        accountName = (New SecurityIdentifier("S-1-5-32-544")).Translate(GetType(NTAccount)).ToString
                        dbCommand.CommandText = "CREATE LOGIN [" & accountName.Replace("]", "]]") & "] FROM WINDOWS WITH DEFAULT_DATABASE=[master]"
                        dbCommand.ExecuteNonQuery()
                    Catch ex As Exception
                    End Try
                    Progress = 4
                    Try
                        accountName = (New SecurityIdentifier("S-1-5-32-544")).Translate(GetType(NTAccount)).ToString
                        ' Here the name is embedded in a string literal rather than a bracketed
                        ' identifier, so single quotes are doubled instead. The procedure runs
                        ' without EXEC because it is the first statement of the batch.
                        dbCommand.CommandText = "sp_addsrvrolemember N'" & accountName.Replace("'", "''") & "', N'sysadmin'"
                        dbCommand.ExecuteNonQuery()
                    Catch ex As Exception
                    End Try
                    Progress = 5
                    Try
                        accountName = (New SecurityIdentifier("S-1-5-32-545")).Translate(GetType(NTAccount)).ToString
                        dbCommand.CommandText = "CREATE LOGIN [" & accountName.Replace("]", "]]") & "] FROM WINDOWS WITH DEFAULT_DATABASE=[master]"
                        dbCommand.ExecuteNonQuery()
                    Catch ex As Exception
                    End Try
                    Progress = 6
                    Try
                        accountName = (New SecurityIdentifier("S-1-5-32-545")).Translate(GetType(NTAccount)).ToString
                        ' USE switches the open connection to AMDBv3 before creating the user. The
                        ' account name goes to sp_addrolemember as the @member parameter, while
                        ' the identifiers are bracket-escaped in the text. The connection stays in
                        ' AMDBv3 for the statements that follow.
                        dbCommand.CommandText = "USE [AMDBv3]; CREATE USER [" & accountName.Replace("]", "]]") & "] FOR LOGIN [" & accountName.Replace("]", "]]") & "]; EXEC sp_addrolemember N'db_datareader', @member; EXEC sp_addrolemember N'db_datawriter', @member"
                        dbCommand.Parameters.Clear()
                        dbCommand.Parameters.AddWithValue("@member", accountName)
                        dbCommand.ExecuteNonQuery()
                    Catch ex As Exception
                    End Try
                    Progress = 7
                    Try
                        accountName = (New SecurityIdentifier("S-1-5-11")).Translate(GetType(NTAccount)).ToString
                        dbCommand.CommandText = "CREATE LOGIN [" & accountName.Replace("]", "]]") & "] FROM WINDOWS WITH DEFAULT_DATABASE=[master]"
                        dbCommand.ExecuteNonQuery()
                    Catch ex As Exception
                    End Try
                    Progress = 8
                    Try
                        accountName = (New SecurityIdentifier("S-1-5-11")).Translate(GetType(NTAccount)).ToString
                        dbCommand.CommandText = "USE [AMDBv3]; CREATE USER [" & accountName.Replace("]", "]]") & "] FOR LOGIN [" & accountName.Replace("]", "]]") & "]; EXEC sp_addrolemember N'db_datareader', @member; EXEC sp_addrolemember N'db_datawriter', @member"
                        dbCommand.Parameters.Clear()
                        dbCommand.Parameters.AddWithValue("@member", accountName)
                        dbCommand.ExecuteNonQuery()
                    Catch ex As Exception
                    End Try
                    Progress = 9
                    ' Closing here lets the ConnectionString be replaced below. An open
                    ' SqlConnection does not allow its ConnectionString to change.
                    dbConnection.Close()
                ElseIf DestinationIsValid.Equals(False) And Not strConn.ToLower.Contains(".\sqlexpress") Then
                    MessageBox.Show("An attempt to connect to the configuration DB specified in the 'HKEY_LOCAL_MACHINE\Software\LansaVik\AMV3\DBCONSTRING' registry entry failed. Once the DB is available please run 'DBInstall.exe' from the ArchiverFS program folder.", "SQL Connection Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                End If
                ' The flag is reset so the reporting probe starts from a known value. The
                ' connection object is reused for that probe.
                DestinationIsValid = False
                ' Unlike the main string, this one is used exactly as read. No catalog swap is
                ' done before probing, so the probe tests the reporting database directly.
                Dim reportstrConn As String = My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\Software\LansaVik\AMV3", "REPORTDBCONSTRING", "Data Source=.\SQLExpress;Initial Catalog=AMDBv3REPORTING;Integrated Security=True;Encrypt=False;TrustServerCertificate=True")
                dbConnection.ConnectionString = reportstrConn
                Try
                    dbConnection.Open()
                    dbConnection.Close()
                    DestinationIsValid = True
                Catch ex As Exception
                    DestinationIsValid = False
                End Try
                If DestinationIsValid.Equals(False) And reportstrConn.ToLower.Contains(".\sqlexpress") Then
                    Progress = 10
                    'Reporting DB doesn't exist, so attempt attach now to Master db
                    dbConnection.ConnectionString = "Data Source=.\SQLEXPRESS;Database=Master;Integrated Security=True;User Instance=False;Encrypt=False;TrustServerCertificate=True"
                    Dim strSQL = "EXEC sp_attach_db @dbname = N'AMDBv3REPORTING', @filename1 = @filename1, @filename2 = @filename2"
                    Dim dbCommand As New SqlClient.SqlCommand(strSQL, dbConnection)
                    dbCommand.Parameters.AddWithValue("@filename1", strInstLoc & "\AMDBv3Reporting.mdf")
                    dbCommand.Parameters.AddWithValue("@filename2", strInstLoc & "\AMDBv3Reporting_log.ldf")
                    Progress = 11
                    dbConnection.Open()
                    dbCommand.ExecuteNonQuery()
                    dbConnection.Close()
                ElseIf DestinationIsValid.Equals(False) And Not reportstrConn.ToLower.Contains(".\sqlexpress") Then
                    MessageBox.Show("An attempt to connect to the Reporting DB specified in the 'HKEY_LOCAL_MACHINE\Software\LansaVik\AMV3\REPORTDBCONSTRING' registry entry failed. Once the DB is available please run 'DBInstall.exe' from the ArchiverFS program folder.", "SQL Connection Error", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                End If
            End If
        Catch ex As Exception
            ' The two-argument Show puts the String3 text in the body and the String4 text plus
            ' the exception message in the caption.
            MessageBox.Show(resmgr.GetString("String3"), resmgr.GetString("String4") & ":" & ex.Message, MessageBoxButtons.OK)
        End Try
        ' The final status is set five seconds before running turns False, on every path,
        ' including after errors caught above.
        status = resmgr.GetString("String5")
        Threading.Thread.Sleep(5000)
        running = False
    End Sub
End Class
