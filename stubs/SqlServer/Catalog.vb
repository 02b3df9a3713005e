' Stand-in for the local SQL Server Express instance: its catalog. master holds sys.databases (the attached
' databases and their data files), sys.server_principals (logins) and sys.server_role_members, and is kept
' in master.xml so that both survive a restart. Each attached database is a DataSet whose data file is the
' DataSet's XML with its schema; it holds the user tables plus sys.schemas, sys.database_principals and
' sys.database_role_members.
Public Class SqlError
    Inherits Exception
    Public ReadOnly Number As Integer

    Public Sub New(number As Integer, message As String)
        MyBase.New(message)
        Me.Number = number
    End Sub
End Class

Public Class SessionState
    Public Database As String = "master"
    Public LastIdentity As Object
End Class

Public Class StatementResult
    Public Columns As List(Of DataColumn)
    Public Rows As New List(Of Object())
    Public RowCount As Integer = -1
End Class

Public Class Catalog
    Private ReadOnly masterFile As String
    Private ReadOnly master As New DataSet("master")
    Private ReadOnly databases As New Dictionary(Of String, DataSet)(StringComparer.OrdinalIgnoreCase)
    Private ReadOnly gate As New Object

    Public Sub New(masterFile As String)
        Me.masterFile = masterFile
        If File.Exists(masterFile) Then
            master.ReadXml(masterFile, XmlReadMode.ReadSchema)
        Else
            master.Tables.Add(NewTable("sys.databases", "name", "physical_name", "log_name", "user_access_desc"))
            master.Tables.Add(NewTable("sys.server_principals", "name", "type_desc", "default_database_name"))
            master.Tables.Add(NewTable("sys.server_role_members", "role_name", "member_name"))
        End If
        For Each row As DataRow In master.Tables("sys.databases").Select()
            Try
                databases(CStr(row("name"))) = LoadDataFile(CStr(row("physical_name")))
            Catch ex As Exception
                ' A data file that cannot be read removes the database from sys.databases for
                ' good, unlike SQL Server, which keeps it listed as recovery pending.
                Console.WriteLine("Database " & CStr(row("name")) & " could not be opened and was removed: " & ex.Message)
                row.Delete()
            End Try
        Next
        SaveMaster()
    End Sub

    Private Shared Function NewTable(name As String, ParamArray columns As String()) As DataTable
        Dim table As New DataTable(name)
        For Each column As String In columns
            table.Columns.Add(column, GetType(String))
        Next
        Return table
    End Function

    Private Shared Function LoadDataFile(fileName As String) As DataSet
        If Not File.Exists(fileName) Then Throw New SqlError(5120, "Unable to open the physical file """ & fileName & """. Operating system error 2: ""2(The system cannot find the file specified.)"".")
        Dim data As New DataSet
        data.ReadXml(fileName, XmlReadMode.ReadSchema)
        Return data
    End Function

    Public Function Execute(text As String, parameters As Dictionary(Of String, Object), session As SessionState) As List(Of StatementResult)
        ' One lock runs every batch from every session one at a time, unlike SQL Server, which
        ' runs sessions concurrently.
        SyncLock gate
            Return New SqlBatch(Me, text, parameters, session).Run()
        End SyncLock
    End Function

    ''' <summary>The database's name as attached, or Nothing when no such database is attached.</summary>
    Public Function DatabaseName(name As String) As String
        ' master is the only system database known here, while SQL Server always also has model,
        ' msdb and tempdb.
        If name.Equals("master", StringComparison.OrdinalIgnoreCase) Then Return "master"
        Dim row As DataRow = DatabaseRow(name)
        Return If(row Is Nothing, Nothing, CStr(row("name")))
    End Function

    Private Function DatabaseRow(name As String) As DataRow
        For Each row As DataRow In master.Tables("sys.databases").Rows
            If CStr(row("name")).Equals(name, StringComparison.OrdinalIgnoreCase) Then Return row
        Next
        Return Nothing
    End Function

    Friend Function Table(database As String, name As String, displayName As String) As DataTable
        If master.Tables.Contains(name) Then Return master.Tables(name)
        Dim data As DataSet = Nothing
        If Not databases.TryGetValue(database, data) OrElse Not data.Tables.Contains(name) Then
            Throw New SqlError(208, "Invalid object name '" & displayName & "'.")
        End If
        Return data.Tables(name)
    End Function

    ''' <summary>Writes the changed table's database back to its data file (master to master.xml).</summary>
    Friend Sub Save(changed As DataTable)
        changed.AcceptChanges()
        If changed.DataSet Is master Then
            SaveMaster()
            Return
        End If
        For Each pair As KeyValuePair(Of String, DataSet) In databases
            If pair.Value Is changed.DataSet Then pair.Value.WriteXml(CStr(DatabaseRow(pair.Key)("physical_name")), XmlWriteMode.WriteSchema)
        Next
    End Sub

    Private Sub SaveMaster()
        master.AcceptChanges()
        master.WriteXml(masterFile, XmlWriteMode.WriteSchema)
    End Sub

    Friend Sub Attach(name As String, dataFile As String, logFile As String)
        dataFile = dataFile.Replace("\"c, Path.DirectorySeparatorChar) ' the programs name their files Windows-style
        logFile = logFile.Replace("\"c, Path.DirectorySeparatorChar)
        If DatabaseName(name) IsNot Nothing Then Throw New SqlError(1801, "Database '" & name & "' already exists. Choose a different database name.")
        ' Only the data file is read and the log file is just recorded, while SQL Server opens the
        ' log when attaching.
        databases(name) = LoadDataFile(dataFile)
        master.Tables("sys.databases").Rows.Add(name, dataFile, logFile, "MULTI_USER")
        SaveMaster()
    End Sub

    Friend Sub Detach(name As String)
        Dim row As DataRow = DatabaseRow(name)
        If row Is Nothing Then Throw New SqlError(15010, "The database '" & name & "' does not exist. Supply a valid database name.")
        databases(CStr(row("name"))).WriteXml(CStr(row("physical_name")), XmlWriteMode.WriteSchema)
        databases.Remove(CStr(row("name")))
        row.Delete()
        SaveMaster()
    End Sub

    Friend Sub SetUserAccess(name As String, access As String)
        Dim row As DataRow = DatabaseRow(name)
        If row Is Nothing Then Throw New SqlError(5011, "User does not have permission to alter database '" & name & "', the database does not exist, or the database is not in a state that allows access checks.")
        row("user_access_desc") = access
        SaveMaster()
    End Sub

    Friend Sub CreateLogin(name As String, defaultDatabase As String)
        Dim logins As DataTable = master.Tables("sys.server_principals")
        If LoginRow(name) IsNot Nothing Then Throw New SqlError(15025, "The server principal '" & name & "' already exists.")
        ' Every login is stored as WINDOWS_LOGIN, with no password or SID.
        logins.Rows.Add(name, "WINDOWS_LOGIN", defaultDatabase)
        SaveMaster()
    End Sub

    Private Function LoginRow(name As String) As DataRow
        For Each row As DataRow In master.Tables("sys.server_principals").Rows
            If CStr(row("name")).Equals(name, StringComparison.OrdinalIgnoreCase) Then Return row
        Next
        Return Nothing
    End Function

    Friend Sub AddRoleMember(login As String, role As String)
        ' The role name is not checked, while SQL Server rejects a server role that does not
        ' exist.
        If LoginRow(login) Is Nothing Then Throw New SqlError(15007, "'" & login & "' is not a valid login or you do not have permission.")
        Dim members As DataTable = master.Tables("sys.server_role_members")
        For Each row As DataRow In members.Rows
            If CStr(row("role_name")).Equals(role, StringComparison.OrdinalIgnoreCase) AndAlso CStr(row("member_name")).Equals(login, StringComparison.OrdinalIgnoreCase) Then Return
        Next
        members.Rows.Add(role, CStr(LoginRow(login)("name")))
        SaveMaster()
    End Sub

    Friend Sub CreateUser(database As String, user As String, login As String)
        If LoginRow(login) Is Nothing Then Throw New SqlError(15007, "'" & login & "' is not a valid login or you do not have permission.")
        Dim users As DataTable = Table(database, "sys.database_principals", "sys.database_principals")
        If users.Select().Any(Function(row) CStr(row("name")).Equals(user, StringComparison.OrdinalIgnoreCase)) Then Throw New SqlError(15023, "User, group, or role '" & user & "' already exists in the current database.")
        ' Only the user's name is stored and the login is checked but not kept, while SQL Server
        ' maps the user to the login.
        users.Rows.Add(user)
        Save(users)
    End Sub

    Friend Sub AddDatabaseRoleMember(database As String, role As String, member As String)
        Dim users As DataTable = Table(database, "sys.database_principals", "sys.database_principals")
        If Not users.Select().Any(Function(row) CStr(row("name")).Equals(member, StringComparison.OrdinalIgnoreCase)) Then Throw New SqlError(15410, "User or role '" & member & "' does not exist in this database.")
        Dim members As DataTable = Table(database, "sys.database_role_members", "sys.database_role_members")
        If members.Select().Any(Function(row) CStr(row("role_name")).Equals(role, StringComparison.OrdinalIgnoreCase) AndAlso CStr(row("member_name")).Equals(member, StringComparison.OrdinalIgnoreCase)) Then Return
        members.Rows.Add(role, member)
        Save(members)
    End Sub
End Class
