' Stand-in for the local SQL Server Express instance: one T-SQL batch, parsed and then run against the
' Catalog. It knows the statements that the programs and their typed table adapters send: SELECT, INSERT,
' UPDATE, DELETE, IF EXISTS (...) ..., EXEC of sp_attach_db / sp_detach_db /
' sp_addsrvrolemember / sp_addrolemember, USE, CREATE LOGIN ... FROM WINDOWS, CREATE USER ... FOR LOGIN,
' ALTER DATABASE ... SET SINGLE_USER, DROP SCHEMA and DROP USER.
Friend Class SqlBatch
    Private Class Token
        Public Kind As Char ' w word, i quoted identifier, s string, n number, v @variable, o operator
        Public Text As String
    End Class

    Private ReadOnly catalog As Catalog
    Private ReadOnly parameters As Dictionary(Of String, Object)
    Private ReadOnly session As SessionState
    Private ReadOnly tokens As New List(Of Token)
    Private pos As Integer

    Public Sub New(catalog As Catalog, text As String, parameters As Dictionary(Of String, Object), session As SessionState)
        Me.catalog = catalog
        Me.parameters = If(parameters, New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase))
        Me.session = session
        Tokenize(text)
    End Sub

    Public Function Run() As List(Of StatementResult)
        Dim statements As New List(Of Func(Of StatementResult))
        Do While pos < tokens.Count
            If Accept(";") Then Continue Do
            statements.Add(ParseStatement())
        Loop
        Dim results As New List(Of StatementResult)
        For Each statement As Func(Of StatementResult) In statements
            Dim result As StatementResult = statement()
            If result IsNot Nothing Then results.Add(result)
        Next
        Return results
    End Function

    ' ---- tokens ----

    Private Sub Tokenize(text As String)
        Dim i As Integer = 0
        Do While i < text.Length
            Dim c As Char = text(i)
            If Char.IsWhiteSpace(c) Then
                i += 1
            ElseIf c = "["c Then
                i = Quoted(text, i + 1, "]"c, "i"c)
            ElseIf c = "'"c Then
                i = Quoted(text, i + 1, "'"c, "s"c)
            ElseIf (c = "N"c OrElse c = "n"c) AndAlso i + 1 < text.Length AndAlso text(i + 1) = "'"c Then
                i = Quoted(text, i + 2, "'"c, "s"c)
            ElseIf Char.IsDigit(c) Then
                Dim start As Integer = i
                Do While i < text.Length AndAlso Char.IsDigit(text(i))
                    i += 1
                Loop
                Add("n"c, text.Substring(start, i - start))
            ElseIf Char.IsLetter(c) OrElse c = "_"c OrElse c = "#"c OrElse c = "@"c Then
                Dim start As Integer = i
                i += 1
                Do While i < text.Length AndAlso (Char.IsLetterOrDigit(text(i)) OrElse "_$#@".IndexOf(text(i)) >= 0)
                    i += 1
                Loop
                Add(If(c = "@"c, "v"c, "w"c), text.Substring(start, i - start))
            Else
                Add("o"c, c.ToString)
                i += 1
            End If
        Loop
    End Sub

    Private Function Quoted(text As String, i As Integer, closing As Char, kind As Char) As Integer
        Dim value As New StringBuilder
        Do
            If i >= text.Length Then Throw New SqlError(105, "Unclosed quotation mark after the character string '" & value.ToString & "'.")
            If text(i) = closing Then
                If i + 1 < text.Length AndAlso text(i + 1) = closing Then
                    value.Append(closing)
                    i += 2
                    Continue Do
                End If
                Add(kind, value.ToString)
                Return i + 1
            End If
            value.Append(text(i))
            i += 1
        Loop
    End Function

    Private Sub Add(kind As Char, text As String)
        tokens.Add(New Token With {.Kind = kind, .Text = text})
    End Sub

    Private Function Peek(Optional ahead As Integer = 0) As Token
        Return If(pos + ahead < tokens.Count, tokens(pos + ahead), New Token With {.Kind = "e"c, .Text = ""})
    End Function

    ''' <summary>True when the next token is the keyword or operator given (a quoted identifier never is).</summary>
    Private Function IsAt(word As String, Optional ahead As Integer = 0) As Boolean
        Dim t As Token = Peek(ahead)
        Return (t.Kind = "w"c OrElse t.Kind = "o"c) AndAlso t.Text.Equals(word, StringComparison.OrdinalIgnoreCase)
    End Function

    Private Function Accept(word As String) As Boolean
        If Not IsAt(word) Then Return False
        pos += 1
        Return True
    End Function

    Private Sub Expect(word As String)
        If Not Accept(word) Then Throw SyntaxError()
    End Sub

    Private Function SyntaxError() As SqlError
        Dim t As Token = Peek()
        Return New SqlError(102, If(t.Kind = "e"c, "Incorrect syntax near the end of the batch.", "Incorrect syntax near '" & t.Text & "'."))
    End Function

    Private Function Name() As String
        Dim t As Token = Peek()
        If t.Kind <> "w"c AndAlso t.Kind <> "i"c Then Throw SyntaxError()
        pos += 1
        Return t.Text
    End Function

    ''' <summary>A dotted name such as master.dbo.sp_detach_db or [dbo].[_FILES], as its parts.</summary>
    Private Function MultipartName() As List(Of String)
        Dim parts As New List(Of String) From {Name()}
        Do While Accept(".")
            parts.Add(Name())
        Loop
        Return parts
    End Function

    ' ---- statements ----

    Private Function ParseStatement() As Func(Of StatementResult)
        ' Only the statement kinds below are parsed. Other T-SQL that SQL Server accepts, such as
        ' CREATE TABLE, DECLARE, SET or a BEGIN ... END block, ends in error 102 here.
        If Accept("SELECT") Then Return ParseSelect()
        If Accept("INSERT") Then Return ParseInsert()
        If Accept("UPDATE") Then Return ParseUpdate()
        If Accept("DELETE") Then Return ParseDelete()
        If Accept("IF") Then Return ParseIf()
        If Accept("EXEC") OrElse Accept("EXECUTE") Then Return ParseExec()
        If Accept("USE") Then Return ParseUse()
        If Accept("CREATE") Then Return If(Accept("USER"), ParseCreateUser(), ParseCreateLogin())
        If Accept("ALTER") Then Return ParseAlterDatabase()
        If Accept("DROP") Then Return ParseDrop()
        If pos = 0 AndAlso Peek().Kind = "w"c Then Return ParseExec() ' a batch that starts with a procedure's name
        Throw SyntaxError()
    End Function

    Private Function ParseTableName() As Func(Of DataTable)
        ' Here the schema part is dropped unless it is sys, so [x].[T] and [dbo].[T] reach the
        ' same table, while SQL Server keeps schemas apart. A server name given as a fourth part
        ' is ignored.
        Dim parts As List(Of String) = MultipartName()
        Dim tableName As String = parts(parts.Count - 1)
        If parts.Count >= 2 AndAlso parts(parts.Count - 2).Equals("sys", StringComparison.OrdinalIgnoreCase) Then tableName = "sys." & tableName
        Dim database As String = If(parts.Count >= 3, parts(parts.Count - 3), Nothing)
        Dim display As String = String.Join(".", parts)
        Return Function() catalog.Table(If(database, session.Database), tableName, display)
    End Function

    Private Function ParseWhere() As Func(Of DataRow, Object)
        If Accept("WHERE") Then Return ParseExpression()
        Return Function(row) True
    End Function

    Private Shared Function Matching(table As DataTable, condition As Func(Of DataRow, Object)) As List(Of DataRow)
        Dim rows As New List(Of DataRow)
        For Each row As DataRow In table.Rows
            If row.RowState <> DataRowState.Deleted AndAlso True.Equals(condition(row)) Then rows.Add(row)
        Next
        Return rows
    End Function

    Private Function ParseSelect() As Func(Of StatementResult)
        Dim items As New List(Of Func(Of DataRow, Object))
        Dim names As New List(Of String)
        Dim star As Boolean = Accept("*")
        If Not star Then
            Do
                Dim start As Integer = pos
                items.Add(ParseExpression())
                ' A column gets a name only when it was written as a single token. So SELECT T.Col
                ' gives an unnamed column here, where SQL Server names it Col.
                Dim columnName As String = If(pos = start + 1 AndAlso tokens(start).Kind <> "s"c AndAlso tokens(start).Kind <> "n"c AndAlso tokens(start).Kind <> "v"c, tokens(start).Text, "")
                names.Add(columnName)
            Loop While Accept(",")
        End If
        ' FROM is required here, so SELECT SCOPE_IDENTITY() without a table is a syntax error,
        ' although SQL Server accepts it. TOP, DISTINCT, aliases, joins and ORDER BY are not
        ' parsed either.
        Expect("FROM")
        Dim source As Func(Of DataTable) = ParseTableName()
        Dim condition As Func(Of DataRow, Object) = ParseWhere()
        Return Function()
                   Dim result As New StatementResult With {.Columns = New List(Of DataColumn)}
                   Dim table As DataTable = source()
                   Dim rows As List(Of DataRow) = Matching(table, condition)
                   If star Then
                       For Each column As DataColumn In table.Columns
                           result.Columns.Add(New DataColumn(column.ColumnName, column.DataType))
                       Next
                       For Each row As DataRow In rows
                           result.Rows.Add(row.ItemArray)
                       Next
                   Else
                       For Each row As DataRow In rows
                           result.Rows.Add(items.Select(Function(item) item(row)).ToArray)
                       Next
                       For i As Integer = 0 To items.Count - 1
                           Dim type As Type = GetType(String)
                           If table.Columns.Contains(names(i)) Then
                               type = table.Columns(names(i)).DataType
                           Else
                               Dim sample As Object = result.Rows.Select(Function(values) values(i)).FirstOrDefault(Function(value) value IsNot Nothing AndAlso value IsNot DBNull.Value)
                               If sample IsNot Nothing Then type = sample.GetType
                           End If
                           result.Columns.Add(New DataColumn(names(i), type))
                       Next
                   End If
                   result.RowCount = result.Rows.Count
                   Return result
               End Function
    End Function

    Private Function ParseInsert() As Func(Of StatementResult)
        Accept("INTO")
        Dim target As Func(Of DataTable) = ParseTableName()
        Dim columns As New List(Of String)
        ' Here the column list is required and only one VALUES row is read. SQL Server also
        ' accepts an INSERT without a column list, several VALUES rows, or INSERT ... SELECT.
        Expect("(")
        Do
            columns.Add(Name())
        Loop While Accept(",")
        Expect(")")
        Expect("VALUES")
        Expect("(")
        Dim values As New List(Of Func(Of DataRow, Object))
        Do
            values.Add(ParseExpression())
        Loop While Accept(",")
        Expect(")")
        If values.Count <> columns.Count Then Throw New SqlError(110, "There are fewer columns in the INSERT statement than values specified in the VALUES clause.")
        Return Function()
                   Dim table As DataTable = target()
                   Dim row As DataRow = table.NewRow
                   For i As Integer = 0 To columns.Count - 1
                       Dim column As DataColumn = TableColumn(table, columns(i))
                       If column.AutoIncrement Then Throw New SqlError(544, "Cannot insert explicit value for identity column in table '" & table.TableName & "' when IDENTITY_INSERT is set to OFF.")
                       row(column) = Coerce(values(i)(Nothing), column.DataType)
                   Next
                   Try
                       table.Rows.Add(row)
                   Catch ex As ConstraintException
                       Throw New SqlError(2627, "Violation of PRIMARY KEY constraint. Cannot insert duplicate key in object '" & table.TableName & "'.")
                   Catch ex As NoNullAllowedException
                       Throw New SqlError(515, "Cannot insert the value NULL into a column of table '" & table.TableName & "'; column does not allow nulls. INSERT fails.")
                   End Try
                   For Each column As DataColumn In table.Columns
                       If column.AutoIncrement Then session.LastIdentity = CDec(row(column))
                   Next
                   catalog.Save(table)
                   Return New StatementResult With {.RowCount = 1}
               End Function
    End Function

    Private Function ParseUpdate() As Func(Of StatementResult)
        Dim target As Func(Of DataTable) = ParseTableName()
        Expect("SET")
        Dim columns As New List(Of String)
        Dim values As New List(Of Func(Of DataRow, Object))
        Do
            columns.Add(Name())
            Expect("=")
            values.Add(ParseExpression())
        Loop While Accept(",")
        Dim condition As Func(Of DataRow, Object) = ParseWhere()
        Return Function()
                   Dim table As DataTable = target()
                   Dim rows As List(Of DataRow) = Matching(table, condition)
                   For Each row As DataRow In rows
                       Dim newValues As Object() = values.Select(Function(value) value(row)).ToArray
                       For i As Integer = 0 To columns.Count - 1
                           Dim column As DataColumn = TableColumn(table, columns(i))
                           row(column) = Coerce(newValues(i), column.DataType)
                       Next
                   Next
                   catalog.Save(table)
                   Return New StatementResult With {.RowCount = rows.Count}
               End Function
    End Function

    Private Function ParseDelete() As Func(Of StatementResult)
        Accept("FROM")
        Dim target As Func(Of DataTable) = ParseTableName()
        Dim condition As Func(Of DataRow, Object) = ParseWhere()
        Return Function()
                   Dim table As DataTable = target()
                   Dim rows As List(Of DataRow) = Matching(table, condition)
                   For Each row As DataRow In rows
                       row.Delete()
                   Next
                   catalog.Save(table)
                   Return New StatementResult With {.RowCount = rows.Count}
               End Function
    End Function

    Private Function ParseIf() As Func(Of StatementResult)
        Dim condition As Func(Of DataRow, Object) = ParseExpression()
        ' The IF governs exactly one statement here, with no ELSE and no BEGIN ... END block, both
        ' of which SQL Server allows.
        Dim thenPart As Func(Of StatementResult) = ParseStatement()
        Return Function() If(True.Equals(condition(Nothing)), thenPart(), Nothing)
    End Function

    Private Function ParseExec() As Func(Of StatementResult)
        Dim parts As List(Of String) = MultipartName()
        Dim procedure As String = parts(parts.Count - 1)
        Dim named As New Dictionary(Of String, Func(Of DataRow, Object))(StringComparer.OrdinalIgnoreCase)
        Dim positional As New List(Of Func(Of DataRow, Object))
        Do While Peek().Kind <> "e"c AndAlso Not IsAt(";")
            If Peek().Kind = "v"c AndAlso IsAt("=", 1) Then
                Dim parameter As String = Peek().Text
                pos += 2
                named(parameter) = ParseExpression()
            Else
                positional.Add(ParseExpression())
            End If
            If Not Accept(",") Then Exit Do
        Loop
        Dim argument = Function(index As Integer, parameter As String) As String
                           Dim value As Func(Of DataRow, Object) = Nothing
                           If Not named.TryGetValue(parameter, value) Then
                               If index >= positional.Count Then Throw New SqlError(201, "Procedure or function '" & procedure & "' expects parameter '" & parameter & "', which was not supplied.")
                               value = positional(index)
                           End If
                           Return CStr(value(Nothing))
                       End Function
        Return Function()
                   ' Only these four system procedures run here. Every other procedure name gives
                   ' error 2812, even names SQL Server would find.
                   Select Case procedure.ToLowerInvariant
                       Case "sp_attach_db"
                           catalog.Attach(argument(0, "@dbname"), argument(1, "@filename1"), argument(2, "@filename2"))
                       Case "sp_detach_db"
                           catalog.Detach(argument(0, "@dbname"))
                       Case "sp_addsrvrolemember"
                           catalog.AddRoleMember(argument(0, "@loginame"), argument(1, "@rolename"))
                       Case "sp_addrolemember"
                           catalog.AddDatabaseRoleMember(session.Database, argument(0, "@rolename"), argument(1, "@membername"))
                       Case Else
                           Throw New SqlError(2812, "Could not find stored procedure '" & procedure & "'.")
                   End Select
                   Return New StatementResult
               End Function
    End Function

    Private Function ParseCreateLogin() As Func(Of StatementResult)
        Expect("LOGIN")
        Dim login As String = Name()
        Expect("FROM")
        Expect("WINDOWS")
        Dim defaultDatabase As String = "master"
        If Accept("WITH") Then
            Expect("DEFAULT_DATABASE")
            Expect("=")
            defaultDatabase = Name()
        End If
        Return Function()
                   catalog.CreateLogin(login, defaultDatabase)
                   Return New StatementResult
               End Function
    End Function

    Private Function ParseUse() As Func(Of StatementResult)
        Dim database As String = Name()
        Return Function()
                   Dim found As String = catalog.DatabaseName(database)
                   If found Is Nothing Then Throw New SqlError(911, "Database '" & database & "' does not exist. Make sure that the name is entered correctly.")
                   session.Database = found
                   Return New StatementResult
               End Function
    End Function

    Private Function ParseCreateUser() As Func(Of StatementResult)
        Dim user As String = Name()
        Expect("FOR")
        Expect("LOGIN")
        Dim login As String = Name()
        Return Function()
                   catalog.CreateUser(session.Database, user, login)
                   Return New StatementResult
               End Function
    End Function

    Private Function ParseAlterDatabase() As Func(Of StatementResult)
        Expect("DATABASE")
        Dim database As String = Name()
        Expect("SET")
        Expect("SINGLE_USER")
        If Accept("WITH") Then
            Expect("ROLLBACK")
            Expect("IMMEDIATE")
        End If
        Return Function()
                   catalog.SetUserAccess(database, "SINGLE_USER")
                   Return New StatementResult
               End Function
    End Function

    Private Function ParseDrop() As Func(Of StatementResult)
        Dim tableName As String, number As Integer, kind As String
        If Accept("SCHEMA") Then
            tableName = "sys.schemas" : number = 3701 : kind = "schema"
        ElseIf Accept("USER") Then
            tableName = "sys.database_principals" : number = 15151 : kind = "user"
        Else
            Throw SyntaxError()
        End If
        Dim dropped As String = Name()
        Return Function()
                   ' The first catalog row with the dropped name is deleted without any further
                   ' check. SQL Server refuses to drop a schema that still contains objects, or a
                   ' user that owns a schema.
                   Dim table As DataTable = catalog.Table(session.Database, tableName, tableName)
                   Dim rows As List(Of DataRow) = Matching(table, Function(row) CStr(row("name")).Equals(dropped, StringComparison.OrdinalIgnoreCase))
                   If rows.Count = 0 Then Throw New SqlError(number, "Cannot drop the " & kind & " '" & dropped & "', because it does not exist or you do not have permission.")
                   rows(0).Delete()
                   catalog.Save(table)
                   Return New StatementResult
               End Function
    End Function

    ' ---- expressions: Func(Of DataRow, Object); a condition gives True, False or Nothing (unknown) ----

    Private Function ParseExpression() As Func(Of DataRow, Object)
        ' Only AND joins conditions here. OR, NOT, IS NULL, LIKE, IN and every comparison other
        ' than = are not parsed, though SQL Server has them all.
        Dim left As Func(Of DataRow, Object) = ParsePredicate()
        Do While Accept("AND")
            Dim a As Func(Of DataRow, Object) = left, b As Func(Of DataRow, Object) = ParsePredicate()
            left = Function(row) True.Equals(a(row)) AndAlso True.Equals(b(row))
        Loop
        Return left
    End Function

    Private Function ParsePredicate() As Func(Of DataRow, Object)
        If Accept("EXISTS") Then
            Expect("(")
            Expect("SELECT")
            Dim query As Func(Of StatementResult) = ParseSelect()
            Expect(")")
            Return Function(row) query().Rows.Count > 0
        End If
        Dim left As Func(Of DataRow, Object) = ParsePrimary()
        If Accept("=") Then
            Dim right As Func(Of DataRow, Object) = ParsePrimary()
            Return Function(row) As Object
                       Dim order As Integer? = Compare(left(row), right(row))
                       If Not order.HasValue Then Return Nothing
                       Return order = 0
                   End Function
        End If
        Return left
    End Function

    Private Function ParsePrimary() As Func(Of DataRow, Object)
        Dim t As Token = Peek()
        If Accept("(") Then
            Dim inner As Func(Of DataRow, Object) = ParseExpression()
            Expect(")")
            Return inner
        End If
        Select Case t.Kind
            Case "s"c
                pos += 1
                Return Function(row) t.Text
            Case "n"c
                pos += 1
                ' Here a literal above Integer.MaxValue becomes a Long, while SQL Server types
                ' such a constant as decimal.
                Dim number As Object = Long.Parse(t.Text)
                If CLng(number) <= Integer.MaxValue Then number = CInt(number)
                Return Function(row) number
            Case "v"c
                pos += 1
                Return Function(row)
                           Dim value As Object = Nothing
                           If Not parameters.TryGetValue(t.Text, value) Then Throw New SqlError(137, "Must declare the scalar variable """ & t.Text & """.")
                           Return value
                       End Function
        End Select
        If Accept("NULL") Then Return Function(row) Nothing
        If IsAt("SCOPE_IDENTITY") AndAlso IsAt("(", 1) Then
            pos += 2
            Expect(")")
            Return Function(row) session.LastIdentity
        End If
        Dim parts As List(Of String) = MultipartName()
        Dim columnName As String = parts(parts.Count - 1)
        Return Function(row)
                   If row Is Nothing Then Throw New SqlError(207, "Invalid column name '" & columnName & "'.")
                   Return row(TableColumn(row.Table, columnName))
               End Function
    End Function

    ' ---- values ----

    Private Shared Function TableColumn(table As DataTable, columnName As String) As DataColumn
        If Not table.Columns.Contains(columnName) Then Throw New SqlError(207, "Invalid column name '" & columnName & "'.")
        Return table.Columns(columnName)
    End Function

    Private Shared Function IsNull(value As Object) As Boolean
        Return value Is Nothing OrElse value Is DBNull.Value
    End Function

    Private Shared Function Coerce(value As Object, type As Type) As Object
        If IsNull(value) Then Return DBNull.Value
        Return Convert.ChangeType(value, type, Globalization.CultureInfo.InvariantCulture)
    End Function

    Private Shared Function IsNumber(value As Object) As Boolean
        Return TypeOf value Is Boolean OrElse TypeOf value Is Byte OrElse TypeOf value Is Short OrElse TypeOf value Is Integer OrElse
            TypeOf value Is Long OrElse TypeOf value Is Decimal OrElse TypeOf value Is Double OrElse TypeOf value Is Single
    End Function

    ''' <summary>The order of two values, or Nothing when either is NULL.</summary>
    Private Shared Function Compare(a As Object, b As Object) As Integer?
        If IsNull(a) OrElse IsNull(b) Then Return Nothing
        Dim number As Decimal
        If IsNumber(a) AndAlso IsNumber(b) Then Return Convert.ToDecimal(a).CompareTo(Convert.ToDecimal(b))
        If IsNumber(a) AndAlso Decimal.TryParse(CStr(b), number) Then Return Convert.ToDecimal(a).CompareTo(number)
        If IsNumber(b) AndAlso Decimal.TryParse(CStr(a), number) Then Return number.CompareTo(Convert.ToDecimal(b))
        If TypeOf a Is Date OrElse TypeOf b Is Date Then Return Convert.ToDateTime(a).CompareTo(Convert.ToDateTime(b))
        Return String.Compare(a.ToString.TrimEnd, b.ToString.TrimEnd, StringComparison.OrdinalIgnoreCase)
    End Function
End Class
