' A stand-in for SQL Server for running the program here: the SQL side of one session. Each
' database is one SQLite file in the data folder; every answer is read from those files.
Imports System.IO
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Friend Enum ColKind
    Int
    BigInt
    Bit
    Float
    Money
    DateTime
    NVarChar
    NChar
End Enum

Friend Class ColInfo
    Public Name As String
    Public Kind As ColKind
    Public Size As Integer
End Class

''' <summary>What one statement gave back: a result set and/or a row count.</summary>
Friend Class StmtResult
    Public Columns As List(Of ColInfo)
    Public Rows As New List(Of Object())
    Public Count As Long
    Public HasCount As Boolean
    Public CurCmd As UShort
End Class

Friend Class InfoMsg
    Public Number As Integer
    Public Text As String
End Class

Friend Class DbChange
    Public OldName As String
    Public NewName As String
End Class

''' <summary>A SQL Server error: number, severity class, text.</summary>
Friend Class ServerError
    Inherits Exception
    Public Number As Integer
    Public Cls As Byte
    Public Sub New(ByVal number As Integer, ByVal cls As Byte, ByVal text As String)
        MyBase.New(text)
        Me.Number = number
        Me.Cls = cls
    End Sub
End Class

''' <summary>A parameter value as it came from the client.</summary>
Friend Class ParamValue
    Public Name As String
    Public Value As Object
    Public IsString As Boolean
End Class

Friend Class SchemaInfo
    Public TextColumns As New HashSet(Of String)
    Public FloatColumns As New HashSet(Of String)
End Class

Friend Class Engine
    Public Shared DataDir As String
    Private Shared ReadOnly FileLock As New Object
    Private Shared ReadOnly Schemas As New Dictionary(Of String, SchemaInfo)(StringComparer.OrdinalIgnoreCase)
    Private Shared ReadOnly DateText As New Regex("^\d{4}-\d\d-\d\d \d\d:\d\d:\d\d\.\d{3}$")

    Public Shared ReadOnly Trace As Boolean = Not String.IsNullOrEmpty(Environment.GetEnvironmentVariable("SQLSTANDIN_TRACE"))
    Public LoginDb As String
    Public CurrentDb As String
    Private conn As SqliteConnection
    Public InTran As Boolean

    Public Shared Function DbPath(ByVal name As String) As String
        For Each f In Directory.GetFiles(DataDir, "*.sqlite")
            If Path.GetFileNameWithoutExtension(f).Equals(name, StringComparison.OrdinalIgnoreCase) Then Return f
        Next
        Return Nothing
    End Function

    Public Shared Function DatabaseNames() As List(Of String)
        Return Directory.GetFiles(DataDir, "*.sqlite").Select(Function(f) Path.GetFileNameWithoutExtension(f)).OrderBy(Function(x) x, StringComparer.OrdinalIgnoreCase).ToList()
    End Function

    ''' <summary>Opens a database file; a new file is put in WAL mode so readers go on while another session writes.</summary>
    Public Shared Function OpenFile(ByVal file As String) As SqliteConnection
        Dim isNew = Not IO.File.Exists(file)
        Dim c As New SqliteConnection("Data Source=" & file & ";Version=3;Pooling=False")
        c.Open()
        Using cmd As New SqliteCommand("PRAGMA busy_timeout=15000", c)
            cmd.ExecuteNonQuery()
        End Using
        If isNew Then
            Using cmd As New SqliteCommand("PRAGMA journal_mode=WAL", c)
                cmd.ExecuteNonQuery()
            End Using
        End If
        Return c
    End Function

    Public Shared Sub EnsureMaster()
        SyncLock FileLock
            If DbPath("master") Is Nothing Then OpenFile(Path.Combine(DataDir, "master.sqlite")).Close()
        End SyncLock
    End Sub

    ''' <summary>Opens the login database; False when it does not exist.</summary>
    Public Function Login(ByVal db As String) As Boolean
        ' An empty login database means master here, whereas SQL Server would use the login's
        ' default database.
        If String.IsNullOrEmpty(db) Then db = "master"
        Dim p = DbPath(db)
        If p Is Nothing Then Return False
        LoginDb = Path.GetFileNameWithoutExtension(p)
        CurrentDb = LoginDb
        conn = OpenFile(p)
        Return True
    End Function

    Public Sub Close()
        If conn IsNot Nothing Then conn.Close()
        conn = Nothing
    End Sub

    ''' <summary>RESETCONNECTION: back to the login database, open transaction rolled back.</summary>
    Public Sub Reset(ByVal keepTran As Boolean)
        If InTran AndAlso Not keepTran Then RollbackTran()
        If Not String.Equals(CurrentDb, LoginDb, StringComparison.OrdinalIgnoreCase) AndAlso Not InTran Then
            Dim p = DbPath(LoginDb)
            If p IsNot Nothing Then
                conn.Close()
                conn = OpenFile(p)
                CurrentDb = LoginDb
            End If
        End If
    End Sub

    Private Sub Raw(ByVal sql As String)
        Using cmd As New SqliteCommand(sql, conn)
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    Public Sub BeginTran()
        ' A nested BEGIN TRAN is ignored here; SQL Server would raise @@TRANCOUNT to 2, while in
        ' this stub the first COMMIT ends the whole transaction.
        If InTran Then Return
        Try
            Raw("BEGIN IMMEDIATE")
        Catch ex As SqliteException
            Throw MapError(ex)
        End Try
        InTran = True
    End Sub

    Public Sub CommitTran()
        If Not InTran Then Throw New ServerError(3902, 16, "The COMMIT TRANSACTION request has no corresponding BEGIN TRANSACTION.")
        InTran = False
        Try
            Raw("COMMIT")
        Catch ex As SqliteException
            Throw MapError(ex)
        End Try
    End Sub

    Public Sub RollbackTran()
        If Not InTran Then Throw New ServerError(3903, 16, "The ROLLBACK TRANSACTION request has no corresponding BEGIN TRANSACTION.")
        InTran = False
        Try
            Raw("ROLLBACK")
        Catch ex As SqliteException
            If Not ex.Message.Contains("no transaction") Then Throw MapError(ex)
        End Try
    End Sub

    Private Function Schema() As SchemaInfo
        SyncLock Schemas
            Dim s As SchemaInfo = Nothing
            If Schemas.TryGetValue(CurrentDb, s) Then Return s
        End SyncLock
        Dim info As New SchemaInfo
        Dim nonText As New HashSet(Of String)
        Dim tables As New List(Of String)
        Using cmd As New SqliteCommand("SELECT name FROM sqlite_master WHERE type='table' AND name NOT LIKE 'sqlite_%'", conn)
            Using r = cmd.ExecuteReader()
                While r.Read()
                    tables.Add(r.GetString(0))
                End While
            End Using
        End Using
        For Each t In tables
            Using cmd As New SqliteCommand("PRAGMA table_info(""" & t.Replace("""", """""") & """)", conn)
                Using r = cmd.ExecuteReader()
                    While r.Read()
                        Dim name = Convert.ToString(r(1)).ToUpperInvariant()
                        Dim ty = Convert.ToString(r(2)).ToLowerInvariant()
                        If ty.Contains("char") OrElse ty.Contains("text") Then info.TextColumns.Add(name) Else nonText.Add(name)
                        If ty.Contains("float") Then info.FloatColumns.Add(name)
                    End While
                End Using
            End Using
        Next
        info.TextColumns.ExceptWith(nonText)
        SyncLock Schemas
            Schemas(CurrentDb) = info
        End SyncLock
        Return info
    End Function

    Private Shared Sub ForgetSchema(ByVal db As String)
        SyncLock Schemas
            Schemas.Remove(db)
        End SyncLock
    End Sub

    ''' <summary>Runs a batch; each statement's outcome goes to sink (StmtResult, InfoMsg, DbChange). Errors end the batch.</summary>
    Public Sub Execute(ByVal sql As String, ByVal params As List(Of ParamValue), ByVal sink As Action(Of Object))
        Dim stmts = TSql.SplitStatements(TSql.Tokenize(sql))
        For Each st In stmts
            ExecStatement(st, params, sink)
        Next
    End Sub

    Private Function ParamLookup(ByVal params As List(Of ParamValue), ByVal tok As Tok) As Object
        If tok.Kind = TK.Str OrElse tok.Kind = TK.Num Then Return tok.Text
        If tok.Kind = TK.Param Then
            For Each p In params
                If p.Name.Equals(tok.Text, StringComparison.OrdinalIgnoreCase) Then Return p.Value
            Next
            Throw New ServerError(137, 15, "Must declare the scalar variable """ & tok.Text & """.")
        End If
        Return tok.Text
    End Function

    Private Sub ExecStatement(ByVal t As List(Of Tok), ByVal params As List(Of ParamValue), ByVal sink As Action(Of Object))
        Dim first = t(0).U
        Select Case first
            Case "SELECT", "WITH", "("
                sink(Query(t, params))
            Case "INSERT"
                If t.Count > 1 AndAlso Not t(1).Is_("INTO") Then t.Insert(1, New Tok(TK.Ident, "INTO"))
                sink(NonQuery(t, params, &HC3US))
            Case "UPDATE"
                sink(NonQuery(TSql.RewriteUpdateFrom(t), params, &HC5US))
            Case "DELETE"
                sink(NonQuery(TSql.RewriteDeleteFrom(t), params, &HC4US))
            Case "USE"
                UseDb(t(1).Text, sink)
            ' Every SET is accepted and has no effect, so SET NOCOUNT ON still leaves row counts
            ' in the results and SET @v = ... assigns nothing, unlike SQL Server.
            Case "SET", "PRINT", "GO"
                ' Only the single token after PRINT is printed; an expression such as 'a' + @b is
                ' not evaluated as SQL Server would evaluate it.
                If first = "PRINT" AndAlso t.Count > 1 Then sink(New InfoMsg With {.Number = 0, .Text = Convert.ToString(ParamLookup(params, t(1)))})
                sink(New StmtResult)
            Case "CREATE"
                If t(1).Is_("DATABASE") Then
                    CreateDatabase(t(2).Text)
                    sink(New StmtResult)
                ElseIf t(1).Is_("TABLE") Then
                    DoDdl(TSql.RewriteCreateTable(t))
                    sink(New StmtResult)
                Else
                    DoDdl(TSql.Emit(TSql.RewriteExpressions(t, New HashSet(Of String), New HashSet(Of String))))
                    sink(New StmtResult)
                End If
            Case "ALTER"
                If t(1).Is_("DATABASE") Then
                    ' ALTER DATABASE only checks that the database exists; its options are not
                    ' applied, whereas SQL Server would change them.
                    If DbPath(t(2).Text) Is Nothing Then Throw New ServerError(5011, 14, "User does not have permission to alter database '" & t(2).Text & "', the database does not exist, or the database is not in a state that allows access checks.")
                Else
                    DoDdl(TSql.Emit(TSql.RewriteExpressions(t, New HashSet(Of String), New HashSet(Of String))))
                End If
                sink(New StmtResult)
            Case "DROP"
                If t(1).Is_("DATABASE") Then
                    DropDatabase(t(2).Text)
                Else
                    DoDdl(TSql.Emit(TSql.RewriteExpressions(t, New HashSet(Of String), New HashSet(Of String))))
                End If
                sink(New StmtResult)
            Case "EXEC", "EXECUTE"
                ExecProc(t.GetRange(1, t.Count - 1), params, sink)
            Case "BACKUP"
                Backup(t, params, sink)
            Case "RESTORE"
                Restore(t, params, sink)
            Case "BEGIN"
                ' A BEGIN ... END block, valid in SQL Server, is rejected here; only BEGIN TRAN
                ' and BEGIN TRANSACTION are known.
                If t.Count > 1 AndAlso (t(1).Is_("TRAN") OrElse t(1).Is_("TRANSACTION")) Then
                    BeginTran()
                    sink(New StmtResult)
                Else
                    Throw New ServerError(156, 15, "Incorrect syntax near the keyword 'BEGIN'.")
                End If
            Case "COMMIT"
                CommitTran()
                sink(New StmtResult)
            Case "ROLLBACK"
                RollbackTran()
                sink(New StmtResult)
            Case "IF"
                ' The creation script asks whether full-text search is installed; it is not.
                If t.Any(Function(x) x.Is_("FULLTEXTSERVICEPROPERTY")) Then
                    sink(New StmtResult)
                Else
                    Throw New ServerError(156, 15, "Incorrect syntax near the keyword 'IF'.")
                End If
            Case Else
                If t(0).Kind = TK.Ident AndAlso first.StartsWith("SP_") Then
                    ExecProc(t, params, sink)
                Else
                    Throw New ServerError(102, 15, "Incorrect syntax near '" & t(0).Text & "'.")
                End If
        End Select
    End Sub

    Private Function StringParams(ByVal params As List(Of ParamValue)) As HashSet(Of String)
        Dim h As New HashSet(Of String)
        For Each p In params
            If p.IsString Then h.Add(p.Name.ToUpperInvariant())
        Next
        Return h
    End Function

    Private Function Prepare(ByVal t As List(Of Tok), ByVal params As List(Of ParamValue)) As SqliteCommand
        Dim sql = TSql.Emit(TSql.RewriteExpressions(t, StringParams(params), Schema().TextColumns))
        If Trace Then Console.Error.WriteLine("SQL: " & sql)
        Dim cmd As New SqliteCommand(sql, conn)
        For Each p In params
            If sql.IndexOf(p.Name, StringComparison.OrdinalIgnoreCase) >= 0 Then cmd.Parameters.Add(New SqliteParameter(p.Name, If(p.Value, DBNull.Value)))
        Next
        Return cmd
    End Function

    Private Function NonQuery(ByVal t As List(Of Tok), ByVal params As List(Of ParamValue), ByVal curCmd As UShort) As StmtResult
        Try
            Using cmd = Prepare(t, params)
                Dim n = cmd.ExecuteNonQuery()
                Return New StmtResult With {.Count = n, .HasCount = True, .CurCmd = curCmd}
            End Using
        Catch ex As SqliteException
            Throw MapError(ex)
        End Try
    End Function

    Private Sub DoDdl(ByVal sql As String)
        Try
            Using cmd As New SqliteCommand(sql, conn)
                cmd.ExecuteNonQuery()
            End Using
        Catch ex As SqliteException
            Throw MapError(ex)
        Finally
            ForgetSchema(CurrentDb)
        End Try
    End Sub

    Private Function Query(ByVal t As List(Of Tok), ByVal params As List(Of ParamValue)) As StmtResult
        Dim res As New StmtResult With {.HasCount = True, .CurCmd = &HC1US}
        Dim decl As New List(Of String)
        Try
            Using cmd = Prepare(t, params)
                Using r = cmd.ExecuteReader()
                    Dim n = r.FieldCount
                    res.Columns = New List(Of ColInfo)
                    For i As Integer = 0 To n - 1
                        Dim name = r.GetName(i)
                        ' An alias holding a space, parenthesis, operator or quote is also
                        ' reported with an empty name, while SQL Server returns such an alias, for
                        ' example [Unit Price], as written.
                        If name Is Nothing OrElse Regex.IsMatch(name, "[\(\s\+\-\*/']") Then name = ""
                        res.Columns.Add(New ColInfo With {.Name = name})
                        Dim d As String = ""
                        Try
                            d = r.GetDataTypeName(i)
                        Catch
                        End Try
                        decl.Add(If(d, "").ToLowerInvariant())
                    Next
                    While r.Read()
                        Dim row(n - 1) As Object
                        For i As Integer = 0 To n - 1
                            Try
                                row(i) = r.GetValue(i)
                            Catch ex As FormatException
                                row(i) = DBNull.Value
                            End Try
                        Next
                        res.Rows.Add(row)
                    End While
                End Using
            End Using
        Catch ex As SqliteException
            Throw MapError(ex)
        End Try
        Dim floats = Schema().FloatColumns
        For i As Integer = 0 To res.Columns.Count - 1
            Typeize(res, i, decl(i), floats)
        Next
        res.Count = res.Rows.Count
        Return res
    End Function

    ''' <summary>Column type from the declared column type, or for an expression from its values.</summary>
    Private Sub Typeize(ByVal res As StmtResult, ByVal i As Integer, ByVal decl As String, ByVal floats As HashSet(Of String))
        Dim c = res.Columns(i)
        Dim m = Regex.Match(decl, "\((\d+)\)")
        Dim size As Integer = If(m.Success, Integer.Parse(m.Groups(1).Value), 4000)
        If decl.StartsWith("nchar") OrElse decl.StartsWith("char") Then
            c.Kind = ColKind.NChar : c.Size = size
        ElseIf decl.Contains("char") OrElse decl.Contains("text") OrElse decl = "string" Then
            c.Kind = ColKind.NVarChar : c.Size = size
        ElseIf decl.StartsWith("bigint") Then
            c.Kind = ColKind.BigInt
        ElseIf decl.Contains("int") Then
            c.Kind = ColKind.Int
        ElseIf decl.StartsWith("bit") OrElse decl = "boolean" Then
            c.Kind = ColKind.Bit
        ElseIf decl.StartsWith("datetime") OrElse decl = "date" Then
            c.Kind = ColKind.DateTime
        ElseIf decl.StartsWith("money") OrElse decl.StartsWith("decimal") Then
            ' Decimal columns are reported as money, not as SQL Server's decimal with its
            ' precision and scale.
            c.Kind = ColKind.Money
        ElseIf decl.StartsWith("float") OrElse decl = "double" OrElse decl = "real" Then
            c.Kind = ColKind.Float
        Else
            ' an expression: its values decide
            Dim anyReal, anyInt, anyText, allDate As Boolean
            allDate = True
            Dim big As Boolean
            For Each row In res.Rows
                Dim v = row(i)
                If IsNull(v) Then Continue For
                If TypeOf v Is Double OrElse TypeOf v Is Decimal OrElse TypeOf v Is Single Then
                    anyReal = True
                ElseIf TypeOf v Is Long OrElse TypeOf v Is Integer OrElse TypeOf v Is Boolean Then
                    anyInt = True
                    If TypeOf v Is Long AndAlso (CLng(v) > Integer.MaxValue OrElse CLng(v) < Integer.MinValue) Then big = True
                ElseIf TypeOf v Is DateTime Then
                    anyText = True
                Else
                    anyText = True
                    If Not DateText.IsMatch(Convert.ToString(v)) Then allDate = False
                End If
            Next
            If anyText Then
                c.Kind = If(allDate AndAlso Not anyReal AndAlso Not anyInt, ColKind.DateTime, ColKind.NVarChar)
                c.Size = 4000
            ElseIf anyReal Then
                c.Kind = If(floats.Contains(c.Name.ToUpperInvariant()), ColKind.Float, ColKind.Money)
            ElseIf anyInt Then
                c.Kind = If(big, ColKind.BigInt, ColKind.Int)
            Else
                c.Kind = ColKind.NVarChar : c.Size = 4000
            End If
        End If
    End Sub

    Public Shared Function MapError(ByVal ex As SqliteException) As ServerError
        Dim msg = ex.Message
        Dim m As Match
        m = Regex.Match(msg, "UNIQUE constraint failed: (\w+)\.")
        ' Every uniqueness failure becomes error 2627 on a constraint named PK_ plus the table
        ' name; SQL Server names the real constraint and reports a duplicate in a unique index as
        ' 2601.
        If m.Success OrElse msg.Contains("PRIMARY KEY must be unique") OrElse msg.Contains("is not unique") Then
            Dim tbl = If(m.Success, m.Groups(1).Value, "?")
            Return New ServerError(2627, 14, "Violation of PRIMARY KEY constraint 'PK_" & tbl & "'. Cannot insert duplicate key in object 'dbo." & tbl & "'." & vbLf & "The statement has been terminated.")
        End If
        m = Regex.Match(msg, "no such table: (\S+)")
        If m.Success Then Return New ServerError(208, 16, "Invalid object name '" & m.Groups(1).Value & "'.")
        m = Regex.Match(msg, "no such column: (\S+)")
        If m.Success Then Return New ServerError(207, 16, "Invalid column name '" & m.Groups(1).Value & "'.")
        m = Regex.Match(msg, "NOT NULL constraint failed: (\w+)\.(\w+)")
        If m.Success Then Return New ServerError(515, 16, "Cannot insert the value NULL into column '" & m.Groups(2).Value & "', table 'dbo." & m.Groups(1).Value & "'; column does not allow nulls. INSERT fails." & vbLf & "The statement has been terminated.")
        m = Regex.Match(msg, "table ""?(\w+)""? already exists")
        If m.Success Then Return New ServerError(2714, 16, "There is already an object named '" & m.Groups(1).Value & "' in the database.")
        ' Lock waits end after the 15 second busy_timeout set in OpenFile and then give 1222,
        ' whereas SQL Server by default waits with no time limit.
        If msg.Contains("database is locked") OrElse msg.Contains("busy") Then Return New ServerError(1222, 16, "Lock request time out period exceeded.")
        If msg.Contains("syntax error") Then Return New ServerError(102, 15, "Incorrect syntax: " & msg.Replace(vbCr, " ").Replace(vbLf, " "))
        Return New ServerError(50000, 16, msg.Replace(vbCr, " ").Replace(vbLf, " "))
    End Function

    Private Sub UseDb(ByVal name As String, ByVal sink As Action(Of Object))
        Dim p = DbPath(name)
        If p Is Nothing Then Throw New ServerError(911, 16, "Database '" & name & "' does not exist. Make sure that the name is entered correctly.")
        Dim newName = Path.GetFileNameWithoutExtension(p)
        If InTran Then Throw New ServerError(226, 16, "USE statement not allowed within multi-statement transaction.")
        Dim old = CurrentDb
        If Not newName.Equals(CurrentDb, StringComparison.OrdinalIgnoreCase) Then
            conn.Close()
            conn = OpenFile(p)
            CurrentDb = newName
        End If
        sink(New DbChange With {.OldName = old, .NewName = newName})
        sink(New InfoMsg With {.Number = 5701, .Text = "Changed database context to '" & newName & "'."})
        sink(New StmtResult)
    End Sub

    Private Sub CreateDatabase(ByVal name As String)
        SyncLock FileLock
            If DbPath(name) IsNot Nothing Then Throw New ServerError(1801, 16, "Database '" & name & "' already exists. Choose a different database name.")
            If name.IndexOfAny(Path.GetInvalidFileNameChars()) >= 0 OrElse name.Length = 0 Then Throw New ServerError(102, 15, "Incorrect syntax near '" & name & "'.")
            OpenFile(Path.Combine(DataDir, name & ".sqlite")).Close()
        End SyncLock
        ForgetSchema(name)
    End Sub

    Private Sub DropDatabase(ByVal name As String)
        SyncLock FileLock
            Dim p = DbPath(name)
            If p Is Nothing Then Throw New ServerError(3701, 11, "Cannot drop the database '" & name & "', because it does not exist or you do not have permission.")
            ' Only this session's current database blocks the drop; SQL Server also refuses while
            ' other sessions use the database, but here its files are deleted anyway.
            If name.Equals(CurrentDb, StringComparison.OrdinalIgnoreCase) Then Throw New ServerError(3702, 16, "Cannot drop database """ & name & """ because it is currently in use.")
            For Each f In {p, p & "-wal", p & "-shm"}
                If File.Exists(f) Then File.Delete(f)
            Next
        End SyncLock
        ForgetSchema(name)
    End Sub

    Private Sub ExecProc(ByVal t As List(Of Tok), ByVal params As List(Of ParamValue), ByVal sink As Action(Of Object))
        ' the procedure name is the last part of [db].[dbo].[name]
        Dim j As Integer = 0
        While j + 2 < t.Count AndAlso t(j + 1).Text = "."
            j += 2
        End While
        If j + 1 < t.Count AndAlso t(j + 1).Text = "." Then j += 1
        Dim name = t(j).Text.ToLowerInvariant()
        Select Case name
            Case "sp_databases"
                Dim res As New StmtResult With {.HasCount = True, .CurCmd = &HC1US}
                res.Columns = New List(Of ColInfo) From {
                    New ColInfo With {.Name = "DATABASE_NAME", .Kind = ColKind.NVarChar, .Size = 128},
                    New ColInfo With {.Name = "DATABASE_SIZE", .Kind = ColKind.Int},
                    New ColInfo With {.Name = "REMARKS", .Kind = ColKind.NVarChar, .Size = 254}}
                For Each db In DatabaseNames()
                    Dim p = DbPath(db)
                    Dim size As Long = 0
                    For Each f In {p, p & "-wal"}
                        If File.Exists(f) Then size += New FileInfo(f).Length
                    Next
                    res.Rows.Add(New Object() {db, CInt(Math.Max(1, (size + 1023) \ 1024)), DBNull.Value})
                Next
                res.Count = res.Rows.Count
                sink(res)
            Case "sp_dbcmptlevel", "sp_fulltext_database"
                ' accepted; SQLite has neither compatibility levels nor full-text catalogs
                sink(New StmtResult)
            Case Else
                Throw New ServerError(2812, 16, "Could not find stored procedure '" & t(j).Text & "'.")
        End Select
    End Sub

    ''' <summary>Reads "DATABASE name ... DISK = path" from a BACKUP or RESTORE statement.</summary>
    Private Sub DbAndDisk(ByVal t As List(Of Tok), ByVal params As List(Of ParamValue), ByRef db As String, ByRef disk As String)
        db = Convert.ToString(ParamLookup(params, t(2)))
        Dim k = t.FindIndex(Function(x) x.Is_("DISK"))
        If k < 0 OrElse k + 2 >= t.Count Then Throw New ServerError(102, 15, "Incorrect syntax near '" & t(0).Text & "'.")
        disk = Convert.ToString(ParamLookup(params, t(k + 2)))
    End Sub

    Private Sub Backup(ByVal t As List(Of Tok), ByVal params As List(Of ParamValue), ByVal sink As Action(Of Object))
        Dim db As String = Nothing, disk As String = Nothing
        DbAndDisk(t, params, db, disk)
        Dim p = DbPath(db)
        If p Is Nothing Then Throw New ServerError(911, 16, "Database '" & db & "' does not exist. Make sure that the name is entered correctly.")
        Try
            Dim dir = Path.GetDirectoryName(Path.GetFullPath(disk))
            If Not Directory.Exists(dir) Then Throw New IOException("directory not found")
            ' An existing backup file is always overwritten, as with WITH INIT; SQL Server by
            ' default appends a new backup set to the file.
            If File.Exists(disk) Then File.Delete(disk)
            Using c = OpenFile(p)
                ' The backup is an SQLite copy of the database made by VACUUM INTO, not a SQL
                ' Server backup file, so only this stub's RESTORE can read it.
                Using cmd As New SqliteCommand("VACUUM INTO @f", c)
                    cmd.Parameters.Add(New SqliteParameter("@f", disk))
                    cmd.ExecuteNonQuery()
                End Using
            End Using
        Catch ex As ServerError
            Throw
        Catch ex As Exception
            Throw New ServerError(3201, 16, "Cannot open backup device '" & disk & "'. Operating system error: " & ex.Message)
        End Try
        Dim pages = Math.Max(1L, New FileInfo(disk).Length \ 8192)
        sink(New InfoMsg With {.Number = 4035, .Text = "Processed " & pages & " pages for database '" & Path.GetFileNameWithoutExtension(p) & "', file '" & Path.GetFileNameWithoutExtension(p) & "' on file 1."})
        sink(New InfoMsg With {.Number = 3014, .Text = "BACKUP DATABASE successfully processed " & pages & " pages."})
        sink(New StmtResult)
    End Sub

    Private Sub Restore(ByVal t As List(Of Tok), ByVal params As List(Of ParamValue), ByVal sink As Action(Of Object))
        Dim db As String = Nothing, disk As String = Nothing
        DbAndDisk(t, params, db, disk)
        If Not File.Exists(disk) Then Throw New ServerError(3201, 16, "Cannot open backup device '" & disk & "'. Operating system error 2(The system cannot find the file specified.).")
        Dim p = DbPath(db)
        If p Is Nothing Then
            CreateDatabase(db)
            p = DbPath(db)
        End If
        If Path.GetFileNameWithoutExtension(p).Equals(CurrentDb, StringComparison.OrdinalIgnoreCase) Then
            Throw New ServerError(3102, 16, "RESTORE cannot process database '" & db & "' because it is in use by this session.")
        End If
        ' The backup's tables replace the database's tables in one transaction, so sessions
        ' still connected to it see either the old or the restored contents.
        Using c = OpenFile(p)
            Dim ex1 As Exception = Nothing
            Using cmd As New SqliteCommand("ATTACH DATABASE @f AS bak", c)
                cmd.Parameters.Add(New SqliteParameter("@f", disk))
                cmd.ExecuteNonQuery()
            End Using
            Try
                Dim exec = Sub(sql As String)
                               Using cmd As New SqliteCommand(sql, c)
                                   cmd.ExecuteNonQuery()
                               End Using
                           End Sub
                Dim listOf = Function(sql As String) As List(Of String())
                                 Dim l As New List(Of String())
                                 Using cmd As New SqliteCommand(sql, c)
                                     Using r = cmd.ExecuteReader()
                                         While r.Read()
                                             l.Add(New String() {Convert.ToString(r(0)), Convert.ToString(r(1))})
                                         End While
                                     End Using
                                 End Using
                                 Return l
                             End Function
                Try
                    exec("BEGIN IMMEDIATE")
                Catch ex As SqliteException
                    Throw New ServerError(3101, 16, "Exclusive access could not be obtained because the database is in use.")
                End Try
                Try
                    ' Only the tables' definitions and rows are copied from the backup; its
                    ' indexes, views and triggers are not, unlike a SQL Server restore, which
                    ' brings back every object.
                    Dim q = "SELECT name, sql FROM {0}.sqlite_master WHERE type='table' AND name NOT LIKE 'sqlite_%'"
                    For Each tb In listOf(String.Format(q, "main"))
                        exec("DROP TABLE main.""" & tb(0).Replace("""", """""") & """")
                    Next
                    For Each tb In listOf(String.Format(q, "bak"))
                        exec(tb(1))
                        exec("INSERT INTO main.""" & tb(0).Replace("""", """""") & """ SELECT * FROM bak.""" & tb(0).Replace("""", """""") & """")
                    Next
                    If listOf("SELECT name, type FROM main.sqlite_master WHERE name='sqlite_sequence'").Count > 0 Then
                        exec("DELETE FROM main.sqlite_sequence")
                        If listOf("SELECT name, type FROM bak.sqlite_master WHERE name='sqlite_sequence'").Count > 0 Then
                            exec("INSERT INTO main.sqlite_sequence SELECT * FROM bak.sqlite_sequence")
                        End If
                    End If
                    exec("COMMIT")
                Catch ex As Exception
                    exec("ROLLBACK")
                    Throw
                End Try
            Catch ex As SqliteException
                ex1 = New ServerError(3013, 16, "RESTORE DATABASE is terminating abnormally. " & ex.Message)
            Finally
                Using cmd As New SqliteCommand("DETACH DATABASE bak", c)
                    cmd.ExecuteNonQuery()
                End Using
            End Try
            If ex1 IsNot Nothing Then Throw ex1
        End Using
        ForgetSchema(db)
        sink(New InfoMsg With {.Number = 3014, .Text = "RESTORE DATABASE successfully processed " & Math.Max(1L, New FileInfo(disk).Length \ 8192) & " pages."})
        sink(New StmtResult)
    End Sub
End Class
